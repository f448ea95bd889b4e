Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

    ''' <summary>
    ''' All properties in this class read through this one shared PrivateType, so it must already
    ''' wrap the SystemErrorCode type before any of them is read. While it is Nothing, every getter
    ''' below throws a NullReferenceException instead of returning a code. Because it is Shared, one
    ''' instance serves every test in the process, and replacing it changes what every accessor here
    ''' reads.
    ''' </summary>
    Protected Shared m_privateType As PrivateType

	'''<summary>
    '''Gets the RPC_S_UNKNOWN_AUTHN_TYPE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UNKNOWN_AUTHN_TYPE")>  _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_AUTHN_TYPE() As SystemErrorCode
        Get
            ' The field is looked up by its name string at run time, so this literal must match
            ' both the ShadowingAttribute argument above and the name of the static field in
            ' SystemErrorCode. A rename or a typo in any of the three places still compiles and
            ' fails only when the property is read. GetStaticField returns Object, and CType
            ' converts it back. If the field's declared type stops matching SystemErrorCode, the
            ' cast fails on read rather than at build time. Each read repeats the reflection
            ' lookup and nothing is cached here, so a test that reads the same code many times
            ' pays that cost each time. These rules hold for every getter in this class.
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UNKNOWN_AUTHN_TYPE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_MAX_CALLS_TOO_SMALL private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_MAX_CALLS_TOO_SMALL")>  _
    Public Shared ReadOnly Property RPC_S_MAX_CALLS_TOO_SMALL() As SystemErrorCode
        Get
            ' There is no setter, so a test can read this code through the accessor but cannot
            ' change the underlying static field with it.
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_MAX_CALLS_TOO_SMALL"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_STRING_TOO_LONG private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_STRING_TOO_LONG")>  _
    Public Shared ReadOnly Property RPC_S_STRING_TOO_LONG() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_STRING_TOO_LONG"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_PROTSEQ_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_PROTSEQ_NOT_FOUND")>  _
    Public Shared ReadOnly Property RPC_S_PROTSEQ_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_PROTSEQ_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_PROCNUM_OUT_OF_RANGE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_PROCNUM_OUT_OF_RANGE")>  _
    Public Shared ReadOnly Property RPC_S_PROCNUM_OUT_OF_RANGE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_PROCNUM_OUT_OF_RANGE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_BINDING_HAS_NO_AUTH private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_BINDING_HAS_NO_AUTH")>  _
    Public Shared ReadOnly Property RPC_S_BINDING_HAS_NO_AUTH() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_BINDING_HAS_NO_AUTH"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_UNKNOWN_AUTHN_SERVICE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UNKNOWN_AUTHN_SERVICE")>  _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_AUTHN_SERVICE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UNKNOWN_AUTHN_SERVICE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_UNKNOWN_AUTHN_LEVEL private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UNKNOWN_AUTHN_LEVEL")>  _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_AUTHN_LEVEL() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UNKNOWN_AUTHN_LEVEL"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INVALID_AUTH_IDENTITY private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INVALID_AUTH_IDENTITY")>  _
    Public Shared ReadOnly Property RPC_S_INVALID_AUTH_IDENTITY() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INVALID_AUTH_IDENTITY"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_UNKNOWN_AUTHZ_SERVICE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UNKNOWN_AUTHZ_SERVICE")>  _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_AUTHZ_SERVICE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UNKNOWN_AUTHZ_SERVICE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the EPT_S_INVALID_ENTRY private or internal static field value
	'''</summary>
    <ShadowingAttribute("EPT_S_INVALID_ENTRY")>  _
    Public Shared ReadOnly Property EPT_S_INVALID_ENTRY() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("EPT_S_INVALID_ENTRY"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the EPT_S_CANT_PERFORM_OP private or internal static field value
	'''</summary>
    <ShadowingAttribute("EPT_S_CANT_PERFORM_OP")>  _
    Public Shared ReadOnly Property EPT_S_CANT_PERFORM_OP() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("EPT_S_CANT_PERFORM_OP"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the EPT_S_NOT_REGISTERED private or internal static field value
	'''</summary>
    <ShadowingAttribute("EPT_S_NOT_REGISTERED")>  _
    Public Shared ReadOnly Property EPT_S_NOT_REGISTERED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("EPT_S_NOT_REGISTERED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NOTHING_TO_EXPORT private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NOTHING_TO_EXPORT")>  _
    Public Shared ReadOnly Property RPC_S_NOTHING_TO_EXPORT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NOTHING_TO_EXPORT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INCOMPLETE_NAME private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INCOMPLETE_NAME")>  _
    Public Shared ReadOnly Property RPC_S_INCOMPLETE_NAME() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INCOMPLETE_NAME"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INVALID_VERS_OPTION private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INVALID_VERS_OPTION")>  _
    Public Shared ReadOnly Property RPC_S_INVALID_VERS_OPTION() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INVALID_VERS_OPTION"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NO_MORE_MEMBERS private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NO_MORE_MEMBERS")>  _
    Public Shared ReadOnly Property RPC_S_NO_MORE_MEMBERS() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NO_MORE_MEMBERS"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NOT_ALL_OBJS_UNEXPORTED private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NOT_ALL_OBJS_UNEXPORTED")>  _
    Public Shared ReadOnly Property RPC_S_NOT_ALL_OBJS_UNEXPORTED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NOT_ALL_OBJS_UNEXPORTED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INTERFACE_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INTERFACE_NOT_FOUND")>  _
    Public Shared ReadOnly Property RPC_S_INTERFACE_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INTERFACE_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_ENTRY_ALREADY_EXISTS private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_ENTRY_ALREADY_EXISTS")>  _
    Public Shared ReadOnly Property RPC_S_ENTRY_ALREADY_EXISTS() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_ENTRY_ALREADY_EXISTS"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_ENTRY_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_ENTRY_NOT_FOUND")>  _
    Public Shared ReadOnly Property RPC_S_ENTRY_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_ENTRY_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NAME_SERVICE_UNAVAILABLE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NAME_SERVICE_UNAVAILABLE")>  _
    Public Shared ReadOnly Property RPC_S_NAME_SERVICE_UNAVAILABLE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NAME_SERVICE_UNAVAILABLE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INVALID_NAF_ID private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INVALID_NAF_ID")>  _
    Public Shared ReadOnly Property RPC_S_INVALID_NAF_ID() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INVALID_NAF_ID"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_CANNOT_SUPPORT private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_CANNOT_SUPPORT")>  _
    Public Shared ReadOnly Property RPC_S_CANNOT_SUPPORT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_CANNOT_SUPPORT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NO_CONTEXT_AVAILABLE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NO_CONTEXT_AVAILABLE")>  _
    Public Shared ReadOnly Property RPC_S_NO_CONTEXT_AVAILABLE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NO_CONTEXT_AVAILABLE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_INTERNAL_ERROR private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_INTERNAL_ERROR")>  _
    Public Shared ReadOnly Property RPC_S_INTERNAL_ERROR() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_INTERNAL_ERROR"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_ZERO_DIVIDE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_ZERO_DIVIDE")>  _
    Public Shared ReadOnly Property RPC_S_ZERO_DIVIDE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_ZERO_DIVIDE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_ADDRESS_ERROR private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_ADDRESS_ERROR")>  _
    Public Shared ReadOnly Property RPC_S_ADDRESS_ERROR() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_ADDRESS_ERROR"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_FP_DIV_ZERO private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_FP_DIV_ZERO")>  _
    Public Shared ReadOnly Property RPC_S_FP_DIV_ZERO() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_FP_DIV_ZERO"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_FP_UNDERFLOW private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_FP_UNDERFLOW")>  _
    Public Shared ReadOnly Property RPC_S_FP_UNDERFLOW() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_FP_UNDERFLOW"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_FP_OVERFLOW private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_FP_OVERFLOW")>  _
    Public Shared ReadOnly Property RPC_S_FP_OVERFLOW() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_FP_OVERFLOW"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_NO_MORE_ENTRIES private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_NO_MORE_ENTRIES")>  _
    Public Shared ReadOnly Property RPC_X_NO_MORE_ENTRIES() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_NO_MORE_ENTRIES"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_CHAR_TRANS_OPEN_FAIL private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_CHAR_TRANS_OPEN_FAIL")>  _
    Public Shared ReadOnly Property RPC_X_SS_CHAR_TRANS_OPEN_FAIL() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_CHAR_TRANS_OPEN_FAIL"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_CHAR_TRANS_SHORT_FILE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_CHAR_TRANS_SHORT_FILE")>  _
    Public Shared ReadOnly Property RPC_X_SS_CHAR_TRANS_SHORT_FILE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_CHAR_TRANS_SHORT_FILE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_IN_NULL_CONTEXT private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_IN_NULL_CONTEXT")>  _
    Public Shared ReadOnly Property RPC_X_SS_IN_NULL_CONTEXT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_IN_NULL_CONTEXT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_CONTEXT_DAMAGED private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_CONTEXT_DAMAGED")>  _
    Public Shared ReadOnly Property RPC_X_SS_CONTEXT_DAMAGED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_CONTEXT_DAMAGED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_HANDLES_MISMATCH private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_HANDLES_MISMATCH")>  _
    Public Shared ReadOnly Property RPC_X_SS_HANDLES_MISMATCH() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_HANDLES_MISMATCH"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_SS_CANNOT_GET_CALL_HANDLE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_SS_CANNOT_GET_CALL_HANDLE")>  _
    Public Shared ReadOnly Property RPC_X_SS_CANNOT_GET_CALL_HANDLE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_SS_CANNOT_GET_CALL_HANDLE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_NULL_REF_POINTER private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_NULL_REF_POINTER")>  _
    Public Shared ReadOnly Property RPC_X_NULL_REF_POINTER() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_NULL_REF_POINTER"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_ENUM_VALUE_OUT_OF_RANGE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_ENUM_VALUE_OUT_OF_RANGE")>  _
    Public Shared ReadOnly Property RPC_X_ENUM_VALUE_OUT_OF_RANGE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_ENUM_VALUE_OUT_OF_RANGE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_BYTE_COUNT_TOO_SMALL private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_BYTE_COUNT_TOO_SMALL")>  _
    Public Shared ReadOnly Property RPC_X_BYTE_COUNT_TOO_SMALL() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_BYTE_COUNT_TOO_SMALL"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_X_BAD_STUB_DATA private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_X_BAD_STUB_DATA")>  _
    Public Shared ReadOnly Property RPC_X_BAD_STUB_DATA() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_X_BAD_STUB_DATA"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_USER_BUFFER private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_USER_BUFFER")>  _
    Public Shared ReadOnly Property ERROR_INVALID_USER_BUFFER() As SystemErrorCode
        Get
            ' Each getter does its own lookup by name and none depends on another, so the order of
            ' the properties has no effect. Entries can be moved, grouped or removed without
            ' changing what any of the others return.
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_USER_BUFFER"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_UNRECOGNIZED_MEDIA private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_UNRECOGNIZED_MEDIA")>  _
    Public Shared ReadOnly Property ERROR_UNRECOGNIZED_MEDIA() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_UNRECOGNIZED_MEDIA"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NO_TRUST_LSA_SECRET private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NO_TRUST_LSA_SECRET")>  _
    Public Shared ReadOnly Property ERROR_NO_TRUST_LSA_SECRET() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NO_TRUST_LSA_SECRET"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NO_TRUST_SAM_ACCOUNT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NO_TRUST_SAM_ACCOUNT")>  _
    Public Shared ReadOnly Property ERROR_NO_TRUST_SAM_ACCOUNT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NO_TRUST_SAM_ACCOUNT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_TRUSTED_DOMAIN_FAILURE private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_TRUSTED_DOMAIN_FAILURE")>  _
    Public Shared ReadOnly Property ERROR_TRUSTED_DOMAIN_FAILURE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_TRUSTED_DOMAIN_FAILURE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_TRUSTED_RELATIONSHIP_FAILURE private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_TRUSTED_RELATIONSHIP_FAILURE")>  _
    Public Shared ReadOnly Property ERROR_TRUSTED_RELATIONSHIP_FAILURE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_TRUSTED_RELATIONSHIP_FAILURE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_TRUST_FAILURE private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_TRUST_FAILURE")>  _
    Public Shared ReadOnly Property ERROR_TRUST_FAILURE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_TRUST_FAILURE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_CALL_IN_PROGRESS private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_CALL_IN_PROGRESS")>  _
    Public Shared ReadOnly Property RPC_S_CALL_IN_PROGRESS() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_CALL_IN_PROGRESS"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NETLOGON_NOT_STARTED private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NETLOGON_NOT_STARTED")>  _
    Public Shared ReadOnly Property ERROR_NETLOGON_NOT_STARTED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NETLOGON_NOT_STARTED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_ACCOUNT_EXPIRED private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_ACCOUNT_EXPIRED")>  _
    Public Shared ReadOnly Property ERROR_ACCOUNT_EXPIRED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_ACCOUNT_EXPIRED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_REDIRECTOR_HAS_OPEN_HANDLES private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_REDIRECTOR_HAS_OPEN_HANDLES")>  _
    Public Shared ReadOnly Property ERROR_REDIRECTOR_HAS_OPEN_HANDLES() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_REDIRECTOR_HAS_OPEN_HANDLES"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_PRINTER_DRIVER_ALREADY_INSTALLED private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_PRINTER_DRIVER_ALREADY_INSTALLED")>  _
    Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_ALREADY_INSTALLED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_ALREADY_INSTALLED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_UNKNOWN_PORT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_UNKNOWN_PORT")>  _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PORT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_UNKNOWN_PORT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_UNKNOWN_PRINTER_DRIVER private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_UNKNOWN_PRINTER_DRIVER")>  _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PRINTER_DRIVER() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_UNKNOWN_PRINTER_DRIVER"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_UNKNOWN_PRINTPROCESSOR private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_UNKNOWN_PRINTPROCESSOR")>  _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PRINTPROCESSOR() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_UNKNOWN_PRINTPROCESSOR"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_SEPARATOR_FILE private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_SEPARATOR_FILE")>  _
    Public Shared ReadOnly Property ERROR_INVALID_SEPARATOR_FILE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_SEPARATOR_FILE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_PRIORITY private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_PRIORITY")>  _
    Public Shared ReadOnly Property ERROR_INVALID_PRIORITY() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_PRIORITY"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_PRINTER_NAME private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_PRINTER_NAME")>  _
    Public Shared ReadOnly Property ERROR_INVALID_PRINTER_NAME() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_PRINTER_NAME"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_PRINTER_ALREADY_EXISTS private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_PRINTER_ALREADY_EXISTS")>  _
    Public Shared ReadOnly Property ERROR_PRINTER_ALREADY_EXISTS() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_PRINTER_ALREADY_EXISTS"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_PRINTER_COMMAND private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_PRINTER_COMMAND")>  _
    Public Shared ReadOnly Property ERROR_INVALID_PRINTER_COMMAND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_PRINTER_COMMAND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_DATATYPE private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_DATATYPE")>  _
    Public Shared ReadOnly Property ERROR_INVALID_DATATYPE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_DATATYPE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_INVALID_ENVIRONMENT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_INVALID_ENVIRONMENT")>  _
    Public Shared ReadOnly Property ERROR_INVALID_ENVIRONMENT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_INVALID_ENVIRONMENT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NO_MORE_BINDINGS private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NO_MORE_BINDINGS")>  _
    Public Shared ReadOnly Property RPC_S_NO_MORE_BINDINGS() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NO_MORE_BINDINGS"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NOLOGON_INTERDOMAIN_TRUST_ACCOUNT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NOLOGON_INTERDOMAIN_TRUST_ACCOUNT")>  _
    Public Shared ReadOnly Property ERROR_NOLOGON_INTERDOMAIN_TRUST_ACCOUNT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NOLOGON_INTERDOMAIN_TRUST_ACCOUNT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NOLOGON_WORKSTATION_TRUST_ACCOUNT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NOLOGON_WORKSTATION_TRUST_ACCOUNT")>  _
    Public Shared ReadOnly Property ERROR_NOLOGON_WORKSTATION_TRUST_ACCOUNT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NOLOGON_WORKSTATION_TRUST_ACCOUNT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NOLOGON_SERVER_TRUST_ACCOUNT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NOLOGON_SERVER_TRUST_ACCOUNT")>  _
    Public Shared ReadOnly Property ERROR_NOLOGON_SERVER_TRUST_ACCOUNT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NOLOGON_SERVER_TRUST_ACCOUNT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_DOMAIN_TRUST_INCONSISTENT private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_DOMAIN_TRUST_INCONSISTENT")>  _
    Public Shared ReadOnly Property ERROR_DOMAIN_TRUST_INCONSISTENT() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_DOMAIN_TRUST_INCONSISTENT"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_SERVER_HAS_OPEN_HANDLES private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_SERVER_HAS_OPEN_HANDLES")>  _
    Public Shared ReadOnly Property ERROR_SERVER_HAS_OPEN_HANDLES() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_SERVER_HAS_OPEN_HANDLES"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_RESOURCE_DATA_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_RESOURCE_DATA_NOT_FOUND")>  _
    Public Shared ReadOnly Property ERROR_RESOURCE_DATA_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_RESOURCE_DATA_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_RESOURCE_TYPE_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_RESOURCE_TYPE_NOT_FOUND")>  _
    Public Shared ReadOnly Property ERROR_RESOURCE_TYPE_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_RESOURCE_TYPE_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_RESOURCE_NAME_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_RESOURCE_NAME_NOT_FOUND")>  _
    Public Shared ReadOnly Property ERROR_RESOURCE_NAME_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_RESOURCE_NAME_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_RESOURCE_LANG_NOT_FOUND private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_RESOURCE_LANG_NOT_FOUND")>  _
    Public Shared ReadOnly Property ERROR_RESOURCE_LANG_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_RESOURCE_LANG_NOT_FOUND"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the ERROR_NOT_ENOUGH_QUOTA private or internal static field value
	'''</summary>
    <ShadowingAttribute("ERROR_NOT_ENOUGH_QUOTA")>  _
    Public Shared ReadOnly Property ERROR_NOT_ENOUGH_QUOTA() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("ERROR_NOT_ENOUGH_QUOTA"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NO_INTERFACES private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NO_INTERFACES")>  _
    Public Shared ReadOnly Property RPC_S_NO_INTERFACES() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NO_INTERFACES"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_CALL_CANCELLED private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_CALL_CANCELLED")>  _
    Public Shared ReadOnly Property RPC_S_CALL_CANCELLED() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_CALL_CANCELLED"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_BINDING_INCOMPLETE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_BINDING_INCOMPLETE")>  _
    Public Shared ReadOnly Property RPC_S_BINDING_INCOMPLETE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_BINDING_INCOMPLETE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_COMM_FAILURE private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_COMM_FAILURE")>  _
    Public Shared ReadOnly Property RPC_S_COMM_FAILURE() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_COMM_FAILURE"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_UNSUPPORTED_AUTHN_LEVEL private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UNSUPPORTED_AUTHN_LEVEL")>  _
    Public Shared ReadOnly Property RPC_S_UNSUPPORTED_AUTHN_LEVEL() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UNSUPPORTED_AUTHN_LEVEL"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NO_PRINC_NAME private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NO_PRINC_NAME")>  _
    Public Shared ReadOnly Property RPC_S_NO_PRINC_NAME() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NO_PRINC_NAME"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_NOT_RPC_ERROR private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_NOT_RPC_ERROR")>  _
    Public Shared ReadOnly Property RPC_S_NOT_RPC_ERROR() As SystemErrorCode
        Get
            ' To add another code, copy this pattern: a ShadowingAttribute, a read-only Shared
            ' property with the same name, and a name literal in GetStaticField. All three must be
            ' spelled exactly like the field in SystemErrorCode.
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_NOT_RPC_ERROR"),SystemErrorCode)
        End Get
    End Property

	'''<summary>
    '''Gets the RPC_S_UUID_LOCAL_ONLY private or internal static field value
	'''</summary>
    <ShadowingAttribute("RPC_S_UUID_LOCAL_ONLY")>  _
    Public Shared ReadOnly Property RPC_S_UUID_LOCAL_ONLY() As SystemErrorCode
        Get
            Return CType(SystemErrorCode_Accessor.m_privateType.GetStaticField("RPC_S_UUID_LOCAL_ONLY"),SystemErrorCode)
        End Get
    End Property
End Class
End Namespace
