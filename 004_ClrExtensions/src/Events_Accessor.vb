' Lets test code call the static Raise overloads of ClrExtensions.Events by reflection. Each
' wrapper fills parallel argTypes and args arrays and replaces any argument that is itself an
' accessor with the object it wraps. It then hands both arrays to InvokeStatic on the shared
' PrivateType, so the overload is chosen by exact parameter types. The event delegate is passed as
' given; only sender, and in the generic overload also e, are unwrapped.
Option Strict On
Option Explicit On

Imports Microsoft.VisualStudio.TestTools.UnitTesting
Namespace ClrExtensions
<ShadowingAttribute("ClrExtensions.Events")> _
Public Class Events_Accessor
    Inherits BaseShadow
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Events")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return Events_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As Events_Accessor

        Return New Events_Accessor(New PrivateObject(a, Events_Accessor.m_privateType))
    End Function
    <ShadowingAttribute("Raise@3")> _
    Overloads Shared Sub Raise(ByVal [event] As System.EventHandler, ByVal sender As Object, ByVal e As System.EventArgs)
        Dim argTypes(2) As System.Type
        Dim args(2) As Object
        ' Two overloads share the key "Raise@3". The EventHandler type recorded here, versus
        ' EventHandler(Of T) below, is what decides which one runs.
        argTypes(0) = GetType(System.EventHandler)
        argTypes(1) = GetType(Object)
        argTypes(2) = GetType(System.EventArgs)
        args(0) = [event]
        Dim senderValue As Object = sender
        ' Nothing passes through unchanged. An accessor sender is replaced by its Target, so
        ' handlers see the real object rather than the wrapper.
        If sender IsNot Nothing Then
            Dim shadow As BaseShadow = TryCast(senderValue, BaseShadow)
            If shadow IsNot Nothing Then
                senderValue = shadow.Target
            End If
        End If
        args(1) = senderValue
        args(2) = e
        Events_Accessor.m_privateType.InvokeStatic("Raise", argTypes, args)
    End Sub
    <ShadowingAttribute("Raise@3")> _
    Overloads Shared Sub Raise(Of T)(ByVal [event] As System.EventHandler(Of T), ByVal sender As Object, ByVal e As T)
        Dim argTypes(2) As System.Type
        Dim args(2) As Object
        argTypes(0) = GetType(System.EventHandler(Of T))
        argTypes(1) = GetType(Object)
        ' GetTargetType maps T when T is an accessor type, so the recorded parameter type matches
        ' the target method's real signature.
        argTypes(2) = GetTargetType(GetType(T))
        args(0) = [event]
        Dim senderValue As Object = sender
        If sender IsNot Nothing Then
            Dim shadow As BaseShadow = TryCast(senderValue, BaseShadow)
            If shadow IsNot Nothing Then
                senderValue = shadow.Target
            End If
        End If
        args(1) = senderValue
        Dim eValue As Object = e
        ' e is unwrapped like sender, so an accessor passed as event data reaches the target as
        ' the object it wraps.
        If eValue IsNot Nothing Then
            Dim shadow As BaseShadow = TryCast(eValue, BaseShadow)
            If shadow IsNot Nothing Then
                eValue = shadow.Target
            End If
        End If
        args(2) = eValue
        Dim typeArgs(0) As System.Type
        ' The generic argument that closes Raise(Of T) is T itself, while the parameter type above
        ' uses the mapped type.
        typeArgs(0) = GetType(T)
        Events_Accessor.m_privateType.InvokeStatic("Raise", argTypes, args, typeArgs)
    End Sub
    <ShadowingAttribute("Raise@2")> _
    Overloads Shared Sub Raise(ByVal [event] As System.EventHandler(Of System.EventArgs), ByVal sender As Object)
        Dim argTypes(1) As System.Type
        Dim args(1) As Object
        ' Two overloads also share the key "Raise@2". Only this entry, the generic EventHandler(Of
        ' EventArgs) rather than the plain EventHandler below, tells them apart.
        argTypes(0) = GetType(System.EventHandler(Of System.EventArgs))
        argTypes(1) = GetType(Object)
        args(0) = [event]
        Dim senderValue As Object = sender
        If sender IsNot Nothing Then
            Dim shadow As BaseShadow = TryCast(senderValue, BaseShadow)
            If shadow IsNot Nothing Then
                senderValue = shadow.Target
            End If
        End If
        args(1) = senderValue
        Events_Accessor.m_privateType.InvokeStatic("Raise", argTypes, args)
    End Sub
    <ShadowingAttribute("Raise@2")> _
    Overloads Shared Sub Raise(ByVal [event] As System.EventHandler, ByVal sender As Object)
        Dim argTypes(1) As System.Type
        Dim args(1) As Object
        argTypes(0) = GetType(System.EventHandler)
        argTypes(1) = GetType(Object)
        args(0) = [event]
        Dim senderValue As Object = sender
        If sender IsNot Nothing Then
            Dim shadow As BaseShadow = TryCast(senderValue, BaseShadow)
            If shadow IsNot Nothing Then
                senderValue = shadow.Target
            End If
        End If
        args(1) = senderValue
        ' No typeArgs are passed, so the non-generic two-parameter Raise is called.
        Events_Accessor.m_privateType.InvokeStatic("Raise", argTypes, args)
    End Sub
End Class
End namespace
