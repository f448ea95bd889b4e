' Gives tests reflective access to UrlPermission. Its named static values and its instance field
' are reached by name on a PrivateType that is resolved once in the shared constructor. An
' accessor wraps either an existing value through AttachShadow or a fresh instance from the
' parameterless constructor. Field reads and writes then go through the wrapped PrivateObject
' rather than a typed reference.
Option Explicit On
Option Strict On

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32.Http
<Shadowing("ClrExtensions.Win32.Http.UrlPermission")>
Public Class UrlPermission_Accessor
    Inherits BaseShadow

    Protected Shared m_privateType As PrivateType

    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.UrlPermission")
    End Sub

    Public Sub New(value_object As PrivateObject)
        MyBase.New(value_object)
    End Sub

    Public Sub New()
        ' Passing Nothing as the argument array makes PrivateObject construct the referenced type
        ' with its parameterless constructor.
        MyBase.New(New PrivateObject(UrlPermission_Accessor.m_privateType.ReferencedType, CType(Nothing, Object())))
    End Sub

    Public Shared ReadOnly Property ShadowedType As PrivateType
        Get
            Return UrlPermission_Accessor.m_privateType
        End Get
    End Property

    Public Shared Function AttachShadow(value As Object) As UrlPermission_Accessor
        Return New UrlPermission_Accessor(New PrivateObject(value, UrlPermission_Accessor.m_privateType))
    End Function

    <Shadowing("value__")>
    Public Property value__() As Integer
        Get
            ' Each access reads the field by name from the wrapped object at call time, so the
            ' value reflects any earlier SetField on the same wrapper.
            Return CType(m_privateObject.GetField("value__"), Integer)
        End Get
        Set(value As Integer)
            m_privateObject.SetField("value__", value)
        End Set
    End Property

    <Shadowing("None")>
    Public Shared ReadOnly Property None() As UrlPermission
        Get
            ' The static field is fetched anew on every read and unboxed to UrlPermission; a field
            ' of another type would fail at this cast.
            Return CType(UrlPermission_Accessor.m_privateType.GetStaticField("None"), UrlPermission)
        End Get
    End Property

    <Shadowing("Registration")>
    Public Shared ReadOnly Property Registration() As UrlPermission
        Get
            Return CType(UrlPermission_Accessor.m_privateType.GetStaticField("Registration"), UrlPermission)
        End Get
    End Property

    <Shadowing("Delegation")>
    Public Shared ReadOnly Property Delegation() As UrlPermission
        Get
            Return CType(UrlPermission_Accessor.m_privateType.GetStaticField("Delegation"), UrlPermission)
        End Get
    End Property

    <Shadowing("All")>
    Public Shared ReadOnly Property All() As UrlPermission
        Get
            Return CType(UrlPermission_Accessor.m_privateType.GetStaticField("All"), UrlPermission)
        End Get
    End Property
End Class
End Namespace
