' Exposes the static members of ClrExtensions.DictionaryExtension to test code through reflection,
' so tests can call them whether or not they are publicly visible. A shared PrivateType, built
' once in the shared constructor from an assembly name and a type name, is the one handle every
' wrapper method uses. Each wrapper packs the target's parameter types and its argument values
' into parallel arrays. Where the target is generic, it also passes the type arguments. It hands
' these to InvokeStatic, then casts the Object result back to its own declared return type.
' Instances come from AttachShadow, which wraps a PrivateObject bound to the same PrivateType.
Option Strict Off
Option Explicit On

Imports ClrExtensions

Namespace ClrExtensions
    ''' <summary>
    ''' The attribute ties this class to the full name of the shadowed type, and it must name the
    ''' same type that the shared constructor loads into the PrivateType.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.DictionaryExtension")> _
Public Class DictionaryExtension_Accessor
        Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

        ''' <summary>
        ''' Shared by every wrapper method and by AttachShadow. It is set once in the shared
        ''' constructor, which runs before any shared member is used, so the wrappers never see it
        ''' unset.
        ''' </summary>
        Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

        Shared Sub New()
            ' The type is found at run time by assembly display name and full type name, so both
            ' strings must keep matching the built assembly or no wrapper can reach its target.
            m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", _
                    "ClrExtensions.DictionaryExtension")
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
        ''' Wraps an existing object in a PrivateObject tied to the shared PrivateType so its
        ''' members can be reached through this accessor. Shadows hides the BaseShadow member of the
        ''' same name.
        ''' </summary>
        Public Shared Shadows Function AttachShadow(ByVal a As Object) As ClrExtensions.DictionaryExtension_Accessor
            Return New ClrExtensions.DictionaryExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
        End Function

        ''' <summary>
        ''' The number after @ equals the parameter count of the shadowed method, here two.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ForEach@2")> _
        Public Shared Sub ForEach(Of TKey, TValue)(ByVal source As Global.System.Collections.Generic.IDictionary(Of TKey, TValue), ByVal action As Global.System.Action(Of TKey, TValue))
            ' aArgs lists the declared parameter types that pick the overload, and argValues holds
            ' the values in the same order. Entry i of one must describe entry i of the other.
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IDictionary(Of TKey, TValue))
            aArgs(1) = GetType(Global.System.Action(Of TKey, TValue))
            argValues(0) = source
            argValues(1) = action
            ' pArgs supplies the generic type arguments, TKey then TValue, so InvokeStatic can
            ' close the generic target before calling it. For example, Integer and String here
            ' call ForEach(Of Integer, String).
            Dim pArgs(1) As Global.System.Type
            pArgs(0) = GetType(TKey)
            pArgs(1) = GetType(TValue)
            ' Nothing is returned, so a test can only observe this call through what the action
            ' does.
            m_privateType.InvokeStatic("ForEach", aArgs, argValues, pArgs)
        End Sub

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Keys@1")> _
        Public Shared Function Keys(ByVal this As Global.System.Collections.IDictionaryEnumerator) As Global.System.Collections.ObjectModel.Collection(Of Object)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IDictionaryEnumerator)
            argValues(0) = this
            ' This is the non-generic overload. No type arguments are passed, so it binds to the
            ' non-generic Keys taking an IDictionaryEnumerator, and the Object result is cast to
            ' Collection(Of Object).
            Return CType(m_privateType.InvokeStatic("Keys", aArgs, argValues), Global.System.Collections.ObjectModel.Collection(Of Object))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Values@1")> _
        Public Shared Function Values(ByVal this As Global.System.Collections.IDictionaryEnumerator) As Global.System.Collections.ObjectModel.Collection(Of Object)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IDictionaryEnumerator)
            argValues(0) = this
            Return CType(m_privateType.InvokeStatic("Values", aArgs, argValues), Global.System.Collections.ObjectModel.Collection(Of Object))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Entries@1")> _
        Public Shared Function Entries(ByVal this As Global.System.Collections.IDictionaryEnumerator) As Global.System.Collections.ObjectModel.Collection(Of Global.System.Collections.DictionaryEntry)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IDictionaryEnumerator)
            argValues(0) = this
            ' Same pattern as Keys and Values, but the result is cast to a collection of
            ' DictionaryEntry, so a target returning any other element type fails at this cast.
            Return CType(m_privateType.InvokeStatic("Entries", aArgs, argValues), Global.System.Collections.ObjectModel.Collection(Of Global.System.Collections.DictionaryEntry))
        End Function

        ''' <summary>
        ''' This overload shares the Keys@1 attribute and parameter types with the non-generic Keys.
        ''' The two are told apart only by whether pArgs is passed to InvokeStatic.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Keys@1")> _
        Public Shared Function Keys(Of T)(ByVal this As Global.System.Collections.IDictionaryEnumerator) As Global.System.Collections.ObjectModel.Collection(Of T)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.IDictionaryEnumerator)
            argValues(0) = this
            Dim pArgs(0) As Global.System.Type
            pArgs(0) = GetType(T)
            Dim result As Object = m_privateType.InvokeStatic("Keys", aArgs, argValues, pArgs)
            Dim resultType As Global.System.Type = GetType(Global.System.Collections.ObjectModel.Collection(Of T))
            ' The result is wrapped through the return type's own AttachShadow only when that type
            ' is itself a shadow class. Collection(Of T) does not derive from BaseShadow, so this
            ' check is false and the raw result is cast directly.
            If (resultType.IsSubclassOf(GetType(Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow))) Then
                Dim attachMethod As Global.System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
                Dim args(0) As Global.System.Object
                args(0) = result
                result = attachMethod.Invoke(Nothing, args)
            End If
            Return CType(result, Global.System.Collections.ObjectModel.Collection(Of T))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToDictionary@1")> _
        Public Shared Function ToDictionary(Of TKey, TValue)(ByVal this As Global.System.Collections.Generic.IEnumerable(Of Global.System.Collections.Generic.KeyValuePair(Of TKey, TValue))) As Global.System.Collections.Generic.Dictionary(Of TKey, TValue)
            Dim aArgs(0) As Global.System.Type
            Dim argValues(0) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IEnumerable(Of Global.System.Collections.Generic.KeyValuePair(Of TKey, TValue)))
            argValues(0) = this
            Dim pArgs(1) As Global.System.Type
            pArgs(0) = GetType(TKey)
            pArgs(1) = GetType(TValue)
            Dim result As Object = m_privateType.InvokeStatic("ToDictionary", aArgs, argValues, pArgs)
            ' Same wrapping check as the generic Keys, here made against Dictionary(Of TKey,
            ' TValue), which is likewise not a shadow class.
            Dim resultType As Global.System.Type = GetType(Global.System.Collections.Generic.Dictionary(Of TKey, TValue))
            If (resultType.IsSubclassOf(GetType(Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow))) Then
                Dim attachMethod As Global.System.Reflection.MethodInfo = resultType.GetMethod("AttachShadow")
                Dim args(0) As Global.System.Object
                args(0) = result
                result = attachMethod.Invoke(Nothing, args)
            End If
            Return CType(result, Global.System.Collections.Generic.Dictionary(Of TKey, TValue))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("StringJoin@3")> _
        Public Shared Function StringJoin(ByVal this As Global.System.Collections.Generic.IDictionary(Of String, String), ByVal rowSeparator As String, ByVal columnSeparator As String) As String
            Dim aArgs(2) As Global.System.Type
            Dim argValues(2) As Object
            ' StringJoin has three- and two-parameter overloads. The length of aArgs selects the
            ' overload, so this form must list three types and pass both separators.
            aArgs(0) = GetType(Global.System.Collections.Generic.IDictionary(Of String, String))
            aArgs(1) = GetType(String)
            aArgs(2) = GetType(String)
            argValues(0) = this
            argValues(1) = rowSeparator
            argValues(2) = columnSeparator
            Return CType(m_privateType.InvokeStatic("StringJoin", aArgs, argValues), String)
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("StringJoin@2")> _
        Public Shared Function StringJoin(ByVal this As Global.System.Collections.Generic.IDictionary(Of String, String), ByVal separator As String) As String
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(Global.System.Collections.Generic.IDictionary(Of String, String))
            aArgs(1) = GetType(String)
            argValues(0) = this
            argValues(1) = separator
            Return CType(m_privateType.InvokeStatic("StringJoin", aArgs, argValues), String)
        End Function

        ''' <summary>
        ''' These ToDictionary overloads take a string and separators rather than key-value pairs.
        ''' They share the name with the generic ToDictionary but are reached without type
        ''' arguments.
        ''' </summary>
        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToDictionary@3")> _
        Public Shared Function ToDictionary(ByVal source As String, ByVal rowSeparator As String, ByVal columnSeparator As String) As Global.System.Collections.Generic.Dictionary(Of String, String)
            Dim aArgs(2) As Global.System.Type
            Dim argValues(2) As Object
            aArgs(0) = GetType(String)
            aArgs(1) = GetType(String)
            aArgs(2) = GetType(String)
            argValues(0) = source
            argValues(1) = rowSeparator
            argValues(2) = columnSeparator
            Return CType(m_privateType.InvokeStatic("ToDictionary", aArgs, argValues), Global.System.Collections.Generic.Dictionary(Of String, String))
        End Function

        <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ToDictionary@2")> _
        Public Shared Function ToDictionary(ByVal source As String, ByVal separator As String) As Global.System.Collections.Generic.Dictionary(Of String, String)
            Dim aArgs(1) As Global.System.Type
            Dim argValues(1) As Object
            aArgs(0) = GetType(String)
            aArgs(1) = GetType(String)
            argValues(0) = source
            argValues(1) = separator
            Return CType(m_privateType.InvokeStatic("ToDictionary", aArgs, argValues), Global.System.Collections.Generic.Dictionary(Of String, String))
        End Function
    End Class
End Namespace
