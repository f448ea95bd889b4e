' Lets tests reach the static HasAttribute and NameVBFormat members of ClrExtensions.TypeExtension
' by reflection. The shared constructor binds the target type once from its assembly-qualified
' name. Each wrapper passes its arguments with exact parameter types to InvokeStatic, then
' converts the Object result with DirectCast to Boolean or String.
Option Strict Off
Option Explicit On

Namespace ClrExtensions
<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ClrExtensions.TypeExtension")> _
Public Class TypeExtension_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    Protected Shared m_privateType As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType

    Shared Sub New()
        m_privateType = New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.TypeExtension")
    End Sub

    Public Sub New(ByVal a As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject)
        MyBase.New(a)
    End Sub

    Public Shared ReadOnly Property ShadowedType() As Microsoft.VisualStudio.TestTools.UnitTesting.PrivateType
        Get
            Return m_privateType
        End Get
    End Property

    Public Shared Function AttachShadow(ByVal a As Object) As TypeExtension_Accessor
        Return New TypeExtension_Accessor(New Microsoft.VisualStudio.TestTools.UnitTesting.PrivateObject(a, m_privateType))
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("HasAttribute@2")> _
    Public Shared Function HasAttribute(ByVal [type] As Global.System.Type, ByVal attribute As Global.System.Type) As Boolean
        Dim a() As System.Type = New System.Type(1) {}
        Dim b() As Object = New Object(1) {}
        ' Both slots are declared as System.Type to match the target signature, and the actual
        ' Type objects, Nothing included, go into b unchanged.
        a(0) = GetType(Global.System.Type)
        a(1) = GetType(Global.System.Type)
        b(0) = [type]
        b(1) = attribute
        ' DirectCast needs the boxed result to be exactly a Boolean, and any other runtime type
        ' raises InvalidCastException.
        Return DirectCast(m_privateType.InvokeStatic("HasAttribute", a, b), Boolean)
    End Function

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("NameVBFormat@1")> _
    Public Shared Function NameVBFormat(ByVal [type] As Global.System.Type) As String
        Dim a() As System.Type = New System.Type(0) {}
        Dim b() As Object = New Object(0) {}
        a(0) = GetType(Global.System.Type)
        b(0) = [type]
        ' DirectCast only checks that the reference is a String and does no conversion.
        Return DirectCast(m_privateType.InvokeStatic("NameVBFormat", a, b), String)
    End Function
End Class
End Namespace
