' Gives test code read-only access to a series of error-code fields, one Shared property per
' field, by reading each field through reflection rather than by direct reference. Every getter
' passes a field-name string to m_privateType.GetStaticField and casts the Object it gets back to
' SystemErrorCode. As a result, m_privateType is the only state the properties share, and they can
' be called in any order. The class inherits BaseShadow from the Visual Studio unit-testing
' framework, and each property carries a ShadowingAttribute naming the field it mirrors. Every
' binding is a plain string, so the compiler cannot check that a field exists, and a wrong name
' shows up only as an exception when that one getter is called.
Option Explicit On
Option Strict On

Namespace ClrExtensions.Win32

	Partial Public Class SystemErrorCode_Accessor
		Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

		#Region " Private Type "

		#End Region ' Private Type

		#Region " Public Shared Properties "

		''' <summary>
		''' The ShadowingAttribute string, the property name and the string passed to GetStaticField
		''' must all spell the same field name. The lookup goes by string at run time, so renaming
		''' the field in the error-code type still compiles here and fails only when this getter
		''' runs.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SUCCESS_REBOOT_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_SUCCESS_REBOOT_REQUIRED As SystemErrorCode
			Get
				' GetStaticField returns Object, and Option Strict On forbids implicit narrowing,
				' so the explicit CType is required. If the stored value cannot convert to
				' SystemErrorCode, the cast throws InvalidCastException rather than yielding a
				' default. The field is looked up again on every call and nothing is cached, so a
				' test always sees the field's current value.
				Return CType(m_privateType.GetStaticField("ERROR_SUCCESS_REBOOT_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This name differs from the property above by a single word. Only the string passed to
		''' GetStaticField decides which field is read. An edit that updates the attribute but not
		''' the lookup string would quietly return the neighbouring code with no compile error.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SUCCESS_RESTART_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_SUCCESS_RESTART_REQUIRED As SystemErrorCode
			Get
				' Because the property is Shared, a test reads it as
				' SystemErrorCode_Accessor.ERROR_SUCCESS_RESTART_REQUIRED without creating an
				' accessor instance. It has no setter, so a test can see the field's value through
				' this class but cannot overwrite it.
				Return CType(m_privateType.GetStaticField("ERROR_SUCCESS_RESTART_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The printer and driver codes start here. To add a code, copy one whole block and change
		''' all three occurrences of the name together.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_PRINTER_NOT_FOUND As SystemErrorCode
			Get
				' A search for ERROR_PRINTER_ finds this lookup and the four ERROR_PRINTER_DRIVER_
				' lookups below. It misses ERROR_PRINT_JOB_RESTART_REQUIRED, whose prefix lacks
				' the ER, and ERROR_CORE_DRIVER_PACKAGE_NOT_FOUND, which starts with CORE.
				Return CType(m_privateType.GetStaticField("ERROR_PRINTER_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' WARNED and BLOCKED share the ERROR_PRINTER_DRIVER_ prefix with two more properties
		''' further down. When renaming, compare the whole string and not just its start.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DRIVER_WARNED")> _
		Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_WARNED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_WARNED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This getter reads only the field named ERROR_PRINTER_DRIVER_BLOCKED. If that field is
		''' missing, GetStaticField throws when the getter runs rather than returning a neighbouring
		''' code.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DRIVER_BLOCKED")> _
		Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_BLOCKED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_BLOCKED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' PACKAGE_IN_USE and the CORE_DRIVER_PACKAGE_NOT_FOUND property below both contain
		''' DRIVER_PACKAGE_, but they begin with different words, so a single prefix search will not
		''' find both.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DRIVER_PACKAGE_IN_USE")> _
		Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_PACKAGE_IN_USE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_PACKAGE_IN_USE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is the only lookup in the region that starts with ERROR_CORE_. Its string has to
		''' match that field's name as written, because the lookup does not match by prefix.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CORE_DRIVER_PACKAGE_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_CORE_DRIVER_PACKAGE_NOT_FOUND As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CORE_DRIVER_PACKAGE_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The REBOOT_REQUIRED and REBOOT_INITIATED properties share a long prefix, so check the
		''' last word of both strings when editing either.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FAIL_REBOOT_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_FAIL_REBOOT_REQUIRED As SystemErrorCode
			Get
				' Compared with the first property of the region, this string differs in its
				' middle word, FAIL instead of SUCCESS. Both the middle word and the last word
				' therefore decide which of the three REBOOT properties is read.
				Return CType(m_privateType.GetStaticField("ERROR_FAIL_REBOOT_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FAIL_REBOOT_INITIATED")> _
		Public Shared ReadOnly Property ERROR_FAIL_REBOOT_INITIATED As SystemErrorCode
			Get
				' INITIATED has no SUCCESS_ counterpart here, so this is the only REBOOT lookup
				' that ends in that word.
				Return CType(m_privateType.GetStaticField("ERROR_FAIL_REBOOT_INITIATED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DRIVER_DOWNLOAD_NEEDED")> _
		Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_DOWNLOAD_NEEDED As SystemErrorCode
			Get
				' This is the fourth ERROR_PRINTER_DRIVER_ property. It stands apart from the
				' other three in the listing, so a rename across that prefix must reach this block
				' as well.
				Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_DOWNLOAD_NEEDED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This name ends in RESTART_REQUIRED, like ERROR_SUCCESS_RESTART_REQUIRED at the top of
		''' the region. The two strings differ only in their first words, PRINT_JOB against SUCCESS.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINT_JOB_RESTART_REQUIRED")> _
		Public Shared ReadOnly Property ERROR_PRINT_JOB_RESTART_REQUIRED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_PRINT_JOB_RESTART_REQUIRED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' Each property is an independent lookup with no shared state beyond m_privateType. Their
		''' order in this region carries no meaning, and blocks can be moved or regrouped without
		''' changing results.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IO_REISSUE_AS_CACHED")> _
		Public Shared ReadOnly Property ERROR_IO_REISSUE_AS_CACHED As SystemErrorCode
			Get
				' The word CACHED belongs to the field name only and says nothing about this
				' getter, which behaves like every other property here.
				Return CType(m_privateType.GetStaticField("ERROR_IO_REISSUE_AS_CACHED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' WINS sits right after ERROR_ here but after LOCAL_ in the next property, so a search on
		''' ERROR_WINS_ finds only this one of the two.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WINS_INTERNAL")> _
		Public Shared ReadOnly Property ERROR_WINS_INTERNAL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WINS_INTERNAL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This name is spelled CAN_NOT_DEL, while a later property spells CANT_DELETE. Each lookup
		''' must copy its own field's spelling, because GetStaticField finds a field only by the
		''' name it is given.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CAN_NOT_DEL_LOCAL_WINS")> _
		Public Shared ReadOnly Property ERROR_CAN_NOT_DEL_LOCAL_WINS As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CAN_NOT_DEL_LOCAL_WINS"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' STATIC_INIT is just the field's name. Reading it runs no initialisation in this class
		''' and depends only on m_privateType being set.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_STATIC_INIT")> _
		Public Shared ReadOnly Property ERROR_STATIC_INIT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_STATIC_INIT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ERROR_INC_BACKUP and ERROR_FULL_BACKUP differ only in their first word. A slip in either
		''' lookup string reads the other field without any warning.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INC_BACKUP")> _
		Public Shared ReadOnly Property ERROR_INC_BACKUP As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INC_BACKUP"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FULL_BACKUP")> _
		Public Shared ReadOnly Property ERROR_FULL_BACKUP As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_FULL_BACKUP"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' NON_EXISTENT has an underscore between its two parts, and the lookup string must keep it
		''' to match the field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REC_NON_EXISTENT")> _
		Public Shared ReadOnly Property ERROR_REC_NON_EXISTENT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_REC_NON_EXISTENT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' RPL must stay exactly as it appears in the field name, since expanding it in the string
		''' would stop the lookup from matching.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RPL_NOT_ALLOWED")> _
		Public Shared ReadOnly Property ERROR_RPL_NOT_ALLOWED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_RPL_NOT_ALLOWED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is the last code before the WMI run. DHCP is kept as the field name spells it, and
		''' the lookup string must match it in full.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DHCP_ADDRESS_CONFLICT")> _
		Public Shared ReadOnly Property ERROR_DHCP_ADDRESS_CONFLICT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DHCP_ADDRESS_CONFLICT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The WMI codes run from here through ERROR_WMI_SET_FAILURE. They all follow the same
		''' prefix, so a search on "ERROR_WMI_" finds every lookup string to update if the field
		''' names change.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_GUID_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_WMI_GUID_NOT_FOUND As SystemErrorCode
			Get
				' Four WMI lookups end in _NOT_FOUND, after GUID, INSTANCE, ITEMID and DP. Only
				' the word before NOT_FOUND tells them apart.
				Return CType(m_privateType.GetStaticField("ERROR_WMI_GUID_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' INSTANCE also appears in ERROR_WMI_UNRESOLVED_INSTANCE_REF below, one word later, so a
		''' search on WMI_INSTANCE_ finds only this property.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_INSTANCE_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_WMI_INSTANCE_NOT_FOUND As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_INSTANCE_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ITEMID is one unbroken word in this name, so the string has no underscore between its
		''' halves.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_ITEMID_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_WMI_ITEMID_NOT_FOUND As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_ITEMID_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The getter only returns the code, and TRY_AGAIN in the name triggers no retry. If
		''' GetStaticField fails, its exception ends the getter.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_TRY_AGAIN")> _
		Public Shared ReadOnly Property ERROR_WMI_TRY_AGAIN As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_TRY_AGAIN"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' DP_NOT_FOUND and DP_FAILED, a few blocks below, share the prefix ERROR_WMI_DP_. A lookup
		''' string that stops at that prefix does not match either field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_DP_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_WMI_DP_NOT_FOUND As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_DP_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is the longest WMI name here. REF is its final word, and a string without it would
		''' not match this field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_UNRESOLVED_INSTANCE_REF")> _
		Public Shared ReadOnly Property ERROR_WMI_UNRESOLVED_INSTANCE_REF As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_UNRESOLVED_INSTANCE_REF"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ERROR_WMI_ALREADY_ENABLED pairs with ERROR_WMI_ALREADY_DISABLED further down. Each reads
		''' its own field, so tests comparing the two compare two separate lookups.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_ALREADY_ENABLED")> _
		Public Shared ReadOnly Property ERROR_WMI_ALREADY_ENABLED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_ALREADY_ENABLED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This name shares ERROR_WMI_GUID_ with ERROR_WMI_GUID_NOT_FOUND at the start of the run,
		''' and the word after GUID_ decides which field is read.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_GUID_DISCONNECTED")> _
		Public Shared ReadOnly Property ERROR_WMI_GUID_DISCONNECTED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_GUID_DISCONNECTED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' UNAVAILABLE is one word here, as in ERROR_MEDIA_UNAVAILABLE, whereas
		''' ERROR_MEDIA_NOT_AVAILABLE and ERROR_DEVICE_NOT_AVAILABLE split it. Each lookup string
		''' keeps whichever form its own field uses.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_SERVER_UNAVAILABLE")> _
		Public Shared ReadOnly Property ERROR_WMI_SERVER_UNAVAILABLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_SERVER_UNAVAILABLE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This pairs with ERROR_WMI_DP_NOT_FOUND above. The two read separate fields, so equal
		''' results would come from the field values and not from a shared lookup.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_DP_FAILED")> _
		Public Shared ReadOnly Property ERROR_WMI_DP_FAILED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_DP_FAILED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' MOF here and REGINFO in the next property stay as the field names spell them, and the
		''' strings carry no expansion of either.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_INVALID_MOF")> _
		Public Shared ReadOnly Property ERROR_WMI_INVALID_MOF As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_INVALID_MOF"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_INVALID_REGINFO")> _
		Public Shared ReadOnly Property ERROR_WMI_INVALID_REGINFO As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_INVALID_REGINFO"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is the partner of ERROR_WMI_ALREADY_ENABLED. A search on ALREADY_ finds both lookup
		''' strings, which makes it easy to keep the pair in step.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_ALREADY_DISABLED")> _
		Public Shared ReadOnly Property ERROR_WMI_ALREADY_DISABLED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_ALREADY_DISABLED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' READ_ONLY is part of the field name. It is unrelated to this property having no setter,
		''' which holds for every property in the region.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_READ_ONLY")> _
		Public Shared ReadOnly Property ERROR_WMI_READ_ONLY As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_READ_ONLY"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This block closes the WMI run. A new WMI code added after it still needs its own
		''' attribute, property name and lookup string written out in full.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_WMI_SET_FAILURE")> _
		Public Shared ReadOnly Property ERROR_WMI_SET_FAILURE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_WMI_SET_FAILURE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The media library codes start here and run through ERROR_REMOTE_STORAGE_MEDIA_ERROR.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_MEDIA")> _
		Public Shared ReadOnly Property ERROR_INVALID_MEDIA As SystemErrorCode
			Get
				' ERROR_INVALID_MEDIA is a prefix of ERROR_INVALID_MEDIA_POOL two blocks down. A
				' pool lookup string cut short after MEDIA therefore quietly reads this field
				' instead of the pool code.
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_MEDIA"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_LIBRARY")> _
		Public Shared ReadOnly Property ERROR_INVALID_LIBRARY As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_LIBRARY"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This lookup keeps the _POOL suffix, and dropping it would turn the lookup into
		''' ERROR_INVALID_MEDIA.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_MEDIA_POOL")> _
		Public Shared ReadOnly Property ERROR_INVALID_MEDIA_POOL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_MEDIA_POOL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' MISMATCH also ends ERROR_REPARSE_TAG_MISMATCH at the bottom of the region, so the words
		''' before it decide which field is read.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DRIVE_MEDIA_MISMATCH")> _
		Public Shared ReadOnly Property ERROR_DRIVE_MEDIA_MISMATCH As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DRIVE_MEDIA_MISMATCH"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' Three lookups end in OFFLINE, after MEDIA, LIBRARY and FILE, so a search on that last
		''' word alone returns all three.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MEDIA_OFFLINE")> _
		Public Shared ReadOnly Property ERROR_MEDIA_OFFLINE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MEDIA_OFFLINE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_LIBRARY_OFFLINE")> _
		Public Shared ReadOnly Property ERROR_LIBRARY_OFFLINE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_LIBRARY_OFFLINE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ERROR_EMPTY and ERROR_NOT_EMPTY differ only by the NOT_ infix. Keep the two lookup
		''' strings distinct when editing either one, because a mix-up compiles and returns the
		''' opposite code.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_EMPTY")> _
		Public Shared ReadOnly Property ERROR_EMPTY As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_EMPTY"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOT_EMPTY")> _
		Public Shared ReadOnly Property ERROR_NOT_EMPTY As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NOT_EMPTY"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' MEDIA_UNAVAILABLE and MEDIA_NOT_AVAILABLE further down are separate fields. The one-word
		''' and two-word forms read different codes and cannot be merged in the strings.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MEDIA_UNAVAILABLE")> _
		Public Shared ReadOnly Property ERROR_MEDIA_UNAVAILABLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MEDIA_UNAVAILABLE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' RESOURCE_ begins both this name and ERROR_RESOURCE_NOT_PRESENT below, and only the rest
		''' of each string selects the field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESOURCE_DISABLED")> _
		Public Shared ReadOnly Property ERROR_RESOURCE_DISABLED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_DISABLED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' CLEANER here and CLEAN in the next property are different words in different positions.
		''' A search on CLEAN finds both, plus the CLEANER_SLOT and CLEANER_CARTRIDGE lookups.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_CLEANER")> _
		Public Shared ReadOnly Property ERROR_INVALID_CLEANER As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_CLEANER"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_CLEAN")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_CLEAN As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_CLEAN"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' OBJECT_NOT_FOUND has no group word after ERROR_, unlike the WMI NOT_FOUND codes, so a
		''' search on ERROR_WMI_ does not find it.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_OBJECT_NOT_FOUND")> _
		Public Shared ReadOnly Property ERROR_OBJECT_NOT_FOUND As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_OBJECT_NOT_FOUND"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' DATABASE_FAILURE and DATABASE_FULL differ only after DATABASE_, and both endings begin
		''' with F, so check the full ending when copying either block.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DATABASE_FAILURE")> _
		Public Shared ReadOnly Property ERROR_DATABASE_FAILURE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DATABASE_FAILURE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is one of four lookups ending in _FULL, together with LIBRARY, TRANSPORT and
		''' IEPORT, and the first word picks the field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DATABASE_FULL")> _
		Public Shared ReadOnly Property ERROR_DATABASE_FULL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DATABASE_FULL"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MEDIA_INCOMPATIBLE")> _
		Public Shared ReadOnly Property ERROR_MEDIA_INCOMPATIBLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MEDIA_INCOMPATIBLE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' NOT_PRESENT differs from the nearby NOT_AVAILABLE and NOT_ACCESSIBLE endings, so the
		''' last word of each lookup has to match its own field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_RESOURCE_NOT_PRESENT")> _
		Public Shared ReadOnly Property ERROR_RESOURCE_NOT_PRESENT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_NOT_PRESENT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_OPERATION")> _
		Public Shared ReadOnly Property ERROR_INVALID_OPERATION As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_OPERATION"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This name uses the same two-word NOT_AVAILABLE as ERROR_DEVICE_NOT_AVAILABLE below. The
		''' first word, MEDIA or DEVICE, is the only difference.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MEDIA_NOT_AVAILABLE")> _
		Public Shared ReadOnly Property ERROR_MEDIA_NOT_AVAILABLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MEDIA_NOT_AVAILABLE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEVICE_NOT_AVAILABLE")> _
		Public Shared ReadOnly Property ERROR_DEVICE_NOT_AVAILABLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_DEVICE_NOT_AVAILABLE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REQUEST_REFUSED")> _
		Public Shared ReadOnly Property ERROR_REQUEST_REFUSED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_REQUEST_REFUSED"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' OBJECT ends this name but starts ERROR_OBJECT_NOT_FOUND above. Its position matters
		''' because the lookup uses the whole string as the field name.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_DRIVE_OBJECT")> _
		Public Shared ReadOnly Property ERROR_INVALID_DRIVE_OBJECT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_DRIVE_OBJECT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_LIBRARY_FULL")> _
		Public Shared ReadOnly Property ERROR_LIBRARY_FULL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_LIBRARY_FULL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' MEDIUM is singular here and in ERROR_UNABLE_TO_LOAD_MEDIUM, while most codes in this run
		''' say MEDIA. Each string keeps its own field's form.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MEDIUM_NOT_ACCESSIBLE")> _
		Public Shared ReadOnly Property ERROR_MEDIUM_NOT_ACCESSIBLE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MEDIUM_NOT_ACCESSIBLE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_LOAD_MEDIUM")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_LOAD_MEDIUM As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_LOAD_MEDIUM"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The three UNABLE_TO_INVENTORY properties differ only in their last word: DRIVE, SLOT and
		''' TRANSPORT. Each must keep its own suffix in both the attribute and the lookup string.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_INVENTORY_DRIVE")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_INVENTORY_DRIVE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_INVENTORY_DRIVE"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_INVENTORY_SLOT")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_INVENTORY_SLOT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_INVENTORY_SLOT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_INVENTORY_TRANSPORT")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_INVENTORY_TRANSPORT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_INVENTORY_TRANSPORT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' TRANSPORT starts this name and ends ERROR_UNABLE_TO_INVENTORY_TRANSPORT above, so a
		''' search on TRANSPORT finds both.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TRANSPORT_FULL")> _
		Public Shared ReadOnly Property ERROR_TRANSPORT_FULL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_TRANSPORT_FULL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' IEPORT stays as the field name spells it, and this lookup and ERROR_IEPORT_FULL below
		''' are the two that contain it.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CONTROLLING_IEPORT")> _
		Public Shared ReadOnly Property ERROR_CONTROLLING_IEPORT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CONTROLLING_IEPORT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' Six lookups in this run start with ERROR_UNABLE_TO_. The word after it, CLEAN, LOAD,
		''' INVENTORY or EJECT, begins to set them apart.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNABLE_TO_EJECT_MOUNTED_MEDIA")> _
		Public Shared ReadOnly Property ERROR_UNABLE_TO_EJECT_MOUNTED_MEDIA As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNABLE_TO_EJECT_MOUNTED_MEDIA"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ERROR_CLEANER_SLOT_SET and ERROR_CLEANER_SLOT_NOT_SET are another pair separated by
		''' NOT_. A typo in either string reads its opposite.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLEANER_SLOT_SET")> _
		Public Shared ReadOnly Property ERROR_CLEANER_SLOT_SET As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CLEANER_SLOT_SET"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLEANER_SLOT_NOT_SET")> _
		Public Shared ReadOnly Property ERROR_CLEANER_SLOT_NOT_SET As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CLEANER_SLOT_NOT_SET"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' CARTRIDGE_SPENT pairs with ERROR_CLEANER_CARTRIDGE_INSTALLED a few blocks down. Each
		''' reads its own field, and they share only the prefix.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLEANER_CARTRIDGE_SPENT")> _
		Public Shared ReadOnly Property ERROR_CLEANER_CARTRIDGE_SPENT As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CLEANER_CARTRIDGE_SPENT"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' OMID stays exactly as in the field name, and nothing here interprets it.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNEXPECTED_OMID")> _
		Public Shared ReadOnly Property ERROR_UNEXPECTED_OMID As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_UNEXPECTED_OMID"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANT_DELETE_LAST_ITEM")> _
		Public Shared ReadOnly Property ERROR_CANT_DELETE_LAST_ITEM As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CANT_DELETE_LAST_ITEM"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The name refers to a maximum size, but nothing here measures or limits a size; the
		''' getter only reads and casts the field.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_MESSAGE_EXCEEDS_MAX_SIZE")> _
		Public Shared ReadOnly Property ERROR_MESSAGE_EXCEEDS_MAX_SIZE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_MESSAGE_EXCEEDS_MAX_SIZE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' SYS stays abbreviated, as in the field name.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_VOLUME_CONTAINS_SYS_FILES")> _
		Public Shared ReadOnly Property ERROR_VOLUME_CONTAINS_SYS_FILES As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_VOLUME_CONTAINS_SYS_FILES"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INDIGENOUS_TYPE")> _
		Public Shared ReadOnly Property ERROR_INDIGENOUS_TYPE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_INDIGENOUS_TYPE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This is the only lookup in the region that starts with ERROR_NO_. A search on ERROR_NO
		''' without the trailing underscore also finds the ERROR_NOT_ lookups.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_SUPPORTING_DRIVES")> _
		Public Shared ReadOnly Property ERROR_NO_SUPPORTING_DRIVES As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_NO_SUPPORTING_DRIVES"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLEANER_CARTRIDGE_INSTALLED")> _
		Public Shared ReadOnly Property ERROR_CLEANER_CARTRIDGE_INSTALLED As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_CLEANER_CARTRIDGE_INSTALLED"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_IEPORT_FULL")> _
		Public Shared ReadOnly Property ERROR_IEPORT_FULL As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_IEPORT_FULL"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' FILE_OFFLINE is listed among the media codes but is read like any other, and its place
		''' in the listing does not affect the value returned.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FILE_OFFLINE")> _
		Public Shared ReadOnly Property ERROR_FILE_OFFLINE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_FILE_OFFLINE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The two REMOTE_STORAGE_ lookups, this one and the next, differ only after that prefix:
		''' NOT_ACTIVE here and MEDIA_ERROR there.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REMOTE_STORAGE_NOT_ACTIVE")> _
		Public Shared ReadOnly Property ERROR_REMOTE_STORAGE_NOT_ACTIVE As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_REMOTE_STORAGE_NOT_ACTIVE"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' This property ends the media run that begins at ERROR_INVALID_MEDIA. Its trailing ERROR
		''' is part of the field name and must stay in the string.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REMOTE_STORAGE_MEDIA_ERROR")> _
		Public Shared ReadOnly Property ERROR_REMOTE_STORAGE_MEDIA_ERROR As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_REMOTE_STORAGE_MEDIA_ERROR"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' The reparse-point codes start here and close the region. New codes added after this
		''' block follow the same three-name pattern.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOT_A_REPARSE_POINT")> _
		Public Shared ReadOnly Property ERROR_NOT_A_REPARSE_POINT As SystemErrorCode
			Get
				' NOT_A_REPARSE_POINT keeps the single letter A as a word of its own, so the
				' string needs underscores on both sides of it.
				Return CType(m_privateType.GetStaticField("ERROR_NOT_A_REPARSE_POINT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REPARSE_ATTRIBUTE_CONFLICT")> _
		Public Shared ReadOnly Property ERROR_REPARSE_ATTRIBUTE_CONFLICT As SystemErrorCode
			Get
				' CONFLICT also ends ERROR_DHCP_ADDRESS_CONFLICT higher up, and REPARSE_ATTRIBUTE_
				' is what selects this field.
				Return CType(m_privateType.GetStaticField("ERROR_REPARSE_ATTRIBUTE_CONFLICT"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_REPARSE_DATA")> _
		Public Shared ReadOnly Property ERROR_INVALID_REPARSE_DATA As SystemErrorCode
			Get
				' INVALID_REPARSE_DATA puts INVALID first, whereas ERROR_REPARSE_TAG_INVALID puts
				' it last. Each string must follow its own field's word order.
				Return CType(m_privateType.GetStaticField("ERROR_INVALID_REPARSE_DATA"), SystemErrorCode)
			End Get
		End Property

		''' <summary>
		''' ERROR_REPARSE_TAG_INVALID and ERROR_REPARSE_TAG_MISMATCH share the REPARSE_TAG_ prefix,
		''' so check the final word of each lookup string when editing.
		''' </summary>
		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REPARSE_TAG_INVALID")> _
		Public Shared ReadOnly Property ERROR_REPARSE_TAG_INVALID As SystemErrorCode
			Get
				Return CType(m_privateType.GetStaticField("ERROR_REPARSE_TAG_INVALID"), SystemErrorCode)
			End Get
		End Property

		<Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REPARSE_TAG_MISMATCH")> _
		Public Shared ReadOnly Property ERROR_REPARSE_TAG_MISMATCH As SystemErrorCode
			Get
				' This is the last lookup in the region. Like the others, it reads one named field
				' through m_privateType and casts it, and it is linked to the TAG_INVALID block
				' above only by their shared prefix.
				Return CType(m_privateType.GetStaticField("ERROR_REPARSE_TAG_MISMATCH"), SystemErrorCode)
			End Get
		End Property

		#End Region ' Public Shared Properties

	End Class

End Namespace
