' Exposes private static SystemErrorCode fields to tests as Shared ReadOnly properties, one
' property per error code. Each property reads its field by name through
' m_privateType.GetStaticField. Each getter is self-contained: it passes its own literal to the
' lookup and casts the Object result back to SystemErrorCode, so no property calls another and
' none writes any state. The only thing the blocks share is m_privateType, and no order of reads
' is required between them. The ShadowingAttribute on each property carries the same name as
' metadata, while the getter's literal alone picks the field.
Namespace ClrExtensions.Win32

Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' Every member below follows this pattern. The name in ShadowingAttribute, the string passed
    ''' to GetStaticField and the private field in the library must be spelled identically. The
    ''' lookup is by string, so a rename in the library still compiles here and only fails when the
    ''' property is read. The properties are Shared and read a static field, so no accessor instance
    ''' or target object is needed. They are ReadOnly, so a test can inspect the codes through this
    ''' class but never assign them.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PIPE_BUSY")> _
    Public Shared ReadOnly Property ERROR_PIPE_BUSY() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' Each read goes back to the private field through reflection and nothing is cached. A
            ' test therefore sees the field's value at the moment of the read and pays for the
            ' lookup on every access. DirectCast converts nothing, so the field must already hold
            ' a SystemErrorCode or the cast throws InvalidCastException.
            Return DirectCast(m_privateType.GetStaticField("ERROR_PIPE_BUSY"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' To add a code, copy one whole block from the attribute line to End Property and replace the
    ''' name in three places: the attribute, the property and the GetStaticField string. If the
    ''' string is left unchanged, the copy still compiles and quietly returns the code it was copied
    ''' from.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_DATA")> _
    Public Shared ReadOnly Property ERROR_NO_DATA() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' Worked trace: a test reads SystemErrorCode_Accessor.ERROR_NO_DATA without creating
            ' an accessor. The getter hands "ERROR_NO_DATA" to GetStaticField and gets the field's
            ' current value back typed as Object. DirectCast then returns it as a SystemErrorCode
            ' for the test to compare.
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_DATA"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This property and ERROR_PIPE_CONNECTED below are both read by name from the same type. The
    ''' string decides which field is returned and the property name plays no part at run time, so
    ''' the two must be kept in step by hand.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PIPE_NOT_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_PIPE_NOT_CONNECTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' A lookup that finds no field of this name raises an exception from inside this
            ' getter at the moment of the read. A failing test therefore points to the literal on
            ' this line, not to a compile error.
            Return DirectCast(m_privateType.GetStaticField("ERROR_PIPE_NOT_CONNECTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The blocks are not in alphabetical order, so find a code by searching for its name rather
    ''' than by its position. Inserting a new block anywhere in the class has no effect on the
    ''' others.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MORE_DATA")> _
    Public Shared ReadOnly Property ERROR_MORE_DATA() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The getter has no parameters and writes nothing. Tests may read this property any
            ' number of times and in any order relative to the other properties, and reading it
            ' does not change what later reads return.
            Return DirectCast(m_privateType.GetStaticField("ERROR_MORE_DATA"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' VC is used exactly as it stands in the field name; the getter does not interpret the name,
    ''' it only passes it on to the lookup.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VC_DISCONNECTED")> _
    Public Shared ReadOnly Property ERROR_VC_DISCONNECTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The literal is compared as a string at run time, not as a Visual Basic identifier,
            ' so VB's usual indifference to letter case does not apply. Keep the name in upper
            ' case exactly as written.
            Return DirectCast(m_privateType.GetStaticField("ERROR_VC_DISCONNECTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Seven EA names are read in this file, spread over two runs of blocks. They are separate
    ''' fields, and no block derives its value from another.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_EA_NAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_EA_NAME() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The string here is the whole field name, and reflection matches the complete name.
            ' ERROR_INVALID_EA_NAME therefore cannot resolve to ERROR_INVALID_EA_HANDLE or to any
            ' other name that shares its start.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_EA_NAME"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EA_LIST_INCONSISTENT")> _
    Public Shared ReadOnly Property ERROR_EA_LIST_INCONSISTENT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' EA_LIST_INCONSISTENT places EA straight after ERROR_, while the block above puts
            ' INVALID first. The field names follow no single word order, so copy each one from
            ' its field rather than building it from a pattern.
            Return DirectCast(m_privateType.GetStaticField("ERROR_EA_LIST_INCONSISTENT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Unlike its neighbours, this name has no ERROR_ prefix, and both strings must keep it that
    ''' way. Adding the prefix would change the name being looked up, so it would no longer match
    ''' this field.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("WAIT_TIMEOUT")> _
    Public Shared ReadOnly Property WAIT_TIMEOUT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The missing ERROR_ prefix changes only the string. The return type and the cast are
            ' the same as in the other blocks, so this property is read and compared exactly like
            ' its neighbours.
            Return DirectCast(m_privateType.GetStaticField("WAIT_TIMEOUT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_MORE_ITEMS")> _
    Public Shared ReadOnly Property ERROR_NO_MORE_ITEMS() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' This getter does no looping or counting; it fetches the one named field and returns
            ' it.
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_MORE_ITEMS"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANNOT_COPY")> _
    Public Shared ReadOnly Property ERROR_CANNOT_COPY() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_CANNOT_COPY and ERROR_PARTIAL_COPY, further down, both end in _COPY but are
            ' separate fields read by separate literals. Editing one block leaves the other
            ' untouched.
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANNOT_COPY"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DIRECTORY")> _
    Public Shared ReadOnly Property ERROR_DIRECTORY() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The cast names ClrExtensions.Win32.SystemErrorCode in full, the same type as the
            ' property's declared return type, so the value is handed back with no further
            ' conversion.
            Return DirectCast(m_privateType.GetStaticField("ERROR_DIRECTORY"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Both ERROR_EAS_ and ERROR_EA_ prefixes occur in this group, and the S is part of the field
    ''' name. Keep each string exactly as the property is spelled, not as its neighbours are.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EAS_DIDNT_FIT")> _
    Public Shared ReadOnly Property ERROR_EAS_DIDNT_FIT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' DIDNT is written without an apostrophe, as an identifier must be. Keep it that way
            ' in the string so it still matches the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_EAS_DIDNT_FIT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EA_FILE_CORRUPT")> _
    Public Shared ReadOnly Property ERROR_EA_FILE_CORRUPT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' EA_FILE_CORRUPT and EA_TABLE_FULL have no S. Among the names read here, only
            ' DIDNT_FIT and NOT_SUPPORTED use the plural EAS_ form.
            Return DirectCast(m_privateType.GetStaticField("ERROR_EA_FILE_CORRUPT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EA_TABLE_FULL")> _
    Public Shared ReadOnly Property ERROR_EA_TABLE_FULL() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EA_TABLE_FULL"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_EA_HANDLE")> _
    Public Shared ReadOnly Property ERROR_INVALID_EA_HANDLE() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' INVALID_EA_HANDLE uses the same INVALID-then-EA word order as ERROR_INVALID_EA_NAME.
            ' A test that needs both reads two distinct fields and gets two independent values.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_EA_HANDLE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EAS_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property ERROR_EAS_NOT_SUPPORTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_EAS_NOT_SUPPORTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOT_OWNER")> _
    Public Shared ReadOnly Property ERROR_NOT_OWNER() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' NOT_ sits at the start of this name, whereas in ERROR_PIPE_NOT_CONNECTED it sits in
            ' the middle. Only the exact literal decides which field is read.
            Return DirectCast(m_privateType.GetStaticField("ERROR_NOT_OWNER"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TOO_MANY_POSTS")> _
    Public Shared ReadOnly Property ERROR_TOO_MANY_POSTS() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_TOO_MANY_POSTS and ERROR_TOO_MANY_THREADS, near the end, share the TOO_MANY_
            ' start. Their different endings are what keep the two lookups apart.
            Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_POSTS"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PARTIAL_COPY")> _
    Public Shared ReadOnly Property ERROR_PARTIAL_COPY() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PARTIAL_COPY"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_OPLOCK_NOT_GRANTED")> _
    Public Shared ReadOnly Property ERROR_OPLOCK_NOT_GRANTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' OPLOCK comes before NOT_GRANTED here but after INVALID_ in the next block, so the
            ' two names are not built from a shared stem. Copy each string from its own field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_OPLOCK_NOT_GRANTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_OPLOCK_PROTOCOL")> _
    Public Shared ReadOnly Property ERROR_INVALID_OPLOCK_PROTOCOL() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_OPLOCK_PROTOCOL"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DISK_TOO_FRAGMENTED")> _
    Public Shared ReadOnly Property ERROR_DISK_TOO_FRAGMENTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DISK_TOO_FRAGMENTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DELETE_PENDING")> _
    Public Shared ReadOnly Property ERROR_DELETE_PENDING() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_DELETE_PENDING ends in PENDING rather than the FAILED or _ERROR endings used
            ' elsewhere. Endings vary from block to block, so none should be filled in by analogy
            ' with a neighbour.
            Return DirectCast(m_privateType.GetStaticField("ERROR_DELETE_PENDING"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The whole name, including MR_MID, is passed as a literal. Shortening or re-wording it in
    ''' either the attribute or the GetStaticField call changes the name looked up.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MR_MID_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_MR_MID_NOT_FOUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_MR_MID_NOT_FOUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SCOPE_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SCOPE_NOT_FOUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_SCOPE_NOT_FOUND and ERROR_MR_MID_NOT_FOUND above share the _NOT_FOUND ending.
            ' With exact-name lookup, the leading words are what select the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SCOPE_NOT_FOUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FAIL_NOACTION_REBOOT")> _
    Public Shared ReadOnly Property ERROR_FAIL_NOACTION_REBOOT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' NOACTION is written as one word, unlike the underscored words around it. The three
            ' ERROR_FAIL_ blocks from here on share only that prefix, and each passes its own full
            ' name.
            Return DirectCast(m_privateType.GetStaticField("ERROR_FAIL_NOACTION_REBOOT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FAIL_SHUTDOWN")> _
    Public Shared ReadOnly Property ERROR_FAIL_SHUTDOWN() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_FAIL_SHUTDOWN and ERROR_FAIL_RESTART differ only in their last word, while
            ' ERROR_FAIL_NOACTION_REBOOT above has the extra word NOACTION before REBOOT.
            Return DirectCast(m_privateType.GetStaticField("ERROR_FAIL_SHUTDOWN"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FAIL_RESTART")> _
    Public Shared ReadOnly Property ERROR_FAIL_RESTART() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FAIL_RESTART"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MAX_SESSIONS_REACHED")> _
    Public Shared ReadOnly Property ERROR_MAX_SESSIONS_REACHED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' SESSIONS is plural in this name. A singular form in the string would not match this
            ' field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_MAX_SESSIONS_REACHED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The THREAD_MODE and PROCESS_MODE pairs are four look-alike names, all read by this class. A
    ''' string copied from a neighbouring block would not fail the lookup and would quietly return
    ''' the other code. Each string must match its own property name.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_THREAD_MODE_ALREADY_BACKGROUND")> _
    Public Shared ReadOnly Property ERROR_THREAD_MODE_ALREADY_BACKGROUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_THREAD_MODE_ALREADY_BACKGROUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_THREAD_MODE_NOT_BACKGROUND")> _
    Public Shared ReadOnly Property ERROR_THREAD_MODE_NOT_BACKGROUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' NOT_BACKGROUND and ALREADY_BACKGROUND differ in the middle word, and the THREAD and
            ' PROCESS forms differ in the first. Turning one block of this group into another can
            ' require changing both.
            Return DirectCast(m_privateType.GetStaticField("ERROR_THREAD_MODE_NOT_BACKGROUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROCESS_MODE_ALREADY_BACKGROUND")> _
    Public Shared ReadOnly Property ERROR_PROCESS_MODE_ALREADY_BACKGROUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROCESS_MODE_ALREADY_BACKGROUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROCESS_MODE_NOT_BACKGROUND")> _
    Public Shared ReadOnly Property ERROR_PROCESS_MODE_NOT_BACKGROUND() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROCESS_MODE_NOT_BACKGROUND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_ADDRESS")> _
    Public Shared ReadOnly Property ERROR_INVALID_ADDRESS() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_ADDRESS"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_USER_PROFILE_LOAD")> _
    Public Shared ReadOnly Property ERROR_USER_PROFILE_LOAD() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The name ends in LOAD with no FAILED or ERROR suffix. Copy it exactly as written,
            ' because the lookup adds nothing to the string it is given.
            Return DirectCast(m_privateType.GetStaticField("ERROR_USER_PROFILE_LOAD"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ARITHMETIC_OVERFLOW")> _
    Public Shared ReadOnly Property ERROR_ARITHMETIC_OVERFLOW() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The cast only turns the returned Object back into a SystemErrorCode. No arithmetic
            ' is done on the value, so the code comes back exactly as the field holds it.
            Return DirectCast(m_privateType.GetStaticField("ERROR_ARITHMETIC_OVERFLOW"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' ERROR_PIPE_CONNECTED and ERROR_PIPE_NOT_CONNECTED differ only by NOT_, and this class reads
    ''' both. If the string here were swapped for the other one, the lookup would still succeed and
    ''' the test would get the wrong code with no error. Check the string against the property name
    ''' whenever one of these blocks is copied.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PIPE_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_PIPE_CONNECTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PIPE_CONNECTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PIPE_LISTENING")> _
    Public Shared ReadOnly Property ERROR_PIPE_LISTENING() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' Four ERROR_PIPE_ names are read here: BUSY and NOT_CONNECTED near the top, CONNECTED
            ' and LISTENING in this run. Each is an independent field, so a test comparing them
            ' reads four separate values.
            Return DirectCast(m_privateType.GetStaticField("ERROR_PIPE_LISTENING"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VERIFIER_STOP")> _
    Public Shared ReadOnly Property ERROR_VERIFIER_STOP() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_VERIFIER_STOP"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ABIOS_ERROR")> _
    Public Shared ReadOnly Property ERROR_ABIOS_ERROR() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR appears twice in ERROR_ABIOS_ERROR, once as the common prefix and once at the
            ' end. Both belong in the string, which is passed through unchanged.
            Return DirectCast(m_privateType.GetStaticField("ERROR_ABIOS_ERROR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' ERROR_WX86_WARNING and ERROR_WX86_ERROR share everything but the suffix. A mismatch between
    ''' property and string would not fail and would return the other code.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WX86_WARNING")> _
    Public Shared ReadOnly Property ERROR_WX86_WARNING() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_WX86_WARNING"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WX86_ERROR")> _
    Public Shared ReadOnly Property ERROR_WX86_ERROR() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_WX86_ERROR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' CANCELED is spelled with one L here. The string has to match the private field's spelling
    ''' letter for letter, so correcting it in only one place breaks the lookup.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TIMER_NOT_CANCELED")> _
    Public Shared ReadOnly Property ERROR_TIMER_NOT_CANCELED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_TIMER_NOT_CANCELED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNWIND")> _
    Public Shared ReadOnly Property ERROR_UNWIND() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_UNWIND is the bare name, while ERROR_INVALID_UNWIND_TARGET two blocks down has
            ' UNWIND in the middle. Exact-name lookup keeps this short string from matching that
            ' field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNWIND"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_STACK")> _
    Public Shared ReadOnly Property ERROR_BAD_STACK() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_STACK"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_UNWIND_TARGET")> _
    Public Shared ReadOnly Property ERROR_INVALID_UNWIND_TARGET() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_UNWIND_TARGET"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PORT_ATTRIBUTES")> _
    Public Shared ReadOnly Property ERROR_INVALID_PORT_ATTRIBUTES() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The two PORT blocks put PORT in different places: after INVALID_ here and straight
            ' after ERROR_ in the next block. Neither can be made from the other by swapping a
            ' single word.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_PORT_ATTRIBUTES"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PORT_MESSAGE_TOO_LONG")> _
    Public Shared ReadOnly Property ERROR_PORT_MESSAGE_TOO_LONG() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PORT_MESSAGE_TOO_LONG"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_QUOTA_LOWER")> _
    Public Shared ReadOnly Property ERROR_INVALID_QUOTA_LOWER() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The getter applies no range check or comparison to the value it returns; whatever
            ' the field holds is handed to the test.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_QUOTA_LOWER"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEVICE_ALREADY_ATTACHED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_ALREADY_ATTACHED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DEVICE_ALREADY_ATTACHED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTRUCTION_MISALIGNMENT")> _
    Public Shared ReadOnly Property ERROR_INSTRUCTION_MISALIGNMENT() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTRUCTION_MISALIGNMENT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' ERROR_PROFILING_NOT_STARTED and ERROR_PROFILING_NOT_STOPPED differ by a few letters in the
    ''' middle. A string taken from the wrong block still resolves and returns the other code
    ''' without an error.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILING_NOT_STARTED")> _
    Public Shared ReadOnly Property ERROR_PROFILING_NOT_STARTED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROFILING_NOT_STARTED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILING_NOT_STOPPED")> _
    Public Shared ReadOnly Property ERROR_PROFILING_NOT_STOPPED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROFILING_NOT_STOPPED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_COULD_NOT_INTERPRET")> _
    Public Shared ReadOnly Property ERROR_COULD_NOT_INTERPRET() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_COULD_NOT_INTERPRET sits between the PROFILING blocks without sharing their
            ' prefix. The PROFILING names are therefore not contiguous and should be found by
            ' name.
            Return DirectCast(m_privateType.GetStaticField("ERROR_COULD_NOT_INTERPRET"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILING_AT_LIMIT")> _
    Public Shared ReadOnly Property ERROR_PROFILING_AT_LIMIT() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PROFILING_AT_LIMIT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANT_WAIT")> _
    Public Shared ReadOnly Property ERROR_CANT_WAIT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' CANT is written without an apostrophe in both CANT_ blocks, matching the identifier
            ' form the field must have.
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANT_WAIT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANT_TERMINATE_SELF")> _
    Public Shared ReadOnly Property ERROR_CANT_TERMINATE_SELF() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CANT_TERMINATE_SELF"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The three UNEXPECTED_MM names do not share an ending: CREATE and EXTEND end in _ERR, and MAP
    ''' ends in _ERROR. Each string copies its own field's spelling, so making the endings uniform
    ''' would change the names looked up.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNEXPECTED_MM_CREATE_ERR")> _
    Public Shared ReadOnly Property ERROR_UNEXPECTED_MM_CREATE_ERR() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNEXPECTED_MM_CREATE_ERR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNEXPECTED_MM_MAP_ERROR")> _
    Public Shared ReadOnly Property ERROR_UNEXPECTED_MM_MAP_ERROR() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' MAP takes the _ERROR ending while its two neighbours take _ERR. Check the ending of
            ' this one string, not the group.
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNEXPECTED_MM_MAP_ERROR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNEXPECTED_MM_EXTEND_ERR")> _
    Public Shared ReadOnly Property ERROR_UNEXPECTED_MM_EXTEND_ERR() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNEXPECTED_MM_EXTEND_ERR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_FUNCTION_TABLE")> _
    Public Shared ReadOnly Property ERROR_BAD_FUNCTION_TABLE() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_BAD_FUNCTION_TABLE and ERROR_BAD_STACK share only the BAD_ word after the
            ' prefix. Each block stands alone, and changing this one does not affect that one.
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_FUNCTION_TABLE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_GUID_TRANSLATION")> _
    Public Shared ReadOnly Property ERROR_NO_GUID_TRANSLATION() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' GUID is used as it stands; the getter passes the name on and gives it no meaning of
            ' its own.
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_GUID_TRANSLATION"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' Three LDT names (SIZE, OFFSET, DESCRIPTOR) follow one another and differ only in the last
    ''' word. Check each string against its own property, because a swapped string is never reported
    ''' and only shows up as a wrong value.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_LDT_SIZE")> _
    Public Shared ReadOnly Property ERROR_INVALID_LDT_SIZE() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_LDT_SIZE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_LDT_OFFSET")> _
    Public Shared ReadOnly Property ERROR_INVALID_LDT_OFFSET() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_LDT_OFFSET"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_LDT_DESCRIPTOR")> _
    Public Shared ReadOnly Property ERROR_INVALID_LDT_DESCRIPTOR() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' DESCRIPTOR is the last of the three LDT words. Between these blocks, only the final
            ' word changes.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_LDT_DESCRIPTOR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TOO_MANY_THREADS")> _
    Public Shared ReadOnly Property ERROR_TOO_MANY_THREADS() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_TOO_MANY_THREADS and ERROR_THREAD_NOT_IN_PROCESS below contain THREAD without
            ' _MODE_. Exact-name lookup keeps them apart from the two ERROR_THREAD_MODE_ blocks.
            Return DirectCast(m_privateType.GetStaticField("ERROR_TOO_MANY_THREADS"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_THREAD_NOT_IN_PROCESS")> _
    Public Shared ReadOnly Property ERROR_THREAD_NOT_IN_PROCESS() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_THREAD_NOT_IN_PROCESS"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGEFILE_QUOTA_EXCEEDED")> _
    Public Shared ReadOnly Property ERROR_PAGEFILE_QUOTA_EXCEEDED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' Three names mention PAGEFILE: it comes right after ERROR_ in QUOTA_EXCEEDED and
            ' CREATE_FAILED and last in ERROR_NO_PAGEFILE. Each name must be copied whole.
            Return DirectCast(m_privateType.GetStaticField("ERROR_PAGEFILE_QUOTA_EXCEEDED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_LOGON_SERVER_CONFLICT")> _
    Public Shared ReadOnly Property ERROR_LOGON_SERVER_CONFLICT() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_LOGON_SERVER_CONFLICT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SYNCHRONIZATION_REQUIRED")> _
    Public Shared ReadOnly Property ERROR_SYNCHRONIZATION_REQUIRED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' SYNCHRONIZATION is written out in full. The lookup does no partial matching, so the
            ' literal must not be abbreviated.
            Return DirectCast(m_privateType.GetStaticField("ERROR_SYNCHRONIZATION_REQUIRED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NET_OPEN_FAILED")> _
    Public Shared ReadOnly Property ERROR_NET_OPEN_FAILED() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_NET_OPEN_FAILED and ERROR_IO_PRIVILEGE_FAILED share the _FAILED ending with
            ' ERROR_PAGEFILE_CREATE_FAILED. The leading words are what tell these lookups apart.
            Return DirectCast(m_privateType.GetStaticField("ERROR_NET_OPEN_FAILED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IO_PRIVILEGE_FAILED")> _
    Public Shared ReadOnly Property ERROR_IO_PRIVILEGE_FAILED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_IO_PRIVILEGE_FAILED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' The same name appears in the attribute and in the lookup string. Editing one without the
    ''' other leaves the shadowing metadata and the actual lookup pointing at different names.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CONTROL_C_EXIT")> _
    Public Shared ReadOnly Property ERROR_CONTROL_C_EXIT() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CONTROL_C_EXIT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MISSING_SYSTEMFILE")> _
    Public Shared ReadOnly Property ERROR_MISSING_SYSTEMFILE() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' SYSTEMFILE is one word with no underscore. Splitting it in the string would point
            ' the lookup at a name that does not match this field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_MISSING_SYSTEMFILE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNHANDLED_EXCEPTION")> _
    Public Shared ReadOnly Property ERROR_UNHANDLED_EXCEPTION() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNHANDLED_EXCEPTION"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_APP_INIT_FAILURE")> _
    Public Shared ReadOnly Property ERROR_APP_INIT_FAILURE() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' APP_INIT_FAILURE ends in FAILURE, not in the FAILED used by several neighbours. The
            ' ending must follow this field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_APP_INIT_FAILURE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGEFILE_CREATE_FAILED")> _
    Public Shared ReadOnly Property ERROR_PAGEFILE_CREATE_FAILED() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PAGEFILE_CREATE_FAILED"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_IMAGE_HASH")> _
    Public Shared ReadOnly Property ERROR_INVALID_IMAGE_HASH() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_IMAGE_HASH"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_PAGEFILE")> _
    Public Shared ReadOnly Property ERROR_NO_PAGEFILE() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_PAGEFILE"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ILLEGAL_FLOAT_CONTEXT")> _
    Public Shared ReadOnly Property ERROR_ILLEGAL_FLOAT_CONTEXT() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ILLEGAL appears here and again in ERROR_ILLEGAL_CHARACTER further on; the words
            ' after it are what select the field.
            Return DirectCast(m_privateType.GetStaticField("ERROR_ILLEGAL_FLOAT_CONTEXT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_EVENT_PAIR")> _
    Public Shared ReadOnly Property ERROR_NO_EVENT_PAIR() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_NO_EVENT_PAIR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DOMAIN_CTRLR_CONFIG_ERROR")> _
    Public Shared ReadOnly Property ERROR_DOMAIN_CTRLR_CONFIG_ERROR() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' CTRLR is kept exactly as written in both the attribute and the string. The getter
            ' does not expand or alter names.
            Return DirectCast(m_privateType.GetStaticField("ERROR_DOMAIN_CTRLR_CONFIG_ERROR"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ILLEGAL_CHARACTER")> _
    Public Shared ReadOnly Property ERROR_ILLEGAL_CHARACTER() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_ILLEGAL_CHARACTER"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNDEFINED_CHARACTER")> _
    Public Shared ReadOnly Property ERROR_UNDEFINED_CHARACTER() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ILLEGAL_CHARACTER and UNDEFINED_CHARACTER differ only in the first word after
            ' ERROR_. A test asserting one of them reads it through its own block and never
            ' through the other.
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNDEFINED_CHARACTER"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FLOPPY_VOLUME")> _
    Public Shared ReadOnly Property ERROR_FLOPPY_VOLUME() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' The value is returned as the SystemErrorCode the field holds. This getter adds no
            ' check, default or fallback of its own.
            Return DirectCast(m_privateType.GetStaticField("ERROR_FLOPPY_VOLUME"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    ''' <summary>
    ''' This is the longest name in the class. When it is retyped rather than copied, compare it
    ''' character by character with the field, since nothing checks the string until the property is
    ''' read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BIOS_FAILED_TO_CONNECT_INTERRUPT")> _
    Public Shared ReadOnly Property ERROR_BIOS_FAILED_TO_CONNECT_INTERRUPT() As ClrExtensions.Win32.SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BIOS_FAILED_TO_CONNECT_INTERRUPT"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BACKUP_CONTROLLER")> _
    Public Shared ReadOnly Property ERROR_BACKUP_CONTROLLER() As ClrExtensions.Win32.SystemErrorCode
        Get
            ' ERROR_BACKUP_CONTROLLER is the last block in the class. A new block can go here or
            ' between any two blocks before End Class, since no block depends on its position.
            Return DirectCast(m_privateType.GetStaticField("ERROR_BACKUP_CONTROLLER"), ClrExtensions.Win32.SystemErrorCode)
        End Get
    End Property

End Class

End Namespace
