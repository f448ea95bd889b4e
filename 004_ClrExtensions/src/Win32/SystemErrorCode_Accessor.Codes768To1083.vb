' Lets tests read the values of a series of SystemErrorCode static fields that they cannot reach
' directly. Each read-only Shared property names one field twice: in its Shadowing attribute and
' in the string it passes to m_privateType.GetStaticField, which fetches the field's current value
' by reflection as an Object. DirectCast then turns that Object back into a SystemErrorCode for
' the caller. Apart from m_privateType, the properties share no state. They need no instance and
' no call order, and any one of them can be read on its own.
Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' The name in this attribute and the string passed to GetStaticField are two separate
    ''' literals. If the hidden field is renamed, both must change together, and the compiler checks
    ''' neither. The property has no setter, so tests can only read the hidden value through it,
    ''' never overwrite it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CALLBACK_POP_STACK")>
    Public Shared ReadOnly Property ERROR_CALLBACK_POP_STACK() As SystemErrorCode
        Get
            ' The field is looked up by name on every read, with no caching. A test therefore
            ' always sees the hidden field's current value, and each read pays the reflection cost
            ' again. A misspelled or missing name fails only when the property runs, not at build
            ' time. DirectCast does no conversion: the returned object must already be a
            ' SystemErrorCode, or the read throws InvalidCastException.
            Return DirectCast(m_privateType.GetStaticField("ERROR_CALLBACK_POP_STACK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' From here on every property repeats the pattern above, and only the field name changes. To
    ''' add a code, add a new attribute, property and GetStaticField string that all use the same
    ''' name as the hidden field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_COMPRESSION_DISABLED")>
    Public Shared ReadOnly Property ERROR_COMPRESSION_DISABLED() As SystemErrorCode
        Get
            ' Only the string in this call decides which field is read; the Shadowing attribute
            ' above is metadata and takes no part in the lookup. A string that names a different
            ' existing field returns that field's value without any error.
            Return DirectCast(m_privateType.GetStaticField("ERROR_COMPRESSION_DISABLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CANTFETCHBACKWARDS is written as one word with no inner underscores; a copy that adds them
    ''' in the attribute or the string still builds and then misses the field when read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANTFETCHBACKWARDS")>
    Public Shared ReadOnly Property ERROR_CANTFETCHBACKWARDS() As SystemErrorCode
        Get
            ' GetStaticField hands the value back as Object, so the enum arrives boxed and
            ' DirectCast unboxes it; that is how each property here can return SystemErrorCode
            ' without a conversion call.
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANTFETCHBACKWARDS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name differs from ERROR_CANTFETCHBACKWARDS above only in its middle word; when one is
    ''' copied to make the other, the attribute, the property name and the string must all be
    ''' edited, or the new property quietly reads the first field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANTSCROLLBACKWARDS")>
    Public Shared ReadOnly Property ERROR_CANTSCROLLBACKWARDS() As SystemErrorCode
        Get
            ' The getter only reads; calling it never changes the hidden field, so tests may read
            ' it as often and in any order they like.
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANTSCROLLBACKWARDS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ROWSNOTRELEASED is another run-together name with no underscores between its words, and each
    ''' of its three spellings must keep it that way.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ROWSNOTRELEASED")>
    Public Shared ReadOnly Property ERROR_ROWSNOTRELEASED() As SystemErrorCode
        Get
            ' Being Shared, this is read as SystemErrorCode_Accessor.ERROR_ROWSNOTRELEASED, with
            ' no accessor object to create first.
            Return DirectCast(m_privateType.GetStaticField("ERROR_ROWSNOTRELEASED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The word ACCESSOR here is part of the code's name, not a link to this accessor class; the
    ''' property works like every other one in the class.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_ACCESSOR_FLAGS")>
    Public Shared ReadOnly Property ERROR_BAD_ACCESSOR_FLAGS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_ACCESSOR_FLAGS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERRORS_ENCOUNTERED repeats the ERROR stem in plural form; a spelling that drops the S would
    ''' build and then fail on read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ERRORS_ENCOUNTERED")>
    Public Shared ReadOnly Property ERROR_ERRORS_ENCOUNTERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ERRORS_ENCOUNTERED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each property stands alone: removing one breaks only the tests that read it, and adding one
    ''' needs no change to the others.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOT_CAPABLE")>
    Public Shared ReadOnly Property ERROR_NOT_CAPABLE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_CAPABLE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_REQUEST_OUT_OF_SEQUENCE")>
    Public Shared ReadOnly Property ERROR_REQUEST_OUT_OF_SEQUENCE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_REQUEST_OUT_OF_SEQUENCE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' VERSION_PARSE_ERROR both begins and ends with ERROR; a spelling that drops the final word
    ''' names a different field and fails at run time.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_VERSION_PARSE_ERROR")>
    Public Shared ReadOnly Property ERROR_VERSION_PARSE_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_VERSION_PARSE_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' BADSTARTPOSITION is one unbroken word and must be copied that way into the string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BADSTARTPOSITION")>
    Public Shared ReadOnly Property ERROR_BADSTARTPOSITION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BADSTARTPOSITION"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_MEMORY_HARDWARE")>
    Public Shared ReadOnly Property ERROR_MEMORY_HARDWARE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_MEMORY_HARDWARE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The names grow longer from here; pasting the property name into both strings avoids the
    ''' typing slips that the compiler cannot catch.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DISK_REPAIR_DISABLED")>
    Public Shared ReadOnly Property ERROR_DISK_REPAIR_DISABLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DISK_REPAIR_DISABLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the longest literal in the class, which makes it the easiest to mistype. A mismatch
    ''' between either copy and the hidden field still builds, and only shows up when a test reads
    ''' the property.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INSUFFICIENT_RESOURCE_FOR_SPECIFIED_SHARED_SECTION_SIZE")>
    Public Shared ReadOnly Property ERROR_INSUFFICIENT_RESOURCE_FOR_SPECIFIED_SHARED_SECTION_SIZE() As SystemErrorCode
        Get
            ' The read uses only this string; if it and the attribute's copy disagree, the
            ' attribute does not correct it, and the property either fails or reads the wrong
            ' field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSUFFICIENT_RESOURCE_FOR_SPECIFIED_SHARED_SECTION_SIZE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name and ERROR_SYSTEM_POWERSTATE_COMPLEX_TRANSITION below differ only by COMPLEX_; if
    ''' that word is left out of the next property's string, it silently reads this field instead.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SYSTEM_POWERSTATE_TRANSITION")>
    Public Shared ReadOnly Property ERROR_SYSTEM_POWERSTATE_TRANSITION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SYSTEM_POWERSTATE_TRANSITION"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SYSTEM_POWERSTATE_COMPLEX_TRANSITION")>
    Public Shared ReadOnly Property ERROR_SYSTEM_POWERSTATE_COMPLEX_TRANSITION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SYSTEM_POWERSTATE_COMPLEX_TRANSITION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MCA is copied as it stands; an abbreviation gives no hint of a misspelling, so compare it
    ''' with the field name letter by letter.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_MCA_EXCEPTION")>
    Public Shared ReadOnly Property ERROR_MCA_EXCEPTION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_MCA_EXCEPTION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This and the next property both end in _BY_POLICY; check the middle part of the name when
    ''' copying between them.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ACCESS_AUDIT_BY_POLICY")>
    Public Shared ReadOnly Property ERROR_ACCESS_AUDIT_BY_POLICY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ACCESS_AUDIT_BY_POLICY"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ACCESS_DISABLED_NO_SAFER_UI_BY_POLICY")>
    Public Shared ReadOnly Property ERROR_ACCESS_DISABLED_NO_SAFER_UI_BY_POLICY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ACCESS_DISABLED_NO_SAFER_UI_BY_POLICY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' HIBERFILE is one unbroken word inside an otherwise underscored name; keep that mix in every
    ''' spelling.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ABANDON_HIBERFILE")>
    Public Shared ReadOnly Property ERROR_ABANDON_HIBERFILE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ABANDON_HIBERFILE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The three LOST_WRITEBEHIND_DATA names differ only in their last words; a property edited in
    ''' the attribute but not in the string keeps reading the earlier field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LOST_WRITEBEHIND_DATA_NETWORK_DISCONNECTED")>
    Public Shared ReadOnly Property ERROR_LOST_WRITEBEHIND_DATA_NETWORK_DISCONNECTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_LOST_WRITEBEHIND_DATA_NETWORK_DISCONNECTED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LOST_WRITEBEHIND_DATA_NETWORK_SERVER_ERROR")>
    Public Shared ReadOnly Property ERROR_LOST_WRITEBEHIND_DATA_NETWORK_SERVER_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_LOST_WRITEBEHIND_DATA_NETWORK_SERVER_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_LOST_WRITEBEHIND_DATA_LOCAL_DISK_ERROR")>
    Public Shared ReadOnly Property ERROR_LOST_WRITEBEHIND_DATA_LOCAL_DISK_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_LOST_WRITEBEHIND_DATA_LOCAL_DISK_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BAD_MCFG_TABLE")>
    Public Shared ReadOnly Property ERROR_BAD_MCFG_TABLE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_MCFG_TABLE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' EA_ACCESS_DENIED shares the ACCESS wording with the policy codes above but is a separate
    ''' field and needs its own lookup string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EA_ACCESS_DENIED")>
    Public Shared ReadOnly Property ERROR_EA_ACCESS_DENIED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EA_ACCESS_DENIED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_OPERATION_ABORTED, ERROR_IO_INCOMPLETE and ERROR_IO_PENDING stand together; the two IO
    ''' names differ only in their last word.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_OPERATION_ABORTED")>
    Public Shared ReadOnly Property ERROR_OPERATION_ABORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_OPERATION_ABORTED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IO_INCOMPLETE")>
    Public Shared ReadOnly Property ERROR_IO_INCOMPLETE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IO_INCOMPLETE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Tests compile against the property name, not against the strings. If this property is
    ''' renamed to match a renamed hidden field, every test that reads it must be updated too, or
    ''' the build breaks.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_IO_PENDING")>
    Public Shared ReadOnly Property ERROR_IO_PENDING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IO_PENDING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' NOACCESS is one word, unlike EA_ACCESS_DENIED above; an added underscore would build and
    ''' then miss the field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOACCESS")>
    Public Shared ReadOnly Property ERROR_NOACCESS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NOACCESS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' SWAPERROR also runs together and ends in ERROR; the property name must not gain an
    ''' underscore either, or tests written against the current name stop building.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SWAPERROR")>
    Public Shared ReadOnly Property ERROR_SWAPERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SWAPERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter only reads a value; the name describes the code, not anything that happens when
    ''' the property runs.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_STACK_OVERFLOW")>
    Public Shared ReadOnly Property ERROR_STACK_OVERFLOW() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_STACK_OVERFLOW"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_MESSAGE")>
    Public Shared ReadOnly Property ERROR_INVALID_MESSAGE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_MESSAGE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CAN_NOT_COMPLETE")>
    Public Shared ReadOnly Property ERROR_CAN_NOT_COMPLETE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CAN_NOT_COMPLETE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_FLAGS")>
    Public Shared ReadOnly Property ERROR_INVALID_FLAGS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_FLAGS"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_UNRECOGNIZED_VOLUME")>
    Public Shared ReadOnly Property ERROR_UNRECOGNIZED_VOLUME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNRECOGNIZED_VOLUME"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FILE_INVALID")>
    Public Shared ReadOnly Property ERROR_FILE_INVALID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FILE_INVALID"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FULLSCREEN_MODE")>
    Public Shared ReadOnly Property ERROR_FULLSCREEN_MODE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FULLSCREEN_MODE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_NO_TOKEN uses the plain underscored form, while several of the names that follow run
    ''' their words together.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NO_TOKEN")>
    Public Shared ReadOnly Property ERROR_NO_TOKEN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_TOKEN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' BADDB, BADKEY, CANTOPEN, CANTREAD and CANTWRITE are all written without inner underscores;
    ''' each must stay that way in its attribute, its property name and its string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BADDB")>
    Public Shared ReadOnly Property ERROR_BADDB() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BADDB"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BADKEY")>
    Public Shared ReadOnly Property ERROR_BADKEY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BADKEY"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANTOPEN")>
    Public Shared ReadOnly Property ERROR_CANTOPEN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANTOPEN"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANTREAD")>
    Public Shared ReadOnly Property ERROR_CANTREAD() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANTREAD"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANTWRITE")>
    Public Shared ReadOnly Property ERROR_CANTWRITE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANTWRITE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Three registry names share the ERROR_REGISTRY_ stem, then ERROR_NOT_REGISTRY_FILE and the
    ''' ERROR_KEY_ names follow; the stem alone is not enough to find a field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_REGISTRY_RECOVERED")>
    Public Shared ReadOnly Property ERROR_REGISTRY_RECOVERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_REGISTRY_RECOVERED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_REGISTRY_CORRUPT")>
    Public Shared ReadOnly Property ERROR_REGISTRY_CORRUPT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_REGISTRY_CORRUPT"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_REGISTRY_IO_FAILED")>
    Public Shared ReadOnly Property ERROR_REGISTRY_IO_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_REGISTRY_IO_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOT_REGISTRY_FILE")>
    Public Shared ReadOnly Property ERROR_NOT_REGISTRY_FILE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_REGISTRY_FILE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_KEY_DELETED and ERROR_KEY_HAS_CHILDREN share a stem; a half-edited copy between them
    ''' reads the wrong field without any error.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_KEY_DELETED")>
    Public Shared ReadOnly Property ERROR_KEY_DELETED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_KEY_DELETED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NO_LOG_SPACE")>
    Public Shared ReadOnly Property ERROR_NO_LOG_SPACE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_LOG_SPACE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_KEY_HAS_CHILDREN")>
    Public Shared ReadOnly Property ERROR_KEY_HAS_CHILDREN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_KEY_HAS_CHILDREN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CHILD_MUST_BE_VOLATILE is the longest registry name here; copy it as written, with every
    ''' underscore.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CHILD_MUST_BE_VOLATILE")>
    Public Shared ReadOnly Property ERROR_CHILD_MUST_BE_VOLATILE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CHILD_MUST_BE_VOLATILE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' NOTIFY_ENUM_DIR keeps its short words as they stand; no part of it is spelled out in the
    ''' strings.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NOTIFY_ENUM_DIR")>
    Public Shared ReadOnly Property ERROR_NOTIFY_ENUM_DIR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NOTIFY_ENUM_DIR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Most names from here share ERROR_SERVICE_; with so many similar names, a string left over
    ''' from a copied property is the likeliest slip, and it either fails at run time or reads a
    ''' neighbour's field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DEPENDENT_SERVICES_RUNNING")>
    Public Shared ReadOnly Property ERROR_DEPENDENT_SERVICES_RUNNING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DEPENDENT_SERVICES_RUNNING"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SERVICE_CONTROL")>
    Public Shared ReadOnly Property ERROR_INVALID_SERVICE_CONTROL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_SERVICE_CONTROL"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_REQUEST_TIMEOUT")>
    Public Shared ReadOnly Property ERROR_SERVICE_REQUEST_TIMEOUT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_REQUEST_TIMEOUT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' SERVICE_NO_THREAD and SERVICE_DATABASE_LOCKED below differ from their neighbours only after
    ''' the shared stem.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_NO_THREAD")>
    Public Shared ReadOnly Property ERROR_SERVICE_NO_THREAD() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_NO_THREAD"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_DATABASE_LOCKED")>
    Public Shared ReadOnly Property ERROR_SERVICE_DATABASE_LOCKED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_DATABASE_LOCKED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_ALREADY_RUNNING")>
    Public Shared ReadOnly Property ERROR_SERVICE_ALREADY_RUNNING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_ALREADY_RUNNING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' INVALID_SERVICE_ACCOUNT puts SERVICE in the middle, so a search by the ERROR_SERVICE_ stem
    ''' misses names like this one.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SERVICE_ACCOUNT")>
    Public Shared ReadOnly Property ERROR_INVALID_SERVICE_ACCOUNT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_SERVICE_ACCOUNT"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_DISABLED")>
    Public Shared ReadOnly Property ERROR_SERVICE_DISABLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_DISABLED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CIRCULAR_DEPENDENCY")>
    Public Shared ReadOnly Property ERROR_CIRCULAR_DEPENDENCY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CIRCULAR_DEPENDENCY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' DOES_NOT_EXIST appears in this name and in ERROR_DATABASE_DOES_NOT_EXIST below; each is its
    ''' own field with its own string.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_DOES_NOT_EXIST")>
    Public Shared ReadOnly Property ERROR_SERVICE_DOES_NOT_EXIST() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_DOES_NOT_EXIST"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_CANNOT_ACCEPT_CTRL")>
    Public Shared ReadOnly Property ERROR_SERVICE_CANNOT_ACCEPT_CTRL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_CANNOT_ACCEPT_CTRL"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_NOT_ACTIVE")>
    Public Shared ReadOnly Property ERROR_SERVICE_NOT_ACTIVE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_NOT_ACTIVE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_FAILED_SERVICE_CONTROLLER_CONNECT")>
    Public Shared ReadOnly Property ERROR_FAILED_SERVICE_CONTROLLER_CONNECT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FAILED_SERVICE_CONTROLLER_CONNECT"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_EXCEPTION_IN_SERVICE")>
    Public Shared ReadOnly Property ERROR_EXCEPTION_IN_SERVICE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EXCEPTION_IN_SERVICE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DATABASE_DOES_NOT_EXIST")>
    Public Shared ReadOnly Property ERROR_DATABASE_DOES_NOT_EXIST() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DATABASE_DOES_NOT_EXIST"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_SPECIFIC_ERROR")>
    Public Shared ReadOnly Property ERROR_SERVICE_SPECIFIC_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_SPECIFIC_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_PROCESS_ABORTED")>
    Public Shared ReadOnly Property ERROR_PROCESS_ABORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROCESS_ABORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_SERVICE_DEPENDENCY_FAIL and ERROR_SERVICE_DEPENDENCY_DELETED share a stem; FAIL here
    ''' has no -ED ending, and a string that adds one names no field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_DEPENDENCY_FAIL")>
    Public Shared ReadOnly Property ERROR_SERVICE_DEPENDENCY_FAIL() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_DEPENDENCY_FAIL"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_LOGON_FAILED")>
    Public Shared ReadOnly Property ERROR_SERVICE_LOGON_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_LOGON_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_START_HANG")>
    Public Shared ReadOnly Property ERROR_SERVICE_START_HANG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_START_HANG"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_INVALID_SERVICE_LOCK")>
    Public Shared ReadOnly Property ERROR_INVALID_SERVICE_LOCK() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_SERVICE_LOCK"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_MARKED_FOR_DELETE")>
    Public Shared ReadOnly Property ERROR_SERVICE_MARKED_FOR_DELETE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_MARKED_FOR_DELETE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_EXISTS")>
    Public Shared ReadOnly Property ERROR_SERVICE_EXISTS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' LKG is kept as it stands in all three spellings, like the other abbreviations here.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_ALREADY_RUNNING_LKG")>
    Public Shared ReadOnly Property ERROR_ALREADY_RUNNING_LKG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ALREADY_RUNNING_LKG"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_DEPENDENCY_DELETED")>
    Public Shared ReadOnly Property ERROR_SERVICE_DEPENDENCY_DELETED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_DEPENDENCY_DELETED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_BOOT_ALREADY_ACCEPTED")>
    Public Shared ReadOnly Property ERROR_BOOT_ALREADY_ACCEPTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BOOT_ALREADY_ACCEPTED"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_NEVER_STARTED")>
    Public Shared ReadOnly Property ERROR_SERVICE_NEVER_STARTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_NEVER_STARTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_DUPLICATE_SERVICE_NAME and ERROR_DIFFERENT_SERVICE_ACCOUNT below also put SERVICE in
    ''' the middle of the name.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DUPLICATE_SERVICE_NAME")>
    Public Shared ReadOnly Property ERROR_DUPLICATE_SERVICE_NAME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DUPLICATE_SERVICE_NAME"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_DIFFERENT_SERVICE_ACCOUNT")>
    Public Shared ReadOnly Property ERROR_DIFFERENT_SERVICE_ACCOUNT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DIFFERENT_SERVICE_ACCOUNT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The two CANNOT_DETECT names differ only in their last two words, so check the ending when
    ''' copying between them.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANNOT_DETECT_DRIVER_FAILURE")>
    Public Shared ReadOnly Property ERROR_CANNOT_DETECT_DRIVER_FAILURE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANNOT_DETECT_DRIVER_FAILURE"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_CANNOT_DETECT_PROCESS_ABORT")>
    Public Shared ReadOnly Property ERROR_CANNOT_DETECT_PROCESS_ABORT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANNOT_DETECT_PROCESS_ABORT"), SystemErrorCode)
        End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_NO_RECOVERY_PROGRAM")>
    Public Shared ReadOnly Property ERROR_NO_RECOVERY_PROGRAM() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_RECOVERY_PROGRAM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the last property in the class; where a new one is placed makes no difference to any
    ''' read, as long as its three names match.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.Shadowing("ERROR_SERVICE_NOT_IN_EXE")>
    Public Shared ReadOnly Property ERROR_SERVICE_NOT_IN_EXE() As SystemErrorCode
        Get
            ' With Option Infer On, ret takes the SystemErrorCode type from the DirectCast, so the
            ' extra local changes nothing compared with the other properties.
            Dim ret = DirectCast(m_privateType.GetStaticField("ERROR_SERVICE_NOT_IN_EXE"), SystemErrorCode)
            ' The result is returned as the cast value with no further checks, so whatever the
            ' hidden field holds, including an unexpected value, reaches the test unchanged.
            Return ret
        End Get
    End Property

End Class
End Namespace
