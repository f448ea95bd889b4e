' Exposes the shared ZeroMemory routine of KernelApi to tests by calling it through reflection.
' There is no instance to hold, so the call goes through the shared PrivateType resolved in the
' shared constructor rather than through a wrapped object.
Option Explicit On
Option Strict On

Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32

<Shadowing("ClrExtensions.Win32.KernelApi")>
Public Class KernelApi_Accessor
    Inherits BaseShadow

    Protected Shared m_privateType As PrivateType

    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.KernelApi")
    End Sub

    Public Sub New(value_object As PrivateObject)
        MyBase.New(value_object)
    End Sub

    Public Shared ReadOnly Property ShadowedType As PrivateType
        Get
            Return KernelApi_Accessor.m_privateType
        End Get
    End Property

    Public Shared Function AttachShadow(value As Object) As KernelApi_Accessor
        Return New KernelApi_Accessor(New PrivateObject(value, KernelApi_Accessor.m_privateType))
    End Function

    <Shadowing("ZeroMemory@2")>
    Public Shared Sub ZeroMemory(dest As IntPtr, size As Integer)
        ' Parameter types are listed beside the values so that InvokeStatic binds the overload
        ' taking IntPtr then Integer. The order in args must match the order in paramArray.
        Dim args As Type() = New Type(1) {}
        Dim [paramArray] As Object() = New Object(1) {}
        args(0) = GetType(IntPtr)
        [paramArray](0) = dest
        args(1) = GetType(Integer)
        [paramArray](1) = size
        ' The result of InvokeStatic is discarded because the member is exposed as a Sub.
        m_privateType.InvokeStatic("ZeroMemory", args, [paramArray])
    End Sub
End Class

End Namespace
