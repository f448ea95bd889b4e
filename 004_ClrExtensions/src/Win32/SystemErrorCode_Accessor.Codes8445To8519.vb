' Exposes a series of Shared, read-only SystemErrorCode values to test code by reading same-named
' static fields through m_privateType. Each property is independent. Its getter passes one literal
' field name to GetStaticField and converts the returned Object to SystemErrorCode, with no setter
' and no state of its own. No call order is needed, because every getter resolves its field when
' it is read. The only dependency the accessors share is m_privateType: if it were Nothing, every
' one of them would throw on access.
Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_BAD_INSTANCE_TYPE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_BAD_INSTANCE_TYPE")>
    Public Shared ReadOnly Property ERROR_DS_DRA_BAD_INSTANCE_TYPE() As SystemErrorCode
        Get
            ' The field is looked up by its name as a string through reflection. Renaming or
            ' removing the field still compiles but fails only when this getter runs. The string
            ' here, the ShadowingAttribute argument and the property name are kept identical, so
            ' all three change together.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_BAD_INSTANCE_TYPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_OUT_OF_MEM`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_OUT_OF_MEM")>
    Public Shared ReadOnly Property ERROR_DS_DRA_OUT_OF_MEM() As SystemErrorCode
        Get
            ' Nothing is cached, so every read goes through reflection again. A test sees the
            ' field's current value, not one captured earlier, and pays the lookup cost on each
            ' access.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_OUT_OF_MEM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_MAIL_PROBLEM`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_MAIL_PROBLEM")>
    Public Shared ReadOnly Property ERROR_DS_DRA_MAIL_PROBLEM() As SystemErrorCode
        Get
            ' GetStaticField returns Object, and CType converts it back. If the field's declared
            ' type stops being SystemErrorCode, this throws InvalidCastException at run time
            ' rather than failing the build.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_MAIL_PROBLEM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_REF_ALREADY_EXISTS`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_REF_ALREADY_EXISTS")>
    Public Shared ReadOnly Property ERROR_DS_DRA_REF_ALREADY_EXISTS() As SystemErrorCode
        Get
            ' GetStaticField reads a Shared field. If this member became an instance field, the
            ' lookup would no longer match it, and the getter would fail.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_REF_ALREADY_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_REF_NOT_FOUND`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_REF_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_DRA_REF_NOT_FOUND() As SystemErrorCode
        Get
            ' Only tests that read ERROR_DS_DRA_REF_NOT_FOUND depend on this getter. A broken
            ' lookup here fails those tests at the read and leaves every other accessor working.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_REF_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_OBJ_IS_REP_SOURCE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_OBJ_IS_REP_SOURCE")>
    Public Shared ReadOnly Property ERROR_DS_DRA_OBJ_IS_REP_SOURCE() As SystemErrorCode
        Get
            ' The property has a Get and no Set, so the compiler rejects any test that tries to
            ' assign ERROR_DS_DRA_OBJ_IS_REP_SOURCE through this accessor.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_OBJ_IS_REP_SOURCE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_DB_ERROR`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_DB_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_DRA_DB_ERROR() As SystemErrorCode
        Get
            ' Because the property is Shared, tests read it on the class itself, as
            ' SystemErrorCode_Accessor.ERROR_DS_DRA_DB_ERROR, without creating an accessor
            ' instance first.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_DB_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_NO_REPLICA`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_NO_REPLICA")>
    Public Shared ReadOnly Property ERROR_DS_DRA_NO_REPLICA() As SystemErrorCode
        Get
            ' An exception raised inside GetStaticField is not caught here. It reaches the calling
            ' test unchanged and fails that test at this read.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_NO_REPLICA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_ACCESS_DENIED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_ACCESS_DENIED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_ACCESS_DENIED() As SystemErrorCode
        Get
            ' If this string were edited to another existing field name, such as
            ' ERROR_DS_DRA_NOT_SUPPORTED, the property would return that field's value and raise
            ' no error at all.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_ACCESS_DENIED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_NOT_SUPPORTED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_NOT_SUPPORTED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_NOT_SUPPORTED() As SystemErrorCode
        Get
            ' m_privateType is dereferenced without a check. If it were Nothing, this read would
            ' throw NullReferenceException, and so would every sibling accessor.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_NOT_SUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_RPC_CANCELLED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_RPC_CANCELLED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_RPC_CANCELLED() As SystemErrorCode
        Get
            ' The summary and the ShadowingAttribute are metadata only. At run time the value
            ' comes solely from the field named in this string literal.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_RPC_CANCELLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_SOURCE_DISABLED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SOURCE_DISABLED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SOURCE_DISABLED() As SystemErrorCode
        Get
            ' The read goes through m_privateType, whose PrivateType GetStaticField can reach
            ' non-public static fields, so the target field keeps its declared visibility.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SOURCE_DISABLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_SINK_DISABLED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SINK_DISABLED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SINK_DISABLED() As SystemErrorCode
        Get
            ' The getter has no locals and no branches. It behaves exactly like every sibling
            ' accessor except for the one field name it passes.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SINK_DISABLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_NAME_COLLISION`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_NAME_COLLISION")>
    Public Shared ReadOnly Property ERROR_DS_DRA_NAME_COLLISION() As SystemErrorCode
        Get
            ' Renaming only the property while keeping this string still reads the same field at
            ' run time, but it breaks every test that calls the old property name.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_NAME_COLLISION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_SOURCE_REINSTALLED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SOURCE_REINSTALLED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SOURCE_REINSTALLED() As SystemErrorCode
        Get
            ' Properties in this class can be reordered or inserted anywhere. No getter relies on
            ' another having run, and none of them writes shared state.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SOURCE_REINSTALLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_MISSING_PARENT`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_MISSING_PARENT")>
    Public Shared ReadOnly Property ERROR_DS_DRA_MISSING_PARENT() As SystemErrorCode
        Get
            ' A debugger watch on this property also runs the getter, so evaluating it in a watch
            ' window performs the same reflective lookup as test code does.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_MISSING_PARENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_PREEMPTED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_PREEMPTED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_PREEMPTED() As SystemErrorCode
        Get
            ' Field names are matched case-sensitively. A literal written as
            ' ERROR_DS_DRA_Preempted would not find ERROR_DS_DRA_PREEMPTED, and the read would
            ' fail.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_PREEMPTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_ABANDON_SYNC`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_ABANDON_SYNC")>
    Public Shared ReadOnly Property ERROR_DS_DRA_ABANDON_SYNC() As SystemErrorCode
        Get
            ' The value comes back typed as SystemErrorCode, so a test can compare it directly
            ' with other SystemErrorCode values without casting again.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_ABANDON_SYNC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_SHUTDOWN`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SHUTDOWN")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SHUTDOWN() As SystemErrorCode
        Get
            ' A second property named ERROR_DS_DRA_SHUTDOWN in this class would not compile, so
            ' each property name appears exactly once.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SHUTDOWN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_INCOMPATIBLE_PARTIAL_SET`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_INCOMPATIBLE_PARTIAL_SET")>
    Public Shared ReadOnly Property ERROR_DS_DRA_INCOMPATIBLE_PARTIAL_SET() As SystemErrorCode
        Get
            ' The lookup needs the exact string ERROR_DS_DRA_INCOMPATIBLE_PARTIAL_SET. Any stray
            ' space or extra underscore in the literal makes the field unfindable when the getter
            ' runs.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_INCOMPATIBLE_PARTIAL_SET"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_SOURCE_IS_PARTIAL_REPLICA`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_SOURCE_IS_PARTIAL_REPLICA")>
    Public Shared ReadOnly Property ERROR_DS_DRA_SOURCE_IS_PARTIAL_REPLICA() As SystemErrorCode
        Get
            ' Nothing here checks the returned value. Whatever the field holds is handed straight
            ' to the test.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_SOURCE_IS_PARTIAL_REPLICA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_EXTN_CONNECTION_FAILED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_EXTN_CONNECTION_FAILED")>
    Public Shared ReadOnly Property ERROR_DS_DRA_EXTN_CONNECTION_FAILED() As SystemErrorCode
        Get
            ' ERROR_DS_DRA_EXTN_CONNECTION_FAILED is read only when a test touches this property.
            ' Other code that uses the class does not run this getter.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_EXTN_CONNECTION_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INSTALL_SCHEMA_MISMATCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INSTALL_SCHEMA_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_INSTALL_SCHEMA_MISMATCH() As SystemErrorCode
        Get
            ' Deleting this property breaks, at compile time, only the tests that read
            ' ERROR_DS_INSTALL_SCHEMA_MISMATCH, because callers bind to the property name
            ' directly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INSTALL_SCHEMA_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DUP_LINK_ID`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DUP_LINK_ID")>
    Public Shared ReadOnly Property ERROR_DS_DUP_LINK_ID() As SystemErrorCode
        Get
            ' The backticked name in the summary and this literal both read ERROR_DS_DUP_LINK_ID.
            ' Keeping the summary in step helps readers who search for the field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DUP_LINK_ID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_RESOLVING`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_RESOLVING")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_RESOLVING() As SystemErrorCode
        Get
            ' The lookup key is a plain string, so a symbol-based rename of the field does not
            ' change it. The literal must be edited by hand to match.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_RESOLVING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_NOT_FOUND`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_NOT_FOUND() As SystemErrorCode
        Get
            ' A failed lookup of ERROR_DS_NAME_ERROR_NOT_FOUND surfaces as an exception from
            ' GetStaticField, not as a fallback value, so a test cannot mistake it for a real
            ' result.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_NOT_UNIQUE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_NOT_UNIQUE")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_NOT_UNIQUE() As SystemErrorCode
        Get
            ' The property takes no parameters. A test reads ERROR_DS_NAME_ERROR_NOT_UNIQUE with
            ' plain property syntax and never handles the field name itself.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_NOT_UNIQUE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_NO_MAPPING`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_NO_MAPPING")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_NO_MAPPING() As SystemErrorCode
        Get
            ' The getter is Public and Shared, so any code that can reference
            ' SystemErrorCode_Accessor can read this value.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_NO_MAPPING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_DOMAIN_ONLY`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_DOMAIN_ONLY")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_DOMAIN_ONLY() As SystemErrorCode
        Get
            ' This CType always produces SystemErrorCode. Changing only the property's declared
            ' type would therefore need a further conversion from SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_DOMAIN_ONLY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NAME_ERROR_NO_SYNTACTICAL_MAPPING`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NAME_ERROR_NO_SYNTACTICAL_MAPPING")>
    Public Shared ReadOnly Property ERROR_DS_NAME_ERROR_NO_SYNTACTICAL_MAPPING() As SystemErrorCode
        Get
            ' ERROR_DS_NAME_ERROR_NO_SYNTACTICAL_MAPPING must be copied in full into the literal,
            ' because the name is matched whole and not by prefix.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_ERROR_NO_SYNTACTICAL_MAPPING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CONSTRUCTED_ATT_MOD`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CONSTRUCTED_ATT_MOD")>
    Public Shared ReadOnly Property ERROR_DS_CONSTRUCTED_ATT_MOD() As SystemErrorCode
        Get
            ' The getter itself assigns nothing. Reading this property only fetches the field's
            ' value and leaves the field as it was.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CONSTRUCTED_ATT_MOD"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_WRONG_OM_OBJ_CLASS`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_WRONG_OM_OBJ_CLASS")>
    Public Shared ReadOnly Property ERROR_DS_WRONG_OM_OBJ_CLASS() As SystemErrorCode
        Get
            ' A test that needs some other value for ERROR_DS_WRONG_OM_OBJ_CLASS cannot get it
            ' from this accessor, which only returns what the field currently holds.
            Return CType(m_privateType.GetStaticField("ERROR_DS_WRONG_OM_OBJ_CLASS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DRA_REPL_PENDING`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DRA_REPL_PENDING")>
    Public Shared ReadOnly Property ERROR_DS_DRA_REPL_PENDING() As SystemErrorCode
        Get
            ' The getter adds no context to a failure. The exception carries GetStaticField's own
            ' message, and the stack trace showing this property points to the field that failed.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DRA_REPL_PENDING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DS_REQUIRED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DS_REQUIRED")>
    Public Shared ReadOnly Property ERROR_DS_DS_REQUIRED() As SystemErrorCode
        Get
            ' The doubled DS in ERROR_DS_DS_REQUIRED is part of the field name. Dropping either DS
            ' would make the lookup use a different name.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DS_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INVALID_LDAP_DISPLAY_NAME`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INVALID_LDAP_DISPLAY_NAME")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_LDAP_DISPLAY_NAME() As SystemErrorCode
        Get
            ' Tests may read this property in any order relative to the other accessors. No result
            ' depends on which accessor was read first.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_LDAP_DISPLAY_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NON_BASE_SEARCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NON_BASE_SEARCH")>
    Public Shared ReadOnly Property ERROR_DS_NON_BASE_SEARCH() As SystemErrorCode
        Get
            ' To test against ERROR_DS_NON_BASE_SEARCH, read this property and compare the result
            ' with the expected SystemErrorCode. The accessor needs no setup call of its own.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NON_BASE_SEARCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_RETRIEVE_ATTS`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_RETRIEVE_ATTS")>
    Public Shared ReadOnly Property ERROR_DS_CANT_RETRIEVE_ATTS() As SystemErrorCode
        Get
            ' ERROR_DS_CANT_RETRIEVE_ATTS keeps its abbreviation exactly. Expanding ATTS in the
            ' literal would point the lookup at a name that is not this field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_RETRIEVE_ATTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_BACKLINK_WITHOUT_LINK`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_BACKLINK_WITHOUT_LINK")>
    Public Shared ReadOnly Property ERROR_DS_BACKLINK_WITHOUT_LINK() As SystemErrorCode
        Get
            ' The lookup is not wrapped in Try, so a failure reading
            ' ERROR_DS_BACKLINK_WITHOUT_LINK stops the test at this line instead of returning a
            ' fallback.
            Return CType(m_privateType.GetStaticField("ERROR_DS_BACKLINK_WITHOUT_LINK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_EPOCH_MISMATCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_EPOCH_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_EPOCH_MISMATCH() As SystemErrorCode
        Get
            ' This property sits between ERROR_DS_BACKLINK_WITHOUT_LINK and
            ' ERROR_DS_SRC_NAME_MISMATCH, but that placement has no effect on what any of them
            ' returns.
            Return CType(m_privateType.GetStaticField("ERROR_DS_EPOCH_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SRC_NAME_MISMATCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SRC_NAME_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_SRC_NAME_MISMATCH() As SystemErrorCode
        Get
            ' Names that differ by one token, such as ERROR_DS_SRC_NAME_MISMATCH and
            ' ERROR_DS_SRC_GUID_MISMATCH, are easy to swap. A swapped literal returns the other
            ' field's value without any error.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SRC_NAME_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SRC_AND_DST_NC_IDENTICAL`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SRC_AND_DST_NC_IDENTICAL")>
    Public Shared ReadOnly Property ERROR_DS_SRC_AND_DST_NC_IDENTICAL() As SystemErrorCode
        Get
            ' The property exposes the value under the same name as the field, so test code reads
            ' as if it used the field directly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SRC_AND_DST_NC_IDENTICAL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DST_NC_MISMATCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DST_NC_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_DST_NC_MISMATCH() As SystemErrorCode
        Get
            ' ERROR_DS_DST_NC_MISMATCH and ERROR_DS_SRC_AND_DST_NC_IDENTICAL share tokens, but
            ' each getter spells out its own field name in full and neither derives it from the
            ' other.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DST_NC_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NOT_AUTHORITIVE_FOR_DST_NC`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NOT_AUTHORITIVE_FOR_DST_NC")>
    Public Shared ReadOnly Property ERROR_DS_NOT_AUTHORITIVE_FOR_DST_NC() As SystemErrorCode
        Get
            ' The name is matched character for character, so it keeps the field's spelling
            ' exactly as declared, even where it differs from the usual word.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NOT_AUTHORITIVE_FOR_DST_NC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SRC_GUID_MISMATCH`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SRC_GUID_MISMATCH")>
    Public Shared ReadOnly Property ERROR_DS_SRC_GUID_MISMATCH() As SystemErrorCode
        Get
            ' The lookup key is a compile-time constant string, so the field read for
            ' ERROR_DS_SRC_GUID_MISMATCH cannot vary with test input or state.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SRC_GUID_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_MOVE_DELETED_OBJECT`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_MOVE_DELETED_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOVE_DELETED_OBJECT() As SystemErrorCode
        Get
            ' A breakpoint on this Return stops each time any test reads
            ' ERROR_DS_CANT_MOVE_DELETED_OBJECT, which shows which tests touch it.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOVE_DELETED_OBJECT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_PDC_OPERATION_IN_PROGRESS`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_PDC_OPERATION_IN_PROGRESS")>
    Public Shared ReadOnly Property ERROR_DS_PDC_OPERATION_IN_PROGRESS() As SystemErrorCode
        Get
            ' ERROR_DS_PDC_OPERATION_IN_PROGRESS is passed unchanged. The getter does no trimming,
            ' case folding or prefixing of the name before the lookup.
            Return CType(m_privateType.GetStaticField("ERROR_DS_PDC_OPERATION_IN_PROGRESS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CROSS_DOMAIN_CLEANUP_REQD`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CROSS_DOMAIN_CLEANUP_REQD")>
    Public Shared ReadOnly Property ERROR_DS_CROSS_DOMAIN_CLEANUP_REQD() As SystemErrorCode
        Get
            ' The abbreviation REQD is part of the field's declared name, so the literal keeps it
            ' as is rather than writing it out in full.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CROSS_DOMAIN_CLEANUP_REQD"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_ILLEGAL_XDOM_MOVE_OPERATION`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_ILLEGAL_XDOM_MOVE_OPERATION")>
    Public Shared ReadOnly Property ERROR_DS_ILLEGAL_XDOM_MOVE_OPERATION() As SystemErrorCode
        Get
            ' XDOM stays in its short form in the attribute argument, the property name and this
            ' literal, to match the declared field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_ILLEGAL_XDOM_MOVE_OPERATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_WITH_ACCT_GROUP_MEMBERSHPS`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_WITH_ACCT_GROUP_MEMBERSHPS")>
    Public Shared ReadOnly Property ERROR_DS_CANT_WITH_ACCT_GROUP_MEMBERSHPS() As SystemErrorCode
        Get
            ' The string follows the field's own spelling, not the natural spelling of the word,
            ' because reflection matches the declared name exactly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_WITH_ACCT_GROUP_MEMBERSHPS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NC_MUST_HAVE_NC_PARENT`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NC_MUST_HAVE_NC_PARENT")>
    Public Shared ReadOnly Property ERROR_DS_NC_MUST_HAVE_NC_PARENT() As SystemErrorCode
        Get
            ' ERROR_DS_NC_MUST_HAVE_NC_PARENT contains NC twice. Both occurrences belong in the
            ' literal, and dropping either gives a name the lookup cannot match.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NC_MUST_HAVE_NC_PARENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE")>
    Public Shared ReadOnly Property ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE() As SystemErrorCode
        Get
            ' The value exists only at run time, so this property cannot serve as a Const
            ' initializer or an attribute argument, even though it is Shared and ReadOnly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CR_IMPOSSIBLE_TO_VALIDATE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_DST_DOMAIN_NOT_NATIVE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_DST_DOMAIN_NOT_NATIVE")>
    Public Shared ReadOnly Property ERROR_DS_DST_DOMAIN_NOT_NATIVE() As SystemErrorCode
        Get
            ' Two tests that both need ERROR_DS_DST_DOMAIN_NOT_NATIVE each read this property.
            ' They share no handle or token.
            Return CType(m_privateType.GetStaticField("ERROR_DS_DST_DOMAIN_NOT_NATIVE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_MISSING_INFRASTRUCTURE_CONTAINER`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_MISSING_INFRASTRUCTURE_CONTAINER")>
    Public Shared ReadOnly Property ERROR_DS_MISSING_INFRASTRUCTURE_CONTAINER() As SystemErrorCode
        Get
            ' A failed read of ERROR_DS_MISSING_INFRASTRUCTURE_CONTAINER throws at the property
            ' access, so an Assert that uses it as an argument never gets to compare anything.
            Return CType(m_privateType.GetStaticField("ERROR_DS_MISSING_INFRASTRUCTURE_CONTAINER"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_MOVE_ACCOUNT_GROUP`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_MOVE_ACCOUNT_GROUP")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOVE_ACCOUNT_GROUP() As SystemErrorCode
        Get
            ' This property and the next one, ERROR_DS_CANT_MOVE_RESOURCE_GROUP, differ only in
            ' their middle word. Checking that word is the quickest way to catch a duplicated
            ' literal.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOVE_ACCOUNT_GROUP"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_MOVE_RESOURCE_GROUP`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_MOVE_RESOURCE_GROUP")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOVE_RESOURCE_GROUP() As SystemErrorCode
        Get
            ' If this literal read ACCOUNT instead of RESOURCE, both neighbouring properties would
            ' return the same value, and only a test expecting them to differ would notice.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOVE_RESOURCE_GROUP"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INVALID_SEARCH_FLAG`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INVALID_SEARCH_FLAG")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_SEARCH_FLAG() As SystemErrorCode
        Get
            ' The result depends on no argument and no environment setting. Every read of
            ' ERROR_DS_INVALID_SEARCH_FLAG resolves the same field name.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_SEARCH_FLAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NO_TREE_DELETE_ABOVE_NC`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NO_TREE_DELETE_ABOVE_NC")>
    Public Shared ReadOnly Property ERROR_DS_NO_TREE_DELETE_ABOVE_NC() As SystemErrorCode
        Get
            ' Reordering or trimming the tokens in this literal, even while keeping the same
            ' words, changes the lookup key entirely.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_TREE_DELETE_ABOVE_NC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_COULDNT_LOCK_TREE_FOR_DELETE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_COULDNT_LOCK_TREE_FOR_DELETE")>
    Public Shared ReadOnly Property ERROR_DS_COULDNT_LOCK_TREE_FOR_DELETE() As SystemErrorCode
        Get
            ' COULDNT is written without an apostrophe, as in the field name, because the literal
            ' must reproduce that identifier exactly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_COULDNT_LOCK_TREE_FOR_DELETE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_COULDNT_IDENTIFY_OBJECTS_FOR_TREE_DELETE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_COULDNT_IDENTIFY_OBJECTS_FOR_TREE_DELETE")>
    Public Shared ReadOnly Property ERROR_DS_COULDNT_IDENTIFY_OBJECTS_FOR_TREE_DELETE() As SystemErrorCode
        Get
            ' At 49 characters this is the longest literal in the class. A typo in a string this
            ' long shows up only when the getter runs.
            Return CType(m_privateType.GetStaticField("ERROR_DS_COULDNT_IDENTIFY_OBJECTS_FOR_TREE_DELETE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SAM_INIT_FAILURE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SAM_INIT_FAILURE")>
    Public Shared ReadOnly Property ERROR_DS_SAM_INIT_FAILURE() As SystemErrorCode
        Get
            ' The code reads the words in ERROR_DS_SAM_INIT_FAILURE as nothing more than
            ' characters. Only an exact match of those characters finds the field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SAM_INIT_FAILURE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SENSITIVE_GROUP_VIOLATION`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SENSITIVE_GROUP_VIOLATION")>
    Public Shared ReadOnly Property ERROR_DS_SENSITIVE_GROUP_VIOLATION() As SystemErrorCode
        Get
            ' ERROR_DS_SENSITIVE_GROUP_VIOLATION is read with the same single call as every
            ' sibling, so its failure modes are the same as theirs.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SENSITIVE_GROUP_VIOLATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_MOD_PRIMARYGROUPID`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_MOD_PRIMARYGROUPID")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MOD_PRIMARYGROUPID() As SystemErrorCode
        Get
            ' PRIMARYGROUPID is a single joined token in the field name. Putting underscores
            ' between its words in the literal would miss the field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOD_PRIMARYGROUPID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_ILLEGAL_BASE_SCHEMA_MOD`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_ILLEGAL_BASE_SCHEMA_MOD")>
    Public Shared ReadOnly Property ERROR_DS_ILLEGAL_BASE_SCHEMA_MOD() As SystemErrorCode
        Get
            ' MOD stays short to match the field, and the property name and literal are spelled
            ' the same, so a search for either one finds both.
            Return CType(m_privateType.GetStaticField("ERROR_DS_ILLEGAL_BASE_SCHEMA_MOD"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NONSAFE_SCHEMA_CHANGE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NONSAFE_SCHEMA_CHANGE")>
    Public Shared ReadOnly Property ERROR_DS_NONSAFE_SCHEMA_CHANGE() As SystemErrorCode
        Get
            ' NONSAFE is one word in the field name. Writing NON_SAFE in the literal would miss
            ' the field.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NONSAFE_SCHEMA_CHANGE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_SCHEMA_UPDATE_DISALLOWED`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_SCHEMA_UPDATE_DISALLOWED")>
    Public Shared ReadOnly Property ERROR_DS_SCHEMA_UPDATE_DISALLOWED() As SystemErrorCode
        Get
            ' Nothing links ERROR_DS_SCHEMA_UPDATE_DISALLOWED to the neighbouring schema
            ' accessors. Any of them can be removed without affecting the others.
            Return CType(m_privateType.GetStaticField("ERROR_DS_SCHEMA_UPDATE_DISALLOWED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_CANT_CREATE_UNDER_SCHEMA`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_CANT_CREATE_UNDER_SCHEMA")>
    Public Shared ReadOnly Property ERROR_DS_CANT_CREATE_UNDER_SCHEMA() As SystemErrorCode
        Get
            ' The getter never reads the ShadowingAttribute above it. If the two names disagreed,
            ' this read would still use only the literal here.
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_CREATE_UNDER_SCHEMA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INSTALL_NO_SRC_SCH_VERSION`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INSTALL_NO_SRC_SCH_VERSION")>
    Public Shared ReadOnly Property ERROR_DS_INSTALL_NO_SRC_SCH_VERSION() As SystemErrorCode
        Get
            ' SRC and SCH stay abbreviated exactly as the field declares them, because the lookup
            ' does not expand or interpret names.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INSTALL_NO_SRC_SCH_VERSION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INSTALL_NO_SCH_VERSION_IN_INIFILE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INSTALL_NO_SCH_VERSION_IN_INIFILE")>
    Public Shared ReadOnly Property ERROR_DS_INSTALL_NO_SCH_VERSION_IN_INIFILE() As SystemErrorCode
        Get
            ' INIFILE is a single joined token in this name, so the literal keeps it as one word
            ' with no underscore inside.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INSTALL_NO_SCH_VERSION_IN_INIFILE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_INVALID_GROUP_TYPE`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_INVALID_GROUP_TYPE")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_GROUP_TYPE() As SystemErrorCode
        Get
            ' A test can pass this property straight to an assertion as the expected value. The
            ' getter runs when the argument is evaluated, before the assertion starts.
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_GROUP_TYPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NO_NEST_GLOBALGROUP_IN_MIXEDDOMAIN`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NO_NEST_GLOBALGROUP_IN_MIXEDDOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_NO_NEST_GLOBALGROUP_IN_MIXEDDOMAIN() As SystemErrorCode
        Get
            ' GLOBALGROUP and MIXEDDOMAIN are single tokens. This name and the next differ only in
            ' GLOBAL versus LOCAL, which is easy to miss when adding accessors.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_NEST_GLOBALGROUP_IN_MIXEDDOMAIN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_NO_NEST_LOCALGROUP_IN_MIXEDDOMAIN`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_NO_NEST_LOCALGROUP_IN_MIXEDDOMAIN")>
    Public Shared ReadOnly Property ERROR_DS_NO_NEST_LOCALGROUP_IN_MIXEDDOMAIN() As SystemErrorCode
        Get
            ' This literal has LOCAL where the previous one has GLOBAL. If both literals matched,
            ' both properties would return the same field's value.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_NEST_LOCALGROUP_IN_MIXEDDOMAIN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_GLOBAL_CANT_HAVE_LOCAL_MEMBER`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_GLOBAL_CANT_HAVE_LOCAL_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_GLOBAL_CANT_HAVE_LOCAL_MEMBER() As SystemErrorCode
        Get
            ' This accessor and the next two share one shape. Only the third and sixth tokens tell
            ' them apart, so each literal needs checking token by token.
            Return CType(m_privateType.GetStaticField("ERROR_DS_GLOBAL_CANT_HAVE_LOCAL_MEMBER"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_GLOBAL_CANT_HAVE_UNIVERSAL_MEMBER`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_GLOBAL_CANT_HAVE_UNIVERSAL_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_GLOBAL_CANT_HAVE_UNIVERSAL_MEMBER() As SystemErrorCode
        Get
            ' ERROR_DS_GLOBAL_CANT_HAVE_UNIVERSAL_MEMBER differs from the previous accessor only
            ' in UNIVERSAL versus LOCAL. Swapping those words would return the neighbour's value
            ' without any error.
            Return CType(m_privateType.GetStaticField("ERROR_DS_GLOBAL_CANT_HAVE_UNIVERSAL_MEMBER"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_UNIVERSAL_CANT_HAVE_LOCAL_MEMBER`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_UNIVERSAL_CANT_HAVE_LOCAL_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_UNIVERSAL_CANT_HAVE_LOCAL_MEMBER() As SystemErrorCode
        Get
            ' Here the leading group token is UNIVERSAL, not GLOBAL. That first word decides which
            ' field is read, so it must match the declaration exactly.
            Return CType(m_privateType.GetStaticField("ERROR_DS_UNIVERSAL_CANT_HAVE_LOCAL_MEMBER"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Accessor for `ERROR_DS_GLOBAL_CANT_HAVE_CROSSDOMAIN_MEMBER`
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DS_GLOBAL_CANT_HAVE_CROSSDOMAIN_MEMBER")>
    Public Shared ReadOnly Property ERROR_DS_GLOBAL_CANT_HAVE_CROSSDOMAIN_MEMBER() As SystemErrorCode
        Get
            ' A new accessor repeats this pattern with the same name in three places: the
            ' attribute argument, the property name and the GetStaticField string.
            Return CType(m_privateType.GetStaticField("ERROR_DS_GLOBAL_CANT_HAVE_CROSSDOMAIN_MEMBER"), SystemErrorCode)
        End Get
    End Property

End Class
End Namespace
