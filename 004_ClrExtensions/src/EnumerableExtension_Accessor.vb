' Exposes the static members of ClrExtensions.EnumerableExtension to test code through a shared
' PrivateType, resolved once by assembly and type name. Each wrapper builds the target's
' parameter-type list and argument list. It adds generic type arguments when the target is
' generic, calls InvokeStatic and casts the Object result back. ToIEnumerable, ForEach and
' TrueForAll have overloads that differ only in generic arity or in a parameter type, so those
' arrays are what select the right target.
Option Strict Off
Option Explicit On

Imports ClrExtensions

Namespace ClrExtensions
    ''' <summary>
    ''' Must name the same type that the shared constructor loads.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.EnumerableExtension")> _
Public Class EnumerableExtension_Accessor
        Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

        Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

        Shared Sub New()
            ' Resolved once, on first use of the class. The same assembly identity string appears
            ' in the dictionary accessor, and both must keep matching the built assembly.
            m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", _
                    "ClrExtensions.EnumerableExtension")
        End Sub

        Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
            MyBase.New(a)
        End Sub

        Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        ''' <summary>
        ''' Binds an existing instance to the shared PrivateType through a PrivateObject.
        ''' </summary>
        Public Shared Shadows Function AttachShadow(ByVal a As Object) As ClrExtensions.EnumerableExtension_Accessor
            Return New ClrExtensions.EnumerableExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToIEnumerable@1")> _
        Public Shared Function ToIEnumerable(ByVal this As Global.System.Collections.IEnumerable) As Global.System.Collections.Generic.IEnumerable(Of Object)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IEnumerable)
            argValues(0) = this
            Return CType(m_privateType.InvokeStatic("ToIEnumerable", aArgs, argValues), Global.System.Collections.Generic.IEnumerable(Of Object))
        End Function

        ''' <summary>
        ''' This generic form has the same attribute and parameter type as the non-generic
        ''' ToIEnumerable. It is distinguished only by the T passed in pArgs.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToIEnumerable@1")> _
        Public Shared Function ToIEnumerable(Of T)(ByVal this As Global.System.Collections.IEnumerable) As Global.System.Collections.Generic.IEnumerable(Of T)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IEnumerable)
            argValues(0) = this
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            Dim result As Object = m_privateType.InvokeStatic("ToIEnumerable", aArgs, argValues, pArgs)
            Dim resultType As Global.System.Type = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            ' IEnumerable(Of T) is an interface, so IsSubclassOf is false and the wrapping step is
            ' skipped. The result is cast straight back.
            If (resultType.IsSubclassOf(GetType(Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow))) Then
                Dim attachMethod As Global.System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
                Dim args(0) As Global.System.Object
                args(0) = result
                result = attachMethod.Invoke(Nothing, args)
            End If
            Return CType(result, Global.System.Collections.Generic.IEnumerable(Of T))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToDataTable@1")> _
        Public Shared Function ToDataTable(Of T)(ByVal this As Global.System.Collections.Generic.IEnumerable(Of T)) As Global.System.Data.DataTable
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            argValues(0) = this
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            Return CType(m_privateType.InvokeStatic("ToDataTable", aArgs, argValues, pArgs), Global.System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Because properties is a ParamArray, callers may list names inline, yet the array is
        ''' passed on as one argument. The two-entry aArgs ending in String() is what selects this
        ''' overload over the one-parameter ToDataTable.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToDataTable@2")> _
        Public Shared Function ToDataTable(Of T)(ByVal this As Global.System.Collections.Generic.IEnumerable(Of T), ByVal ParamArray properties() As String) As Global.System.Data.DataTable
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            aArgs(1) = GetType(String())
            argValues(0) = this
            argValues(1) = properties
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            Return CType(m_privateType.InvokeStatic("ToDataTable", aArgs, argValues, pArgs), Global.System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Generic ForEach. Passing T in pArgs keeps it apart from the non-generic ForEach below,
        ''' which has the same attribute and parameter count.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ForEach@2")> _
        Public Shared Sub ForEach(Of T)(ByVal this As Global.System.Collections.Generic.IEnumerable(Of T), ByVal action As Global.System.Action(Of T))
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            aArgs(1) = GetType(Global.System.Action(Of T))
            argValues(0) = this
            argValues(1) = action
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            m_privateType.InvokeStatic("ForEach", aArgs, argValues, pArgs)
        End Sub

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ForEach@2")> _
        Public Shared Sub ForEach(ByVal this As Global.System.Collections.IEnumerable, ByVal action As Global.System.Action(Of Object))
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.IEnumerable)
            aArgs(1) = GetType(Global.System.Action(Of Object))
            argValues(0) = this
            argValues(1) = action
            ' No pArgs is given, so InvokeStatic binds to the non-generic target that takes
            ' IEnumerable and Action(Of Object).
            m_privateType.InvokeStatic("ForEach", aArgs, argValues)
        End Sub

        ''' <summary>
        ''' The two TrueForAll overloads have the same arity and type parameter and differ only in
        ''' the delegate type, Func(Of T, Boolean) here and Predicate(Of T) below. aArgs(1) must
        ''' carry the exact delegate type for the intended overload to be matched.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("TrueForAll@2")> _
        Public Shared Function TrueForAll(Of T)(ByVal source As Global.System.Collections.Generic.IEnumerable(Of T), ByVal predicate As Global.System.Func(Of T, Boolean)) As Boolean
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            aArgs(1) = GetType(Global.System.Func(Of T, Boolean))
            argValues(0) = source
            argValues(1) = predicate
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            ' The boxed Boolean result is unboxed by CType. Under this conversion a Nothing result
            ' would become False.
            Return CType(m_privateType.InvokeStatic("TrueForAll", aArgs, argValues, pArgs), Boolean)
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("TrueForAll@2")> _
        Public Shared Function TrueForAll(Of T)(ByVal source As Global.System.Collections.Generic.IEnumerable(Of T), ByVal predicate As Global.System.Predicate(Of T)) As Boolean
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of T))
            aArgs(1) = GetType(Global.System.Predicate(Of T))
            argValues(0) = source
            argValues(1) = predicate
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            Return CType(m_privateType.InvokeStatic("TrueForAll", aArgs, argValues, pArgs), Boolean)
        End Function
    End Class
End Namespace
