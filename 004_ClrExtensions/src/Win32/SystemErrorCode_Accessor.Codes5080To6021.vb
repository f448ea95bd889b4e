' Exposes static error-code fields of another type to unit tests, with one read-only Shared
' property of type SystemErrorCode for each of 76 fields, inside the partial class
' SystemErrorCode_Accessor built on MSTest's BaseShadow. Every getter follows the same path: it
' passes its own field name as a string literal to m_privateType.GetStaticField, which reads the
' field by reflection, and then converts the returned Object with CType. No property stores
' anything or calls another property, so tests may read them in any order, and m_privateType is
' the only state they share. The namespace and class name must stay the same as in the other parts
' of the partial class, or this part becomes a separate class.
Namespace ClrExtensions.Win32

    Partial Public Class SystemErrorCode_Accessor
        Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Class Variables and Properties"

        ''' <summary>
        ''' The name in ShadowingAttribute and the name passed to GetStaticField refer to the same
        ''' target field and must stay identical to each other and to that field. Neither string is
        ''' checked at compile time, so a rename or typo only surfaces as a run-time failure when a
        ''' test reads the property.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_RESNAME_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_CLUSTER_RESNAME_NOT_FOUND() As SystemErrorCode
            Get
                ' GetStaticField returns Object, so the CType succeeds only if the field holds a
                ' SystemErrorCode or a value CType can convert to one; otherwise the read throws
                ' InvalidCastException. The field is looked up by reflection on every read, with
                ' nothing cached here, so the result is the field's value at the moment of access.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RESNAME_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Every property is ReadOnly with no setter, so tests can read these codes but cannot
        ''' assign the target's fields through this accessor.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NO_RPC_PACKAGES_REGISTERED")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NO_RPC_PACKAGES_REGISTERED() As SystemErrorCode
            Get
                ' Because the property is Shared, a test reads it through the class name, as
                ' SystemErrorCode_Accessor.ERROR_CLUSTER_NO_RPC_PACKAGES_REGISTERED, without
                ' creating an accessor instance first.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NO_RPC_PACKAGES_REGISTERED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' PREFLIST is written as one word with no underscore inside it. Both this attribute string
        ''' and the lookup string must keep it joined, or the field is not found.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_OWNER_NOT_IN_PREFLIST")>
        Public Shared ReadOnly Property ERROR_CLUSTER_OWNER_NOT_IN_PREFLIST() As SystemErrorCode
            Get
                ' The getter uses only this literal and never reads the attribute above. So if
                ' only the attribute is misspelled, the read still works, but the two strings
                ' quietly disagree.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_OWNER_NOT_IN_PREFLIST"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' SEQMISMATCH is also one word, while most names here split words with underscores. The
        ''' spelling therefore cannot be worked out from the pattern and has to be copied from the
        ''' field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_DATABASE_SEQMISMATCH")>
        Public Shared ReadOnly Property ERROR_CLUSTER_DATABASE_SEQMISMATCH() As SystemErrorCode
            Get
                ' Under Option Strict On, returning the Object from GetStaticField without CType
                ' would not compile. The conversion is needed even when the field already holds a
                ' SystemErrorCode.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_DATABASE_SEQMISMATCH"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name starts with ERROR_RESMON_ rather than ERROR_CLUSTER_, so a search or bulk edit
        ''' on the ERROR_CLUSTER_ prefix would miss it.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESMON_INVALID_STATE")>
        Public Shared ReadOnly Property ERROR_RESMON_INVALID_STATE() As SystemErrorCode
            Get
                ' The INVALID_STATE ending also appears in ERROR_CLUSTER_MEMBERSHIP_INVALID_STATE
                ' further down. The two literals name different fields and must not be merged into
                ' one property.
                Return CType(m_privateType.GetStaticField("ERROR_RESMON_INVALID_STATE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' GUM and LOCKER are kept exactly as the target field spells them, because the lookup
        ''' string has to match the field name in full.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_GUM_NOT_LOCKER")>
        Public Shared ReadOnly Property ERROR_CLUSTER_GUM_NOT_LOCKER() As SystemErrorCode
            Get
                ' Reading the field does not change it. Repeated reads in one test return the same
                ' value unless something writes the target field between the reads.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_GUM_NOT_LOCKER"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name also sits outside the ERROR_CLUSTER_ prefix. Names in this class begin with
        ''' several different prefixes, so no single prefix marks where the group starts or ends.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_QUORUM_DISK_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_QUORUM_DISK_NOT_FOUND() As SystemErrorCode
            Get
                ' Any exception from GetStaticField, such as one for an unknown name, goes
                ' straight to the calling test, because the getter has no Try block.
                Return CType(m_privateType.GetStaticField("ERROR_QUORUM_DISK_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name and ERROR_CLUSTER_DATABASE_TRANSACTION_IN_PROGRESS further down both mention
        ''' DATABASE but have different prefixes. Each property reads only the field that its own
        ''' literal names.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DATABASE_BACKUP_CORRUPT")>
        Public Shared ReadOnly Property ERROR_DATABASE_BACKUP_CORRUPT() As SystemErrorCode
            Get
                ' If this name were misspelled, only this property would fail, and only when a
                ' test reads it. The class still loads, because a getter runs only when it is
                ' accessed.
                Return CType(m_privateType.GetStaticField("ERROR_DATABASE_BACKUP_CORRUPT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DFS_ROOT is kept in upper case and with its underscore, exactly as the field spells it.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NODE_ALREADY_HAS_DFS_ROOT")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NODE_ALREADY_HAS_DFS_ROOT() As SystemErrorCode
            Get
                ' VB lets callers write the property name in any letter case. The literal here,
                ' however, is passed as data, so the compiler does not adjust its case and it must
                ' match the field as written.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NODE_ALREADY_HAS_DFS_ROOT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name has no ERROR_CLUSTER_ prefix. It is a separate field from
        ''' ERROR_DEPENDENT_RESOURCE_PROPERTY_CONFLICT, even though both mention a resource
        ''' property.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESOURCE_PROPERTY_UNCHANGEABLE")>
        Public Shared ReadOnly Property ERROR_RESOURCE_PROPERTY_UNCHANGEABLE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_PROPERTY_UNCHANGEABLE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The property name, the attribute string and the lookup string are three separate copies
        ''' of the same text. Renaming one of them leaves the other two unchanged.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_MEMBERSHIP_INVALID_STATE")>
        Public Shared ReadOnly Property ERROR_CLUSTER_MEMBERSHIP_INVALID_STATE() As SystemErrorCode
            Get
                ' Suppose this block is copied for a new code and only the property name is
                ' changed. The copy still compiles, but it returns this membership field's value
                ' under the new name.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_MEMBERSHIP_INVALID_STATE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Each property is independent of the others, and none relies on a value read by another.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_QUORUMLOG_NOT_FOUND")>
        Public Shared ReadOnly Property ERROR_CLUSTER_QUORUMLOG_NOT_FOUND() As SystemErrorCode
            Get
                ' QUORUMLOG is one word here, while ERROR_QUORUM_DISK_NOT_FOUND separates QUORUM
                ' with an underscore. Each literal follows its own field's spelling.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_QUORUMLOG_NOT_FOUND"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' MEMBERSHIP_HALT and MEMBERSHIP_INVALID_STATE share the MEMBERSHIP part. The lookup
        ''' compares whole names, so one name never resolves to the other field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_MEMBERSHIP_HALT")>
        Public Shared ReadOnly Property ERROR_CLUSTER_MEMBERSHIP_HALT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_MEMBERSHIP_HALT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' INSTANCE_ID_MISMATCH puts an underscore before MISMATCH, unlike SEQMISMATCH above. Each
        ''' is kept exactly as written.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INSTANCE_ID_MISMATCH")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INSTANCE_ID_MISMATCH() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INSTANCE_ID_MISMATCH"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name ends in FOR_IP, while later names use IPV6. These are different fields and are
        ''' looked up separately.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NETWORK_NOT_FOUND_FOR_IP")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NETWORK_NOT_FOUND_FOR_IP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NETWORK_NOT_FOUND_FOR_IP"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PROPERTY_DATA_TYPE_MISMATCH")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PROPERTY_DATA_TYPE_MISMATCH() As SystemErrorCode
            Get
                ' The CType target and the As clause both name SystemErrorCode. If only one of
                ' them is changed, the value needs a second conversion on return, and under Option
                ' Strict On that fails to compile when the conversion narrows.
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PROPERTY_DATA_TYPE_MISMATCH"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' EVICT_WITHOUT_CLEANUP is copied whole. No part of the name is optional in the lookup.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_EVICT_WITHOUT_CLEANUP")>
        Public Shared ReadOnly Property ERROR_CLUSTER_EVICT_WITHOUT_CLEANUP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_EVICT_WITHOUT_CLEANUP"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' PARAMETER_MISMATCH here and PARAMETER_OUT_OF_BOUNDS further down share a prefix but are
        ''' separate fields with separate properties.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PARAMETER_MISMATCH")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PARAMETER_MISMATCH() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PARAMETER_MISMATCH"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name begins with ERROR_NODE_ rather than ERROR_CLUSTER_, even though it sits among
        ''' the cluster codes.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NODE_CANNOT_BE_CLUSTERED")>
        Public Shared ReadOnly Property ERROR_NODE_CANNOT_BE_CLUSTERED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NODE_CANNOT_BE_CLUSTERED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' WRONG_OS_VERSION and OLD_VERSION further down are separate fields. Neither lookup
        ''' matches on the shared VERSION ending alone.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_WRONG_OS_VERSION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_WRONG_OS_VERSION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_WRONG_OS_VERSION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' CANT is written without an apostrophe because a field name cannot contain one. The same
        ''' holds for ERROR_CLUSTER_CANT_DESERIALIZE_DATA.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_CANT_CREATE_DUP_CLUSTER_NAME")>
        Public Shared ReadOnly Property ERROR_CLUSTER_CANT_CREATE_DUP_CLUSTER_NAME() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_CANT_CREATE_DUP_CLUSTER_NAME"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ERROR_CLUSCFG_ is a prefix distinct from ERROR_CLUSTER_. This name and the next two both
        ''' use it, so a bulk edit on one prefix misses the other.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSCFG_ALREADY_COMMITTED")>
        Public Shared ReadOnly Property ERROR_CLUSCFG_ALREADY_COMMITTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSCFG_ALREADY_COMMITTED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ROLLBACK_FAILED and ALREADY_COMMITTED share the ERROR_CLUSCFG_ prefix but not a field,
        ''' and each property reads only its own.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSCFG_ROLLBACK_FAILED")>
        Public Shared ReadOnly Property ERROR_CLUSCFG_ROLLBACK_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSCFG_ROLLBACK_FAILED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Long names are passed whole. Shortening the property name is possible, but both strings
        ''' must still spell out the target field in full.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSCFG_SYSTEM_DISK_DRIVE_LETTER_CONFLICT")>
        Public Shared ReadOnly Property ERROR_CLUSCFG_SYSTEM_DISK_DRIVE_LETTER_CONFLICT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSCFG_SYSTEM_DISK_DRIVE_LETTER_CONFLICT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' OLD_VERSION is short and easy to confuse with similar names, but the lookup still needs
        ''' the whole name, including the ERROR_CLUSTER_ prefix.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_OLD_VERSION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_OLD_VERSION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_OLD_VERSION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ACCT stays abbreviated here exactly as in the field name. Writing the word out in either
        ''' string would break the lookup.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_MISMATCHED_COMPUTER_ACCT_NAME")>
        Public Shared ReadOnly Property ERROR_CLUSTER_MISMATCHED_COMPUTER_ACCT_NAME() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_MISMATCHED_COMPUTER_ACCT_NAME"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The word NO appears in the middle of this name, after the prefix, as it does in
        ''' ERROR_CLUSTER_NO_QUORUM.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NO_NET_ADAPTERS")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NO_NET_ADAPTERS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NO_NET_ADAPTERS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' A short name is no more forgiving than a long one. A missing or extra letter still fails
        ''' the lookup.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_POISONED")>
        Public Shared ReadOnly Property ERROR_CLUSTER_POISONED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_POISONED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' GROUP_MOVING and RESOURCE_TYPE_BUSY below are independent lookups even though they sit
        ''' next to each other.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_GROUP_MOVING")>
        Public Shared ReadOnly Property ERROR_CLUSTER_GROUP_MOVING() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_GROUP_MOVING"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_RESOURCE_TYPE_BUSY")>
        Public Shared ReadOnly Property ERROR_CLUSTER_RESOURCE_TYPE_BUSY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RESOURCE_TYPE_BUSY"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name has no CLUSTER_ prefix, and TIMED_OUT is split by an underscore. Both details
        ''' must be kept in the lookup string.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESOURCE_CALL_TIMED_OUT")>
        Public Shared ReadOnly Property ERROR_RESOURCE_CALL_TIMED_OUT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_CALL_TIMED_OUT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Here IPV6 comes after INVALID_CLUSTER, while ERROR_CLUSTER_INVALID_IPV6_NETWORK puts
        ''' CLUSTER first. Word order differs from field to field and must be copied, not derived.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_CLUSTER_IPV6_ADDRESS")>
        Public Shared ReadOnly Property ERROR_INVALID_CLUSTER_IPV6_ADDRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_INVALID_CLUSTER_IPV6_ADDRESS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' INTERNAL_INVALID_FUNCTION and REGISTRY_INVALID_FUNCTION further down differ only in
        ''' their middle word. Check that word when copying either block.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INTERNAL_INVALID_FUNCTION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INTERNAL_INVALID_FUNCTION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INTERNAL_INVALID_FUNCTION"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PARAMETER_OUT_OF_BOUNDS")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PARAMETER_OUT_OF_BOUNDS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PARAMETER_OUT_OF_BOUNDS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' PARTIAL_SEND, PARTIAL_READ and PARTIAL_WRITE are three separate fields with three
        ''' separate lookups, not one field with variants.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PARTIAL_SEND")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PARTIAL_SEND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PARTIAL_SEND"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_REGISTRY_INVALID_FUNCTION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_REGISTRY_INVALID_FUNCTION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_REGISTRY_INVALID_FUNCTION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' STRING_TERMINATION and STRING_FORMAT below share every word but the last, so the last
        ''' word decides which field is read.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INVALID_STRING_TERMINATION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_STRING_TERMINATION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_STRING_TERMINATION"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INVALID_STRING_FORMAT")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_STRING_FORMAT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_STRING_FORMAT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The name of this field is contained in the name of the next property's field. The lookup
        ''' compares whole names, so this literal never resolves to the NOT_IN_PROGRESS field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_DATABASE_TRANSACTION_IN_PROGRESS")>
        Public Shared ReadOnly Property ERROR_CLUSTER_DATABASE_TRANSACTION_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_DATABASE_TRANSACTION_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Adding NOT_ inside the name makes a different field. Removing it from this literal would
        ''' silently read the IN_PROGRESS field instead.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_DATABASE_TRANSACTION_NOT_IN_PROGRESS")>
        Public Shared ReadOnly Property ERROR_CLUSTER_DATABASE_TRANSACTION_NOT_IN_PROGRESS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_DATABASE_TRANSACTION_NOT_IN_PROGRESS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NULL_DATA is only part of the field's name. The getter does nothing special for null
        ''' data and returns whatever the field holds.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NULL_DATA")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NULL_DATA() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NULL_DATA"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' PARTIAL_READ belongs to the same trio as PARTIAL_SEND above and PARTIAL_WRITE next, and
        ''' like them it reads only the field its own literal names.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PARTIAL_READ")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PARTIAL_READ() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PARTIAL_READ"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_PARTIAL_WRITE")>
        Public Shared ReadOnly Property ERROR_CLUSTER_PARTIAL_WRITE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_PARTIAL_WRITE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DESERIALIZE is spelled in full, with CANT in front and no apostrophe, matching the
        ''' field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_CANT_DESERIALIZE_DATA")>
        Public Shared ReadOnly Property ERROR_CLUSTER_CANT_DESERIALIZE_DATA() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_CANT_DESERIALIZE_DATA"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DEPENDENT here and DEPENDENCY in ERROR_DEPENDENCY_TREE_TOO_COMPLEX differ only in their
        ''' endings. Each literal keeps its own ending.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEPENDENT_RESOURCE_PROPERTY_CONFLICT")>
        Public Shared ReadOnly Property ERROR_DEPENDENT_RESOURCE_PROPERTY_CONFLICT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENT_RESOURCE_PROPERTY_CONFLICT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' Several names here contain QUORUM: this one, ERROR_QUORUM_DISK_NOT_FOUND,
        ''' ERROR_CLUSTER_QUORUMLOG_NOT_FOUND and ERROR_QUORUM_NOT_ALLOWED_IN_THIS_GROUP. Each is a
        ''' separate field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NO_QUORUM")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NO_QUORUM() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NO_QUORUM"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' INVALID_IPV6_NETWORK and INVALID_IPV6_TUNNEL_NETWORK differ only by TUNNEL. A literal
        ''' missing that word would read the other field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INVALID_IPV6_NETWORK")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_IPV6_NETWORK() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_IPV6_NETWORK"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_INVALID_IPV6_TUNNEL_NETWORK")>
        Public Shared ReadOnly Property ERROR_CLUSTER_INVALID_IPV6_TUNNEL_NETWORK() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_INVALID_IPV6_TUNNEL_NETWORK"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name uses the ERROR_QUORUM_ prefix and includes the words IN_THIS_GROUP, which must
        ''' all stay in the lookup string.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_QUORUM_NOT_ALLOWED_IN_THIS_GROUP")>
        Public Shared ReadOnly Property ERROR_QUORUM_NOT_ALLOWED_IN_THIS_GROUP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_QUORUM_NOT_ALLOWED_IN_THIS_GROUP"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DEPENDENCY_TREE_TOO_COMPLEX has no CLUSTER_ prefix even though it sits among the cluster
        ''' codes.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEPENDENCY_TREE_TOO_COMPLEX")>
        Public Shared ReadOnly Property ERROR_DEPENDENCY_TREE_TOO_COMPLEX() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DEPENDENCY_TREE_TOO_COMPLEX"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' This name and ERROR_RESOURCE_CALL_TIMED_OUT both contain RESOURCE_CALL but are separate
        ''' fields. The word order differs between them.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EXCEPTION_IN_RESOURCE_CALL")>
        Public Shared ReadOnly Property ERROR_EXCEPTION_IN_RESOURCE_CALL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EXCEPTION_IN_RESOURCE_CALL"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' RHS is kept in upper case exactly as in the field name.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_RHS_FAILED_INITIALIZATION")>
        Public Shared ReadOnly Property ERROR_CLUSTER_RHS_FAILED_INITIALIZATION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RHS_FAILED_INITIALIZATION"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NOT_INSTALLED is read like every other code here. Nothing about the name changes how the
        ''' getter works.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_NOT_INSTALLED")>
        Public Shared ReadOnly Property ERROR_CLUSTER_NOT_INSTALLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_NOT_INSTALLED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The property name matches the field name throughout this class, so a test reads the same
        ''' name it would use against the library itself.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLUSTER_RESOURCES_MUST_BE_ONLINE_ON_THE_SAME_NODE")>
        Public Shared ReadOnly Property ERROR_CLUSTER_RESOURCES_MUST_BE_ONLINE_ON_THE_SAME_NODE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CLUSTER_RESOURCES_MUST_BE_ONLINE_ON_THE_SAME_NODE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' From here the codes concern file encryption rather than the cluster. Property order has
        ''' no effect, because each getter finds its field by name and not by position.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ENCRYPTION_FAILED")>
        Public Shared ReadOnly Property ERROR_ENCRYPTION_FAILED() As SystemErrorCode
            Get
                ' ENCRYPTION_FAILED and DECRYPTION_FAILED below differ only in their first word
                ' after ERROR_, so that word decides which field is read.
                Return CType(m_privateType.GetStaticField("ERROR_ENCRYPTION_FAILED"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DECRYPTION_FAILED")>
        Public Shared ReadOnly Property ERROR_DECRYPTION_FAILED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DECRYPTION_FAILED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' FILE_ENCRYPTED and FILE_NOT_ENCRYPTED further down differ by the word NOT. Each lookup
        ''' must carry its own form.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FILE_ENCRYPTED")>
        Public Shared ReadOnly Property ERROR_FILE_ENCRYPTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_FILE_ENCRYPTED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NO_RECOVERY_POLICY and BAD_RECOVERY_POLICY further down are separate fields that differ
        ''' only in their first word.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_RECOVERY_POLICY")>
        Public Shared ReadOnly Property ERROR_NO_RECOVERY_POLICY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_RECOVERY_POLICY"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' EFS sits in different positions in different names: NO_EFS, WRONG_EFS,
        ''' DIR_EFS_DISALLOWED, EFS_DISABLED and VOLUME_NOT_SUPPORT_EFS. Each literal keeps its own
        ''' order.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_EFS")>
        Public Shared ReadOnly Property ERROR_NO_EFS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_EFS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' WRONG_EFS is a separate field from NO_EFS above, even though both are this short.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WRONG_EFS")>
        Public Shared ReadOnly Property ERROR_WRONG_EFS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_WRONG_EFS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NO_USER_KEYS is read the same way as the other codes. The getter has no knowledge of
        ''' keys or users beyond the name it passes.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_USER_KEYS")>
        Public Shared ReadOnly Property ERROR_NO_USER_KEYS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NO_USER_KEYS"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FILE_NOT_ENCRYPTED")>
        Public Shared ReadOnly Property ERROR_FILE_NOT_ENCRYPTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_FILE_NOT_ENCRYPTED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NOT_EXPORT_FORMAT keeps NOT first, unlike the NOT in FILE_NOT_ENCRYPTED, which comes
        ''' second.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOT_EXPORT_FORMAT")>
        Public Shared ReadOnly Property ERROR_NOT_EXPORT_FORMAT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_NOT_EXPORT_FORMAT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' READ_ONLY is only text inside the field name. It has no link to the ReadOnly keyword on
        ''' the property, which is what stops tests from assigning the field.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FILE_READ_ONLY")>
        Public Shared ReadOnly Property ERROR_FILE_READ_ONLY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_FILE_READ_ONLY"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' DISALLOWED here and DISABLED in ERROR_EFS_DISABLED look alike but name different fields.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DIR_EFS_DISALLOWED")>
        Public Shared ReadOnly Property ERROR_DIR_EFS_DISALLOWED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_DIR_EFS_DISALLOWED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' EFS_SERVER_NOT_TRUSTED is only a field name passed to the lookup. The getter makes no
        ''' check of its own.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EFS_SERVER_NOT_TRUSTED")>
        Public Shared ReadOnly Property ERROR_EFS_SERVER_NOT_TRUSTED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EFS_SERVER_NOT_TRUSTED"), SystemErrorCode)
            End Get
        End Property

        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_RECOVERY_POLICY")>
        Public Shared ReadOnly Property ERROR_BAD_RECOVERY_POLICY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_BAD_RECOVERY_POLICY"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' ALG and BLOB are kept exactly as the field spells them, with underscores between all the
        ''' words.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EFS_ALG_BLOB_TOO_BIG")>
        Public Shared ReadOnly Property ERROR_EFS_ALG_BLOB_TOO_BIG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EFS_ALG_BLOB_TOO_BIG"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' SUPPORT is written without a D here and in ERROR_EFS_VERSION_NOT_SUPPORT, while
        ''' ERROR_CS_ENCRYPTION_UNSUPPORTED_SERVER uses UNSUPPORTED. Copy each form as it stands.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VOLUME_NOT_SUPPORT_EFS")>
        Public Shared ReadOnly Property ERROR_VOLUME_NOT_SUPPORT_EFS() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_VOLUME_NOT_SUPPORT_EFS"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' EFS_DISABLED puts EFS first, unlike NO_EFS and WRONG_EFS, where it comes last.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EFS_DISABLED")>
        Public Shared ReadOnly Property ERROR_EFS_DISABLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EFS_DISABLED"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' VERSION_NOT_SUPPORT follows the same bare SUPPORT form as VOLUME_NOT_SUPPORT_EFS above.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EFS_VERSION_NOT_SUPPORT")>
        Public Shared ReadOnly Property ERROR_EFS_VERSION_NOT_SUPPORT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EFS_VERSION_NOT_SUPPORT"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' To add a code, add one more property in this pattern, with the exact target field name
        ''' in both the attribute and the GetStaticField call, and a return type that matches what
        ''' the field holds.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CS_ENCRYPTION_INVALID_SERVER_RESPONSE")>
        Public Shared ReadOnly Property ERROR_CS_ENCRYPTION_INVALID_SERVER_RESPONSE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CS_ENCRYPTION_INVALID_SERVER_RESPONSE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The CS_ENCRYPTION codes share a long prefix and differ only after it, so a copied block
        ''' must have its ending changed in both strings.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CS_ENCRYPTION_UNSUPPORTED_SERVER")>
        Public Shared ReadOnly Property ERROR_CS_ENCRYPTION_UNSUPPORTED_SERVER() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CS_ENCRYPTION_UNSUPPORTED_SERVER"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' EXISTING_ENCRYPTED_FILE and NEW_ENCRYPTED_FILE below differ only in their first word
        ''' after the prefix.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CS_ENCRYPTION_EXISTING_ENCRYPTED_FILE")>
        Public Shared ReadOnly Property ERROR_CS_ENCRYPTION_EXISTING_ENCRYPTED_FILE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CS_ENCRYPTION_EXISTING_ENCRYPTED_FILE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' NEW_ENCRYPTED_FILE is a separate field from EXISTING_ENCRYPTED_FILE above, and each has
        ''' its own lookup.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CS_ENCRYPTION_NEW_ENCRYPTED_FILE")>
        Public Shared ReadOnly Property ERROR_CS_ENCRYPTION_NEW_ENCRYPTED_FILE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_CS_ENCRYPTION_NEW_ENCRYPTED_FILE"), SystemErrorCode)
            End Get
        End Property

        ''' <summary>
        ''' The CSE suffix is kept exactly as the target field spells it, because the lookup
        ''' compares the full name.
        ''' </summary>
        <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CS_ENCRYPTION_FILE_NOT_CSE")>
        Public Shared ReadOnly Property ERROR_CS_ENCRYPTION_FILE_NOT_CSE() As SystemErrorCode
            Get
                ' No getter in this class falls back to a default code, so if this lookup fails,
                ' the read ends in an exception rather than returning a value.
                Return CType(m_privateType.GetStaticField("ERROR_CS_ENCRYPTION_FILE_NOT_CSE"), SystemErrorCode)
            End Get
        End Property
#End Region

    End Class

End Namespace
