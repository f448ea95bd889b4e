' Lets test code reach the non-public UrlEncodingMethod type through reflection. One shared
' PrivateType describes that type, each accessor instance wraps a PrivateObject, and the
' properties read or write fields by name. The type constructor must set up the shared type before
' any instance or static member can be used.
Option Strict Off
Imports Microsoft.VisualStudio.TestTools.UnitTesting
Imports System

Namespace ClrExtensions
<Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.UrlEncodingMethod")>  _
Public Class UrlEncodingMethod_Accessor
    Inherits BaseShadow

#Region "Private types needed to access private or internal types"
    ''' <summary>
    ''' Shared by every accessor instance and by the static properties, and set only in the type
    ''' constructor.
    ''' </summary>
    Protected Shared m_privateType As PrivateType
#End Region

#Region "Shadowing utilities"
    ''' <summary> 
    ''' The private type object which this class shadows 
    ''' </summary> 
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return m_privateType
        End Get
    End Property
#End Region

#Region "Type Constructor"
    Shared Sub New()
        ' The type is found by assembly display name and full type name, so a change to either
        ' makes this lookup fail when the class is first used.
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.UrlEncodingMethod")
    End Sub
#End Region

#Region "Shadow constructors"
    ''' <summary> 
    ''' Shadow Constructor 
    ''' </summary> 
    ''' <param name="args"></param> 
    Public Sub New(ByVal args As PrivateObject)
        MyBase.New(args)
    End Sub

    ''' <summary> 
    ''' Shadow Constructor 
    ''' </summary> 
    Public Sub New()
        ' Creates a fresh instance of the shadowed type instead of wrapping an existing one.
        MyClass.New(New PrivateObject(m_privateType.ReferencedType, DirectCast(Nothing, Object())))
    End Sub
#End Region

#Region "Shadow Attaching"
    ''' <summary> 
    ''' Attach existing private object to this shadow 
    ''' </summary> 
    ''' <param name="args"></param> 
    ''' <returns></returns> 
    Public Shared Function AttachShadow(ByVal args As Object) As UrlEncodingMethod_Accessor
        ' Pairs the given object with the shared PrivateType, so members are looked up on the
        ' shadowed type.
        Dim privObj As PrivateObject = New PrivateObject(args, m_privateType)
        Return New UrlEncodingMethod_Accessor(privObj)
    End Function
#End Region

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("value__")>  _
    Public Property value__() As Integer
        Get
            ' The field is read by name through reflection, so a renamed field fails only at run
            ' time.
            Return CType(m_privateObject.GetField("value__"),Integer)
        End Get
        Set(ByVal value As Integer)
            m_privateObject.SetField("value__", value)
        End Set
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("Clr")>  _
    Public Shared ReadOnly Property Clr() As UrlEncodingMethod
        Get
            ' Static fields are read from the shared type, so no accessor instance is needed.
            Return CType(m_privateType.GetStaticField("Clr"),UrlEncodingMethod)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("OAuth")>  _
    Public Shared ReadOnly Property OAuth() As UrlEncodingMethod
        Get
            Return CType(m_privateType.GetStaticField("OAuth"),UrlEncodingMethod)
        End Get
    End Property

End Class
End Namespace
