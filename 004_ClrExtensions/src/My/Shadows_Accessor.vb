' Provides reflective accessors for the My-namespace types in the ClrExtensions assembly:
' MyApplication, MyComputer, MyProject and two types nested inside MyProject. MyProject_Accessor
' is the entry point. Its shared properties call the target's static getters, or read its static
' provider fields, through InvokeStatic and GetStaticField, and wrap each result in the matching
' accessor through that accessor's AttachShadow. Every accessor caches its PrivateType in a shared
' constructor, so each target type is resolved once before first use. Instance members work only
' on accessors created around a real target object.
Option Strict On
Option Explicit On


Imports Microsoft.VisualStudio.TestTools.UnitTesting
Namespace My
<ShadowingAttribute("ClrExtensions.My.MyApplication")> _
Public Class MyApplication_Accessor
    Inherits BaseShadow
    ''' <summary>
    ''' Shared cache of the resolved MyApplication type; AttachShadow binds new wrappers to it.
    ''' </summary>
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.My.MyApplication")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return MyApplication_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As MyApplication_Accessor

        ' Used by MyProject_Accessor.Application to turn the raw MyApplication instance into an
        ' accessor.
        Return New MyApplication_Accessor(New PrivateObject(a, MyApplication_Accessor.m_privateType))
    End Function
End Class
<ShadowingAttribute("ClrExtensions.My.MyComputer")> _
Public Class MyComputer_Accessor
    Inherits BaseShadow
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.My.MyComputer")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return MyComputer_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As MyComputer_Accessor

        ' Used by MyProject_Accessor.Computer and by the computer provider accessor to wrap raw
        ' MyComputer objects.
        Return New MyComputer_Accessor(New PrivateObject(a, MyComputer_Accessor.m_privateType))
    End Function
End Class
<ShadowingAttribute("ClrExtensions.My.MyProject")> _
Public Class MyProject_Accessor
    Inherits BaseShadow
    Protected Shared m_privateType As PrivateType
    Shared Sub New()
        m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.My.MyProject")
    End Sub
    Public Sub New(ByVal a As PrivateObject)

        MyBase.New(a)
    End Sub
    Public Shared ReadOnly Property ShadowedType() As PrivateType
        Get
            Return MyProject_Accessor.m_privateType
        End Get
    End Property
    Public Shared Shadows Function AttachShadow(ByVal a As Object) As MyProject_Accessor

        Return New MyProject_Accessor(New PrivateObject(a, MyProject_Accessor.m_privateType))
    End Function
    <ShadowingAttribute("Computer")> _
    Public Shared ReadOnly Property Computer() As MyComputer_Accessor
        <ShadowingAttribute("get_Computer@0")> _
        Get
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            ' Invokes the property's getter method, get_Computer, with no arguments on the target
            ' type itself, since the property is shared.
            Dim result As Object = MyProject_Accessor.m_privateType.InvokeStatic("get_Computer", argTypes, args)
            ' A null result stays Nothing, because CType of a null reference yields Nothing. Any
            ' other result is wrapped, so the caller gets a MyComputer_Accessor instead of the
            ' target object.
            Return CType(If((result Is Nothing), CType(result,MyComputer_Accessor), MyComputer_Accessor.AttachShadow(result)),MyComputer_Accessor)
        End Get
    End Property
    <ShadowingAttribute("Application")> _
    Public Shared ReadOnly Property Application() As MyApplication_Accessor
        <ShadowingAttribute("get_Application@0")> _
        Get
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            Dim result As Object = MyProject_Accessor.m_privateType.InvokeStatic("get_Application", argTypes, args)
            Return CType(If((result Is Nothing), CType(result,MyApplication_Accessor), MyApplication_Accessor.AttachShadow(result)),MyApplication_Accessor)
        End Get
    End Property
    <ShadowingAttribute("User")> _
    Public Shared ReadOnly Property User() As Global.Microsoft.VisualBasic.ApplicationServices.User
        <ShadowingAttribute("get_User@0")> _
        Get
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            ' User is a public framework type, so the result is cast without wrapping.
            Return CType(MyProject_Accessor.m_privateType.InvokeStatic("get_User", argTypes, args),Global.Microsoft.VisualBasic.ApplicationServices.User)
        End Get
    End Property
    <ShadowingAttribute("WebServices")> _
    Public Shared ReadOnly Property WebServices() As MyWebServices
        <ShadowingAttribute("get_WebServices@0")> _
        Get
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            Dim result As Object = MyProject_Accessor.m_privateType.InvokeStatic("get_WebServices", argTypes, args)
            ' Wrapped with the nested MyWebServices accessor, which stands for the target's nested
            ' type of the same name.
            Return CType(If((result Is Nothing), CType(result,MyWebServices), MyWebServices.AttachShadow(result)),MyWebServices)
        End Get
    End Property
    <ShadowingAttribute("m_ComputerObjectProvider")> _
    Public Shared ReadOnly Property m_ComputerObjectProvider() As ThreadSafeObjectProvider(Of MyComputer_Accessor)
        Get
            ' GetStaticField reads the shared field by name on the type, so no target instance is
            ' needed.
            Dim fieldValue As Object = MyProject_Accessor.m_privateType.GetStaticField("m_ComputerObjectProvider")
            Dim fieldType As System.Type = GetType(ThreadSafeObjectProvider(Of MyComputer_Accessor))
            ' The ThreadSafeObjectProvider named here is the nested accessor below, which derives
            ' from BaseShadow. The raw provider is therefore rewrapped by calling that closed
            ' type's shared AttachShadow through MethodInfo.Invoke, with Nothing as the target.
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,ThreadSafeObjectProvider(Of MyComputer_Accessor))
        End Get
    End Property
    <ShadowingAttribute("m_AppObjectProvider")> _
    Public Shared ReadOnly Property m_AppObjectProvider() As ThreadSafeObjectProvider(Of MyApplication_Accessor)
        Get
            Dim fieldValue As Object = MyProject_Accessor.m_privateType.GetStaticField("m_AppObjectProvider")
            Dim fieldType As System.Type = GetType(ThreadSafeObjectProvider(Of MyApplication_Accessor))
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,ThreadSafeObjectProvider(Of MyApplication_Accessor))
        End Get
    End Property
    <ShadowingAttribute("m_UserObjectProvider")> _
    Public Shared ReadOnly Property m_UserObjectProvider() As ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User)
        Get
            ' Same pattern, but the type argument is the framework User type rather than an
            ' accessor.
            Dim fieldValue As Object = MyProject_Accessor.m_privateType.GetStaticField("m_UserObjectProvider")
            Dim fieldType As System.Type = GetType(ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User))
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User))
        End Get
    End Property
    <ShadowingAttribute("m_MyWebServicesObjectProvider")> _
    Public Shared ReadOnly Property m_MyWebServicesObjectProvider() As ThreadSafeObjectProvider(Of MyWebServices)
        Get
            Dim fieldValue As Object = MyProject_Accessor.m_privateType.GetStaticField("m_MyWebServicesObjectProvider")
            Dim fieldType As System.Type = GetType(ThreadSafeObjectProvider(Of MyWebServices))
            If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                Dim attachArgs(0) As Object
                attachArgs(0) = fieldValue
                fieldValue = attachMethod.Invoke(Nothing, attachArgs)
            End If
            Return CType(fieldValue,ThreadSafeObjectProvider(Of MyWebServices))
        End Get
    End Property
    <ShadowingAttribute("ClrExtensions.My.MyProject+MyWebServices")> _
    Public Class MyWebServices
        Inherits BaseShadow
        Protected Shared m_privateType As PrivateType
        Shared Sub New()
            ' The '+' is the CLR separator for a type nested inside MyProject.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.My.MyProject+MyWebServices")
        End Sub
        Public Sub New(ByVal a As PrivateObject)

            MyBase.New(a)
        End Sub
        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return MyWebServices.m_privateType
            End Get
        End Property
        Public Shared Shadows Function AttachShadow(ByVal a As Object) As MyWebServices

            Return New MyWebServices(New PrivateObject(a, MyWebServices.m_privateType))
        End Function
        <ShadowingAttribute("Equals@1")> _
        Public Overrides Function Equals(ByVal o As Object) As Boolean
            Dim argTypes(0) As System.Type
            Dim args(0) As Object
            argTypes(0) = GetType(Object)
            Dim value As Object = o
            If o IsNot Nothing Then
                Dim shadow As BaseShadow = TryCast(value, BaseShadow)
                If shadow IsNot Nothing Then
                    value = shadow.Target
                End If
            End If
            args(0) = value
            Return CType(Me.m_privateObject.Invoke("Equals", argTypes, args),Boolean)
        End Function
        <ShadowingAttribute("GetHashCode@0")> _
        Public Overrides Function GetHashCode() As Integer
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            ' Forwarded to the target, so the hash stays consistent with the forwarded Equals.
            Return CType(Me.m_privateObject.Invoke("GetHashCode", argTypes, args),Integer)
        End Function
        <ShadowingAttribute("GetType@0")> _
        Public Function [GetType]() As System.Type
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            Return CType(Me.m_privateObject.Invoke("GetType", argTypes, args),System.Type)
        End Function
        <ShadowingAttribute("ToString@0")> _
        Public Overrides Function ToString() As String
            Dim argTypes(-1) As System.Type
            Dim args(-1) As Object
            ' Forwarded, so the text is the target object's own ToString output.
            Return CType(Me.m_privateObject.Invoke("ToString", argTypes, args),String)
        End Function
    End Class
    <ShadowingAttribute("ClrExtensions.My.MyProject+ThreadSafeObjectProvider`1")> _
    Public Class ThreadSafeObjectProvider(Of T)
        Inherits BaseShadow
        Protected Shared m_privateType As PrivateType
        Shared Sub New()
            ' The accessor closed over T, for example ThreadSafeObjectProvider(Of
            ' MyComputer_Accessor), goes to GetTargetType. The resulting FullName selects the
            ' PrivateType, giving one cache per T.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", BaseShadow.GetTargetType(GetType(MyProject_Accessor.ThreadSafeObjectProvider(Of )).MakeGenericType(New Type() {GetType(T)})).FullName)
        End Sub
        Public Sub New(ByVal a As PrivateObject)

            MyBase.New(a)
        End Sub
        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return ThreadSafeObjectProvider(Of T).m_privateType
            End Get
        End Property
        Public Shared Shadows Function AttachShadow(ByVal a As Object) As ThreadSafeObjectProvider(Of T)

            Return New ThreadSafeObjectProvider(Of T)(New PrivateObject(a, ThreadSafeObjectProvider(Of T).m_privateType))
        End Function
        <ShadowingAttribute("m_Context")> _
        Public ReadOnly Property m_Context() As Global.Microsoft.VisualBasic.MyServices.Internal.ContextValue(Of T)
            Get
                ' Instance field read from the wrapped provider. ContextValue(Of T) is a Visual
                ' Basic runtime type, so it is cast rather than rewrapped.
                Dim fieldValue As Object = Me.m_privateObject.GetField("m_Context")
                Dim fieldType As System.Type = GetType(Global.Microsoft.VisualBasic.MyServices.Internal.ContextValue(Of T))
                If fieldType.IsSubclassOf(GetType(BaseShadow)) Then
                    Dim attachMethod As System.Reflection.MethodInfo = fieldType.GetMethod("AttachShadow")
                    Dim attachArgs(0) As Object
                    attachArgs(0) = fieldValue
                    fieldValue = attachMethod.Invoke(Nothing, attachArgs)
                End If
                Return CType(fieldValue,Global.Microsoft.VisualBasic.MyServices.Internal.ContextValue(Of T))
            End Get
        End Property
    End Class
End Class
End namespace
