' Exposes static fields of a wrapped type to unit tests as typed, read-only Shared properties of
' SystemErrorCode_Accessor. Every getter passes a fixed field name to GetStaticField on the shared
' m_privateType member and converts the Object it gets back to SystemErrorCode. The
' ShadowingAttribute on each property carries that same name. Nothing is stored here, so the only
' state the getters share is m_privateType, which must already be set before any property is read.
' The properties do not depend on one another and can be read in any order, any number of times.
' The Imports line lets the attribute and the BaseShadow base type be written without their
' namespace.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

    ''' <summary>
    ''' The attribute names the library field this property stands for. Keep it identical to the
    ''' string passed to GetStaticField in the getter. The compiler checks neither string, so a
    ''' renamed or removed library field shows up only when a test runs.
    ''' </summary>
    <ShadowingAttribute("ERROR_NOT_SAFEBOOT_SERVICE")> _
    Public Shared ReadOnly Property ERROR_NOT_SAFEBOOT_SERVICE() As SystemErrorCode
        Get
            ' GetStaticField looks the field up by reflection on every read, with no caching, so a
            ' test always sees the field's current value. The lookup uses the exact name given,
            ' and a name with no matching static field on the wrapped type fails at run time. The
            ' Object it returns is narrowed implicitly to SystemErrorCode. That conversion
            ' compiles only with Option Strict Off, and if the stored value is not convertible it
            ' throws InvalidCastException when the getter runs.
            Return m_privateType.GetStaticField("ERROR_NOT_SAFEBOOT_SERVICE")
        End Get
    End Property

    ''' <summary>
    ''' The space and underscore ending each attribute line is the Visual Basic line continuation,
    ''' so the attribute and the Property line after it form one declaration.
    ''' </summary>
    <ShadowingAttribute("ERROR_END_OF_MEDIA")> _
    Public Shared ReadOnly Property ERROR_END_OF_MEDIA() As SystemErrorCode
        Get
            ' Because the property is Shared, a test reads it through the class name without
            ' creating an accessor instance, and the getter can reach only shared state. If
            ' m_privateType is Nothing at that moment, the call throws NullReferenceException
            ' before any field lookup takes place.
            Return m_privateType.GetStaticField("ERROR_END_OF_MEDIA")
        End Get
    End Property

    ''' <summary>
    ''' The property is ReadOnly and has only a Get block, so assigning to it from a test does not
    ''' compile. This accessor gives no way to change the field's value.
    ''' </summary>
    <ShadowingAttribute("ERROR_FILEMARK_DETECTED")> _
    Public Shared ReadOnly Property ERROR_FILEMARK_DETECTED() As SystemErrorCode
        Get
            ' No getter in the class has a Try block, so an exception from the lookup or the
            ' conversion goes straight to the calling test. It shows up there as an error in that
            ' test rather than as a failed assertion.
            Return m_privateType.GetStaticField("ERROR_FILEMARK_DETECTED")
        End Get
    End Property

    ''' <summary>
    ''' ERROR_BEGINNING_OF_MEDIA and ERROR_END_OF_MEDIA differ in a single word. Passing one name
    ''' where the other belongs still finds a real field, so the slip compiles, runs without error
    ''' and quietly returns the wrong field's value.
    ''' </summary>
    <ShadowingAttribute("ERROR_BEGINNING_OF_MEDIA")> _
    Public Shared ReadOnly Property ERROR_BEGINNING_OF_MEDIA() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_BEGINNING_OF_MEDIA")
        End Get
    End Property

    ''' <summary>
    ''' Only the quoted strings reach GetStaticField, and the Visual Basic property name plays no
    ''' part in the lookup. Renaming just the property keeps it reading the same field, while
    ''' changing just the string makes it read a different one or fail.
    ''' </summary>
    <ShadowingAttribute("ERROR_SETMARK_DETECTED")> _
    Public Shared ReadOnly Property ERROR_SETMARK_DETECTED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SETMARK_DETECTED")
        End Get
    End Property

    ''' <summary>
    ''' To add a field, copy one attribute-and-property block and change the name everywhere it
    ''' appears: the attribute string, the property name and the GetStaticField argument. If only
    ''' the property name is changed, the new property goes on reading the old field.
    ''' </summary>
    <ShadowingAttribute("ERROR_NO_DATA_DETECTED")> _
    Public Shared ReadOnly Property ERROR_NO_DATA_DETECTED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_DATA_DETECTED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_PARTITION_FAILURE")> _
    Public Shared ReadOnly Property ERROR_PARTITION_FAILURE() As SystemErrorCode
        Get
            ' The position of a property in the class has no effect on what it returns. Each
            ' getter names its own field and reads nothing that a neighbouring property sets.
            Return m_privateType.GetStaticField("ERROR_PARTITION_FAILURE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_BLOCK_LENGTH")> _
    Public Shared ReadOnly Property ERROR_INVALID_BLOCK_LENGTH() As SystemErrorCode
        Get
            ' GetStaticField reads a static field, so no object of the wrapped type has to be
            ' created before a test reads this property.
            Return m_privateType.GetStaticField("ERROR_INVALID_BLOCK_LENGTH")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_NOT_PARTITIONED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_NOT_PARTITIONED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_NOT_PARTITIONED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_UNABLE_TO_LOCK_MEDIA")> _
    Public Shared ReadOnly Property ERROR_UNABLE_TO_LOCK_MEDIA() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_UNABLE_TO_LOCK_MEDIA")
        End Get
    End Property

    <ShadowingAttribute("ERROR_UNABLE_TO_UNLOAD_MEDIA")> _
    Public Shared ReadOnly Property ERROR_UNABLE_TO_UNLOAD_MEDIA() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_UNABLE_TO_UNLOAD_MEDIA")
        End Get
    End Property

    <ShadowingAttribute("ERROR_MEDIA_CHANGED")> _
    Public Shared ReadOnly Property ERROR_MEDIA_CHANGED() As SystemErrorCode
        Get
            ' The getter returns whatever the field holds and never compares it with any other
            ' field. If two properties here return equal values, nothing in this class detects it.
            Return m_privateType.GetStaticField("ERROR_MEDIA_CHANGED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_BUS_RESET")> _
    Public Shared ReadOnly Property ERROR_BUS_RESET() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_BUS_RESET")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_MEDIA_IN_DRIVE")> _
    Public Shared ReadOnly Property ERROR_NO_MEDIA_IN_DRIVE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_MEDIA_IN_DRIVE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_UNICODE_TRANSLATION")> _
    Public Shared ReadOnly Property ERROR_NO_UNICODE_TRANSLATION() As SystemErrorCode
        Get
            ' A property whose field is missing fails only when something reads it, and the other
            ' properties keep working. A test run can therefore pass while a property that no test
            ' reads still names a field that does not exist.
            Return m_privateType.GetStaticField("ERROR_NO_UNICODE_TRANSLATION")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DLL_INIT_FAILED")> _
    Public Shared ReadOnly Property ERROR_DLL_INIT_FAILED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DLL_INIT_FAILED")
        End Get
    End Property

    ''' <summary>
    ''' ERROR_SHUTDOWN_IN_PROGRESS here and ERROR_NO_SHUTDOWN_IN_PROGRESS just below differ only by
    ''' NO_. If a getter string named the other one, the test would check the wrong field and no
    ''' lookup error would flag it.
    ''' </summary>
    <ShadowingAttribute("ERROR_SHUTDOWN_IN_PROGRESS")> _
    Public Shared ReadOnly Property ERROR_SHUTDOWN_IN_PROGRESS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SHUTDOWN_IN_PROGRESS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_SHUTDOWN_IN_PROGRESS")> _
    Public Shared ReadOnly Property ERROR_NO_SHUTDOWN_IN_PROGRESS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_SHUTDOWN_IN_PROGRESS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_IO_DEVICE")> _
    Public Shared ReadOnly Property ERROR_IO_DEVICE() As SystemErrorCode
        Get
            ' The conversion happens inside the getter, so a test receives a SystemErrorCode. It
            ' can compare that directly with other SystemErrorCode values without casting an
            ' Object itself.
            Return m_privateType.GetStaticField("ERROR_IO_DEVICE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SERIAL_NO_DEVICE")> _
    Public Shared ReadOnly Property ERROR_SERIAL_NO_DEVICE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SERIAL_NO_DEVICE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_IRQ_BUSY")> _
    Public Shared ReadOnly Property ERROR_IRQ_BUSY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_IRQ_BUSY")
        End Get
    End Property

    <ShadowingAttribute("ERROR_MORE_WRITES")> _
    Public Shared ReadOnly Property ERROR_MORE_WRITES() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_MORE_WRITES")
        End Get
    End Property

    <ShadowingAttribute("ERROR_COUNTER_TIMEOUT")> _
    Public Shared ReadOnly Property ERROR_COUNTER_TIMEOUT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_COUNTER_TIMEOUT")
        End Get
    End Property

    <ShadowingAttribute("ERROR_FLOPPY_ID_MARK_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_FLOPPY_ID_MARK_NOT_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_FLOPPY_ID_MARK_NOT_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_FLOPPY_WRONG_CYLINDER")> _
    Public Shared ReadOnly Property ERROR_FLOPPY_WRONG_CYLINDER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_FLOPPY_WRONG_CYLINDER")
        End Get
    End Property

    <ShadowingAttribute("ERROR_FLOPPY_UNKNOWN_ERROR")> _
    Public Shared ReadOnly Property ERROR_FLOPPY_UNKNOWN_ERROR() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_FLOPPY_UNKNOWN_ERROR")
        End Get
    End Property

    <ShadowingAttribute("ERROR_FLOPPY_BAD_REGISTERS")> _
    Public Shared ReadOnly Property ERROR_FLOPPY_BAD_REGISTERS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_FLOPPY_BAD_REGISTERS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DISK_RECALIBRATE_FAILED")> _
    Public Shared ReadOnly Property ERROR_DISK_RECALIBRATE_FAILED() As SystemErrorCode
        Get
            ' The Public modifier is the only limit on callers, so any code that can see this
            ' class can read the property, not just test methods.
            Return m_privateType.GetStaticField("ERROR_DISK_RECALIBRATE_FAILED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DISK_OPERATION_FAILED")> _
    Public Shared ReadOnly Property ERROR_DISK_OPERATION_FAILED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DISK_OPERATION_FAILED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DISK_RESET_FAILED")> _
    Public Shared ReadOnly Property ERROR_DISK_RESET_FAILED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DISK_RESET_FAILED")
        End Get
    End Property

    ''' <summary>
    ''' The EOM abbreviation is part of the field name as written. The lookup string has to keep
    ''' that short form exactly, because any other spelling matches no field.
    ''' </summary>
    <ShadowingAttribute("ERROR_EOM_OVERFLOW")> _
    Public Shared ReadOnly Property ERROR_EOM_OVERFLOW() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_EOM_OVERFLOW")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NOT_ENOUGH_SERVER_MEMORY")> _
    Public Shared ReadOnly Property ERROR_NOT_ENOUGH_SERVER_MEMORY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NOT_ENOUGH_SERVER_MEMORY")
        End Get
    End Property

    <ShadowingAttribute("ERROR_POSSIBLE_DEADLOCK")> _
    Public Shared ReadOnly Property ERROR_POSSIBLE_DEADLOCK() As SystemErrorCode
        Get
            ' GetStaticField is declared to return Object, so the compiler cannot check whether
            ' the field's type fits SystemErrorCode. A field of an unrelated type compiles here
            ' just as readily as one that matches.
            Return m_privateType.GetStaticField("ERROR_POSSIBLE_DEADLOCK")
        End Get
    End Property

    <ShadowingAttribute("ERROR_MAPPED_ALIGNMENT")> _
    Public Shared ReadOnly Property ERROR_MAPPED_ALIGNMENT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_MAPPED_ALIGNMENT")
        End Get
    End Property

    ''' <summary>
    ''' ERROR_SET_POWER_STATE_VETOED and ERROR_SET_POWER_STATE_FAILED are identical up to their last
    ''' word. When editing either block, check that its three name copies still end in the same
    ''' word.
    ''' </summary>
    <ShadowingAttribute("ERROR_SET_POWER_STATE_VETOED")> _
    Public Shared ReadOnly Property ERROR_SET_POWER_STATE_VETOED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SET_POWER_STATE_VETOED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SET_POWER_STATE_FAILED")> _
    Public Shared ReadOnly Property ERROR_SET_POWER_STATE_FAILED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SET_POWER_STATE_FAILED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_TOO_MANY_LINKS")> _
    Public Shared ReadOnly Property ERROR_TOO_MANY_LINKS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_TOO_MANY_LINKS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_OLD_WIN_VERSION")> _
    Public Shared ReadOnly Property ERROR_OLD_WIN_VERSION() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_OLD_WIN_VERSION")
        End Get
    End Property

    <ShadowingAttribute("ERROR_APP_WRONG_OS")> _
    Public Shared ReadOnly Property ERROR_APP_WRONG_OS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_APP_WRONG_OS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SINGLE_INSTANCE_APP")> _
    Public Shared ReadOnly Property ERROR_SINGLE_INSTANCE_APP() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SINGLE_INSTANCE_APP")
        End Get
    End Property

    <ShadowingAttribute("ERROR_RMODE_APP")> _
    Public Shared ReadOnly Property ERROR_RMODE_APP() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_RMODE_APP")
        End Get
    End Property

    ''' <summary>
    ''' ERROR_DLL_INIT_FAILED, ERROR_INVALID_DLL and ERROR_DLL_NOT_FOUND put DLL in a different
    ''' position in each name. Copy each string exactly rather than rebuilding it from a neighbour's
    ''' pattern.
    ''' </summary>
    <ShadowingAttribute("ERROR_INVALID_DLL")> _
    Public Shared ReadOnly Property ERROR_INVALID_DLL() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_DLL")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_ASSOCIATION")> _
    Public Shared ReadOnly Property ERROR_NO_ASSOCIATION() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_ASSOCIATION")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DDE_FAIL")> _
    Public Shared ReadOnly Property ERROR_DDE_FAIL() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DDE_FAIL")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DLL_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_DLL_NOT_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DLL_NOT_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_MORE_USER_HANDLES")> _
    Public Shared ReadOnly Property ERROR_NO_MORE_USER_HANDLES() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_MORE_USER_HANDLES")
        End Get
    End Property

    <ShadowingAttribute("ERROR_MESSAGE_SYNC_ONLY")> _
    Public Shared ReadOnly Property ERROR_MESSAGE_SYNC_ONLY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_MESSAGE_SYNC_ONLY")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SOURCE_ELEMENT_EMPTY")> _
    Public Shared ReadOnly Property ERROR_SOURCE_ELEMENT_EMPTY() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SOURCE_ELEMENT_EMPTY")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DESTINATION_ELEMENT_FULL")> _
    Public Shared ReadOnly Property ERROR_DESTINATION_ELEMENT_FULL() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DESTINATION_ELEMENT_FULL")
        End Get
    End Property

    <ShadowingAttribute("ERROR_ILLEGAL_ELEMENT_ADDRESS")> _
    Public Shared ReadOnly Property ERROR_ILLEGAL_ELEMENT_ADDRESS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_ILLEGAL_ELEMENT_ADDRESS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_MAGAZINE_NOT_PRESENT")> _
    Public Shared ReadOnly Property ERROR_MAGAZINE_NOT_PRESENT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_MAGAZINE_NOT_PRESENT")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_REINITIALIZATION_NEEDED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_REINITIALIZATION_NEEDED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_REINITIALIZATION_NEEDED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_REQUIRES_CLEANING")> _
    Public Shared ReadOnly Property ERROR_DEVICE_REQUIRES_CLEANING() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_REQUIRES_CLEANING")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_DOOR_OPEN")> _
    Public Shared ReadOnly Property ERROR_DEVICE_DOOR_OPEN() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_DOOR_OPEN")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_NOT_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_NOT_CONNECTED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_NOT_CONNECTED")
        End Get
    End Property

    ''' <summary>
    ''' ERROR_NOT_FOUND also occurs inside ERROR_SET_NOT_FOUND and ERROR_POINT_NOT_FOUND. Each
    ''' getter asks for one whole name, though, so this property returns only its own field.
    ''' </summary>
    <ShadowingAttribute("ERROR_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_NOT_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NOT_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_MATCH")> _
    Public Shared ReadOnly Property ERROR_NO_MATCH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_MATCH")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SET_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SET_NOT_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SET_NOT_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_POINT_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_POINT_NOT_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_POINT_NOT_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_TRACKING_SERVICE")> _
    Public Shared ReadOnly Property ERROR_NO_TRACKING_SERVICE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_TRACKING_SERVICE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_VOLUME_ID")> _
    Public Shared ReadOnly Property ERROR_NO_VOLUME_ID() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_VOLUME_ID")
        End Get
    End Property

    <ShadowingAttribute("ERROR_UNABLE_TO_REMOVE_REPLACED")> _
    Public Shared ReadOnly Property ERROR_UNABLE_TO_REMOVE_REPLACED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_UNABLE_TO_REMOVE_REPLACED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_UNABLE_TO_MOVE_REPLACEMENT")> _
    Public Shared ReadOnly Property ERROR_UNABLE_TO_MOVE_REPLACEMENT() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_UNABLE_TO_MOVE_REPLACEMENT")
        End Get
    End Property

    ''' <summary>
    ''' The "_2" suffix is part of the field name and is looked up exactly as written, so this
    ''' property and the one above read two separate fields.
    ''' </summary>
    <ShadowingAttribute("ERROR_UNABLE_TO_MOVE_REPLACEMENT_2")> _
    Public Shared ReadOnly Property ERROR_UNABLE_TO_MOVE_REPLACEMENT_2() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_UNABLE_TO_MOVE_REPLACEMENT_2")
        End Get
    End Property

    <ShadowingAttribute("ERROR_JOURNAL_DELETE_IN_PROGRESS")> _
    Public Shared ReadOnly Property ERROR_JOURNAL_DELETE_IN_PROGRESS() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_JOURNAL_DELETE_IN_PROGRESS")
        End Get
    End Property

    <ShadowingAttribute("ERROR_JOURNAL_NOT_ACTIVE")> _
    Public Shared ReadOnly Property ERROR_JOURNAL_NOT_ACTIVE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_JOURNAL_NOT_ACTIVE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_POTENTIAL_FILE_FOUND")> _
    Public Shared ReadOnly Property ERROR_POTENTIAL_FILE_FOUND() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_POTENTIAL_FILE_FOUND")
        End Get
    End Property

    <ShadowingAttribute("ERROR_JOURNAL_ENTRY_DELETED")> _
    Public Shared ReadOnly Property ERROR_JOURNAL_ENTRY_DELETED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_JOURNAL_ENTRY_DELETED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SHUTDOWN_IS_SCHEDULED")> _
    Public Shared ReadOnly Property ERROR_SHUTDOWN_IS_SCHEDULED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SHUTDOWN_IS_SCHEDULED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_SHUTDOWN_USERS_LOGGED_ON")> _
    Public Shared ReadOnly Property ERROR_SHUTDOWN_USERS_LOGGED_ON() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_SHUTDOWN_USERS_LOGGED_ON")
        End Get
    End Property

    <ShadowingAttribute("ERROR_BAD_DEVICE")> _
    Public Shared ReadOnly Property ERROR_BAD_DEVICE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_BAD_DEVICE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_CONNECTION_UNAVAIL")> _
    Public Shared ReadOnly Property ERROR_CONNECTION_UNAVAIL() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_CONNECTION_UNAVAIL")
        End Get
    End Property

    <ShadowingAttribute("ERROR_DEVICE_ALREADY_REMEMBERED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_ALREADY_REMEMBERED() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_DEVICE_ALREADY_REMEMBERED")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NO_NET_OR_BAD_PATH")> _
    Public Shared ReadOnly Property ERROR_NO_NET_OR_BAD_PATH() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NO_NET_OR_BAD_PATH")
        End Get
    End Property

    <ShadowingAttribute("ERROR_BAD_PROVIDER")> _
    Public Shared ReadOnly Property ERROR_BAD_PROVIDER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_BAD_PROVIDER")
        End Get
    End Property

    <ShadowingAttribute("ERROR_CANNOT_OPEN_PROFILE")> _
    Public Shared ReadOnly Property ERROR_CANNOT_OPEN_PROFILE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_CANNOT_OPEN_PROFILE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_BAD_PROFILE")> _
    Public Shared ReadOnly Property ERROR_BAD_PROFILE() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_BAD_PROFILE")
        End Get
    End Property

    <ShadowingAttribute("ERROR_NOT_CONTAINER")> _
    Public Shared ReadOnly Property ERROR_NOT_CONTAINER() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_NOT_CONTAINER")
        End Get
    End Property

    <ShadowingAttribute("ERROR_EXTENDED_ERROR")> _
    Public Shared ReadOnly Property ERROR_EXTENDED_ERROR() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_EXTENDED_ERROR")
        End Get
    End Property

    ''' <summary>
    ''' In this run of INVALID_ names, the last two words are joined without an underscore, as in
    ''' GROUPNAME and COMPUTERNAME. The lookup string must keep that joined form, and adding an
    ''' underscore makes the getter fail when it is read.
    ''' </summary>
    <ShadowingAttribute("ERROR_INVALID_GROUPNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_GROUPNAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_GROUPNAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_COMPUTERNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_COMPUTERNAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_COMPUTERNAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_EVENTNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_EVENTNAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_EVENTNAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_DOMAINNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_DOMAINNAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_DOMAINNAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_SERVICENAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_SERVICENAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_SERVICENAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_NETNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_NETNAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_NETNAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_SHARENAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_SHARENAME() As SystemErrorCode
        Get
            Return m_privateType.GetStaticField("ERROR_INVALID_SHARENAME")
        End Get
    End Property

    <ShadowingAttribute("ERROR_INVALID_PASSWORDNAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_PASSWORDNAME() As SystemErrorCode
        Get
            ' Like every getter above, this one takes no arguments and writes no state of its own.
            ' Reading it therefore leaves m_privateType and the other properties as they were.
            Return m_privateType.GetStaticField("ERROR_INVALID_PASSWORDNAME")
        End Get
    End Property

End Class
End Namespace
