' Exposes the non-public static helpers of ClrExtensions.DecimalExtension to tests by forwarding
' through one shared MSTest PrivateType. Every function pairs a declared-parameter-type array with
' a value array, invokes the member by name, and unboxes or casts the result. The type array is
' what matches the member, so it must repeat the target's exact declared types rather than the
' runtime types of the arguments.
Option Strict Off
Option Explicit On

Imports ClrExtensions
Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.DecimalExtension")> _
Public Class DecimalExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        ' Resolved once, before the first member of the class runs; all functions below share this
        ' instance.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.DecimalExtension")
    End Sub
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As DecimalExtension_Accessor
        ' Wraps an instance with the shared type description so BaseShadow can reach its members.
        Return New DecimalExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Pow10@1")> _
Public Shared Function Pow10(ByVal exponent As Integer) As Decimal
        Dim args(0) As System.Type
        Dim paras(0) As Object
        ' Declared as Integer so a call such as Pow10(3) binds to the Integer-parameter member;
        ' the value 3 is boxed into paras.
        args(0) = GetType(Integer)
        paras(0) = exponent
        Return CType(m_privateType.InvokeStatic("Pow10", args, paras), Decimal)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("TruncatePrecision@2")> _
    Public Shared Function TruncatePrecision(ByVal value As Decimal, ByVal precision As Integer) As Decimal
        Dim args(1) As System.Type
        Dim paras(1) As Object
        ' Order matters: for TruncatePrecision(1.2345D, 2) the arrays become {Decimal, Integer}
        ' and {1.2345D, 2}, matching the target's value-then-precision signature.
        args(0) = GetType(Decimal)
        args(1) = GetType(Integer)
        paras(0) = value
        paras(1) = precision
        Return CType(m_privateType.InvokeStatic("TruncatePrecision", args, paras), Decimal)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RootMeanSquare@1")> _
    Public Shared Function RootMeanSquare( _
                ByVal source As System.Collections.Generic.IList(Of Decimal) _
            ) As Decimal
        Dim args(0) As System.Type
        Dim paras(0) As Object
        ' The interface type IList(Of Decimal) is declared even when a List or array is passed,
        ' because lookup matches the declared parameter type; a Nothing source still resolves
        ' since the type comes from here, not from the value.
        args(0) = GetType(System.Collections.Generic.IList(Of Decimal))
        paras(0) = source
        Return CType(m_privateType.InvokeStatic("RootMeanSquare", args, paras), Decimal)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Mode@1")> _
    Public Shared Function Mode(ByVal source As System.Collections.Generic.IList(Of Decimal)) As System.Collections.Generic.List(Of Decimal)
        Dim args(0) As System.Type
        Dim paras(0) As Object
        args(0) = GetType(System.Collections.Generic.IList(Of Decimal))
        paras(0) = source
        ' CType on the returned object is a reference conversion, so callers get the list the
        ' target built.
        Return CType(m_privateType.InvokeStatic("Mode", args, paras), System.Collections.Generic.List(Of Decimal))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("StandardDeviation@1")> _
    Public Shared Function StandardDeviation( _
                ByVal source As System.Collections.Generic.IList(Of Decimal) _
            ) As Decimal
        Dim args(0) As System.Type
        Dim paras(0) As Object
        args(0) = GetType(System.Collections.Generic.IList(Of Decimal))
        paras(0) = source
        Return CType(m_privateType.InvokeStatic("StandardDeviation", args, paras), Decimal)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("MeanAbsoluteError@2")> _
    Public Shared Function MeanAbsoluteError( _
                ByVal predictedList As System.Collections.Generic.IList(Of Decimal), _
                ByVal actualList As System.Collections.Generic.IList(Of Decimal) _
            ) As Decimal
        ' Both lists are forwarded in predicted-then-actual order; no length or null check happens
        ' before the call.
        Dim args(1) As System.Type
        Dim paras(1) As Object
        args(0) = GetType(System.Collections.Generic.IList(Of Decimal))
        args(1) = GetType(System.Collections.Generic.IList(Of Decimal))
        paras(0) = predictedList
        paras(1) = actualList
        Return CType(m_privateType.InvokeStatic( _
                    "MeanAbsoluteError", args, paras), Decimal)
    End Function
End Class
End Namespace
