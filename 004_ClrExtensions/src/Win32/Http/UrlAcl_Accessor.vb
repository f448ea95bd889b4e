' Lets tests reach the non-public UrlAcl type through reflection. A shared PrivateType is resolved
' once by assembly-qualified name, and each accessor wraps a PrivateObject built from it. ToSddl
' forwards through that wrapper, so AttachShadow or the constructor must supply the target
' instance first.
Option Explicit On
Option Strict On

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32.Http
<Shadowing("ClrExtensions.Win32.Http.UrlAcl")>
Public Class UrlAcl_Accessor
    Inherits BaseShadow

    Protected Shared m_privateType As PrivateType

    Shared Sub New()
        ' The name must match the loaded assembly exactly; if it does not, the shared constructor
        ' fails and every use of this class then raises TypeInitializationException.
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.UrlAcl")
    End Sub

    Public Sub New(value_object As PrivateObject)
        MyBase.New(value_object)
    End Sub

    Public Shared ReadOnly Property ShadowedType As PrivateType
        Get
            Return UrlAcl_Accessor.m_privateType
        End Get
    End Property

    Public Shared Function AttachShadow(value As Object) As UrlAcl_Accessor
        Return New UrlAcl_Accessor(New PrivateObject(value, UrlAcl_Accessor.m_privateType))
    End Function

    <Shadowing("ToSddl@0")>
    Public Function ToSddl() As String
        ' Empty type and argument arrays make Invoke bind the ToSddl overload that takes no
        ' parameters.
        Dim args As Type() = New Type(-1) {}
        Dim [paramArray] As Object() = New Object(-1) {}
        Return CType(m_privateObject.Invoke("ToSddl", args, [paramArray]), String)
    End Function
End Class
End Namespace
