' Gives tests reflection-based access to the ClrExtensions.LineBreakMode enum. A shared
' PrivateType is resolved in the type initializer, an instance wrapper holds one value, and shared
' properties read the Windows, Macintosh and Unix members as static fields of the real type.
Option Strict On
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.LineBreakMode")> _
Public Class LineBreakMode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadowing Implementation"
    'The following members are exposed to allow you flexibility in shadowing 
    'when declaring shadows in test .vb code.  Feel free to make changes to 
    'these members to better suit your needs.

    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    ''' <summary>
    ''' Binds the enum once, by assembly display name and full type name, before any member here is
    ''' used.
    ''' </summary>
    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.LineBreakMode")
    End Sub

    Public Sub New(ByVal targetInstance As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(targetInstance)
    End Sub

    ''' <summary>
    ''' Creates a fresh target of the shadowed type with no constructor arguments, so a test can get
    ''' a value without already holding one.
    ''' </summary>
    Public Sub New()
        MyBase.New(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    Public Shared Shadows Function AttachShadow(ByVal instance As Object) As LineBreakMode_Accessor
        Return New LineBreakMode_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(instance, m_privateType))
    End Function
#End Region


    ''' <summary>
    ''' value__ is the instance field the runtime uses to store an enum's underlying number, so
    ''' reading or writing it changes the wrapped value directly.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("value__")> _
    Public Property value__() As Integer
        Get
            Return CType(m_privateObject.GetField("value__"), Integer)
        End Get
        Set(ByVal value As Integer)
            m_privateObject.SetField("value__", value)
        End Set
    End Property


    ''' <summary>
    ''' Enum members are static literal fields, so GetStaticField reads them by name; the Object
    ''' result is cast back to the real LineBreakMode type.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Windows")> _
    Public Shared ReadOnly Property Windows() As LineBreakMode
        Get
            Return CType(m_privateType.GetStaticField("Windows"), LineBreakMode)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Macintosh")> _
    Public Shared ReadOnly Property Macintosh() As LineBreakMode
        Get
            Return CType(m_privateType.GetStaticField("Macintosh"), LineBreakMode)
        End Get
    End Property


    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Unix")> _
    Public Shared ReadOnly Property Unix() As LineBreakMode
        Get
            Return CType(m_privateType.GetStaticField("Unix"), LineBreakMode)
        End Get
    End Property


End Class
End Namespace
