' Lets tests call the non-public static members of ClrExtensions.ColorExtension through MSTest
' reflection helpers. A shared PrivateType, created once by the shared constructor, names the
' target type. Each forwarding function builds a parameter-type array and a boxed argument array
' of equal length, calls InvokeStatic by member name, and casts the returned object back to the
' declared result.
Option Strict Off
Option Explicit On

Imports ClrExtensions
Imports System.Drawing
Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ColorExtension")> _
Public Class ColorExtension_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    Shared Sub New()
        ' The assembly display name and type name must resolve at run time; if they do not, the
        ' shared constructor throws and every later use of the class raises
        ' TypeInitializationException.
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ColorExtension")
    End Sub
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    Public Shared Function AttachShadow(ByVal a As Object) As ColorExtension_Accessor
        ' Binds an existing object to the same shared PrivateType so its members are reached
        ' through the BaseShadow base constructor.
        Return New ColorExtension_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("FromHsl@3")> _
    Public Shared Function FromHsl( _
                ByVal hue As Single, _
                ByVal saturation As Single, _
                ByVal lightness As Single _
            ) As System.Drawing.Color
        ' The type array, not the values, selects the member: three Single entries match the
        ' three-Single signature, and each value must sit in the same position as its type.
        Dim args(2) As System.Type
        Dim paras(2) As Object
        args(0) = GetType(Single)
        args(1) = GetType(Single)
        args(2) = GetType(Single)
        paras(0) = hue
        paras(1) = saturation
        paras(2) = lightness
        ' CType unboxes the returned Color; argument ranges are not checked on this side before
        ' the call.
        Return CType(m_privateType.InvokeStatic("FromHsl", args, paras), System.Drawing.Color)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Tc@1")> _
    Public Shared Function Tc(ByVal t As Single) As Single
        Dim args(0) As System.Type
        Dim paras(0) As Object
        args(0) = GetType(Single)
        paras(0) = t
        Return CType(m_privateType.InvokeStatic("Tc", args, paras), Single)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("C@3")> _
    Public Shared Function C( _
                ByVal p As Single, _
                ByVal q As Single, _
                ByVal tc As Single _
            ) As Single
        ' Same three-Single pattern as FromHsl, with values passed in p, q, tc order.
        Dim args(2) As System.Type
        Dim paras(2) As Object
        args(0) = GetType(Single)
        args(1) = GetType(Single)
        args(2) = GetType(Single)
        paras(0) = p
        paras(1) = q
        paras(2) = tc
        Return CType(m_privateType.InvokeStatic("C", args, paras), Single)
    End Function
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("FromHsv@3")> _
Public Shared Function FromHsv( _
            ByVal hue As Single, _
            ByVal saturation As Single, _
            ByVal value As Single _
        ) As System.Drawing.Color
        Dim args(2) As System.Type
        Dim paras(2) As Object
        args(0) = GetType(Single)
        args(1) = GetType(Single)
        args(2) = GetType(Single)
        paras(0) = hue
        paras(1) = saturation
        paras(2) = value
        Return CType(m_privateType.InvokeStatic("FromHsv", args, paras), System.Drawing.Color)
    End Function
End Class
End Namespace
