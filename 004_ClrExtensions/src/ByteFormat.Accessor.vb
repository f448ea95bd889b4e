' Exposes the ByteFormat enumeration to tests through reflection. Its three named members are read
' as static fields of the target type. value__ reads or writes the underlying Integer of a wrapped
' instance. Wrapped instances come either from AttachShadow, around an existing value, or from the
' parameterless constructor.
Option Strict Off
Option Explicit On

Namespace ClrExtensions

<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.ByteFormat")>  _
Public Class ByteFormat_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
    
    Protected Shared m_privateType As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
    
    Shared Sub New()
        m_privateType = New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.ByteFormat")
    End Sub
    
    Public Shared ReadOnly Property ShadowedType() As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property
    
    Public Shared Function AttachShadow(ByVal a As Object) As ByteFormat_Accessor
        Return New ByteFormat_Accessor(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("value__")>  _
    Public Property value__() As Integer
        Get
            ' value__ is the runtime field that holds an enum's underlying Integer. Both get and
            ' set reach it by name through the PrivateObject.
            Return CType(m_privateObject.GetField("value__"),Integer)
        End Get
        Set
            m_privateObject.SetField("value__", value)
        End Set
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Bits")>  _
    Public Shared ReadOnly Property Bits() As ByteFormat
        Get
            ' Named enum members are static literal fields of the enum type. GetStaticField
            ' returns each one as a boxed ByteFormat, which CType unboxes.
            Return CType(m_privateType.GetStaticField("Bits"),ByteFormat)
        End Get
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("UpperCaseHex")>  _
    Public Shared ReadOnly Property UpperCaseHex() As ByteFormat
        Get
            ' Same lookup as Bits, by the member name UpperCaseHex.
            Return CType(m_privateType.GetStaticField("UpperCaseHex"),ByteFormat)
        End Get
    End Property
    
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("LowerCaseHex")>  _
    Public Shared ReadOnly Property LowerCaseHex() As ByteFormat
        Get
            Return CType(m_privateType.GetStaticField("LowerCaseHex"),ByteFormat)
        End Get
    End Property
    
    Public Sub New(ByVal a As Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub
    
    Public Sub New()
        ' Passing Nothing as the argument array asks PrivateObject to create an instance of the
        ' referenced target type with no constructor arguments.
        MyBase.New(New Global.Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(m_privateType.ReferencedType, CType(Nothing,Object())))
    End Sub
    
End Class
End Namespace
