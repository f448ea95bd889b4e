' Wraps the non-public HTTP API types of the ClrExtensions assembly so that tests can reach them
' by reflection through the MSTest PrivateType and PrivateObject helpers. Each accessor class
' keeps its own shared PrivateType, resolved once from an assembly display name and a full type
' name. Instance members work on a PrivateObject held by BaseShadow, and static members go through
' that shared PrivateType. An instance is either created fresh with the parameterless constructor
' or wrapped with AttachShadow, and each property then reads or writes one named field. Member
' names are plain strings, so a renamed field or method in the target type fails only when the
' member is called.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32.Http

    ''' <summary>
    ''' Stands in for an enum: value__ is the CLR's name for an enum's backing field, and its
    ''' Integer type shows an Int32 underlying type. The shared properties read the named enum
    ''' constants by reflection.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_ID")> _
    Public Class HTTP_SERVICE_CONFIG_ID_Accessor
        Inherits BaseShadow

        ''' <summary>
        ''' Each accessor class declares its own copy of this field, so the type resolved here
        ''' applies only to this class and never to the other accessors.
        ''' </summary>
        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            ' Resolution happens once, the first time the class is used. If PrivateType throws
            ' because the assembly identity or type name no longer matches, the error surfaces as
            ' a TypeInitializationException at that first use, and the class stays unusable for
            ' the rest of the run.
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_ID")
        End Sub

        ''' <summary>
        ''' Wraps an existing PrivateObject; BaseShadow keeps it as m_privateObject, which every
        ''' instance property below reads and writes.
        ''' </summary>
        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            ' Passing Nothing as the argument array asks for construction with no arguments, so
            ' the new instance starts from the target type's default state; for this enum that is
            ' the value 0.
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        ''' <summary>
        ''' Exposes the resolved type so callers can make their own static reflection calls that
        ''' this class does not wrap.
        ''' </summary>
        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        ''' <summary>
        ''' A value-type argument arrives boxed in a, so the wrapper holds that box. Setters change
        ''' the boxed copy and leave the caller's original variable unchanged; read changes back
        ''' through the getters.
        ''' </summary>
        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_ID_Accessor
            Return New HTTP_SERVICE_CONFIG_ID_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("value__")> _
        Public Property value__() As Integer
            Get
                ' DirectCast from Object requires the boxed field to be exactly an Integer; any
                ' other stored type throws InvalidCastException rather than converting.
                Return DirectCast(m_privateObject.GetField("value__"), Integer)
            End Get
            Set(ByVal value As Integer)
                ' CObj boxes the value before reflection stores it in the wrapped instance's
                ' field.
                m_privateObject.SetField("value__", CObj(value))
            End Set
        End Property

        <Shadowing("HttpServiceConfigIPListenList")> _
        Public Shared ReadOnly Property HttpServiceConfigIPListenList() As HTTP_SERVICE_CONFIG_ID
            Get
                ' Enum members are static fields of the enum type, so reading one by name returns
                ' that constant as a boxed value, which is then unboxed to the real enum type.
                Return DirectCast(m_privateType.GetStaticField("HttpServiceConfigIPListenList"), HTTP_SERVICE_CONFIG_ID)
            End Get
        End Property

        <Shadowing("HttpServiceConfigSSLCertInfo")> _
        Public Shared ReadOnly Property HttpServiceConfigSSLCertInfo() As HTTP_SERVICE_CONFIG_ID
            Get
                Return DirectCast(m_privateType.GetStaticField("HttpServiceConfigSSLCertInfo"), HTTP_SERVICE_CONFIG_ID)
            End Get
        End Property

        <Shadowing("HttpServiceConfigUrlAclInfo")> _
        Public Shared ReadOnly Property HttpServiceConfigUrlAclInfo() As HTTP_SERVICE_CONFIG_ID
            Get
                Return DirectCast(m_privateType.GetStaticField("HttpServiceConfigUrlAclInfo"), HTTP_SERVICE_CONFIG_ID)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern as the accessor above, for an enum whose two named constants, Exact and Next,
    ''' are exposed as shared properties; value__ shows an Int32 underlying type here too.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_QUERY_TYPE")> _
    Public Class HTTP_SERVICE_CONFIG_QUERY_TYPE_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_QUERY_TYPE")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            ' Gives a fresh instance in the default state, i.e. numeric value 0, which may or may
            ' not equal either named constant below.
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_QUERY_TYPE_Accessor
            Return New HTTP_SERVICE_CONFIG_QUERY_TYPE_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("value__")> _
        Public Property value__() As Integer
            Get
                Return DirectCast(m_privateObject.GetField("value__"), Integer)
            End Get
            Set(ByVal value As Integer)
                m_privateObject.SetField("value__", CObj(value))
            End Set
        End Property

        <Shadowing("HttpServiceConfigQueryExact")> _
        Public Shared ReadOnly Property HttpServiceConfigQueryExact() As HTTP_SERVICE_CONFIG_QUERY_TYPE
            Get
                ' Read through reflection on every call rather than cached, so each access repeats
                ' the field lookup.
                Return DirectCast(m_privateType.GetStaticField("HttpServiceConfigQueryExact"), HTTP_SERVICE_CONFIG_QUERY_TYPE)
            End Get
        End Property

        <Shadowing("HttpServiceConfigQueryNext")> _
        Public Shared ReadOnly Property HttpServiceConfigQueryNext() As HTTP_SERVICE_CONFIG_QUERY_TYPE
            Get
                Return DirectCast(m_privateType.GetStaticField("HttpServiceConfigQueryNext"), HTTP_SERVICE_CONFIG_QUERY_TYPE)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a type with a single string field; there are no shared members, so all access here
    ''' goes through an instance.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_KEY")> _
    Public Class HTTP_SERVICE_CONFIG_URLACL_KEY_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_KEY")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_URLACL_KEY_Accessor
            Return New HTTP_SERVICE_CONFIG_URLACL_KEY_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("pUrlPrefix")> _
        Public Property pUrlPrefix() As String
            Get
                ' A field that holds Nothing comes back as Nothing, because DirectCast to String
                ' passes a null reference through.
                Return DirectCast(m_privateObject.GetField("pUrlPrefix"), String)
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing stores a null reference; no validation of the prefix text
                ' happens on this side.
                m_privateObject.SetField("pUrlPrefix", CObj(value))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same single-string-field shape as the key accessor, holding the security descriptor text for
    ''' a URL ACL entry.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_PARAM")> _
    Public Class HTTP_SERVICE_CONFIG_URLACL_PARAM_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_PARAM")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_URLACL_PARAM_Accessor
            Return New HTTP_SERVICE_CONFIG_URLACL_PARAM_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("pStringSecurityDescriptor")> _
        Public Property pStringSecurityDescriptor() As String
            Get
                ' The string is returned as stored in the field; nothing is parsed or checked
                ' here.
                Return DirectCast(m_privateObject.GetField("pStringSecurityDescriptor"), String)
            End Get
            Set(ByVal value As String)
                m_privateObject.SetField("pStringSecurityDescriptor", CObj(value))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a query record that combines three fields: a query type, a key, and an Integer token.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_QUERY")> _
    Public Class HTTP_SERVICE_CONFIG_URLACL_QUERY_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_QUERY")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_URLACL_QUERY_Accessor
            Return New HTTP_SERVICE_CONFIG_URLACL_QUERY_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("QueryDesc")> _
        Public Property QueryDesc() As HTTP_SERVICE_CONFIG_QUERY_TYPE
            Get
                ' The field's value is returned as the real query-type enum, not as an accessor;
                ' wrap it with HTTP_SERVICE_CONFIG_QUERY_TYPE_Accessor.AttachShadow to reach its
                ' hidden members.
                Return DirectCast(m_privateObject.GetField("QueryDesc"), HTTP_SERVICE_CONFIG_QUERY_TYPE)
            End Get
            Set(ByVal value As HTTP_SERVICE_CONFIG_QUERY_TYPE)
                m_privateObject.SetField("QueryDesc", CObj(value))
            End Set
        End Property

        <Shadowing("KeyDesc")> _
        Public Property KeyDesc() As HTTP_SERVICE_CONFIG_URLACL_KEY
            Get
                ' Returns the key as the real type, so tests that need pUrlPrefix must wrap the
                ' result with HTTP_SERVICE_CONFIG_URLACL_KEY_Accessor.AttachShadow.
                Return DirectCast(m_privateObject.GetField("KeyDesc"), HTTP_SERVICE_CONFIG_URLACL_KEY)
            End Get
            Set(ByVal value As HTTP_SERVICE_CONFIG_URLACL_KEY)
                m_privateObject.SetField("KeyDesc", CObj(value))
            End Set
        End Property

        <Shadowing("dwToken")> _
        Public Property dwToken() As Integer
            Get
                ' Unboxed with DirectCast, so the field must hold a boxed Integer for the read to
                ' succeed.
                Return DirectCast(m_privateObject.GetField("dwToken"), Integer)
            End Get
            Set(ByVal value As Integer)
                m_privateObject.SetField("dwToken", CObj(value))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a key record with a parameter record; each property moves a whole record value in or
    ''' out in one reflection call.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_SET")> _
    Public Class HTTP_SERVICE_CONFIG_URLACL_SET_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTP_SERVICE_CONFIG_URLACL_SET")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTP_SERVICE_CONFIG_URLACL_SET_Accessor
            Return New HTTP_SERVICE_CONFIG_URLACL_SET_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("KeyDesc")> _
        Public Property KeyDesc() As HTTP_SERVICE_CONFIG_URLACL_KEY
            Get
                Return DirectCast(m_privateObject.GetField("KeyDesc"), HTTP_SERVICE_CONFIG_URLACL_KEY)
            End Get
            Set(ByVal value As HTTP_SERVICE_CONFIG_URLACL_KEY)
                ' The value is stored as given; the two records are not checked against each other
                ' here.
                m_privateObject.SetField("KeyDesc", CObj(value))
            End Set
        End Property

        <Shadowing("ParamDesc")> _
        Public Property ParamDesc() As HTTP_SERVICE_CONFIG_URLACL_PARAM
            Get
                ' Reading and then changing the returned record does not update this instance
                ' unless the changed value is passed back through the setter.
                Return DirectCast(m_privateObject.GetField("ParamDesc"), HTTP_SERVICE_CONFIG_URLACL_PARAM)
            End Get
            Set(ByVal value As HTTP_SERVICE_CONFIG_URLACL_PARAM)
                m_privateObject.SetField("ParamDesc", CObj(value))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike the other accessors it has no parameterless constructor, so it is used mainly for its
    ''' shared methods, which call static methods on the hidden type.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HttpApi")> _
    Public Class HttpApi_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HttpApi")
        End Sub

        ''' <summary>
        ''' Instance construction is possible only by wrapping an existing PrivateObject, either
        ''' directly or through AttachShadow.
        ''' </summary>
        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HttpApi_Accessor
            Return New HttpApi_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("HttpInitialize@3")> _
        Public Shared Function HttpInitialize(ByVal version As HTTPAPI_VERSION, ByVal flags As HttpInitializeFlags, ByVal pReservedn As IntPtr) As ClrExtensions.Win32.SystemErrorCode
            ' VB array bounds are upper indexes, so a(2) and b(2) each hold three elements, one
            ' per parameter.
            Dim a(2) As System.Type
            Dim b(2) As Object
            ' The type array picks the overload by exact parameter types, and its order must match
            ' the method's parameter order; a mismatch fails at call time instead of at compile
            ' time.
            a(0) = GetType(HTTPAPI_VERSION)
            a(1) = GetType(HttpInitializeFlags)
            a(2) = GetType(IntPtr)
            ' Arguments are boxed into b in the same positions as their types in a, so a(i)
            ' describes b(i).
            b(0) = CObj(version)
            b(1) = CObj(flags)
            b(2) = CObj(pReservedn)
            ' InvokeStatic returns Object, which is unboxed to the error-code type; a different
            ' return type at run time would throw InvalidCastException.
            Return DirectCast(m_privateType.InvokeStatic("HttpInitialize", a, b), ClrExtensions.Win32.SystemErrorCode)
        End Function

        <Shadowing("HttpTerminate@2")> _
        Public Shared Function HttpTerminate(ByVal flags As HttpInitializeFlags, ByVal pReservedn As IntPtr) As ClrExtensions.Win32.SystemErrorCode
            ' Two parameters, so both arrays are declared with upper bound 1.
            Dim a(1) As System.Type
            Dim b(1) As Object
            a(0) = GetType(HttpInitializeFlags)
            a(1) = GetType(IntPtr)
            b(0) = CObj(flags)
            b(1) = CObj(pReservedn)
            ' The status comes back as a SystemErrorCode value for the test to check, since
            ' nothing here throws on a failure code.
            Return DirectCast(m_privateType.InvokeStatic("HttpTerminate", a, b), ClrExtensions.Win32.SystemErrorCode)
        End Function
    End Class

    ''' <summary>
    ''' Wraps a type with two UShort fields, major and minor, and exposes two shared values named
    ''' for versions 1 and 2.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HTTPAPI_VERSION")> _
    Public Class HTTPAPI_VERSION_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HTTPAPI_VERSION")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HTTPAPI_VERSION_Accessor
            Return New HTTPAPI_VERSION_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("HttpApiMajorVersion")> _
        Public Property HttpApiMajorVersion() As UShort
            Get
                ' UShort must match the field's declared type exactly, because DirectCast will not
                ' widen or narrow a boxed value.
                Return DirectCast(m_privateObject.GetField("HttpApiMajorVersion"), UShort)
            End Get
            Set(ByVal value As UShort)
                ' CObj boxes the UShort as a UShort, so the field receives a value of the same
                ' type it declares.
                m_privateObject.SetField("HttpApiMajorVersion", CObj(value))
            End Set
        End Property

        <Shadowing("HttpApiMinorVersion")> _
        Public Property HttpApiMinorVersion() As UShort
            Get
                Return DirectCast(m_privateObject.GetField("HttpApiMinorVersion"), UShort)
            End Get
            Set(ByVal value As UShort)
                m_privateObject.SetField("HttpApiMinorVersion", CObj(value))
            End Set
        End Property

        <Shadowing("HTTPAPI_VERSION_1")> _
        Public Shared ReadOnly Property HTTPAPI_VERSION_1() As HTTPAPI_VERSION
            Get
                ' A static field read by name; it returns the stored value converted to the real
                ' type, not an accessor around it.
                Return DirectCast(m_privateType.GetStaticField("HTTPAPI_VERSION_1"), HTTPAPI_VERSION)
            End Get
        End Property

        <Shadowing("HTTPAPI_VERSION_2")> _
        Public Shared ReadOnly Property HTTPAPI_VERSION_2() As HTTPAPI_VERSION
            Get
                Return DirectCast(m_privateType.GetStaticField("HTTPAPI_VERSION_2"), HTTPAPI_VERSION)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Stands in for an enum whose value__ field is a UInteger, so its underlying type is UInt32
    ''' rather than Int32.
    ''' </summary>
    <Shadowing("ClrExtensions.Win32.Http.HttpInitializeFlags")> _
    Public Class HttpInitializeFlags_Accessor
        Inherits BaseShadow

        Protected Shared m_privateType As PrivateType

        Shared Sub New()
            m_privateType = New PrivateType("ClrExtensions, Version=1.3.3213.41606, Culture=neutral, PublicKeyToken=null", "ClrExtensions.Win32.Http.HttpInitializeFlags")
        End Sub

        Public Sub New(ByVal a As PrivateObject)
            MyBase.New(a)
        End Sub

        Public Sub New()
            MyBase.New(New PrivateObject(m_privateType.ReferencedType, CType(Nothing, Object())))
        End Sub

        Public Shared ReadOnly Property ShadowedType() As PrivateType
            Get
                Return m_privateType
            End Get
        End Property

        Public Shared Function AttachShadow(ByVal a As Object) As HttpInitializeFlags_Accessor
            Return New HttpInitializeFlags_Accessor(New PrivateObject(a, m_privateType))
        End Function

        <Shadowing("value__")> _
        Public Property value__() As UInteger
            Get
                ' Reading the backing field as Integer here would throw, because the boxed value
                ' is a UInteger and DirectCast does not convert.
                Return DirectCast(m_privateObject.GetField("value__"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                ' Writing value__ directly can store a number that matches no named constant or
                ' any mix of them; reflection does not restrict it.
                m_privateObject.SetField("value__", CObj(value))
            End Set
        End Property

        <Shadowing("HTTP_INITIALIZE_SERVER")> _
        Public Shared ReadOnly Property HTTP_INITIALIZE_SERVER() As HttpInitializeFlags
            Get
                ' Returns the named server constant as the real flags type, ready to pass to
                ' HttpApi_Accessor.HttpInitialize or HttpTerminate.
                Return DirectCast(m_privateType.GetStaticField("HTTP_INITIALIZE_SERVER"), HttpInitializeFlags)
            End Get
        End Property

        <Shadowing("HTTP_INITIALIZE_CONFIG")> _
        Public Shared ReadOnly Property HTTP_INITIALIZE_CONFIG() As HttpInitializeFlags
            Get
                ' Like the server constant, this is read by reflection on each access rather than
                ' cached in the class.
                Return DirectCast(m_privateType.GetStaticField("HTTP_INITIALIZE_CONFIG"), HttpInitializeFlags)
            End Get
        End Property
    End Class

End Namespace
