' Gives tests read-only access to a block of error-code values by reading same-named static fields
' of a target type through reflection. Every property here follows one path: its getter passes a
' field name as a string to m_privateType.GetStaticField, then converts the Object it gets back to
' SystemErrorCode with CType. The only shared state is m_privateType, which every getter reads and
' none of them sets, so it has to be ready before the first property is read. The Shadowing
' attribute, which this Imports line brings in, tags each property with the name of the member it
' stands in for.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32

Partial Public Class SystemErrorCode_Accessor
	Inherits BaseShadow

	''' <summary>
	''' For every member below, three things must stay identical: the name in Shadowing, the
	''' property name, and the string passed to GetStaticField. The compiler checks none of them
	''' against the library. If a field is renamed or removed there, this file still builds, and the
	''' string lookup fails only at run time, when a test first reads that property. When one of the
	''' three changes, change the other two with it.
	''' </summary>
	<Shadowing("ERROR_MUTANT_LIMIT_EXCEEDED")>
	Public Shared ReadOnly Property ERROR_MUTANT_LIMIT_EXCEEDED As SystemErrorCode
		Get
			' GetStaticField returns Object, and CType turns that into a typed SystemErrorCode for
			' the caller. If the field holds a value that cannot be converted to SystemErrorCode,
			' CType throws InvalidCastException. The getter caches nothing, so each read repeats
			' the reflection lookup. A test therefore sees the field's value at the moment of the
			' read, and a tight loop over these properties pays the reflection cost on every pass.
			Return CType(m_privateType.GetStaticField("ERROR_MUTANT_LIMIT_EXCEEDED"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' The properties do not depend on each other or on their order in the file. Adding a code
	''' means adding one more property of the same shape. Removing one affects only the tests that
	''' read it.
	''' </summary>
	<Shadowing("ERROR_FS_DRIVER_REQUIRED")>
	Public Shared ReadOnly Property ERROR_FS_DRIVER_REQUIRED As SystemErrorCode
		Get
			' Nothing is computed in the getter. The value returned is whatever the library field
			' holds when it is read, converted from Object by CType.
			Return CType(m_privateType.GetStaticField("ERROR_FS_DRIVER_REQUIRED"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' Shared and ReadOnly together let a test read
	''' SystemErrorCode_Accessor.ERROR_CANNOT_LOAD_REGISTRY_FILE without an instance. They also
	''' leave no setter through which the test could write the library field.
	''' </summary>
	<Shadowing("ERROR_CANNOT_LOAD_REGISTRY_FILE")>
	Public Shared ReadOnly Property ERROR_CANNOT_LOAD_REGISTRY_FILE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CANNOT_LOAD_REGISTRY_FILE"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' The attribute argument is a string constant kept as metadata, and the getter never reads it.
	''' Correcting the name in the attribute alone therefore leaves the lookup below exactly as it
	''' was.
	''' </summary>
	<Shadowing("ERROR_DEBUG_ATTACH_FAILED")>
	Public Shared ReadOnly Property ERROR_DEBUG_ATTACH_FAILED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DEBUG_ATTACH_FAILED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_SYSTEM_PROCESS_TERMINATED")>
	Public Shared ReadOnly Property ERROR_SYSTEM_PROCESS_TERMINATED As SystemErrorCode
		Get
			' Nothing here catches exceptions. A failed lookup or conversion reaches the calling
			' test unchanged and fails it at the line that read this property, not somewhere
			' later.
			Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_PROCESS_TERMINATED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DATA_NOT_ACCEPTED")>
	Public Shared ReadOnly Property ERROR_DATA_NOT_ACCEPTED As SystemErrorCode
		Get
			' Converting here lets a test pass the result straight to Assert.AreEqual, or compare
			' it with another SystemErrorCode value, without writing its own cast from Object.
			Return CType(m_privateType.GetStaticField("ERROR_DATA_NOT_ACCEPTED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_VDM_HARD_ERROR")>
	Public Shared ReadOnly Property ERROR_VDM_HARD_ERROR As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_VDM_HARD_ERROR"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DRIVER_CANCEL_TIMEOUT")>
	Public Shared ReadOnly Property ERROR_DRIVER_CANCEL_TIMEOUT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DRIVER_CANCEL_TIMEOUT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_REPLY_MESSAGE_MISMATCH")>
	Public Shared ReadOnly Property ERROR_REPLY_MESSAGE_MISMATCH As SystemErrorCode
		Get
			' The string names a field of the target type, not a value. If the library changes the
			' number behind this field, nothing here has to change. Renaming the field breaks the
			' read.
			Return CType(m_privateType.GetStaticField("ERROR_REPLY_MESSAGE_MISMATCH"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_LOST_WRITEBEHIND_DATA")>
	Public Shared ReadOnly Property ERROR_LOST_WRITEBEHIND_DATA As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_LOST_WRITEBEHIND_DATA"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_CLIENT_SERVER_PARAMETERS_INVALID")>
	Public Shared ReadOnly Property ERROR_CLIENT_SERVER_PARAMETERS_INVALID As SystemErrorCode
		Get
			' The field name is matched as a whole, so this long string has to be copied in full.
			' A shortened or partly edited name does not find the field and fails on the first
			' read.
			Return CType(m_privateType.GetStaticField("ERROR_CLIENT_SERVER_PARAMETERS_INVALID"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_NOT_TINY_STREAM")>
	Public Shared ReadOnly Property ERROR_NOT_TINY_STREAM As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_NOT_TINY_STREAM"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_STACK_OVERFLOW_READ")>
	Public Shared ReadOnly Property ERROR_STACK_OVERFLOW_READ As SystemErrorCode
		Get
			' If the field exists but holds Nothing, CType receives Nothing. For a reference type
			' the property then returns Nothing, and for a value type it returns that type's
			' default, so no exception signals the case.
			Return CType(m_privateType.GetStaticField("ERROR_STACK_OVERFLOW_READ"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_CONVERT_TO_LARGE")>
	Public Shared ReadOnly Property ERROR_CONVERT_TO_LARGE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CONVERT_TO_LARGE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_FOUND_OUT_OF_SCOPE")>
	Public Shared ReadOnly Property ERROR_FOUND_OUT_OF_SCOPE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_FOUND_OUT_OF_SCOPE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_ALLOCATE_BUCKET")>
	Public Shared ReadOnly Property ERROR_ALLOCATE_BUCKET As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_ALLOCATE_BUCKET"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_MARSHALL_OVERFLOW")>
	Public Shared ReadOnly Property ERROR_MARSHALL_OVERFLOW As SystemErrorCode
		Get
			' GetStaticField reads a static field of the target type, so the library member with
			' this name has to be Shared. An instance field of the same name does not satisfy this
			' lookup.
			Return CType(m_privateType.GetStaticField("ERROR_MARSHALL_OVERFLOW"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INVALID_VARIANT")>
	Public Shared ReadOnly Property ERROR_INVALID_VARIANT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_INVALID_VARIANT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_BAD_COMPRESSION_BUFFER")>
	Public Shared ReadOnly Property ERROR_BAD_COMPRESSION_BUFFER As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_BAD_COMPRESSION_BUFFER"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_AUDIT_FAILED")>
	Public Shared ReadOnly Property ERROR_AUDIT_FAILED As SystemErrorCode
		Get
			' Values come straight from the library's own fields. A test that compares two of
			' these properties checks the library against itself. To check a code against a fixed
			' number, the test has to state that number itself.
			Return CType(m_privateType.GetStaticField("ERROR_AUDIT_FAILED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_TIMER_RESOLUTION_NOT_SET")>
	Public Shared ReadOnly Property ERROR_TIMER_RESOLUTION_NOT_SET As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_TIMER_RESOLUTION_NOT_SET"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INSUFFICIENT_LOGON_INFO")>
	Public Shared ReadOnly Property ERROR_INSUFFICIENT_LOGON_INFO As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_INSUFFICIENT_LOGON_INFO"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_BAD_DLL_ENTRYPOINT")>
	Public Shared ReadOnly Property ERROR_BAD_DLL_ENTRYPOINT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_BAD_DLL_ENTRYPOINT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_BAD_SERVICE_ENTRYPOINT")>
	Public Shared ReadOnly Property ERROR_BAD_SERVICE_ENTRYPOINT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_BAD_SERVICE_ENTRYPOINT"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' These two properties differ only by their trailing digit, and each reads its own field. The
	''' digit has to agree in the attribute, the property name and the lookup string. If the strings
	''' were swapped between the two getters, the file would still compile, and tests would silently
	''' compare each code against the other's value.
	''' </summary>
	<Shadowing("ERROR_IP_ADDRESS_CONFLICT1")>
	Public Shared ReadOnly Property ERROR_IP_ADDRESS_CONFLICT1 As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_IP_ADDRESS_CONFLICT1"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_IP_ADDRESS_CONFLICT2")>
	Public Shared ReadOnly Property ERROR_IP_ADDRESS_CONFLICT2 As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_IP_ADDRESS_CONFLICT2"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_REGISTRY_QUOTA_LIMIT")>
	Public Shared ReadOnly Property ERROR_REGISTRY_QUOTA_LIMIT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_REGISTRY_QUOTA_LIMIT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_NO_CALLBACK_ACTIVE")>
	Public Shared ReadOnly Property ERROR_NO_CALLBACK_ACTIVE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_NO_CALLBACK_ACTIVE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PWD_TOO_SHORT")>
	Public Shared ReadOnly Property ERROR_PWD_TOO_SHORT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PWD_TOO_SHORT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PWD_TOO_RECENT")>
	Public Shared ReadOnly Property ERROR_PWD_TOO_RECENT As SystemErrorCode
		Get
			' The three PWD properties share a prefix and sit side by side. A lookup string copied
			' from one to the next would compile, and that property would then return its
			' neighbour's value with no error at all.
			Return CType(m_privateType.GetStaticField("ERROR_PWD_TOO_RECENT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PWD_HISTORY_CONFLICT")>
	Public Shared ReadOnly Property ERROR_PWD_HISTORY_CONFLICT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PWD_HISTORY_CONFLICT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_UNSUPPORTED_COMPRESSION")>
	Public Shared ReadOnly Property ERROR_UNSUPPORTED_COMPRESSION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_UNSUPPORTED_COMPRESSION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INVALID_HW_PROFILE")>
	Public Shared ReadOnly Property ERROR_INVALID_HW_PROFILE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_INVALID_HW_PROFILE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INVALID_PLUGPLAY_DEVICE_PATH")>
	Public Shared ReadOnly Property ERROR_INVALID_PLUGPLAY_DEVICE_PATH As SystemErrorCode
		Get
			' The lookup string appears once per getter. A text search for the exact name
			' therefore turns up the attribute, the property and this call together, which is a
			' quick way to confirm a rename touched all three.
			Return CType(m_privateType.GetStaticField("ERROR_INVALID_PLUGPLAY_DEVICE_PATH"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_QUOTA_LIST_INCONSISTENT")>
	Public Shared ReadOnly Property ERROR_QUOTA_LIST_INCONSISTENT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_QUOTA_LIST_INCONSISTENT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_EVALUATION_EXPIRATION")>
	Public Shared ReadOnly Property ERROR_EVALUATION_EXPIRATION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_EVALUATION_EXPIRATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_ILLEGAL_DLL_RELOCATION")>
	Public Shared ReadOnly Property ERROR_ILLEGAL_DLL_RELOCATION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_ILLEGAL_DLL_RELOCATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DLL_INIT_FAILED_LOGOFF")>
	Public Shared ReadOnly Property ERROR_DLL_INIT_FAILED_LOGOFF As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DLL_INIT_FAILED_LOGOFF"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_VALIDATE_CONTINUE")>
	Public Shared ReadOnly Property ERROR_VALIDATE_CONTINUE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_VALIDATE_CONTINUE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_NO_MORE_MATCHES")>
	Public Shared ReadOnly Property ERROR_NO_MORE_MATCHES As SystemErrorCode
		Get
			' Two reads of this property in one test make two GetStaticField calls and two
			' conversions. Keeping the result in a local variable cuts that to one of each.
			Return CType(m_privateType.GetStaticField("ERROR_NO_MORE_MATCHES"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_RANGE_LIST_CONFLICT")>
	Public Shared ReadOnly Property ERROR_RANGE_LIST_CONFLICT As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_RANGE_LIST_CONFLICT"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_SERVER_SID_MISMATCH")>
	Public Shared ReadOnly Property ERROR_SERVER_SID_MISMATCH As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_SERVER_SID_MISMATCH"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_CANT_ENABLE_DENY_ONLY")>
	Public Shared ReadOnly Property ERROR_CANT_ENABLE_DENY_ONLY As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CANT_ENABLE_DENY_ONLY"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_FLOAT_MULTIPLE_FAULTS")>
	Public Shared ReadOnly Property ERROR_FLOAT_MULTIPLE_FAULTS As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_FLOAT_MULTIPLE_FAULTS"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_FLOAT_MULTIPLE_TRAPS")>
	Public Shared ReadOnly Property ERROR_FLOAT_MULTIPLE_TRAPS As SystemErrorCode
		Get
			' This name and the one above differ only in their last word. If both getters ended up
			' with the same string, the file would still compile, and both properties would return
			' one field's value.
			Return CType(m_privateType.GetStaticField("ERROR_FLOAT_MULTIPLE_TRAPS"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' As with every member, this name is looked up exactly as written. Adding or dropping a
	''' separator in any one of the three places gives a property that compiles but cannot find its
	''' field.
	''' </summary>
	<Shadowing("ERROR_NOINTERFACE")>
	Public Shared ReadOnly Property ERROR_NOINTERFACE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_NOINTERFACE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DRIVER_FAILED_SLEEP")>
	Public Shared ReadOnly Property ERROR_DRIVER_FAILED_SLEEP As SystemErrorCode
		Get
			' Several properties here start with ERROR_DRIVER_, and each has its own field. Each
			' getter makes exactly one lookup by its own name, so reading one never touches the
			' fields of the others.
			Return CType(m_privateType.GetStaticField("ERROR_DRIVER_FAILED_SLEEP"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_CORRUPT_SYSTEM_FILE")>
	Public Shared ReadOnly Property ERROR_CORRUPT_SYSTEM_FILE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CORRUPT_SYSTEM_FILE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_COMMITMENT_MINIMUM")>
	Public Shared ReadOnly Property ERROR_COMMITMENT_MINIMUM As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_COMMITMENT_MINIMUM"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_RESTART_ENUMERATION")>
	Public Shared ReadOnly Property ERROR_PNP_RESTART_ENUMERATION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PNP_RESTART_ENUMERATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_SYSTEM_IMAGE_BAD_SIGNATURE")>
	Public Shared ReadOnly Property ERROR_SYSTEM_IMAGE_BAD_SIGNATURE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_IMAGE_BAD_SIGNATURE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_REBOOT_REQUIRED")>
	Public Shared ReadOnly Property ERROR_PNP_REBOOT_REQUIRED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PNP_REBOOT_REQUIRED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INSUFFICIENT_POWER")>
	Public Shared ReadOnly Property ERROR_INSUFFICIENT_POWER As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_INSUFFICIENT_POWER"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_MULTIPLE_FAULT_VIOLATION")>
	Public Shared ReadOnly Property ERROR_MULTIPLE_FAULT_VIOLATION As SystemErrorCode
		Get
			' This name shares words with ERROR_FLOAT_MULTIPLE_FAULTS above, but in a different
			' order. The lookup does no reordering or loose matching, so each string has to match
			' its own field exactly.
			Return CType(m_privateType.GetStaticField("ERROR_MULTIPLE_FAULT_VIOLATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_SYSTEM_SHUTDOWN")>
	Public Shared ReadOnly Property ERROR_SYSTEM_SHUTDOWN As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_SHUTDOWN"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PORT_NOT_SET")>
	Public Shared ReadOnly Property ERROR_PORT_NOT_SET As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PORT_NOT_SET"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DS_VERSION_CHECK_FAILURE")>
	Public Shared ReadOnly Property ERROR_DS_VERSION_CHECK_FAILURE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_VERSION_CHECK_FAILURE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_RANGE_NOT_FOUND")>
	Public Shared ReadOnly Property ERROR_RANGE_NOT_FOUND As SystemErrorCode
		Get
			' Because this getter is Shared, m_privateType must itself be a shared member. Every
			' property in the class reads through that one object, so changing what it refers to
			' moves all of them to a new target at once.
			Return CType(m_privateType.GetStaticField("ERROR_RANGE_NOT_FOUND"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_NOT_SAFE_MODE_DRIVER")>
	Public Shared ReadOnly Property ERROR_NOT_SAFE_MODE_DRIVER As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_NOT_SAFE_MODE_DRIVER"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_FAILED_DRIVER_ENTRY")>
	Public Shared ReadOnly Property ERROR_FAILED_DRIVER_ENTRY As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_FAILED_DRIVER_ENTRY"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DEVICE_ENUMERATION_ERROR")>
	Public Shared ReadOnly Property ERROR_DEVICE_ENUMERATION_ERROR As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DEVICE_ENUMERATION_ERROR"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_MOUNT_POINT_NOT_RESOLVED")>
	Public Shared ReadOnly Property ERROR_MOUNT_POINT_NOT_RESOLVED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_MOUNT_POINT_NOT_RESOLVED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_INVALID_DEVICE_OBJECT_PARAMETER")>
	Public Shared ReadOnly Property ERROR_INVALID_DEVICE_OBJECT_PARAMETER As SystemErrorCode
		Get
			' The explicit CType keeps this line valid when Option Strict is On. That setting
			' rejects returning Object where a SystemErrorCode is declared, because the conversion
			' is narrowing.
			Return CType(m_privateType.GetStaticField("ERROR_INVALID_DEVICE_OBJECT_PARAMETER"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' The lookup string must match the field name character for character, exactly as written
	''' here. If the spelling changes on either side without the other, this property fails on its
	''' own at run time, while every other property keeps working. A broken test here therefore
	''' points at this one name.
	''' </summary>
	<Shadowing("ERROR_MCA_OCCURED")>
	Public Shared ReadOnly Property ERROR_MCA_OCCURED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_MCA_OCCURED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DRIVER_DATABASE_ERROR")>
	Public Shared ReadOnly Property ERROR_DRIVER_DATABASE_ERROR As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DRIVER_DATABASE_ERROR"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_SYSTEM_HIVE_TOO_LARGE")>
	Public Shared ReadOnly Property ERROR_SYSTEM_HIVE_TOO_LARGE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_HIVE_TOO_LARGE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_DRIVER_FAILED_PRIOR_UNLOAD")>
	Public Shared ReadOnly Property ERROR_DRIVER_FAILED_PRIOR_UNLOAD As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DRIVER_FAILED_PRIOR_UNLOAD"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_VOLSNAP_PREPARE_HIBERNATE")>
	Public Shared ReadOnly Property ERROR_VOLSNAP_PREPARE_HIBERNATE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_VOLSNAP_PREPARE_HIBERNATE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_HIBERNATION_FAILURE")>
	Public Shared ReadOnly Property ERROR_HIBERNATION_FAILURE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_HIBERNATION_FAILURE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_FILE_SYSTEM_LIMITATION")>
	Public Shared ReadOnly Property ERROR_FILE_SYSTEM_LIMITATION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_FILE_SYSTEM_LIMITATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_ASSERTION_FAILURE")>
	Public Shared ReadOnly Property ERROR_ASSERTION_FAILURE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_ASSERTION_FAILURE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_ACPI_ERROR")>
	Public Shared ReadOnly Property ERROR_ACPI_ERROR As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_ACPI_ERROR"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_WOW_ASSERTION")>
	Public Shared ReadOnly Property ERROR_WOW_ASSERTION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_WOW_ASSERTION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_BAD_MPS_TABLE")>
	Public Shared ReadOnly Property ERROR_PNP_BAD_MPS_TABLE As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PNP_BAD_MPS_TABLE"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_TRANSLATION_FAILED")>
	Public Shared ReadOnly Property ERROR_PNP_TRANSLATION_FAILED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PNP_TRANSLATION_FAILED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_IRQ_TRANSLATION_FAILED")>
	Public Shared ReadOnly Property ERROR_PNP_IRQ_TRANSLATION_FAILED As SystemErrorCode
		Get
			' If m_privateType is Nothing when this line runs, calling GetStaticField on it throws
			' a NullReferenceException before any field is looked up. Every other property in the
			' class fails the same way for the same reason.
			Return CType(m_privateType.GetStaticField("ERROR_PNP_IRQ_TRANSLATION_FAILED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_PNP_INVALID_ID")>
	Public Shared ReadOnly Property ERROR_PNP_INVALID_ID As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PNP_INVALID_ID"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_WAKE_SYSTEM_DEBUGGER")>
	Public Shared ReadOnly Property ERROR_WAKE_SYSTEM_DEBUGGER As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_WAKE_SYSTEM_DEBUGGER"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_HANDLES_CLOSED")>
	Public Shared ReadOnly Property ERROR_HANDLES_CLOSED As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_HANDLES_CLOSED"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_EXTRANEOUS_INFORMATION")>
	Public Shared ReadOnly Property ERROR_EXTRANEOUS_INFORMATION As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_EXTRANEOUS_INFORMATION"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_RXACT_COMMIT_NECESSARY")>
	Public Shared ReadOnly Property ERROR_RXACT_COMMIT_NECESSARY As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_RXACT_COMMIT_NECESSARY"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_MEDIA_CHECK")>
	Public Shared ReadOnly Property ERROR_MEDIA_CHECK As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_MEDIA_CHECK"), SystemErrorCode)
		End Get
	End Property

	<Shadowing("ERROR_GUID_SUBSTITUTION_MADE")>
	Public Shared ReadOnly Property ERROR_GUID_SUBSTITUTION_MADE As SystemErrorCode
		Get
			' Removing a property only takes away a name that tests could read. The properties
			' left behind keep their own strings and calls, so their results stay the same.
			Return CType(m_privateType.GetStaticField("ERROR_GUID_SUBSTITUTION_MADE"), SystemErrorCode)
		End Get
	End Property

	''' <summary>
	''' A new property added after this one must follow the same pattern, with all three names
	''' equal. It also relies on m_privateType already being set when it is read.
	''' </summary>
	<Shadowing("ERROR_STOPPED_ON_SYMLINK")>
	Public Shared ReadOnly Property ERROR_STOPPED_ON_SYMLINK As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_STOPPED_ON_SYMLINK"), SystemErrorCode)
		End Get
	End Property

End Class

End Namespace
