' Lets tests read a set of static fields named like Win32 system error codes by looking each one
' up by name through reflection, instead of referring to the fields directly. Every property takes
' the same path: the Shadowing attribute records which member the property stands for, and the
' getter asks m_privateType for the static field with that exact name, then converts the returned
' Object to SystemErrorCode. Nothing is cached, so each read does a fresh lookup and returns the
' field's current value. The properties share only m_privateType and need no instance of the
' accessor, so they can be read in any order.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' The string given to Shadowing is kept identical to the property name and to the string in
    ''' the getter. Renaming one of the three without the others breaks the link, and the compiler
    ''' cannot catch it because all three are plain text.
    ''' </summary>
    <Shadowing("ERROR_CANT_DISABLE_MANDATORY")>
    Public Shared ReadOnly Property ERROR_CANT_DISABLE_MANDATORY() As SystemErrorCode
        Get
            ' GetStaticField returns Object, so CType is needed to hand callers a typed
            ' SystemErrorCode; under Option Strict On an implicit narrowing from Object would not
            ' compile. The field name is a string literal, so whether the field exists is checked
            ' only when this line runs.
            Return CType(m_privateType.GetStaticField("ERROR_CANT_DISABLE_MANDATORY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Because the property is Shared, a test reads it on the class itself without creating an
    ''' accessor. Because it is ReadOnly, the test cannot assign to the underlying field through it.
    ''' </summary>
    <Shadowing("ERROR_NO_LOGON_SERVERS")>
    Public Shared ReadOnly Property ERROR_NO_LOGON_SERVERS() As SystemErrorCode
        Get
            ' Each call repeats the reflection lookup. A test that reads this value many times in
            ' a loop pays that cost on every read; holding it in a local variable gives the same
            ' result as long as the field is not reassigned in between.
            Return CType(m_privateType.GetStaticField("ERROR_NO_LOGON_SERVERS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_LOGON_SESSION")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_LOGON_SESSION() As SystemErrorCode
        Get
            ' Example: reading ERROR_NO_SUCH_LOGON_SESSION calls GetStaticField with
            ' "ERROR_NO_SUCH_LOGON_SESSION" and receives the field's value as an Object. CType
            ' then converts that value back to SystemErrorCode before it is returned to the test.
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_LOGON_SESSION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_PRIVILEGE")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_PRIVILEGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_PRIVILEGE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_PRIVILEGE_NOT_HELD")>
    Public Shared ReadOnly Property ERROR_PRIVILEGE_NOT_HELD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_PRIVILEGE_NOT_HELD"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' To add another code, copy one whole block and replace the name in all three places: the
    ''' Shadowing argument, the property name and the GetStaticField argument. If only the last one
    ''' is wrong, the code still compiles and the mistake shows up only when a test reads the
    ''' property.
    ''' </summary>
    <Shadowing("ERROR_INVALID_ACCOUNT_NAME")>
    Public Shared ReadOnly Property ERROR_INVALID_ACCOUNT_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_ACCOUNT_NAME"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_USER_EXISTS")>
    Public Shared ReadOnly Property ERROR_USER_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_USER_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_USER")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_USER() As SystemErrorCode
        Get
            ' If no field with this name exists on the type that m_privateType describes, the
            ' reflection call raises an exception instead of returning a default. A test reading
            ' this property therefore fails at that read rather than comparing against a wrong
            ' value.
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_USER"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_GROUP_EXISTS")>
    Public Shared ReadOnly Property ERROR_GROUP_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_GROUP_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_GROUP")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_GROUP"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_MEMBER_IN_GROUP")>
    Public Shared ReadOnly Property ERROR_MEMBER_IN_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MEMBER_IN_GROUP"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_MEMBER_NOT_IN_GROUP")>
    Public Shared ReadOnly Property ERROR_MEMBER_NOT_IN_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MEMBER_NOT_IN_GROUP"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The property adds no logic beyond the lookup and the conversion. Whatever a test observes
    ''' for ERROR_LAST_ADMIN comes from the field's own value, not from this accessor.
    ''' </summary>
    <Shadowing("ERROR_LAST_ADMIN")>
    Public Shared ReadOnly Property ERROR_LAST_ADMIN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LAST_ADMIN"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_WRONG_PASSWORD")>
    Public Shared ReadOnly Property ERROR_WRONG_PASSWORD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WRONG_PASSWORD"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_ILL_FORMED_PASSWORD")>
    Public Shared ReadOnly Property ERROR_ILL_FORMED_PASSWORD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ILL_FORMED_PASSWORD"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_PASSWORD_RESTRICTION")>
    Public Shared ReadOnly Property ERROR_PASSWORD_RESTRICTION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_PASSWORD_RESTRICTION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LOGON_FAILURE")>
    Public Shared ReadOnly Property ERROR_LOGON_FAILURE() As SystemErrorCode
        Get
            ' Because the accessor returns the same type as the field, a test can pass this value
            ' straight to code that expects a SystemErrorCode without any further conversion.
            Return CType(m_privateType.GetStaticField("ERROR_LOGON_FAILURE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_ACCOUNT_RESTRICTION")>
    Public Shared ReadOnly Property ERROR_ACCOUNT_RESTRICTION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ACCOUNT_RESTRICTION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_LOGON_HOURS")>
    Public Shared ReadOnly Property ERROR_INVALID_LOGON_HOURS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_LOGON_HOURS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_WORKSTATION")>
    Public Shared ReadOnly Property ERROR_INVALID_WORKSTATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_WORKSTATION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_PASSWORD_EXPIRED")>
    Public Shared ReadOnly Property ERROR_PASSWORD_EXPIRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_PASSWORD_EXPIRED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_ACCOUNT_DISABLED")>
    Public Shared ReadOnly Property ERROR_ACCOUNT_DISABLED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ACCOUNT_DISABLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Reading a static field through reflection can run the declaring type's shared initialization
    ''' on first access. After that, reads of this or any sibling property only fetch the current
    ''' value.
    ''' </summary>
    <Shadowing("ERROR_NONE_MAPPED")>
    Public Shared ReadOnly Property ERROR_NONE_MAPPED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NONE_MAPPED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_TOO_MANY_LUIDS_REQUESTED")>
    Public Shared ReadOnly Property ERROR_TOO_MANY_LUIDS_REQUESTED() As SystemErrorCode
        Get
            ' The getter has no error handling, so any exception from the reflection call or from
            ' the conversion goes straight to the calling test.
            Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_LUIDS_REQUESTED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LUIDS_EXHAUSTED")>
    Public Shared ReadOnly Property ERROR_LUIDS_EXHAUSTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LUIDS_EXHAUSTED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_SUB_AUTHORITY")>
    Public Shared ReadOnly Property ERROR_INVALID_SUB_AUTHORITY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_SUB_AUTHORITY"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_ACL")>
    Public Shared ReadOnly Property ERROR_INVALID_ACL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_ACL"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_SID")>
    Public Shared ReadOnly Property ERROR_INVALID_SID() As SystemErrorCode
        Get
            ' The conversion target is fixed to SystemErrorCode. If the field ever held a value
            ' that CType cannot convert to that type, this line would still compile but would
            ' throw InvalidCastException when read.
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_SID"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_SECURITY_DESCR")>
    Public Shared ReadOnly Property ERROR_INVALID_SECURITY_DESCR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_SECURITY_DESCR"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_INHERITANCE_ACL")>
    Public Shared ReadOnly Property ERROR_BAD_INHERITANCE_ACL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_INHERITANCE_ACL"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SERVER_DISABLED")>
    Public Shared ReadOnly Property ERROR_SERVER_DISABLED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SERVER_DISABLED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SERVER_NOT_DISABLED")>
    Public Shared ReadOnly Property ERROR_SERVER_NOT_DISABLED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SERVER_NOT_DISABLED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_ID_AUTHORITY")>
    Public Shared ReadOnly Property ERROR_INVALID_ID_AUTHORITY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_ID_AUTHORITY"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_ALLOTTED_SPACE_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_ALLOTTED_SPACE_EXCEEDED() As SystemErrorCode
        Get
            ' These properties keep no state of their own; the only thing they share is
            ' m_privateType. It must already be set before any getter runs, because a Nothing
            ' reference here would make every property in the class fail with
            ' NullReferenceException.
            Return CType(m_privateType.GetStaticField("ERROR_ALLOTTED_SPACE_EXCEEDED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_GROUP_ATTRIBUTES")>
    Public Shared ReadOnly Property ERROR_INVALID_GROUP_ATTRIBUTES() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_GROUP_ATTRIBUTES"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_IMPERSONATION_LEVEL")>
    Public Shared ReadOnly Property ERROR_BAD_IMPERSONATION_LEVEL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_IMPERSONATION_LEVEL"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_CANT_OPEN_ANONYMOUS")>
    Public Shared ReadOnly Property ERROR_CANT_OPEN_ANONYMOUS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CANT_OPEN_ANONYMOUS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_VALIDATION_CLASS")>
    Public Shared ReadOnly Property ERROR_BAD_VALIDATION_CLASS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_VALIDATION_CLASS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_TOKEN_TYPE")>
    Public Shared ReadOnly Property ERROR_BAD_TOKEN_TYPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_TOKEN_TYPE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SECURITY_ON_OBJECT")>
    Public Shared ReadOnly Property ERROR_NO_SECURITY_ON_OBJECT() As SystemErrorCode
        Get
            ' The property name matches the field name, so a test written against the accessor
            ' reads the same way it would if the field were reachable directly. Switching between
            ' the two styles needs no renaming in the test.
            Return CType(m_privateType.GetStaticField("ERROR_NO_SECURITY_ON_OBJECT"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_CANT_ACCESS_DOMAIN_INFO")>
    Public Shared ReadOnly Property ERROR_CANT_ACCESS_DOMAIN_INFO() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CANT_ACCESS_DOMAIN_INFO"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_SERVER_STATE")>
    Public Shared ReadOnly Property ERROR_INVALID_SERVER_STATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_SERVER_STATE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_DOMAIN_STATE")>
    Public Shared ReadOnly Property ERROR_INVALID_DOMAIN_STATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_DOMAIN_STATE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_DOMAIN_ROLE")>
    Public Shared ReadOnly Property ERROR_INVALID_DOMAIN_ROLE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_DOMAIN_ROLE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_DOMAIN")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_DOMAIN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_DOMAIN"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_DOMAIN_EXISTS")>
    Public Shared ReadOnly Property ERROR_DOMAIN_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DOMAIN_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_DOMAIN_LIMIT_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DOMAIN_LIMIT_EXCEEDED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DOMAIN_LIMIT_EXCEEDED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INTERNAL_DB_CORRUPTION")>
    Public Shared ReadOnly Property ERROR_INTERNAL_DB_CORRUPTION() As SystemErrorCode
        Get
            ' A value read here is a snapshot of the field at that moment. If other code later
            ' reassigns the field, values already read keep the old result while later reads
            ' return the new one.
            Return CType(m_privateType.GetStaticField("ERROR_INTERNAL_DB_CORRUPTION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INTERNAL_ERROR")>
    Public Shared ReadOnly Property ERROR_INTERNAL_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INTERNAL_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_GENERIC_NOT_MAPPED")>
    Public Shared ReadOnly Property ERROR_GENERIC_NOT_MAPPED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_GENERIC_NOT_MAPPED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_DESCRIPTOR_FORMAT")>
    Public Shared ReadOnly Property ERROR_BAD_DESCRIPTOR_FORMAT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_DESCRIPTOR_FORMAT"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NOT_LOGON_PROCESS")>
    Public Shared ReadOnly Property ERROR_NOT_LOGON_PROCESS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NOT_LOGON_PROCESS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LOGON_SESSION_EXISTS")>
    Public Shared ReadOnly Property ERROR_LOGON_SESSION_EXISTS() As SystemErrorCode
        Get
            ' The name is a string literal rather than a NameOf expression. A rename tool applied
            ' to the field will therefore not update this argument, and it has to be changed by
            ' hand.
            Return CType(m_privateType.GetStaticField("ERROR_LOGON_SESSION_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_PACKAGE")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_PACKAGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_PACKAGE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_BAD_LOGON_SESSION_STATE")>
    Public Shared ReadOnly Property ERROR_BAD_LOGON_SESSION_STATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BAD_LOGON_SESSION_STATE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LOGON_SESSION_COLLISION")>
    Public Shared ReadOnly Property ERROR_LOGON_SESSION_COLLISION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LOGON_SESSION_COLLISION"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_LOGON_TYPE")>
    Public Shared ReadOnly Property ERROR_INVALID_LOGON_TYPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_LOGON_TYPE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_CANNOT_IMPERSONATE")>
    Public Shared ReadOnly Property ERROR_CANNOT_IMPERSONATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CANNOT_IMPERSONATE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_RXACT_INVALID_STATE")>
    Public Shared ReadOnly Property ERROR_RXACT_INVALID_STATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_RXACT_INVALID_STATE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_RXACT_COMMIT_FAILURE")>
    Public Shared ReadOnly Property ERROR_RXACT_COMMIT_FAILURE() As SystemErrorCode
        Get
            ' Names with a common prefix, such as the ERROR_RXACT pair here, are still looked up
            ' one at a time. There is no grouping or range logic, and each property resolves
            ' exactly one field.
            Return CType(m_privateType.GetStaticField("ERROR_RXACT_COMMIT_FAILURE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SPECIAL_ACCOUNT")>
    Public Shared ReadOnly Property ERROR_SPECIAL_ACCOUNT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SPECIAL_ACCOUNT"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SPECIAL_GROUP")>
    Public Shared ReadOnly Property ERROR_SPECIAL_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SPECIAL_GROUP"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SPECIAL_USER")>
    Public Shared ReadOnly Property ERROR_SPECIAL_USER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SPECIAL_USER"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_MEMBERS_PRIMARY_GROUP")>
    Public Shared ReadOnly Property ERROR_MEMBERS_PRIMARY_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MEMBERS_PRIMARY_GROUP"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_TOKEN_ALREADY_IN_USE")>
    Public Shared ReadOnly Property ERROR_TOKEN_ALREADY_IN_USE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TOKEN_ALREADY_IN_USE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_ALIAS")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_ALIAS() As SystemErrorCode
        Get
            ' The Get block is the only accessor, so any attempt to assign to this property is
            ' rejected at compile time rather than at run time.
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_ALIAS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_MEMBER_NOT_IN_ALIAS")>
    Public Shared ReadOnly Property ERROR_MEMBER_NOT_IN_ALIAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MEMBER_NOT_IN_ALIAS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_MEMBER_IN_ALIAS")>
    Public Shared ReadOnly Property ERROR_MEMBER_IN_ALIAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MEMBER_IN_ALIAS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_ALIAS_EXISTS")>
    Public Shared ReadOnly Property ERROR_ALIAS_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ALIAS_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LOGON_NOT_GRANTED")>
    Public Shared ReadOnly Property ERROR_LOGON_NOT_GRANTED() As SystemErrorCode
        Get
            ' Example: reading ERROR_LOGON_NOT_GRANTED twice with no assignment to the field in
            ' between gives two results converted from the same field value, because both calls
            ' resolve the same name through the same m_privateType.
            Return CType(m_privateType.GetStaticField("ERROR_LOGON_NOT_GRANTED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_TOO_MANY_SECRETS")>
    Public Shared ReadOnly Property ERROR_TOO_MANY_SECRETS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_SECRETS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_SECRET_TOO_LONG")>
    Public Shared ReadOnly Property ERROR_SECRET_TOO_LONG() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SECRET_TOO_LONG"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INTERNAL_DB_ERROR")>
    Public Shared ReadOnly Property ERROR_INTERNAL_DB_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INTERNAL_DB_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_TOO_MANY_CONTEXT_IDS")>
    Public Shared ReadOnly Property ERROR_TOO_MANY_CONTEXT_IDS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_CONTEXT_IDS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LOGON_TYPE_NOT_GRANTED")>
    Public Shared ReadOnly Property ERROR_LOGON_TYPE_NOT_GRANTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LOGON_TYPE_NOT_GRANTED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NT_CROSS_ENCRYPTION_REQUIRED")>
    Public Shared ReadOnly Property ERROR_NT_CROSS_ENCRYPTION_REQUIRED() As SystemErrorCode
        Get
            ' Long names such as this one are passed through unchanged. The length of the string
            ' has no effect on the lookup other than having to match the field name character for
            ' character.
            Return CType(m_privateType.GetStaticField("ERROR_NT_CROSS_ENCRYPTION_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_SUCH_MEMBER")>
    Public Shared ReadOnly Property ERROR_NO_SUCH_MEMBER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SUCH_MEMBER"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_INVALID_MEMBER")>
    Public Shared ReadOnly Property ERROR_INVALID_MEMBER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_INVALID_MEMBER"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_TOO_MANY_SIDS")>
    Public Shared ReadOnly Property ERROR_TOO_MANY_SIDS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TOO_MANY_SIDS"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LM_CROSS_ENCRYPTION_REQUIRED")>
    Public Shared ReadOnly Property ERROR_LM_CROSS_ENCRYPTION_REQUIRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LM_CROSS_ENCRYPTION_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_INHERITANCE")>
    Public Shared ReadOnly Property ERROR_NO_INHERITANCE() As SystemErrorCode
        Get
            ' The Shadowing argument and the GetStaticField argument do different jobs. The
            ' attribute is metadata describing what the property stands for, while the argument
            ' drives the actual read at run time; only the second affects the returned value.
            Return CType(m_privateType.GetStaticField("ERROR_NO_INHERITANCE"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_FILE_CORRUPT")>
    Public Shared ReadOnly Property ERROR_FILE_CORRUPT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_FILE_CORRUPT"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_DISK_CORRUPT")>
    Public Shared ReadOnly Property ERROR_DISK_CORRUPT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DISK_CORRUPT"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_NO_USER_SESSION_KEY")>
    Public Shared ReadOnly Property ERROR_NO_USER_SESSION_KEY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_USER_SESSION_KEY"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_LICENSE_QUOTA_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_LICENSE_QUOTA_EXCEEDED() As SystemErrorCode
        Get
            ' Nothing here checks the returned value. Whatever the field holds, including its
            ' type's default, is passed back after conversion.
            Return CType(m_privateType.GetStaticField("ERROR_LICENSE_QUOTA_EXCEEDED"), SystemErrorCode)
        End Get
    End Property

    <Shadowing("ERROR_WRONG_TARGET_NAME")>
    Public Shared ReadOnly Property ERROR_WRONG_TARGET_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WRONG_TARGET_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This attribute follows the same naming rule as every other block: it matches the property
    ''' below and the string in its getter, so a search for the name finds all three places
    ''' together.
    ''' </summary>
    <Shadowing("ERROR_MUTUAL_AUTH_FAILED")>
    Public Shared ReadOnly Property ERROR_MUTUAL_AUTH_FAILED() As SystemErrorCode
        Get
            ' No property refers to another. A block added after this one therefore needs no
            ' change to any existing member, and removing a block affects only the tests that read
            ' it.
            Return CType(m_privateType.GetStaticField("ERROR_MUTUAL_AUTH_FAILED"), SystemErrorCode)
        End Get
    End Property

End Class
End Namespace
