' Forwards tests to the two non-public Pow overloads of ClrExtensions.DoubleExtension via a shared
' MSTest PrivateType. Both shadows carry the same Pow@2 attribute, so only the parameter-type
' arrays keep the overloads apart when InvokeStatic searches by name.
Option Strict Off
Option Explicit On

Imports ClrExtensions
Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.DoubleExtension")> _
Public Class DoubleExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.DoubleExtension")
    End Sub
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As DoubleExtension_Accessor
        Return New DoubleExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Pow@2")> _
    Public Shared Overloads Function Pow(ByVal value As Double, ByVal exponent As Double) As Double
        Dim args(1) As System.Type
        Dim paras(1) As Object
        ' For Pow(2.0, 3.0) both exponent types are Double, so lookup selects the Double-exponent
        ' member.
        args(0) = GetType(Double)
        args(1) = GetType(Double)
        paras(0) = value
        paras(1) = exponent
        Return CType(m_privateType.InvokeStatic("Pow", args, paras), Double)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Pow@2")> _
    Public Shared Overloads Function Pow(ByVal value As Double, ByVal exponent As Integer) As Double
        Dim args(1) As System.Type
        Dim paras(1) As Object
        args(0) = GetType(Double)
        ' Declaring Integer here is what steers lookup to the Integer-exponent member; declaring
        ' Double instead would select the other overload.
        args(1) = GetType(Integer)
        paras(0) = value
        paras(1) = exponent
        Return CType(m_privateType.InvokeStatic("Pow", args, paras), Double)
    End Function
End Class
End Namespace
