' Gives test code read access to a block of SystemErrorCode values that live in static fields of a
' type it cannot reach directly: directory-service codes first, then DNS codes. Every shared
' read-only property follows one pattern. It passes its own name as a string to
' m_privateType.GetStaticField, which finds the field by reflection when the getter runs. It then
' converts the Object that comes back to SystemErrorCode with CType. The properties keep no state
' and do not call one another, and the only thing they share is m_privateType, so no call order is
' needed and any property may be read first.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

#Region "Class Members"
#End Region

#Region "Shadows"
    ''' <summary>
    ''' The Shadowing attribute, the property name and the string literal in the getter all spell
    ''' the same field name. Nothing checks them against the target at compile time, so a mismatch
    ''' only shows up as a failure when this getter is read.
    ''' </summary>
    <Shadowing("ERROR_DS_DRS_EXTENSIONS_CHANGED")>
    Public Shared ReadOnly Property ERROR_DS_DRS_EXTENSIONS_CHANGED() As SystemErrorCode
        Get
            ' The lookup is repeated on every read, with no caching in this class, so a test that
            ' uses the value in a loop can read it once into a local. GetStaticField returns
            ' Object, which is why CType is needed.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRS_EXTENSIONS_CHANGED"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Because the property is Shared, a test reads it on the class itself without constructing an
    ''' accessor instance. The value comes from a static field of the target, not from any object's
    ''' state.
    ''' </summary>
    <Shadowing("ERROR_DS_REPLICA_SET_CHANGE_NOT_ALLOWED_ON_DISABLED_CR")>
    Public Shared ReadOnly Property ERROR_DS_REPLICA_SET_CHANGE_NOT_ALLOWED_ON_DISABLED_CR() As SystemErrorCode
        Get
            ' Long literals like this one break easily when the target field is renamed. The new
            ' spelling has to be copied into the attribute, the property name and this string
            ' together, or the getter stops finding its field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_REPLICA_SET_CHANGE_NOT_ALLOWED_ON_DISABLED_CR"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_MSDS_INTID")>
    Public Shared ReadOnly Property ERROR_DS_NO_MSDS_INTID() As SystemErrorCode
        Get
            ' If GetStaticField returns an object that CType cannot convert to SystemErrorCode,
            ' the cast throws here rather than yielding a fallback value. A cast failure at this
            ' line therefore points at the type of the target field, not at the test.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_MSDS_INTID"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This entry and ERROR_DS_NO_MSDS_INTID above are separate fields fetched by separate lookups.
    ''' The accessor assumes nothing about how their values relate, so a test comparing them must
    ''' compare what the two getters return.
    ''' </summary>
    <Shadowing("ERROR_DS_DUP_MSDS_INTID")>
    Public Shared ReadOnly Property ERROR_DS_DUP_MSDS_INTID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_MSDS_INTID"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_EXISTS_IN_RDNATTID")>
    Public Shared ReadOnly Property ERROR_DS_EXISTS_IN_RDNATTID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTS_IN_RDNATTID"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Only a Get block exists, so tests can observe the target's field through this property but
    ''' cannot assign it. Nothing in this class writes to any of the fields it shadows.
    ''' </summary>
    <Shadowing("ERROR_DS_AUTHORIZATION_FAILED")>
    Public Shared ReadOnly Property ERROR_DS_AUTHORIZATION_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_AUTHORIZATION_FAILED"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_INVALID_SCRIPT")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_SCRIPT() As SystemErrorCode
        Get
            ' Each getter is a single expression with no branch, guard or try block. Any exception
            ' raised by the lookup or the conversion passes straight to the calling test
            ' unchanged.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_SCRIPT"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_REMOTE_CROSSREF_OP_FAILED")>
    Public Shared ReadOnly Property ERROR_DS_REMOTE_CROSSREF_OP_FAILED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_REMOTE_CROSSREF_OP_FAILED"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The position of a property in this region has no effect on its result. The getters are
    ''' independent, so entries can be reordered or grouped without changing what any test observes.
    ''' </summary>
    <Shadowing("ERROR_DS_CROSS_REF_BUSY")>
    Public Shared ReadOnly Property ERROR_DS_CROSS_REF_BUSY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CROSS_REF_BUSY"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_DERIVE_SPN_FOR_DELETED_DOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_CANT_DERIVE_SPN_FOR_DELETED_DOMAIN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DERIVE_SPN_FOR_DELETED_DOMAIN"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_DEMOTE_WITH_WRITEABLE_NC")>
    Public Shared ReadOnly Property ERROR_DS_CANT_DEMOTE_WITH_WRITEABLE_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DEMOTE_WITH_WRITEABLE_NC"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' A name that mentions duplicates is no different to the accessor. The getter returns whatever
    ''' single value the named field holds and does no duplicate checking of its own.
    ''' </summary>
    <Shadowing("ERROR_DS_DUPLICATE_ID_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_DUPLICATE_ID_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUPLICATE_ID_FOUND"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_INSUFFICIENT_ATTR_TO_CREATE_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_INSUFFICIENT_ATTR_TO_CREATE_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INSUFFICIENT_ATTR_TO_CREATE_OBJECT"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_GROUP_CONVERSION_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_GROUP_CONVERSION_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_GROUP_CONVERSION_ERROR"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This entry and the CANT_MOVE_APP_QUERY_GROUP entry below differ by one word, the kind of
    ''' pair where a copied literal can point at the wrong field. Each string must match its own
    ''' property.
    ''' </summary>
    <Shadowing("ERROR_DS_CANT_MOVE_APP_BASIC_GROUP")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOVE_APP_BASIC_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOVE_APP_BASIC_GROUP"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_MOVE_APP_QUERY_GROUP")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOVE_APP_QUERY_GROUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOVE_APP_QUERY_GROUP"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_ROLE_NOT_VERIFIED")>
    Public Shared ReadOnly Property ERROR_DS_ROLE_NOT_VERIFIED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ROLE_NOT_VERIFIED"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_WKO_CONTAINER_CANNOT_BE_SPECIAL")>
    Public Shared ReadOnly Property ERROR_DS_WKO_CONTAINER_CANNOT_BE_SPECIAL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_WKO_CONTAINER_CANNOT_BE_SPECIAL"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Reads go straight to the target field each time. If that static field ever changes at run
    ''' time, the next read here sees the new value rather than one captured earlier.
    ''' </summary>
    <Shadowing("ERROR_DS_DOMAIN_RENAME_IN_PROGRESS")>
    Public Shared ReadOnly Property ERROR_DS_DOMAIN_RENAME_IN_PROGRESS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DOMAIN_RENAME_IN_PROGRESS"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_EXISTING_AD_CHILD_NC")>
    Public Shared ReadOnly Property ERROR_DS_EXISTING_AD_CHILD_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_EXISTING_AD_CHILD_NC"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_REPL_LIFETIME_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DS_REPL_LIFETIME_EXCEEDED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_REPL_LIFETIME_EXCEEDED"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_DISALLOWED_IN_SYSTEM_CONTAINER")>
    Public Shared ReadOnly Property ERROR_DS_DISALLOWED_IN_SYSTEM_CONTAINER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DISALLOWED_IN_SYSTEM_CONTAINER"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The property keeps the target field's exact upper-case, underscore spelling rather than .NET
    ''' naming. This lets the attribute, the property name and the literal be checked against one
    ''' another at a glance.
    ''' </summary>
    <Shadowing("ERROR_DS_LDAP_SEND_QUEUE_FULL")>
    Public Shared ReadOnly Property ERROR_DS_LDAP_SEND_QUEUE_FULL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_LDAP_SEND_QUEUE_FULL"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_DRA_OUT_SCHEDULE_WINDOW")>
    Public Shared ReadOnly Property ERROR_DS_DRA_OUT_SCHEDULE_WINDOW() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_OUT_SCHEDULE_WINDOW"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_POLICY_NOT_KNOWN")>
    Public Shared ReadOnly Property ERROR_DS_POLICY_NOT_KNOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_POLICY_NOT_KNOWN"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The prefix changes from ERROR_DS_ to plain ERROR_ for a few entries, but the getter pattern
    ''' does not depend on any prefix. The full field name is passed unchanged.
    ''' </summary>
    <Shadowing("ERROR_NO_SITE_SETTINGS_OBJECT")>
    Public Shared ReadOnly Property ERROR_NO_SITE_SETTINGS_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SITE_SETTINGS_OBJECT"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_NO_SECRETS")>
    Public Shared ReadOnly Property ERROR_NO_SECRETS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_SECRETS"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_NO_WRITABLE_DC_FOUND")>
    Public Shared ReadOnly Property ERROR_NO_WRITABLE_DC_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NO_WRITABLE_DC_FOUND"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_SERVER_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_NO_SERVER_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_SERVER_OBJECT"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_NTDSA_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_NO_NTDSA_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_NTDSA_OBJECT"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_NON_ASQ_SEARCH")>
    Public Shared ReadOnly Property ERROR_DS_NON_ASQ_SEARCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NON_ASQ_SEARCH"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_AUDIT_FAILURE")>
    Public Shared ReadOnly Property ERROR_DS_AUDIT_FAILURE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_AUDIT_FAILURE"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This entry and the INVALID_SEARCH_FLAG_TUPLE entry share a long common prefix, so check the
    ''' suffix of each literal when editing them. A swapped pair would compile and quietly return
    ''' the other field's value with no error.
    ''' </summary>
    <Shadowing("ERROR_DS_INVALID_SEARCH_FLAG_SUBTREE")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_SEARCH_FLAG_SUBTREE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_SEARCH_FLAG_SUBTREE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_INVALID_SEARCH_FLAG_TUPLE")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_SEARCH_FLAG_TUPLE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_SEARCH_FLAG_TUPLE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("ERROR_DS_HIERARCHY_TABLE_TOO_DEEP")>
    Public Shared ReadOnly Property ERROR_DS_HIERARCHY_TABLE_TOO_DEEP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_HIERARCHY_TABLE_TOO_DEEP"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The DNS entries start here, with the same access pattern. Entries named _BASE, like this
    ''' one, are read like any other field, and the accessor derives no range from them. A test that
    ''' checks a code lies between a base and a last value must fetch both ends through these
    ''' getters and compare them itself.
    ''' </summary>
    <Shadowing("DNS_ERROR_RESPONSE_CODES_BASE")>
    Public Shared ReadOnly Property DNS_ERROR_RESPONSE_CODES_BASE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RESPONSE_CODES_BASE"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Although the name says NO_ERROR, the getter returns it as an ordinary SystemErrorCode with
    ''' no special handling. A test cannot tell success from failure by which accessor produced a
    ''' value, only by comparing values.
    ''' </summary>
    <Shadowing("DNS_ERROR_RCODE_NO_ERROR")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NO_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NO_ERROR"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This entry is named as a mask, yet it is fetched and converted exactly like the codes around
    ''' it. Any bitwise use is left to the caller, working on the returned SystemErrorCode, and
    ''' depends on what operators that type supports.
    ''' </summary>
    <Shadowing("DNS_ERROR_MASK")>
    Public Shared ReadOnly Property DNS_ERROR_MASK() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_MASK"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_FORMAT_ERROR")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_FORMAT_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_FORMAT_ERROR"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_SERVER_FAILURE")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_SERVER_FAILURE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_SERVER_FAILURE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_NAME_ERROR")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NAME_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NAME_ERROR"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_NOT_IMPLEMENTED")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NOT_IMPLEMENTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NOT_IMPLEMENTED"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Each RCODE entry maps to one field. Nothing here ties these entries to a DNS response code
    ''' number, so any such link lives in the target's field values.
    ''' </summary>
    <Shadowing("DNS_ERROR_RCODE_REFUSED")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_REFUSED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_REFUSED"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_YXDOMAIN")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_YXDOMAIN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_YXDOMAIN"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_YXRRSET")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_YXRRSET() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_YXRRSET"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_NXRRSET")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NXRRSET() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NXRRSET"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_NOTAUTH")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NOTAUTH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NOTAUTH"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_NOTZONE")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_NOTZONE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_NOTZONE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_BADSIG")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_BADSIG() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_BADSIG"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_BADKEY")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_BADKEY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_BADKEY"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_RCODE_BADTIME")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_BADTIME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_BADTIME"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' RCODE_LAST is only a field read, like RCODE_NO_ERROR above. Nothing here checks that the
    ''' RCODE entries fall between the two, so a test asserting that order must compare the returned
    ''' values.
    ''' </summary>
    <Shadowing("DNS_ERROR_RCODE_LAST")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE_LAST() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE_LAST"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Another _BASE marker, read with no arithmetic. The entries after it are not computed from it
    ''' here; each is its own static field in the target.
    ''' </summary>
    <Shadowing("DNS_ERROR_PACKET_FMT_BASE")>
    Public Shared ReadOnly Property DNS_ERROR_PACKET_FMT_BASE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_PACKET_FMT_BASE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_INFO_NO_RECORDS")>
    Public Shared ReadOnly Property DNS_INFO_NO_RECORDS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_INFO_NO_RECORDS"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_BAD_PACKET")>
    Public Shared ReadOnly Property DNS_ERROR_BAD_PACKET() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_BAD_PACKET"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NO_PACKET")>
    Public Shared ReadOnly Property DNS_ERROR_NO_PACKET() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NO_PACKET"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' DNS_ERROR_RCODE without a suffix is a separate field from the suffixed RCODE entries above
    ''' and is fetched by its own exact string. The lookup matches the whole name, not a prefix.
    ''' </summary>
    <Shadowing("DNS_ERROR_RCODE")>
    Public Shared ReadOnly Property DNS_ERROR_RCODE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_RCODE"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This entry and DNS_STATUS_PACKET_UNSECURE below are two fields with two lookups. Whether
    ''' they hold equal values is up to the target, and the accessor returns each on its own, so
    ''' tests should not treat either name as standing for the other.
    ''' </summary>
    <Shadowing("DNS_ERROR_UNSECURE_PACKET")>
    Public Shared ReadOnly Property DNS_ERROR_UNSECURE_PACKET() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_UNSECURE_PACKET"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_STATUS_PACKET_UNSECURE")>
    Public Shared ReadOnly Property DNS_STATUS_PACKET_UNSECURE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_STATUS_PACKET_UNSECURE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NO_MEMORY")>
    Public Shared ReadOnly Property DNS_ERROR_NO_MEMORY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NO_MEMORY"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INVALID_NAME")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_NAME"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INVALID_DATA")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_DATA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_DATA"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_GENERAL_API_BASE")>
    Public Shared ReadOnly Property DNS_ERROR_GENERAL_API_BASE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_GENERAL_API_BASE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INVALID_TYPE")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_TYPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_TYPE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INVALID_IP_ADDRESS")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_IP_ADDRESS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_IP_ADDRESS"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INVALID_PROPERTY")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_PROPERTY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_PROPERTY"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_TRY_AGAIN_LATER")>
    Public Shared ReadOnly Property DNS_ERROR_TRY_AGAIN_LATER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_TRY_AGAIN_LATER"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NOT_UNIQUE")>
    Public Shared ReadOnly Property DNS_ERROR_NOT_UNIQUE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NOT_UNIQUE"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NON_RFC_NAME")>
    Public Shared ReadOnly Property DNS_ERROR_NON_RFC_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NON_RFC_NAME"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Entries prefixed DNS_STATUS_ go through the same SystemErrorCode cast as DNS_ERROR_ entries.
    ''' The accessor draws no line between status values and error values.
    ''' </summary>
    <Shadowing("DNS_STATUS_FQDN")>
    Public Shared ReadOnly Property DNS_STATUS_FQDN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_STATUS_FQDN"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_STATUS_DOTTED_NAME")>
    Public Shared ReadOnly Property DNS_STATUS_DOTTED_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_STATUS_DOTTED_NAME"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_STATUS_SINGLE_PART_NAME")>
    Public Shared ReadOnly Property DNS_STATUS_SINGLE_PART_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_STATUS_SINGLE_PART_NAME"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Reflection matches member names with case by default, so the literal must keep the target's
    ''' upper-case spelling. A lower-case copy of the name would not find the field.
    ''' </summary>
    <Shadowing("DNS_ERROR_INVALID_NAME_CHAR")>
    Public Shared ReadOnly Property DNS_ERROR_INVALID_NAME_CHAR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INVALID_NAME_CHAR"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NUMERIC_NAME")>
    Public Shared ReadOnly Property DNS_ERROR_NUMERIC_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NUMERIC_NAME"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NOT_ALLOWED_ON_ROOT_SERVER")>
    Public Shared ReadOnly Property DNS_ERROR_NOT_ALLOWED_ON_ROOT_SERVER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NOT_ALLOWED_ON_ROOT_SERVER"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_NOT_ALLOWED_UNDER_DELEGATION")>
    Public Shared ReadOnly Property DNS_ERROR_NOT_ALLOWED_UNDER_DELEGATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_NOT_ALLOWED_UNDER_DELEGATION"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_CANNOT_FIND_ROOT_HINTS")>
    Public Shared ReadOnly Property DNS_ERROR_CANNOT_FIND_ROOT_HINTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_CANNOT_FIND_ROOT_HINTS"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_INCONSISTENT_ROOT_HINTS")>
    Public Shared ReadOnly Property DNS_ERROR_INCONSISTENT_ROOT_HINTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_INCONSISTENT_ROOT_HINTS"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' TOO_SMALL here and TOO_LARGE below are paired names but separate fields. The accessor
    ''' performs no bound checking on any value and only reports what each field holds.
    ''' </summary>
    <Shadowing("DNS_ERROR_DWORD_VALUE_TOO_SMALL")>
    Public Shared ReadOnly Property DNS_ERROR_DWORD_VALUE_TOO_SMALL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_DWORD_VALUE_TOO_SMALL"), SystemErrorCode)
        End Get
    End Property
    <Shadowing("DNS_ERROR_DWORD_VALUE_TOO_LARGE")>
    Public Shared ReadOnly Property DNS_ERROR_DWORD_VALUE_TOO_LARGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_DWORD_VALUE_TOO_LARGE"), SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This is the last shadow in the region. A new entry added after it needs all three parts
    ''' spelled alike: the Shadowing attribute, the property name and the string passed to
    ''' GetStaticField.
    ''' </summary>
    <Shadowing("DNS_ERROR_BACKGROUND_LOADING")>
    Public Shared ReadOnly Property DNS_ERROR_BACKGROUND_LOADING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("DNS_ERROR_BACKGROUND_LOADING"), SystemErrorCode)
        End Get
    End Property
#End Region

End Class
End Namespace
