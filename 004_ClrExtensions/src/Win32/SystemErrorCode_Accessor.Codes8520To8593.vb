' Exposes a run of SystemErrorCode values, each held in a static field of the type that
' m_privateType refers to, as shared read-only properties that unit tests can read by name. Every
' property follows the same path: a test reads it, the getter passes a string literal to
' GetStaticField, and the Object that comes back is converted to SystemErrorCode on the way out.
' The only shared state is m_privateType, which every getter reads each time it runs. The
' properties do not depend on one another and can be read in any order. The imported namespace
' supplies the Shadowing attribute used on each property and the BaseShadow class this accessor
' derives from.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' The name in the Shadowing attribute and the string passed to GetStaticField must be
    ''' identical. The attribute ties this property to the private member for the test tooling,
    ''' while the string is what is actually looked up at run time. If only one of them is renamed,
    ''' the two drift apart without any compiler error.
    ''' </summary>
    <Shadowing("ERROR_DS_LOCAL_CANT_HAVE_CROSSDOMAIN_LOCAL_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_LOCAL_CANT_HAVE_CROSSDOMAIN_LOCAL_MEMBER() As SystemErrorCode
        Get
            ' Every getter here needs m_privateType to already refer to the library's private type
            ' before the first read. If it does not, each call fails with a
            ' NullReferenceException. GetStaticField returns Object, which is narrowed to
            ' SystemErrorCode at run time. A field of an unrelated type therefore shows up as an
            ' InvalidCastException inside the test, not as a build error.
            Return m_privateType.GetStaticField("ERROR_DS_LOCAL_CANT_HAVE_CROSSDOMAIN_LOCAL_MEMBER")
        End Get
    End Property
    ''' <summary>
    ''' Adding a code means repeating this three-part pattern: the same name in the attribute, the
    ''' property and the lookup string. A property name declared twice across the parts of this
    ''' partial class fails to compile.
    ''' </summary>
    <Shadowing("ERROR_DS_HAVE_PRIMARY_MEMBERS")>
    Public Shared ReadOnly Property ERROR_DS_HAVE_PRIMARY_MEMBERS() As SystemErrorCode
        Get
            ' Each read performs a fresh reflection lookup with no caching, so a test sees
            ' whatever the static field holds at the moment of the call. When a loop compares
            ' against the same code many times, read it once into a local.
            Return m_privateType.GetStaticField("ERROR_DS_HAVE_PRIMARY_MEMBERS")
        End Get
    End Property
    ''' <summary>
    ''' From here on, each block is bare but keeps the same three-part shape. The compiler checks
    ''' none of the lookup strings against the private type. If the suite never reads a given
    ''' property, a wrong string in it goes unnoticed. Only tests that actually touch a property
    ''' exercise its string.
    ''' </summary>
    <Shadowing("ERROR_DS_STRING_SD_CONVERSION_FAILED")>
    Public Shared ReadOnly Property ERROR_DS_STRING_SD_CONVERSION_FAILED() As SystemErrorCode
        Get
            ' The property is Shared and has only a Get, so a test cannot assign a code through
            ' this accessor. Any change to the value has to happen in the type that owns the
            ' field; this getter only reports what is there when it runs.
            Return m_privateType.GetStaticField("ERROR_DS_STRING_SD_CONVERSION_FAILED")
        End Get
    End Property
    <Shadowing("ERROR_DS_NAMING_MASTER_GC")>
    Public Shared ReadOnly Property ERROR_DS_NAMING_MASTER_GC() As SystemErrorCode
        Get
            ' Nothing here catches exceptions. A failure inside GetStaticField, or in converting
            ' its result, leaves the Get unchanged. The test then reports an error at the line
            ' that reads this property, not a failed assertion.
            Return m_privateType.GetStaticField("ERROR_DS_NAMING_MASTER_GC")
        End Get
    End Property
    <Shadowing("ERROR_DS_DNS_LOOKUP_FAILURE")>
    Public Shared ReadOnly Property ERROR_DS_DNS_LOOKUP_FAILURE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DNS_LOOKUP_FAILURE")
        End Get
    End Property
    <Shadowing("ERROR_DS_COULDNT_UPDATE_SPNS")>
    Public Shared ReadOnly Property ERROR_DS_COULDNT_UPDATE_SPNS() As SystemErrorCode
        Get
            ' A property typed SystemErrorCode returns the Object from GetStaticField directly,
            ' which compiles only while Option Strict is Off for this file or project. Switching
            ' it On turns this line, and every Return like it in the class, into a build error
            ' until each result is converted explicitly.
            Return m_privateType.GetStaticField("ERROR_DS_COULDNT_UPDATE_SPNS")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_RETRIEVE_SD")>
    Public Shared ReadOnly Property ERROR_DS_CANT_RETRIEVE_SD() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_RETRIEVE_SD")
        End Get
    End Property
    <Shadowing("ERROR_DS_KEY_NOT_UNIQUE")>
    Public Shared ReadOnly Property ERROR_DS_KEY_NOT_UNIQUE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_KEY_NOT_UNIQUE")
        End Get
    End Property
    <Shadowing("ERROR_DS_WRONG_LINKED_ATT_SYNTAX")>
    Public Shared ReadOnly Property ERROR_DS_WRONG_LINKED_ATT_SYNTAX() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_WRONG_LINKED_ATT_SYNTAX")
        End Get
    End Property
    <Shadowing("ERROR_DS_SAM_NEED_BOOTKEY_PASSWORD")>
    Public Shared ReadOnly Property ERROR_DS_SAM_NEED_BOOTKEY_PASSWORD() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SAM_NEED_BOOTKEY_PASSWORD")
        End Get
    End Property
    <Shadowing("ERROR_DS_SAM_NEED_BOOTKEY_FLOPPY")>
    Public Shared ReadOnly Property ERROR_DS_SAM_NEED_BOOTKEY_FLOPPY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SAM_NEED_BOOTKEY_FLOPPY")
        End Get
    End Property
    ''' <summary>
    ''' Visual Basic ignores letter case in identifiers, so a case slip in the property name still
    ''' compiles and still binds in callers. The lookup string, however, is a separate literal that
    ''' is handed to reflection exactly as typed.
    ''' </summary>
    <Shadowing("ERROR_DS_CANT_START")>
    Public Shared ReadOnly Property ERROR_DS_CANT_START() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_START")
        End Get
    End Property
    <Shadowing("ERROR_DS_INIT_FAILURE")>
    Public Shared ReadOnly Property ERROR_DS_INIT_FAILURE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_INIT_FAILURE")
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_PKT_PRIVACY_ON_CONNECTION")>
    Public Shared ReadOnly Property ERROR_DS_NO_PKT_PRIVACY_ON_CONNECTION() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_PKT_PRIVACY_ON_CONNECTION")
        End Get
    End Property
    <Shadowing("ERROR_DS_SOURCE_DOMAIN_IN_FOREST")>
    Public Shared ReadOnly Property ERROR_DS_SOURCE_DOMAIN_IN_FOREST() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SOURCE_DOMAIN_IN_FOREST")
        End Get
    End Property
    ''' <summary>
    ''' Unlike ERROR_DS_SOURCE_DOMAIN_IN_FOREST just above, this name carries NOT before IN_FOREST.
    ''' Adding or dropping that word in the lookup string alone would make the getter look up a
    ''' field other than the one its property name promises.
    ''' </summary>
    <Shadowing("ERROR_DS_DESTINATION_DOMAIN_NOT_IN_FOREST")>
    Public Shared ReadOnly Property ERROR_DS_DESTINATION_DOMAIN_NOT_IN_FOREST() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DESTINATION_DOMAIN_NOT_IN_FOREST")
        End Get
    End Property
    <Shadowing("ERROR_DS_DESTINATION_AUDITING_NOT_ENABLED")>
    Public Shared ReadOnly Property ERROR_DS_DESTINATION_AUDITING_NOT_ENABLED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DESTINATION_AUDITING_NOT_ENABLED")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_FIND_DC_FOR_SRC_DOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_CANT_FIND_DC_FOR_SRC_DOMAIN() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_FIND_DC_FOR_SRC_DOMAIN")
        End Get
    End Property
    ''' <summary>
    ''' Names in this stretch use the short SRC and DST forms, while
    ''' ERROR_DS_SOURCE_DOMAIN_IN_FOREST and ERROR_DS_DESTINATION_AUDITING_NOT_ENABLED spell the
    ''' words out. The lookup string must use whichever form this property's own name uses. Writing
    ''' SOURCE where the name has SRC, or the reverse, produces a name the lookup does not find.
    ''' </summary>
    <Shadowing("ERROR_DS_SRC_OBJ_NOT_GROUP_OR_USER")>
    Public Shared ReadOnly Property ERROR_DS_SRC_OBJ_NOT_GROUP_OR_USER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SRC_OBJ_NOT_GROUP_OR_USER")
        End Get
    End Property
    <Shadowing("ERROR_DS_SRC_SID_EXISTS_IN_FOREST")>
    Public Shared ReadOnly Property ERROR_DS_SRC_SID_EXISTS_IN_FOREST() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SRC_SID_EXISTS_IN_FOREST")
        End Get
    End Property
    <Shadowing("ERROR_DS_SRC_AND_DST_OBJECT_CLASS_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_SRC_AND_DST_OBJECT_CLASS_MISMATCH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SRC_AND_DST_OBJECT_CLASS_MISMATCH")
        End Get
    End Property
    ''' <summary>
    ''' The lookup is by exact field name only. Codes without the DS_ prefix, such as this one, sit
    ''' in the same list and resolve the same way. The grouping and order of the properties have no
    ''' effect on which value is read.
    ''' </summary>
    <Shadowing("ERROR_SAM_INIT_FAILURE")>
    Public Shared ReadOnly Property ERROR_SAM_INIT_FAILURE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SAM_INIT_FAILURE")
        End Get
    End Property
    <Shadowing("ERROR_DS_DRA_SCHEMA_INFO_SHIP")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SCHEMA_INFO_SHIP() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DRA_SCHEMA_INFO_SHIP")
        End Get
    End Property
    <Shadowing("ERROR_DS_DRA_SCHEMA_CONFLICT")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SCHEMA_CONFLICT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DRA_SCHEMA_CONFLICT")
        End Get
    End Property
    ''' <summary>
    ''' This name is ERROR_DS_DRA_SCHEMA_CONFLICT above with EARLIER_ inserted in the middle, so the
    ''' two are easy to confuse in review. Each string has to keep or omit that word to match its
    ''' own property.
    ''' </summary>
    <Shadowing("ERROR_DS_DRA_EARLIER_SCHEMA_CONFLICT")>
    Public Shared ReadOnly Property ERROR_DS_DRA_EARLIER_SCHEMA_CONFLICT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DRA_EARLIER_SCHEMA_CONFLICT")
        End Get
    End Property
    <Shadowing("ERROR_DS_DRA_OBJ_NC_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_DRA_OBJ_NC_MISMATCH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DRA_OBJ_NC_MISMATCH")
        End Get
    End Property
    <Shadowing("ERROR_DS_NC_STILL_HAS_DSAS")>
    Public Shared ReadOnly Property ERROR_DS_NC_STILL_HAS_DSAS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NC_STILL_HAS_DSAS")
        End Get
    End Property
    ''' <summary>
    ''' GC also appears at the end of ERROR_DS_NAMING_MASTER_GC and ERROR_DS_CANT_ADD_TO_GC. Each of
    ''' the three is a separate, complete name, and the lookup takes the whole string, so sharing GC
    ''' does not tie them together.
    ''' </summary>
    <Shadowing("ERROR_DS_GC_REQUIRED")>
    Public Shared ReadOnly Property ERROR_DS_GC_REQUIRED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_GC_REQUIRED")
        End Get
    End Property
    <Shadowing("ERROR_DS_LOCAL_MEMBER_OF_LOCAL_ONLY")>
    Public Shared ReadOnly Property ERROR_DS_LOCAL_MEMBER_OF_LOCAL_ONLY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_LOCAL_MEMBER_OF_LOCAL_ONLY")
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_FPO_IN_UNIVERSAL_GROUPS")>
    Public Shared ReadOnly Property ERROR_DS_NO_FPO_IN_UNIVERSAL_GROUPS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_FPO_IN_UNIVERSAL_GROUPS")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_ADD_TO_GC")>
    Public Shared ReadOnly Property ERROR_DS_CANT_ADD_TO_GC() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_ADD_TO_GC")
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_CHECKPOINT_WITH_PDC")>
    Public Shared ReadOnly Property ERROR_DS_NO_CHECKPOINT_WITH_PDC() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_CHECKPOINT_WITH_PDC")
        End Get
    End Property
    <Shadowing("ERROR_DS_SOURCE_AUDITING_NOT_ENABLED")>
    Public Shared ReadOnly Property ERROR_DS_SOURCE_AUDITING_NOT_ENABLED() As SystemErrorCode
        Get
            ' m_privateType is read each time this getter runs, not captured once. If that shared
            ' field is later given another value, subsequent reads of this property look the name
            ' up on whatever it then refers to.
            Return m_privateType.GetStaticField("ERROR_DS_SOURCE_AUDITING_NOT_ENABLED")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_CREATE_IN_NONDOMAIN_NC")>
    Public Shared ReadOnly Property ERROR_DS_CANT_CREATE_IN_NONDOMAIN_NC() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_CREATE_IN_NONDOMAIN_NC")
        End Get
    End Property
    <Shadowing("ERROR_DS_INVALID_NAME_FOR_SPN")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_NAME_FOR_SPN() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_INVALID_NAME_FOR_SPN")
        End Get
    End Property
    <Shadowing("ERROR_DS_FILTER_USES_CONTRUCTED_ATTRS")>
    Public Shared ReadOnly Property ERROR_DS_FILTER_USES_CONTRUCTED_ATTRS() As SystemErrorCode
        Get
            ' The lookup string must match the private field letter for letter, including the
            ' spelling CONTRUCTED used here. The attribute, the property and the string all share
            ' that spelling, so all three stay the same identifier.
            Return m_privateType.GetStaticField("ERROR_DS_FILTER_USES_CONTRUCTED_ATTRS")
        End Get
    End Property
    <Shadowing("ERROR_DS_UNICODEPWD_NOT_IN_QUOTES")>
    Public Shared ReadOnly Property ERROR_DS_UNICODEPWD_NOT_IN_QUOTES() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_UNICODEPWD_NOT_IN_QUOTES")
        End Get
    End Property
    <Shadowing("ERROR_DS_MACHINE_ACCOUNT_QUOTA_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DS_MACHINE_ACCOUNT_QUOTA_EXCEEDED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MACHINE_ACCOUNT_QUOTA_EXCEEDED")
        End Get
    End Property
    <Shadowing("ERROR_DS_MUST_BE_RUN_ON_DST_DC")>
    Public Shared ReadOnly Property ERROR_DS_MUST_BE_RUN_ON_DST_DC() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MUST_BE_RUN_ON_DST_DC")
        End Get
    End Property
    <Shadowing("ERROR_DS_SRC_DC_MUST_BE_SP4_OR_GREATER")>
    Public Shared ReadOnly Property ERROR_DS_SRC_DC_MUST_BE_SP4_OR_GREATER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SRC_DC_MUST_BE_SP4_OR_GREATER")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_TREE_DELETE_CRITICAL_OBJ")>
    Public Shared ReadOnly Property ERROR_DS_CANT_TREE_DELETE_CRITICAL_OBJ() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_TREE_DELETE_CRITICAL_OBJ")
        End Get
    End Property
    ''' <summary>
    ''' Names that differ only by a suffix, like this one and ERROR_DS_INIT_FAILURE, are separate
    ''' fields with separate lookups. If a block is copied and its string is left unchanged, the
    ''' property quietly returns the other code.
    ''' </summary>
    <Shadowing("ERROR_DS_INIT_FAILURE_CONSOLE")>
    Public Shared ReadOnly Property ERROR_DS_INIT_FAILURE_CONSOLE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_INIT_FAILURE_CONSOLE")
        End Get
    End Property
    ''' <summary>
    ''' This name and ERROR_SAM_INIT_FAILURE differ at both ends: this one has DS_ after ERROR_ and
    ''' ends in _CONSOLE, the other has neither. Deriving one string from the other means editing
    ''' both places, and the getter reads whichever field its final string names.
    ''' </summary>
    <Shadowing("ERROR_DS_SAM_INIT_FAILURE_CONSOLE")>
    Public Shared ReadOnly Property ERROR_DS_SAM_INIT_FAILURE_CONSOLE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SAM_INIT_FAILURE_CONSOLE")
        End Get
    End Property
    <Shadowing("ERROR_DS_FOREST_VERSION_TOO_HIGH")>
    Public Shared ReadOnly Property ERROR_DS_FOREST_VERSION_TOO_HIGH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_FOREST_VERSION_TOO_HIGH")
        End Get
    End Property
    <Shadowing("ERROR_DS_DOMAIN_VERSION_TOO_HIGH")>
    Public Shared ReadOnly Property ERROR_DS_DOMAIN_VERSION_TOO_HIGH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DOMAIN_VERSION_TOO_HIGH")
        End Get
    End Property
    ''' <summary>
    ''' The forest and domain VERSION_TOO_LOW and VERSION_TOO_HIGH codes are four distinct fields.
    ''' When editing this run, check that each string matches its own property name. A swapped
    ''' string still compiles and returns a real code, just the wrong one.
    ''' </summary>
    <Shadowing("ERROR_DS_FOREST_VERSION_TOO_LOW")>
    Public Shared ReadOnly Property ERROR_DS_FOREST_VERSION_TOO_LOW() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_FOREST_VERSION_TOO_LOW")
        End Get
    End Property
    <Shadowing("ERROR_DS_DOMAIN_VERSION_TOO_LOW")>
    Public Shared ReadOnly Property ERROR_DS_DOMAIN_VERSION_TOO_LOW() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DOMAIN_VERSION_TOO_LOW")
        End Get
    End Property
    <Shadowing("ERROR_DS_INCOMPATIBLE_VERSION")>
    Public Shared ReadOnly Property ERROR_DS_INCOMPATIBLE_VERSION() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_INCOMPATIBLE_VERSION")
        End Get
    End Property
    <Shadowing("ERROR_DS_LOW_DSA_VERSION")>
    Public Shared ReadOnly Property ERROR_DS_LOW_DSA_VERSION() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_LOW_DSA_VERSION")
        End Get
    End Property
    ''' <summary>
    ''' MIXEDDOMAIN is written as one word, unlike the underscored FOREST_VERSION and DOMAIN_VERSION
    ''' names above. Splitting it in the lookup string gives a name this getter was not written to
    ''' read.
    ''' </summary>
    <Shadowing("ERROR_DS_NO_BEHAVIOR_VERSION_IN_MIXEDDOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_NO_BEHAVIOR_VERSION_IN_MIXEDDOMAIN() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_BEHAVIOR_VERSION_IN_MIXEDDOMAIN")
        End Get
    End Property
    <Shadowing("ERROR_DS_NOT_SUPPORTED_SORT_ORDER")>
    Public Shared ReadOnly Property ERROR_DS_NOT_SUPPORTED_SORT_ORDER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NOT_SUPPORTED_SORT_ORDER")
        End Get
    End Property
    <Shadowing("ERROR_DS_NAME_NOT_UNIQUE")>
    Public Shared ReadOnly Property ERROR_DS_NAME_NOT_UNIQUE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NAME_NOT_UNIQUE")
        End Get
    End Property
    ''' <summary>
    ''' The lookup string keeps the field's exact name, including the PRENT4 ending. Shortening or
    ''' reformatting it makes the reflection lookup miss, and that only shows when the property is
    ''' read.
    ''' </summary>
    <Shadowing("ERROR_DS_MACHINE_ACCOUNT_CREATED_PRENT4")>
    Public Shared ReadOnly Property ERROR_DS_MACHINE_ACCOUNT_CREATED_PRENT4() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MACHINE_ACCOUNT_CREATED_PRENT4")
        End Get
    End Property
    <Shadowing("ERROR_DS_OUT_OF_VERSION_STORE")>
    Public Shared ReadOnly Property ERROR_DS_OUT_OF_VERSION_STORE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_OUT_OF_VERSION_STORE")
        End Get
    End Property
    <Shadowing("ERROR_DS_INCOMPATIBLE_CONTROLS_USED")>
    Public Shared ReadOnly Property ERROR_DS_INCOMPATIBLE_CONTROLS_USED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_INCOMPATIBLE_CONTROLS_USED")
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_REF_DOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_NO_REF_DOMAIN() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_REF_DOMAIN")
        End Get
    End Property
    <Shadowing("ERROR_DS_RESERVED_LINK_ID")>
    Public Shared ReadOnly Property ERROR_DS_RESERVED_LINK_ID() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_RESERVED_LINK_ID")
        End Get
    End Property
    ''' <summary>
    ''' The LINK_ID stem appears in both this name and ERROR_DS_RESERVED_LINK_ID above, at opposite
    ''' ends. A search for LINK_ID finds both. When renaming one, confirm that its attribute,
    ''' property and string all change together and that the other block stays as it was.
    ''' </summary>
    <Shadowing("ERROR_DS_LINK_ID_NOT_AVAILABLE")>
    Public Shared ReadOnly Property ERROR_DS_LINK_ID_NOT_AVAILABLE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_LINK_ID_NOT_AVAILABLE")
        End Get
    End Property
    <Shadowing("ERROR_DS_AG_CANT_HAVE_UNIVERSAL_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_AG_CANT_HAVE_UNIVERSAL_MEMBER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_AG_CANT_HAVE_UNIVERSAL_MEMBER")
        End Get
    End Property
    ''' <summary>
    ''' Three properties begin with ERROR_DS_MODIFYDN_, and two of them, BY_INSTANCE_TYPE here and
    ''' BY_FLAG below, are separated by an unrelated entry. When adding to or renaming this family,
    ''' search for the stem rather than relying on its blocks being adjacent.
    ''' </summary>
    <Shadowing("ERROR_DS_MODIFYDN_DISALLOWED_BY_INSTANCE_TYPE")>
    Public Shared ReadOnly Property ERROR_DS_MODIFYDN_DISALLOWED_BY_INSTANCE_TYPE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MODIFYDN_DISALLOWED_BY_INSTANCE_TYPE")
        End Get
    End Property
    <Shadowing("ERROR_DS_NO_OBJECT_MOVE_IN_SCHEMA_NC")>
    Public Shared ReadOnly Property ERROR_DS_NO_OBJECT_MOVE_IN_SCHEMA_NC() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NO_OBJECT_MOVE_IN_SCHEMA_NC")
        End Get
    End Property
    <Shadowing("ERROR_DS_MODIFYDN_DISALLOWED_BY_FLAG")>
    Public Shared ReadOnly Property ERROR_DS_MODIFYDN_DISALLOWED_BY_FLAG() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MODIFYDN_DISALLOWED_BY_FLAG")
        End Get
    End Property
    <Shadowing("ERROR_DS_MODIFYDN_WRONG_GRANDPARENT")>
    Public Shared ReadOnly Property ERROR_DS_MODIFYDN_WRONG_GRANDPARENT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_MODIFYDN_WRONG_GRANDPARENT")
        End Get
    End Property
    <Shadowing("ERROR_DS_NAME_ERROR_TRUST_REFERRAL")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_TRUST_REFERRAL() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_TRUST_REFERRAL")
        End Get
    End Property
    ''' <summary>
    ''' Like ERROR_SAM_INIT_FAILURE, this name has no DS_ after ERROR_, so a search of this class
    ''' for ERROR_DS_ skips it. Use the full name when checking that the attribute, property and
    ''' string agree.
    ''' </summary>
    <Shadowing("ERROR_NOT_SUPPORTED_ON_STANDARD_SERVER")>
    Public Shared ReadOnly Property ERROR_NOT_SUPPORTED_ON_STANDARD_SERVER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NOT_SUPPORTED_ON_STANDARD_SERVER")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_ACCESS_REMOTE_PART_OF_AD")>
    Public Shared ReadOnly Property ERROR_DS_CANT_ACCESS_REMOTE_PART_OF_AD() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_ACCESS_REMOTE_PART_OF_AD")
        End Get
    End Property
    <Shadowing("ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE_V2")>
    Public Shared ReadOnly Property ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE_V2() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE_V2")
        End Get
    End Property
    <Shadowing("ERROR_DS_THREAD_LIMIT_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DS_THREAD_LIMIT_EXCEEDED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_THREAD_LIMIT_EXCEEDED")
        End Get
    End Property
    ''' <summary>
    ''' A second property whose getter reuses this string under a different property name compiles
    ''' without complaint and returns the same field. The compiler flags repeated property names,
    ''' but it does not flag repeated lookup strings.
    ''' </summary>
    <Shadowing("ERROR_DS_NOT_CLOSEST")>
    Public Shared ReadOnly Property ERROR_DS_NOT_CLOSEST() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NOT_CLOSEST")
        End Get
    End Property
    <Shadowing("ERROR_DS_CANT_DERIVE_SPN_WITHOUT_SERVER_REF")>
    Public Shared ReadOnly Property ERROR_DS_CANT_DERIVE_SPN_WITHOUT_SERVER_REF() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_CANT_DERIVE_SPN_WITHOUT_SERVER_REF")
        End Get
    End Property
    <Shadowing("ERROR_DS_SINGLE_USER_MODE_FAILED")>
    Public Shared ReadOnly Property ERROR_DS_SINGLE_USER_MODE_FAILED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_SINGLE_USER_MODE_FAILED")
        End Get
    End Property
    <Shadowing("ERROR_DS_NTDSCRIPT_SYNTAX_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_NTDSCRIPT_SYNTAX_ERROR() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NTDSCRIPT_SYNTAX_ERROR")
        End Get
    End Property
    ''' <summary>
    ''' This and ERROR_DS_NTDSCRIPT_SYNTAX_ERROR share the NTDSCRIPT_ stem and the _ERROR ending and
    ''' differ only in the middle word. A test that must tell the two apart depends on each getter's
    ''' string matching its own property name.
    ''' </summary>
    <Shadowing("ERROR_DS_NTDSCRIPT_PROCESS_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_NTDSCRIPT_PROCESS_ERROR() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_NTDSCRIPT_PROCESS_ERROR")
        End Get
    End Property
    ''' <summary>
    ''' Only the end of the class follows this property, and no member in this part refers to
    ''' another. A property here can be removed without changing the rest of the class; only tests
    ''' that read it need to change.
    ''' </summary>
    <Shadowing("ERROR_DS_DIFFERENT_REPL_EPOCHS")>
    Public Shared ReadOnly Property ERROR_DS_DIFFERENT_REPL_EPOCHS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DS_DIFFERENT_REPL_EPOCHS")
        End Get
    End Property
End Class
End Namespace
