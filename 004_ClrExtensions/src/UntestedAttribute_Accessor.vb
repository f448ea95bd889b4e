' Provides a reflective accessor for ClrExtensions.UntestedAttribute. A shared constructor
' resolves that type once into a PrivateType, and AttachShadow wraps an existing attribute
' instance in an accessor bound to it. No members of the attribute itself are exposed.
Option Strict On
Option Explicit On


Imports Microsoft.VisualStudio.TestTools.UnitTesting
Namespace ClrExtensions
<ShadowingAttribute("ClrExtensions.UntestedAttribute")> _
Public Class UntestedAttribute_Accessor
    Inherits BaseShadow
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.UntestedAttribute")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return UntestedAttribute_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As UntestedAttribute_Accessor

        ' The new wrapper reflects against the cached UntestedAttribute type.
        Return New UntestedAttribute_Accessor(New PrivateObject(a, UntestedAttribute_Accessor.m_privateType))
    End Function
End Class
End namespace
