' Gives unit tests read-only, strongly typed access to named system and RPC error codes held in
' static fields that these properties read by reflection. Every property follows the same path.
' Its getter passes its own name as a string to m_privateType.GetStaticField, gets the field's
' value back as Object, and hands it back with DirectCast as a SystemErrorCode. Because the
' properties are Shared and read m_privateType, that member must be Shared as well. Every entry
' therefore goes through one lookup object, which has to be in place before the first read. No
' property keeps state or calls another, so they can be read in any order and each read stands
' alone.
Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits Global.Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow
#Region "Shared accessor for SystemErrorCode"

#End Region
    ''' <summary>
    ''' The name in ShadowingAttribute and the name passed to GetStaticField below are the same
    ''' string and must stay so. The attribute records which hidden member this property stands for,
    ''' while the string is what is actually looked up at run time. Both are plain text, so renaming
    ''' the field in the library still compiles here and fails only when a test reads the property.
    ''' The property is ReadOnly, so tests can read the code through it but never assign one.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNKNOWN_COMPONENT")> _
    Public Shared ReadOnly Property ERROR_UNKNOWN_COMPONENT() As SystemErrorCode
        Get
            ' The lookup runs by reflection on every read, and this getter keeps no copy. A test
            ' that reads the same code many times pays the reflection cost each time. DirectCast
            ' does no conversion: the object returned must already be a SystemErrorCode. A field
            ' declared with any other type, even a plain integer, throws InvalidCastException here
            ' rather than being converted.
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNKNOWN_COMPONENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Each property below repeats the pattern of the one above. The attribute name, the property
    ''' name and the lookup string are identical. A copied block whose lookup string is not updated
    ''' still compiles and quietly returns the code of the other field, so check all three when
    ''' adding or editing an entry.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNKNOWN_PROPERTY")> _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PROPERTY() As SystemErrorCode
        Get
            ' No Try block surrounds the lookup, so a missing field or a failed cast reaches the
            ' calling test as an exception from this getter, not as some default code. A test that
            ' expects a specific code cannot pass by accident when the field it names is gone.
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNKNOWN_PROPERTY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The trailing underscore joins the attribute and the property declaration into one logical
    ''' line. ShadowingAttribute therefore applies to this property and to no other member.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_HANDLE_STATE")> _
    Public Shared ReadOnly Property ERROR_INVALID_HANDLE_STATE() As SystemErrorCode
        Get
            ' The getter takes no arguments and reads nothing from an instance, so a test calls it
            ' on the class itself, as in SystemErrorCode_Accessor.ERROR_INVALID_HANDLE_STATE,
            ' without creating an accessor object first.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_HANDLE_STATE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ShadowingAttribute carries only a name, never a type. The expected type appears in two
    ''' places, the property's return type and the DirectCast target. Both say SystemErrorCode here,
    ''' so the value a test receives is exactly the object the lookup produced, with no conversion
    ''' in between.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_CONFIGURATION")> _
    Public Shared ReadOnly Property ERROR_BAD_CONFIGURATION() As SystemErrorCode
        Get
            ' Each read goes back to the field, so the value returned is whatever the field holds
            ' at that moment. Two reads in one test compare equal only as long as nothing changes
            ' that field between them.
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_CONFIGURATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INDEX_ABSENT and the next entry, ERROR_INSTALL_SOURCE_ABSENT, share only their last
    ''' word. They are separate lookups, so a search by suffix finds both, and an edit should be
    ''' made against the full string.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INDEX_ABSENT")> _
    Public Shared ReadOnly Property ERROR_INDEX_ABSENT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INDEX_ABSENT"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_SOURCE_ABSENT")> _
    Public Shared ReadOnly Property ERROR_INSTALL_SOURCE_ABSENT() As SystemErrorCode
        Get
            ' As a worked case, reading this property calls GetStaticField with
            ' "ERROR_INSTALL_SOURCE_ABSENT", receives an Object holding that field's value, and
            ' DirectCast returns it typed as SystemErrorCode. Every other getter here does the
            ' same with its own string.
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_SOURCE_ABSENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_PACKAGE_VERSION here and ERROR_PRODUCT_VERSION further down both end in
    ''' VERSION but read separate fields. Neither getter refers to the other, so a test checking one
    ''' must not be pointed at the other.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_PACKAGE_VERSION")> _
    Public Shared ReadOnly Property ERROR_INSTALL_PACKAGE_VERSION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_PACKAGE_VERSION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter never inspects the value it returns. Whatever meaning the code carries is left to
    ''' the caller, and this property only passes the field's value across.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRODUCT_UNINSTALLED")> _
    Public Shared ReadOnly Property ERROR_PRODUCT_UNINSTALLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PRODUCT_UNINSTALLED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_BAD_QUERY_SYNTAX is unrelated to the RPC_S_ entries that also end in SYNTAX,
    ''' RPC_S_INVALID_NAME_SYNTAX and RPC_S_UNSUPPORTED_NAME_SYNTAX. Each of the three is fetched by
    ''' its own complete string.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_QUERY_SYNTAX")> _
    Public Shared ReadOnly Property ERROR_BAD_QUERY_SYNTAX() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_BAD_QUERY_SYNTAX"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The word FIELD in this name has nothing to do with the reflection call. GetStaticField
    ''' treats "ERROR_INVALID_FIELD" like any other string and returns the value of the field so
    ''' named.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_FIELD")> _
    Public Shared ReadOnly Property ERROR_INVALID_FIELD() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_FIELD"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEVICE_REMOVED")> _
    Public Shared ReadOnly Property ERROR_DEVICE_REMOVED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DEVICE_REMOVED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ALREADY also appears in RPC_S_ALREADY_REGISTERED, RPC_S_TYPE_ALREADY_REGISTERED and
    ''' RPC_S_ALREADY_LISTENING. Those are separate RPC_S_ fields, and this ERROR_ entry reads none
    ''' of them.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_ALREADY_RUNNING")> _
    Public Shared ReadOnly Property ERROR_INSTALL_ALREADY_RUNNING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_ALREADY_RUNNING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This INSTALL_PACKAGE entry and ERROR_PATCH_PACKAGE_OPEN_FAILED further down differ only in
    ''' their second word. Swapping the two strings still builds but makes each property return the
    ''' other's code.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_PACKAGE_OPEN_FAILED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_PACKAGE_OPEN_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_PACKAGE_OPEN_FAILED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The same holds for ERROR_INSTALL_PACKAGE_INVALID and ERROR_PATCH_PACKAGE_INVALID. They are
    ''' distinct fields whose strings must not be exchanged when either block is edited.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_PACKAGE_INVALID")> _
    Public Shared ReadOnly Property ERROR_INSTALL_PACKAGE_INVALID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_PACKAGE_INVALID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_UI_FAILURE, ERROR_INSTALL_LOG_FAILURE and ERROR_INSTALL_TRANSFORM_FAILURE all
    ''' end in _FAILURE. Nothing in the code groups them by that suffix, and each getter fetches
    ''' only its own field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_UI_FAILURE")> _
    Public Shared ReadOnly Property ERROR_INSTALL_UI_FAILURE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_UI_FAILURE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_LOG_FAILURE")> _
    Public Shared ReadOnly Property ERROR_INSTALL_LOG_FAILURE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_LOG_FAILURE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A test that checks this code only needs the lookup to succeed. The getter takes no language
    ''' setting or other input, so every read of it goes through the same single call.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_LANGUAGE_UNSUPPORTED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_LANGUAGE_UNSUPPORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_LANGUAGE_UNSUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_TRANSFORM_FAILURE and ERROR_INSTALL_TRANSFORM_REJECTED further down share the
    ''' TRANSFORM part of their names. Each property still resolves its own field and never the
    ''' other one.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_TRANSFORM_FAILURE")> _
    Public Shared ReadOnly Property ERROR_INSTALL_TRANSFORM_FAILURE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_TRANSFORM_FAILURE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_PACKAGE_REJECTED and ERROR_PATCH_PACKAGE_REJECTED further down follow the same
    ''' INSTALL and PATCH split as the OPEN_FAILED and INVALID pairs. They are kept apart only by
    ''' their exact strings.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_PACKAGE_REJECTED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_PACKAGE_REJECTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_PACKAGE_REJECTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_FUNCTION_NOT_CALLED and ERROR_FUNCTION_FAILED, next, are separate lookups. A test that
    ''' asserts one of them gets no help from the other if its own field is missing.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FUNCTION_NOT_CALLED")> _
    Public Shared ReadOnly Property ERROR_FUNCTION_NOT_CALLED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FUNCTION_NOT_CALLED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_FUNCTION_FAILED")> _
    Public Shared ReadOnly Property ERROR_FUNCTION_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_FUNCTION_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_TABLE")> _
    Public Shared ReadOnly Property ERROR_INVALID_TABLE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_TABLE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' When a test compares this code with another SystemErrorCode, the comparison uses
    ''' SystemErrorCode's own equality. The accessor adds no comparison of its own.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DATATYPE_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_DATATYPE_MISMATCH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_DATATYPE_MISMATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This field is distinct from RPC_S_UNSUPPORTED_TYPE further down, even though the names
    ''' differ only by prefix. Each property reads exactly the field named in its own string, so a
    ''' test that picks the wrong one gets the other group's code without any error.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNSUPPORTED_TYPE")> _
    Public Shared ReadOnly Property ERROR_UNSUPPORTED_TYPE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNSUPPORTED_TYPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_CREATE_FAILED and RPC_S_CANT_CREATE_ENDPOINT both concern creating something, but they
    ''' sit in different groups and are fetched by different strings. Neither one stands in for the
    ''' other.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CREATE_FAILED")> _
    Public Shared ReadOnly Property ERROR_CREATE_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_CREATE_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_TEMP_UNWRITABLE")> _
    Public Shared ReadOnly Property ERROR_INSTALL_TEMP_UNWRITABLE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_TEMP_UNWRITABLE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNSUPPORTED appears in several entries, ERROR_INSTALL_PLATFORM_UNSUPPORTED,
    ''' ERROR_PATCH_PACKAGE_UNSUPPORTED, ERROR_PATCH_REMOVAL_UNSUPPORTED and ERROR_UNSUPPORTED_TYPE.
    ''' Each is its own field, looked up by its full name.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_PLATFORM_UNSUPPORTED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_PLATFORM_UNSUPPORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_PLATFORM_UNSUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Despite NOTUSED in its name, this entry is a live lookup like all the others. Reading it
    ''' makes the same reflection call and fails in the same way if the field is absent.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_NOTUSED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_NOTUSED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_NOTUSED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This PATCH entry is the counterpart in name of ERROR_INSTALL_PACKAGE_OPEN_FAILED above. The
    ''' two strings differ in one word, and that word alone decides which field is read.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_PACKAGE_OPEN_FAILED")> _
    Public Shared ReadOnly Property ERROR_PATCH_PACKAGE_OPEN_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_PACKAGE_OPEN_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_PACKAGE_INVALID")> _
    Public Shared ReadOnly Property ERROR_PATCH_PACKAGE_INVALID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_PACKAGE_INVALID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Among the PATCH_PACKAGE entries, OPEN_FAILED, INVALID, UNSUPPORTED and REJECTED each read
    ''' one field. Adding another PATCH_PACKAGE code means adding a new block, since no getter takes
    ''' a suffix as input.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_PACKAGE_UNSUPPORTED")> _
    Public Shared ReadOnly Property ERROR_PATCH_PACKAGE_UNSUPPORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_PACKAGE_UNSUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This getter reads only the field named "ERROR_PRODUCT_VERSION". It has no link to
    ''' ERROR_INSTALL_PACKAGE_VERSION, despite the shared word.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRODUCT_VERSION")> _
    Public Shared ReadOnly Property ERROR_PRODUCT_VERSION() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PRODUCT_VERSION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The string uses COMMAND_LINE with an underscore between the words. A string spelled any
    ''' other way names a different field or none, and the mismatch shows up only when the property
    ''' is read.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_COMMAND_LINE")> _
    Public Shared ReadOnly Property ERROR_INVALID_COMMAND_LINE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_COMMAND_LINE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_REMOTE_DISALLOWED and ERROR_INSTALL_REMOTE_PROHIBITED below are two separate
    ''' fields with two separate lookups. Neither property falls back to the other when its own
    ''' field is absent.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_REMOTE_DISALLOWED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_REMOTE_DISALLOWED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_REMOTE_DISALLOWED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The name contains SUCCESS, but this entry is fetched and typed exactly like every other one
    ''' here. Nothing in this accessor treats it differently, so any split between success and
    ''' failure has to be made by the caller.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SUCCESS_REBOOT_INITIATED")> _
    Public Shared ReadOnly Property ERROR_SUCCESS_REBOOT_INITIATED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_SUCCESS_REBOOT_INITIATED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' NOT_FOUND here matches the ending of RPC_S_OBJECT_NOT_FOUND, and RPC_S_NO_ENDPOINT_FOUND
    ''' also ends in FOUND. Each of these lookups stays separate.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_TARGET_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_PATCH_TARGET_NOT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_TARGET_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_PATCH_PACKAGE_REJECTED is the PATCH partner of ERROR_INSTALL_PACKAGE_REJECTED above.
    ''' Only the second word tells the two strings apart.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_PACKAGE_REJECTED")> _
    Public Shared ReadOnly Property ERROR_PATCH_PACKAGE_REJECTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_PACKAGE_REJECTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_INSTALL_TRANSFORM_REJECTED pairs by name with ERROR_INSTALL_TRANSFORM_FAILURE above.
    ''' Each property returns only its own field, so a test of one says nothing about the other.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_TRANSFORM_REJECTED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_TRANSFORM_REJECTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_TRANSFORM_REJECTED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_REMOTE_PROHIBITED")> _
    Public Shared ReadOnly Property ERROR_INSTALL_REMOTE_PROHIBITED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_REMOTE_PROHIBITED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' ERROR_PATCH_REMOVAL_UNSUPPORTED and ERROR_PATCH_REMOVAL_DISALLOWED further down are separate
    ''' fields. Keep their lookup strings apart when editing either block.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_REMOVAL_UNSUPPORTED")> _
    Public Shared ReadOnly Property ERROR_PATCH_REMOVAL_UNSUPPORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_REMOVAL_UNSUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' UNKNOWN also starts ERROR_UNKNOWN_COMPONENT and ERROR_UNKNOWN_PROPERTY, and appears in
    ''' RPC_S_UNKNOWN_MGR_TYPE and RPC_S_UNKNOWN_IF. Every one of these is a separate field and a
    ''' separate string.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNKNOWN_PATCH")> _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PATCH() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_UNKNOWN_PATCH"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The getter returns the code alone. Any check tied to sequencing belongs to the test that
    ''' uses it, because this property only performs the lookup.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_NO_SEQUENCE")> _
    Public Shared ReadOnly Property ERROR_PATCH_NO_SEQUENCE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_NO_SEQUENCE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_REMOVAL_DISALLOWED")> _
    Public Shared ReadOnly Property ERROR_PATCH_REMOVAL_DISALLOWED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_REMOVAL_DISALLOWED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Here INVALID comes before PATCH, unlike the ERROR_PATCH_PACKAGE_INVALID pattern. The string
    ''' must keep this exact word order, since rearranged words name a different field or none.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PATCH_XML")> _
    Public Shared ReadOnly Property ERROR_INVALID_PATCH_XML() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INVALID_PATCH_XML"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A typing slip inside a long string like this one does not stop the build. The test that
    ''' reads the property fails with a reflection exception at that point instead.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PATCH_MANAGED_ADVERTISED_PRODUCT")> _
    Public Shared ReadOnly Property ERROR_PATCH_MANAGED_ADVERTISED_PRODUCT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_PATCH_MANAGED_ADVERTISED_PRODUCT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The string for this entry must end in SAFEBOOT written as one word. The lookup matches names
    ''' exactly, so SAFE_BOOT would not find this field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INSTALL_SERVICE_SAFEBOOT")> _
    Public Shared ReadOnly Property ERROR_INSTALL_SERVICE_SAFEBOOT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("ERROR_INSTALL_SERVICE_SAFEBOOT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' From here on the entries use RPC_S_ names. They return the same SystemErrorCode type through
    ''' the same m_privateType lookup, so a test can hold a code from either group in one
    ''' SystemErrorCode variable.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_STRING_BINDING")> _
    Public Shared ReadOnly Property RPC_S_INVALID_STRING_BINDING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_STRING_BINDING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_WRONG_KIND_OF_BINDING sits between RPC_S_INVALID_STRING_BINDING and
    ''' RPC_S_INVALID_BINDING, and RPC_S_NO_BINDINGS comes later. All four are separate fields, and
    ''' none of these getters falls back to another.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_WRONG_KIND_OF_BINDING")> _
    Public Shared ReadOnly Property RPC_S_WRONG_KIND_OF_BINDING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_WRONG_KIND_OF_BINDING"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_BINDING")> _
    Public Shared ReadOnly Property RPC_S_INVALID_BINDING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_BINDING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' PROTSEQ appears in RPC_S_PROTSEQ_NOT_SUPPORTED, RPC_S_INVALID_RPC_PROTSEQ,
    ''' RPC_S_NO_PROTSEQS_REGISTERED and RPC_S_NO_PROTSEQS. Each getter passes its own full name, so
    ''' none of them reads a sibling.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PROTSEQ_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property RPC_S_PROTSEQ_NOT_SUPPORTED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_PROTSEQ_NOT_SUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This name repeats RPC after the RPC_S_ prefix, and the string has to keep both. Dropping the
    ''' inner RPC gives a name that does not match this field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_RPC_PROTSEQ")> _
    Public Shared ReadOnly Property RPC_S_INVALID_RPC_PROTSEQ() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_RPC_PROTSEQ"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_INVALID_STRING_UUID and RPC_S_UUID_NO_ADDRESS near the end both contain UUID but are
    ''' looked up independently. The shared word ties nothing together in the code.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_STRING_UUID")> _
    Public Shared ReadOnly Property RPC_S_INVALID_STRING_UUID() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_STRING_UUID"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_ENDPOINT_FORMAT")> _
    Public Shared ReadOnly Property RPC_S_INVALID_ENDPOINT_FORMAT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_ENDPOINT_FORMAT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' NET_ADDR stays abbreviated in the string exactly as in the field name. Spelling it out would
    ''' produce a name that GetStaticField cannot find.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_NET_ADDR")> _
    Public Shared ReadOnly Property RPC_S_INVALID_NET_ADDR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_NET_ADDR"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_ENDPOINT_FOUND")> _
    Public Shared ReadOnly Property RPC_S_NO_ENDPOINT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_ENDPOINT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' A test that compares against this code gets a SystemErrorCode, not a time value. The getter
    ''' applies no unit or conversion of any kind.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_TIMEOUT")> _
    Public Shared ReadOnly Property RPC_S_INVALID_TIMEOUT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_TIMEOUT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_OBJECT_NOT_FOUND shares its ending with ERROR_PATCH_TARGET_NOT_FOUND above. They are
    ''' in different groups and are fetched by different strings.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_OBJECT_NOT_FOUND")> _
    Public Shared ReadOnly Property RPC_S_OBJECT_NOT_FOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_OBJECT_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_ALREADY_REGISTERED and RPC_S_TYPE_ALREADY_REGISTERED below are looked up by their full
    ''' names. Reflection matches the whole name, so this property never reads the longer field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_ALREADY_REGISTERED")> _
    Public Shared ReadOnly Property RPC_S_ALREADY_REGISTERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_ALREADY_REGISTERED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_TYPE_ALREADY_REGISTERED")> _
    Public Shared ReadOnly Property RPC_S_TYPE_ALREADY_REGISTERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_TYPE_ALREADY_REGISTERED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_ALREADY_LISTENING and RPC_S_NOT_LISTENING further down are separate fields. A test for
    ''' one state gains nothing from the other's getter.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_ALREADY_LISTENING")> _
    Public Shared ReadOnly Property RPC_S_ALREADY_LISTENING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_ALREADY_LISTENING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' As with RPC_S_CALL_FAILED, whole-name matching keeps RPC_S_NO_PROTSEQS_REGISTERED and the
    ''' shorter RPC_S_NO_PROTSEQS apart. Each of the two reads only its own field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_PROTSEQS_REGISTERED")> _
    Public Shared ReadOnly Property RPC_S_NO_PROTSEQS_REGISTERED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_PROTSEQS_REGISTERED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NOT_LISTENING")> _
    Public Shared ReadOnly Property RPC_S_NOT_LISTENING() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NOT_LISTENING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' MGR is kept exactly as it appears in the field name. The string has to reproduce it letter
    ''' for letter for the lookup to succeed.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UNKNOWN_MGR_TYPE")> _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_MGR_TYPE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UNKNOWN_MGR_TYPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The string ends in IF and must stay exactly so. Inside quotes it is only part of a field
    ''' name and never clashes with the Visual Basic keyword.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UNKNOWN_IF")> _
    Public Shared ReadOnly Property RPC_S_UNKNOWN_IF() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UNKNOWN_IF"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_BINDINGS")> _
    Public Shared ReadOnly Property RPC_S_NO_BINDINGS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_BINDINGS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the shorter of the two NO_PROTSEQS names. Its string has no _REGISTERED suffix, and
    ''' adding one would make this property read the other field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_PROTSEQS")> _
    Public Shared ReadOnly Property RPC_S_NO_PROTSEQS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_PROTSEQS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' CANT is written without an apostrophe, matching the field name. The string must keep that
    ''' spelling.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_CANT_CREATE_ENDPOINT")> _
    Public Shared ReadOnly Property RPC_S_CANT_CREATE_ENDPOINT() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_CANT_CREATE_ENDPOINT"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_OUT_OF_RESOURCES")> _
    Public Shared ReadOnly Property RPC_S_OUT_OF_RESOURCES() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_OUT_OF_RESOURCES"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_SERVER_UNAVAILABLE and RPC_S_SERVER_TOO_BUSY, next, differ only after SERVER. Each
    ''' getter resolves its own field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_SERVER_UNAVAILABLE")> _
    Public Shared ReadOnly Property RPC_S_SERVER_UNAVAILABLE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_SERVER_UNAVAILABLE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_SERVER_TOO_BUSY")> _
    Public Shared ReadOnly Property RPC_S_SERVER_TOO_BUSY() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_SERVER_TOO_BUSY"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_NETWORK_OPTIONS")> _
    Public Shared ReadOnly Property RPC_S_INVALID_NETWORK_OPTIONS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_NETWORK_OPTIONS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_NO_CALL_ACTIVE shares the word CALL with RPC_S_CALL_FAILED and RPC_S_CALL_FAILED_DNE
    ''' below. It is read by its own string and returns only its own field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_CALL_ACTIVE")> _
    Public Shared ReadOnly Property RPC_S_NO_CALL_ACTIVE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_CALL_ACTIVE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' The lookup matches the whole field name, so this property reads only RPC_S_CALL_FAILED and
    ''' never RPC_S_CALL_FAILED_DNE from the next block. A shared prefix is not enough for
    ''' GetStaticField to pick a field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_CALL_FAILED")> _
    Public Shared ReadOnly Property RPC_S_CALL_FAILED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_CALL_FAILED"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_CALL_FAILED_DNE")> _
    Public Shared ReadOnly Property RPC_S_CALL_FAILED_DNE() As SystemErrorCode
        Get
            ' The DNE suffix is part of the field name and stays in the string unchanged. The two
            ' CALL_FAILED getters return the same value only if their two fields hold the same
            ' code, and nothing here checks that.
            Return DirectCast(m_privateType.GetStaticField("RPC_S_CALL_FAILED_DNE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' PROTOCOL is spelled out in this name, while the PROTSEQ entries use a short form. Each
    ''' string must match its own field exactly.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PROTOCOL_ERROR")> _
    Public Shared ReadOnly Property RPC_S_PROTOCOL_ERROR() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_PROTOCOL_ERROR"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PROXY_ACCESS_DENIED")> _
    Public Shared ReadOnly Property RPC_S_PROXY_ACCESS_DENIED() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_PROXY_ACCESS_DENIED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' TRANS_SYN is kept short here, unlike the NAME_SYNTAX entries further down. The string
    ''' follows the field name, not the longer spelling.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UNSUPPORTED_TRANS_SYN")> _
    Public Shared ReadOnly Property RPC_S_UNSUPPORTED_TRANS_SYN() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UNSUPPORTED_TRANS_SYN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This is the RPC_S_ field, not ERROR_UNSUPPORTED_TYPE from the system group above. The two
    ''' are fetched by different strings, and swapping one for the other changes the value a test
    ''' compares against.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UNSUPPORTED_TYPE")> _
    Public Shared ReadOnly Property RPC_S_UNSUPPORTED_TYPE() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UNSUPPORTED_TYPE"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_TAG")> _
    Public Shared ReadOnly Property RPC_S_INVALID_TAG() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_TAG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_INVALID_TAG and RPC_S_INVALID_BOUND are adjacent but independent. Editing one block
    ''' leaves the other's lookup untouched.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_BOUND")> _
    Public Shared ReadOnly Property RPC_S_INVALID_BOUND() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_BOUND"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NO_ENTRY_NAME")> _
    Public Shared ReadOnly Property RPC_S_NO_ENTRY_NAME() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_NO_ENTRY_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_INVALID_NAME_SYNTAX and RPC_S_UNSUPPORTED_NAME_SYNTAX, next, differ only in their
    ''' first word after the prefix. That word alone picks the field.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_NAME_SYNTAX")> _
    Public Shared ReadOnly Property RPC_S_INVALID_NAME_SYNTAX() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_INVALID_NAME_SYNTAX"), SystemErrorCode)
        End Get
    End Property

    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UNSUPPORTED_NAME_SYNTAX")> _
    Public Shared ReadOnly Property RPC_S_UNSUPPORTED_NAME_SYNTAX() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UNSUPPORTED_NAME_SYNTAX"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' This UUID entry is separate from RPC_S_INVALID_STRING_UUID above, despite the shared word.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_UUID_NO_ADDRESS")> _
    Public Shared ReadOnly Property RPC_S_UUID_NO_ADDRESS() As SystemErrorCode
        Get
            Return DirectCast(m_privateType.GetStaticField("RPC_S_UUID_NO_ADDRESS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' RPC_S_DUPLICATE_ENDPOINT closes the ENDPOINT entries that started with
    ''' RPC_S_INVALID_ENDPOINT_FORMAT, RPC_S_NO_ENDPOINT_FOUND and RPC_S_CANT_CREATE_ENDPOINT. All
    ''' four are separate fields with separate lookups.
    ''' </summary>
    <Global.Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_DUPLICATE_ENDPOINT")> _
    Public Shared ReadOnly Property RPC_S_DUPLICATE_ENDPOINT() As SystemErrorCode
        Get
            ' New entries go before End Class with the same three-name pattern. The order of the
            ' properties has no effect on what they return, since each reads its own field by name
            ' on every call.
            Return DirectCast(m_privateType.GetStaticField("RPC_S_DUPLICATE_ENDPOINT"), SystemErrorCode)
        End Get
    End Property

End Class
End Namespace
