' Exposes static SystemErrorCode fields to unit tests by reading them through reflection at run
' time, one property per field name. Every property in this part of SystemErrorCode_Accessor is
' Shared and ReadOnly, and its getter passes the field name as a string literal to
' m_privateType.GetStaticField and converts the Object that comes back with CType. The
' ShadowingAttribute on each property carries the same name, so three copies of one name have to
' stay in step. No state is kept between reads beyond m_privateType, so properties can be read in
' any order, and a name that no longer matches fails only the property that carries it.
Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

#Region "Shadow State (Do not modify)"


#End Region

    ''' <summary>
    ''' The name given to ShadowingAttribute and the string passed to GetStaticField must both match
    ''' the field's declared name exactly and must match each other. The compiler checks neither
    ''' string, so a renamed or removed field shows up only when a test reads this property.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_LONGJUMP")> _
    Public Shared ReadOnly Property ERROR_LONGJUMP() As SystemErrorCode
        Get
            ' GetStaticField looks the field up by name on every call and returns Object. Nothing
            ' here caches the result, so each read pays the reflection lookup again. CType then
            ' turns the boxed value back into SystemErrorCode, and that conversion is checked only
            ' at run time.
            Return CType(m_privateType.GetStaticField("ERROR_LONGJUMP"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each property is independent of the others, so their order in this class has no effect on
    ''' what any of them returns.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PLUGPLAY_QUERY_VETOED")> _
    Public Shared ReadOnly Property ERROR_PLUGPLAY_QUERY_VETOED() As SystemErrorCode
        Get
            ' A read traced through: a test asks for ERROR_PLUGPLAY_QUERY_VETOED, this line passes
            ' that exact string to GetStaticField, an Object comes back, and CType hands it to the
            ' test typed as SystemErrorCode.
            Return CType(m_privateType.GetStaticField("ERROR_PLUGPLAY_QUERY_VETOED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Because the property is Shared, tests read it from the class itself, as
    ''' SystemErrorCode_Accessor.ERROR_UNWIND_CONSOLIDATE, without creating an accessor instance
    ''' first.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNWIND_CONSOLIDATE")> _
    Public Shared ReadOnly Property ERROR_UNWIND_CONSOLIDATE() As SystemErrorCode
        Get
            ' The property has no Set block, so this class lets tests observe the field but gives
            ' them no way to assign it.
            Return CType(m_privateType.GetStaticField("ERROR_UNWIND_CONSOLIDATE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The Global. prefix makes the attribute type resolve from the root namespace, so a type or
    ''' namespace named Microsoft reachable from ClrExtensions.Win32 cannot capture this reference.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REGISTRY_HIVE_RECOVERED")> _
    Public Shared ReadOnly Property ERROR_REGISTRY_HIVE_RECOVERED() As SystemErrorCode
        Get
            ' Renaming only the property changes what tests call, but this getter still reads the
            ' field named in the string literal; the property name and the looked-up name are not
            ' linked by the compiler.
            Return CType(m_privateType.GetStaticField("ERROR_REGISTRY_HIVE_RECOVERED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ShadowingAttribute is metadata only: this getter never reads it, and the value returned
    ''' comes solely from the string passed to GetStaticField.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DLL_MIGHT_BE_INSECURE")> _
    Public Shared ReadOnly Property ERROR_DLL_MIGHT_BE_INSECURE() As SystemErrorCode
        Get
            ' If this lookup fails, the exception leaves this getter alone, at the moment a test
            ' reads it; the other properties keep working because none of them uses this string.
            Return CType(m_privateType.GetStaticField("ERROR_DLL_MIGHT_BE_INSECURE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This property and ERROR_DLL_MIGHT_BE_INSECURE differ only in their last word, so a copy slip
    ''' between them would silently read the sibling field instead of failing.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DLL_MIGHT_BE_INCOMPATIBLE")> _
    Public Shared ReadOnly Property ERROR_DLL_MIGHT_BE_INCOMPATIBLE() As SystemErrorCode
        Get
            ' Each getter carries its own copy of the lookup rather than calling a shared helper,
            ' so a change to how fields are read has to be repeated in every property.
            Return CType(m_privateType.GetStaticField("ERROR_DLL_MIGHT_BE_INCOMPATIBLE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Members of a partial class share one set of names across all its parts, so declaring another
    ''' property named ERROR_DBG_EXCEPTION_NOT_HANDLED in any part is a compile error, not a silent
    ''' duplicate.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_EXCEPTION_NOT_HANDLED")> _
    Public Shared ReadOnly Property ERROR_DBG_EXCEPTION_NOT_HANDLED() As SystemErrorCode
        Get
            ' ERROR_DBG_EXCEPTION_HANDLED near the end of the class differs from this string only
            ' by NOT_, so editing one of the two must not touch the other.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_EXCEPTION_NOT_HANDLED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_REPLY_LATER")> _
    Public Shared ReadOnly Property ERROR_DBG_REPLY_LATER() As SystemErrorCode
        Get
            ' For ERROR_DBG_REPLY_LATER the string goes to GetStaticField, an Object returns, and
            ' CType yields the SystemErrorCode that the test receives; no other step happens.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_REPLY_LATER"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_UNABLE_TO_PROVIDE_HANDLE")> _
    Public Shared ReadOnly Property ERROR_DBG_UNABLE_TO_PROVIDE_HANDLE() As SystemErrorCode
        Get
            ' The name is written as one whole literal rather than built from parts, so a text
            ' search for the field name finds both the attribute and this lookup.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_UNABLE_TO_PROVIDE_HANDLE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_TERMINATE_THREAD")> _
    Public Shared ReadOnly Property ERROR_DBG_TERMINATE_THREAD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DBG_TERMINATE_THREAD"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_TERMINATE_PROCESS")> _
    Public Shared ReadOnly Property ERROR_DBG_TERMINATE_PROCESS() As SystemErrorCode
        Get
            ' ERROR_DBG_TERMINATE_THREAD above and this property differ only in THREAD versus
            ' PROCESS; swapping the strings would return the other field with no error.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_TERMINATE_PROCESS"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_CONTROL_C")> _
    Public Shared ReadOnly Property ERROR_DBG_CONTROL_C() As SystemErrorCode
        Get
            ' ERROR_DBG_CONTROL_C, ERROR_DBG_PRINTEXCEPTION_C and ERROR_DBG_CONTROL_BREAK share
            ' parts of their names, so each string has to be checked in full when any of them is
            ' edited.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_CONTROL_C"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_PRINTEXCEPTION_C")> _
    Public Shared ReadOnly Property ERROR_DBG_PRINTEXCEPTION_C() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DBG_PRINTEXCEPTION_C"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The property is declared with empty parentheses and takes no arguments, so tests read it
    ''' like a value: SystemErrorCode_Accessor.ERROR_DBG_RIPEXCEPTION.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_RIPEXCEPTION")> _
    Public Shared ReadOnly Property ERROR_DBG_RIPEXCEPTION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DBG_RIPEXCEPTION"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_CONTROL_BREAK")> _
    Public Shared ReadOnly Property ERROR_DBG_CONTROL_BREAK() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DBG_CONTROL_BREAK"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_COMMAND_EXCEPTION")> _
    Public Shared ReadOnly Property ERROR_DBG_COMMAND_EXCEPTION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DBG_COMMAND_EXCEPTION"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_OBJECT_NAME_EXISTS")> _
    Public Shared ReadOnly Property ERROR_OBJECT_NAME_EXISTS() As SystemErrorCode
        Get
            ' VB would accept the property name typed in any letter case, but this string goes to
            ' a reflection lookup, so keep it spelled exactly as the field is declared.
            Return CType(m_privateType.GetStaticField("ERROR_OBJECT_NAME_EXISTS"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_THREAD_WAS_SUSPENDED")> _
    Public Shared ReadOnly Property ERROR_THREAD_WAS_SUSPENDED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_THREAD_WAS_SUSPENDED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IMAGE_NOT_AT_BASE")> _
    Public Shared ReadOnly Property ERROR_IMAGE_NOT_AT_BASE() As SystemErrorCode
        Get
            ' The value returned is whatever the field holds when the getter runs; nothing in this
            ' class takes a snapshot earlier or keeps the result afterwards.
            Return CType(m_privateType.GetStaticField("ERROR_IMAGE_NOT_AT_BASE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RXACT_STATE_CREATED")> _
    Public Shared ReadOnly Property ERROR_RXACT_STATE_CREATED() As SystemErrorCode
        Get
            ' ERROR_RXACT_STATE_CREATED and ERROR_RXACT_COMMITTED further down are separate fields
            ' with separate lookups; reading one does not read or prepare the other.
            Return CType(m_privateType.GetStaticField("ERROR_RXACT_STATE_CREATED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SEGMENT_NOTIFICATION")> _
    Public Shared ReadOnly Property ERROR_SEGMENT_NOTIFICATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SEGMENT_NOTIFICATION"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_CURRENT_DIRECTORY")> _
    Public Shared ReadOnly Property ERROR_BAD_CURRENT_DIRECTORY() As SystemErrorCode
        Get
            ' A test compares the result against other SystemErrorCode values directly, since
            ' CType has already done the conversion from Object here.
            Return CType(m_privateType.GetStaticField("ERROR_BAD_CURRENT_DIRECTORY"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FT_READ_RECOVERY_FROM_BACKUP")> _
    Public Shared ReadOnly Property ERROR_FT_READ_RECOVERY_FROM_BACKUP() As SystemErrorCode
        Get
            ' ERROR_FT_READ_RECOVERY_FROM_BACKUP and ERROR_FT_WRITE_RECOVERY below are not mirror
            ' names, so neither string can be derived from the other by swapping READ and WRITE.
            Return CType(m_privateType.GetStaticField("ERROR_FT_READ_RECOVERY_FROM_BACKUP"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FT_WRITE_RECOVERY")> _
    Public Shared ReadOnly Property ERROR_FT_WRITE_RECOVERY() As SystemErrorCode
        Get
            ' Deleting a property like this one breaks the tests that use it when they compile,
            ' while deleting the field it names breaks them only when they run.
            Return CType(m_privateType.GetStaticField("ERROR_FT_WRITE_RECOVERY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This entry and ERROR_IMAGE_MACHINE_TYPE_MISMATCH_EXE name two separate fields whose names
    ''' differ only by the suffix. When copying one to make another, both strings in the new
    ''' property must be changed together.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IMAGE_MACHINE_TYPE_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_IMAGE_MACHINE_TYPE_MISMATCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_IMAGE_MACHINE_TYPE_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RECEIVE_PARTIAL")> _
    Public Shared ReadOnly Property ERROR_RECEIVE_PARTIAL() As SystemErrorCode
        Get
            ' ERROR_RECEIVE_PARTIAL is a leading part of ERROR_RECEIVE_PARTIAL_EXPEDITED, so a
            ' string cut short in that later property would silently read this field instead.
            Return CType(m_privateType.GetStaticField("ERROR_RECEIVE_PARTIAL"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RECEIVE_EXPEDITED")> _
    Public Shared ReadOnly Property ERROR_RECEIVE_EXPEDITED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_RECEIVE_EXPEDITED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RECEIVE_PARTIAL_EXPEDITED")> _
    Public Shared ReadOnly Property ERROR_RECEIVE_PARTIAL_EXPEDITED() As SystemErrorCode
        Get
            ' This string contains both neighbouring names as parts, so a search-and-replace on
            ' ERROR_RECEIVE_PARTIAL or on RECEIVE_EXPEDITED would also alter this line; replace
            ' whole names only.
            Return CType(m_privateType.GetStaticField("ERROR_RECEIVE_PARTIAL_EXPEDITED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EVENT_DONE")> _
    Public Shared ReadOnly Property ERROR_EVENT_DONE() As SystemErrorCode
        Get
            ' ERROR_EVENT_DONE and ERROR_EVENT_PENDING below read two distinct fields; a test
            ' using both makes two independent lookups.
            Return CType(m_privateType.GetStaticField("ERROR_EVENT_DONE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EVENT_PENDING")> _
    Public Shared ReadOnly Property ERROR_EVENT_PENDING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_EVENT_PENDING"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CHECKING_FILE_SYSTEM")> _
    Public Shared ReadOnly Property ERROR_CHECKING_FILE_SYSTEM() As SystemErrorCode
        Get
            ' As with the other getters, the string must name a field that GetStaticField can
            ' find; when it cannot, the failure shows up at the first read, not when the class
            ' loads.
            Return CType(m_privateType.GetStaticField("ERROR_CHECKING_FILE_SYSTEM"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FATAL_APP_EXIT")> _
    Public Shared ReadOnly Property ERROR_FATAL_APP_EXIT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_FATAL_APP_EXIT"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PREDEFINED_HANDLE")> _
    Public Shared ReadOnly Property ERROR_PREDEFINED_HANDLE() As SystemErrorCode
        Get
            ' Adding a shadow for another field means copying a whole block like this one and
            ' changing the property name and both string literals.
            Return CType(m_privateType.GetStaticField("ERROR_PREDEFINED_HANDLE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAS_UNLOCKED")> _
    Public Shared ReadOnly Property ERROR_WAS_UNLOCKED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WAS_UNLOCKED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SERVICE_NOTIFICATION")> _
    Public Shared ReadOnly Property ERROR_SERVICE_NOTIFICATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_SERVICE_NOTIFICATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_WAS_LOCKED and ERROR_WAS_UNLOCKED above differ only by UN; swapping their strings
    ''' would give each property the other's value with no error.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAS_LOCKED")> _
    Public Shared ReadOnly Property ERROR_WAS_LOCKED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WAS_LOCKED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_LOG_HARD_ERROR")> _
    Public Shared ReadOnly Property ERROR_LOG_HARD_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_LOG_HARD_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ALREADY_WIN32")> _
    Public Shared ReadOnly Property ERROR_ALREADY_WIN32() As SystemErrorCode
        Get
            ' Nothing checks that the field read here belongs to the same group as its neighbours;
            ' the property returns whatever that name finds.
            Return CType(m_privateType.GetStaticField("ERROR_ALREADY_WIN32"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IMAGE_MACHINE_TYPE_MISMATCH_EXE")> _
    Public Shared ReadOnly Property ERROR_IMAGE_MACHINE_TYPE_MISMATCH_EXE() As SystemErrorCode
        Get
            ' ERROR_IMAGE_MACHINE_TYPE_MISMATCH is a leading part of this name, so dropping the
            ' _EXE suffix from this string would read that other field and still succeed.
            Return CType(m_privateType.GetStaticField("ERROR_IMAGE_MACHINE_TYPE_MISMATCH_EXE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_YIELD_PERFORMED")> _
    Public Shared ReadOnly Property ERROR_NO_YIELD_PERFORMED() As SystemErrorCode
        Get
            ' Only the string passed to GetStaticField decides which field is read; the property
            ' name ERROR_NO_YIELD_PERFORMED is only how tests reach it.
            Return CType(m_privateType.GetStaticField("ERROR_NO_YIELD_PERFORMED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TIMER_RESUME_IGNORED")> _
    Public Shared ReadOnly Property ERROR_TIMER_RESUME_IGNORED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TIMER_RESUME_IGNORED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ARBITRATION_UNHANDLED")> _
    Public Shared ReadOnly Property ERROR_ARBITRATION_UNHANDLED() As SystemErrorCode
        Get
            ' Tests may read this property any number of times; each read repeats the same lookup
            ' and conversion and leaves nothing behind in this class.
            Return CType(m_privateType.GetStaticField("ERROR_ARBITRATION_UNHANDLED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CARDBUS_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property ERROR_CARDBUS_NOT_SUPPORTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CARDBUS_NOT_SUPPORTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MP_PROCESSOR_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_MP_PROCESSOR_MISMATCH() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_MP_PROCESSOR_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_HIBERNATED")> _
    Public Shared ReadOnly Property ERROR_HIBERNATED() As SystemErrorCode
        Get
            ' ERROR_HIBERNATED, ERROR_RESUME_HIBERNATION and, further down,
            ' ERROR_VOLSNAP_HIBERNATE_READY spell the shared word three ways, so each string must
            ' be copied from its own field name, not from a neighbour.
            Return CType(m_privateType.GetStaticField("ERROR_HIBERNATED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESUME_HIBERNATION")> _
    Public Shared ReadOnly Property ERROR_RESUME_HIBERNATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_RESUME_HIBERNATION"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FIRMWARE_UPDATED")> _
    Public Shared ReadOnly Property ERROR_FIRMWARE_UPDATED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_FIRMWARE_UPDATED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DRIVERS_LEAKING_LOCKED_PAGES")> _
    Public Shared ReadOnly Property ERROR_DRIVERS_LEAKING_LOCKED_PAGES() As SystemErrorCode
        Get
            ' Long names such as ERROR_DRIVERS_LEAKING_LOCKED_PAGES are easy to mistype, and a
            ' mistyped literal still compiles; copy the string from the field's declaration.
            Return CType(m_privateType.GetStaticField("ERROR_DRIVERS_LEAKING_LOCKED_PAGES"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAKE_SYSTEM")> _
    Public Shared ReadOnly Property ERROR_WAKE_SYSTEM() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WAKE_SYSTEM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Only the indexes listed here are shadowed: 1, 2, 3 and 63 for ERROR_WAIT, and 0 and 63 for
    ''' ERROR_ABANDONED_WAIT. A test that needs any other index needs its own property, and the
    ''' field it names must exist, or the read fails at run time.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAIT_1")> _
    Public Shared ReadOnly Property ERROR_WAIT_1() As SystemErrorCode
        Get
            ' A test reading ERROR_WAIT_1 and then ERROR_WAIT_2 makes two GetStaticField calls
            ' whose strings differ in one character, so a wrong digit names a sibling field and
            ' raises no error.
            Return CType(m_privateType.GetStaticField("ERROR_WAIT_1"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAIT_2")> _
    Public Shared ReadOnly Property ERROR_WAIT_2() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WAIT_2"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAIT_3")> _
    Public Shared ReadOnly Property ERROR_WAIT_3() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_WAIT_3"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAIT_63")> _
    Public Shared ReadOnly Property ERROR_WAIT_63() As SystemErrorCode
        Get
            ' ERROR_WAIT_63 and ERROR_ABANDONED_WAIT_63 share the suffix 63 but differ in prefix,
            ' so the two properties read different fields.
            Return CType(m_privateType.GetStaticField("ERROR_WAIT_63"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The ABANDONED_WAIT set starts at index 0 while the plain WAIT set above starts at 1. Each
    ''' property still names its own field, so no index arithmetic happens in this class.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ABANDONED_WAIT_0")> _
    Public Shared ReadOnly Property ERROR_ABANDONED_WAIT_0() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ABANDONED_WAIT_0"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ABANDONED_WAIT_63")> _
    Public Shared ReadOnly Property ERROR_ABANDONED_WAIT_63() As SystemErrorCode
        Get
            ' The suffix 63 here is part of the field name string only; no bound check or range
            ' test happens in this getter.
            Return CType(m_privateType.GetStaticField("ERROR_ABANDONED_WAIT_63"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_USER_APC")> _
    Public Shared ReadOnly Property ERROR_USER_APC() As SystemErrorCode
        Get
            ' ERROR_USER_APC and ERROR_KERNEL_APC below are separate fields; only the first word
            ' of each string tells them apart.
            Return CType(m_privateType.GetStaticField("ERROR_USER_APC"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_KERNEL_APC")> _
    Public Shared ReadOnly Property ERROR_KERNEL_APC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_KERNEL_APC"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ALERTED")> _
    Public Shared ReadOnly Property ERROR_ALERTED() As SystemErrorCode
        Get
            ' The getter neither catches nor wraps errors from the lookup or the conversion, so a
            ' failure reaches the test with its original exception.
            Return CType(m_privateType.GetStaticField("ERROR_ALERTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ELEVATION_REQUIRED")> _
    Public Shared ReadOnly Property ERROR_ELEVATION_REQUIRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_ELEVATION_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REPARSE")> _
    Public Shared ReadOnly Property ERROR_REPARSE() As SystemErrorCode
        Get
            ' ERROR_REPARSE is a leading part of ERROR_REPARSE_OBJECT further down, so a truncated
            ' string in that property would quietly read this field.
            Return CType(m_privateType.GetStaticField("ERROR_REPARSE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_OPLOCK_BREAK_IN_PROGRESS")> _
    Public Shared ReadOnly Property ERROR_OPLOCK_BREAK_IN_PROGRESS() As SystemErrorCode
        Get
            ' ERROR_OPLOCK_BREAK_IN_PROGRESS and ERROR_WAIT_FOR_OPLOCK near the end both mention
            ' OPLOCK but read separate fields through separate lookups.
            Return CType(m_privateType.GetStaticField("ERROR_OPLOCK_BREAK_IN_PROGRESS"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VOLUME_MOUNTED")> _
    Public Shared ReadOnly Property ERROR_VOLUME_MOUNTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_VOLUME_MOUNTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RXACT_COMMITTED")> _
    Public Shared ReadOnly Property ERROR_RXACT_COMMITTED() As SystemErrorCode
        Get
            ' ERROR_RXACT_COMMITTED pairs by name with ERROR_RXACT_STATE_CREATED above; the two
            ' are not read together, and order between them has no effect.
            Return CType(m_privateType.GetStaticField("ERROR_RXACT_COMMITTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOTIFY_CLEANUP")> _
    Public Shared ReadOnly Property ERROR_NOTIFY_CLEANUP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NOTIFY_CLEANUP"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRIMARY_TRANSPORT_CONNECT_FAILED")> _
    Public Shared ReadOnly Property ERROR_PRIMARY_TRANSPORT_CONNECT_FAILED() As SystemErrorCode
        Get
            ' Reading this property reaches the field through reflection, so tests can see its
            ' value even where the field's declared access would stop a direct reference.
            Return CType(m_privateType.GetStaticField("ERROR_PRIMARY_TRANSPORT_CONNECT_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGE_FAULT_TRANSITION")> _
    Public Shared ReadOnly Property ERROR_PAGE_FAULT_TRANSITION() As SystemErrorCode
        Get
            ' The five ERROR_PAGE_FAULT_* properties differ only after the common prefix; when
            ' adding another, keep the prefix intact in both the attribute and the lookup string.
            Return CType(m_privateType.GetStaticField("ERROR_PAGE_FAULT_TRANSITION"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGE_FAULT_DEMAND_ZERO")> _
    Public Shared ReadOnly Property ERROR_PAGE_FAULT_DEMAND_ZERO() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_PAGE_FAULT_DEMAND_ZERO"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGE_FAULT_COPY_ON_WRITE")> _
    Public Shared ReadOnly Property ERROR_PAGE_FAULT_COPY_ON_WRITE() As SystemErrorCode
        Get
            ' ERROR_PAGE_FAULT_COPY_ON_WRITE is one whole field name; the underscores are part of
            ' the string and must match the declaration exactly.
            Return CType(m_privateType.GetStaticField("ERROR_PAGE_FAULT_COPY_ON_WRITE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGE_FAULT_GUARD_PAGE")> _
    Public Shared ReadOnly Property ERROR_PAGE_FAULT_GUARD_PAGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_PAGE_FAULT_GUARD_PAGE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PAGE_FAULT_PAGING_FILE")> _
    Public Shared ReadOnly Property ERROR_PAGE_FAULT_PAGING_FILE() As SystemErrorCode
        Get
            ' ERROR_PAGE_FAULT_PAGING_FILE is the last of the PAGE_FAULT group; nothing depends on
            ' the group staying together in this file.
            Return CType(m_privateType.GetStaticField("ERROR_PAGE_FAULT_PAGING_FILE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CACHE_PAGE_LOCKED")> _
    Public Shared ReadOnly Property ERROR_CACHE_PAGE_LOCKED() As SystemErrorCode
        Get
            ' ERROR_CACHE_PAGE_LOCKED contains PAGE but is not in the PAGE_FAULT group, so a
            ' search on ERROR_PAGE_ misses it while a search on PAGE finds it.
            Return CType(m_privateType.GetStaticField("ERROR_CACHE_PAGE_LOCKED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CRASH_DUMP")> _
    Public Shared ReadOnly Property ERROR_CRASH_DUMP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_CRASH_DUMP"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BUFFER_ALL_ZEROS")> _
    Public Shared ReadOnly Property ERROR_BUFFER_ALL_ZEROS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_BUFFER_ALL_ZEROS"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REPARSE_OBJECT")> _
    Public Shared ReadOnly Property ERROR_REPARSE_OBJECT() As SystemErrorCode
        Get
            ' The string here must keep the _OBJECT suffix; without it the lookup finds
            ' ERROR_REPARSE and returns that field's value instead.
            Return CType(m_privateType.GetStaticField("ERROR_REPARSE_OBJECT"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESOURCE_REQUIREMENTS_CHANGED")> _
    Public Shared ReadOnly Property ERROR_RESOURCE_REQUIREMENTS_CHANGED() As SystemErrorCode
        Get
            ' The property type and the CType target are both SystemErrorCode; if the field behind
            ' this name held another type, the mismatch would appear only when this getter runs.
            Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_REQUIREMENTS_CHANGED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TRANSLATION_COMPLETE")> _
    Public Shared ReadOnly Property ERROR_TRANSLATION_COMPLETE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_TRANSLATION_COMPLETE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOTHING_TO_TERMINATE")> _
    Public Shared ReadOnly Property ERROR_NOTHING_TO_TERMINATE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_NOTHING_TO_TERMINATE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROCESS_NOT_IN_JOB")> _
    Public Shared ReadOnly Property ERROR_PROCESS_NOT_IN_JOB() As SystemErrorCode
        Get
            ' ERROR_PROCESS_NOT_IN_JOB and ERROR_PROCESS_IN_JOB below differ only by NOT_, so a
            ' swapped string would give a test the opposite field with no error.
            Return CType(m_privateType.GetStaticField("ERROR_PROCESS_NOT_IN_JOB"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROCESS_IN_JOB")> _
    Public Shared ReadOnly Property ERROR_PROCESS_IN_JOB() As SystemErrorCode
        Get
            ' ERROR_PROCESS_IN_JOB is a trailing part of ERROR_PROCESS_NOT_IN_JOB, so a replace on
            ' the shorter name alone would also change the longer one.
            Return CType(m_privateType.GetStaticField("ERROR_PROCESS_IN_JOB"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VOLSNAP_HIBERNATE_READY")> _
    Public Shared ReadOnly Property ERROR_VOLSNAP_HIBERNATE_READY() As SystemErrorCode
        Get
            ' This name uses HIBERNATE without a D, unlike ERROR_HIBERNATED above, so the two
            ' strings cannot be produced from each other by a simple edit.
            Return CType(m_privateType.GetStaticField("ERROR_VOLSNAP_HIBERNATE_READY"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FSFILTER_OP_COMPLETED_SUCCESSFULLY")> _
    Public Shared ReadOnly Property ERROR_FSFILTER_OP_COMPLETED_SUCCESSFULLY() As SystemErrorCode
        Get
            ' The long literal must match the field name in full, including _SUCCESSFULLY at the
            ' end; a shortened string names a different field or none.
            Return CType(m_privateType.GetStaticField("ERROR_FSFILTER_OP_COMPLETED_SUCCESSFULLY"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INTERRUPT_VECTOR_ALREADY_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_INTERRUPT_VECTOR_ALREADY_CONNECTED() As SystemErrorCode
        Get
            ' ERROR_INTERRUPT_VECTOR_ALREADY_CONNECTED and ERROR_INTERRUPT_STILL_CONNECTED below
            ' share their first and last words, so each string has to be checked in full.
            Return CType(m_privateType.GetStaticField("ERROR_INTERRUPT_VECTOR_ALREADY_CONNECTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INTERRUPT_STILL_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_INTERRUPT_STILL_CONNECTED() As SystemErrorCode
        Get
            ' The two INTERRUPT properties are read independently; a failure in one lookup leaves
            ' the other readable.
            Return CType(m_privateType.GetStaticField("ERROR_INTERRUPT_STILL_CONNECTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WAIT_FOR_OPLOCK")> _
    Public Shared ReadOnly Property ERROR_WAIT_FOR_OPLOCK() As SystemErrorCode
        Get
            ' This name also begins with ERROR_WAIT_, so a search for the ERROR_WAIT_n group finds
            ' this property too even though it is not one of the indexed fields.
            Return CType(m_privateType.GetStaticField("ERROR_WAIT_FOR_OPLOCK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The two DBG entries at the end are shadowed the same way as the DBG entries earlier in the
    ''' class. Reading them does not depend on the earlier ones having been read first.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_EXCEPTION_HANDLED")> _
    Public Shared ReadOnly Property ERROR_DBG_EXCEPTION_HANDLED() As SystemErrorCode
        Get
            ' This getter reads ERROR_DBG_EXCEPTION_HANDLED, the counterpart of
            ' ERROR_DBG_EXCEPTION_NOT_HANDLED near the top; only NOT_ separates the two strings.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_EXCEPTION_HANDLED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DBG_CONTINUE")> _
    Public Shared ReadOnly Property ERROR_DBG_CONTINUE() As SystemErrorCode
        Get
            ' This getter only calls GetStaticField on m_privateType and changes nothing on it, so
            ' reading ERROR_DBG_CONTINUE leaves later reads of the other properties unaffected.
            Return CType(m_privateType.GetStaticField("ERROR_DBG_CONTINUE"), SystemErrorCode)
        End Get
    End Property

End Class
End Namespace
