' Gives unit tests read access to a range of SystemErrorCode's private shared fields, with one
' read-only shared property per field. Each getter passes a literal field name to the shared
' m_privateType, whose GetStaticField returns that field's current value as Object. The getter
' then converts the value to SystemErrorCode for the caller. The getters never call one another
' and keep no state of their own, so tests can read them in any order and any number of times. The
' class is Partial and inherits BaseShadow, so these properties make up only one part of the
' accessor type.
Namespace ClrExtensions.Win32
  Partial Public Class SystemErrorCode_Accessor
    Inherits Microsoft.VisualStudio.TestTools.UnitTesting.BaseShadow

    ''' <summary>
    ''' The name in ShadowingAttribute and the name passed to GetStaticField must both match the
    ''' private field's name exactly, including case. The compiler checks neither string. If the
    ''' field in SystemErrorCode is renamed or removed, this code still builds, and the getter fails
    ''' only when a test reads it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_SEC_PKG_ERROR")> _
    Public Shared ReadOnly Property RPC_S_SEC_PKG_ERROR() As SystemErrorCode
      Get
        ' GetStaticField finds the field by reflection on every call and returns Object. Nothing
        ' is cached, so each read sees the field's value at that moment. CType turns the result
        ' back into SystemErrorCode and fails at run time if the field holds a value of another
        ' type.
        Return CType(m_privateType.GetStaticField("RPC_S_SEC_PKG_ERROR"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' Each getter is independent of the others. A wrong name here breaks only the tests that read
    ''' this property, not the rest of the class. When adding a code, keep the attribute string, the
    ''' property name and the field name in step.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NOT_CANCELLED")> _
    Public Shared ReadOnly Property RPC_S_NOT_CANCELLED() As SystemErrorCode
      Get
        ' Every read repeats the reflection lookup and the conversion. A test that uses this value
        ' many times, for example inside a loop, can read it once into a local, which then keeps
        ' the value seen at that read.
        Return CType(m_privateType.GetStaticField("RPC_S_NOT_CANCELLED"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The attribute's string is only metadata on the property, and the getter never reads it.
    ''' Suppose the attribute alone were changed to RPC_X_INVALID_ES_ACTIONS. The getter would still
    ''' return the RPC_X_INVALID_ES_ACTION field, because only the GetStaticField argument decides
    ''' what is read.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_INVALID_ES_ACTION")> _
    Public Shared ReadOnly Property RPC_X_INVALID_ES_ACTION() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_INVALID_ES_ACTION"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The trailing underscore continues the attribute line, so the attribute applies to the
    ''' property declared on the next line. Every property in this class uses the same two-line
    ''' form.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_WRONG_ES_VERSION")> _
    Public Shared ReadOnly Property RPC_X_WRONG_ES_VERSION() As SystemErrorCode
      Get
        ' There is no setter, so tests cannot assign this field through the property; a write has
        ' to go through m_privateType directly. Because the field is shared, a written value stays
        ' visible to every later read in the same process, including reads made by other tests.
        Return CType(m_privateType.GetStaticField("RPC_X_WRONG_ES_VERSION"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' A second property with this name, in this part or in another part of the partial class,
    ''' would be a duplicate member and stop the build. Each code therefore belongs in exactly one
    ''' place.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_WRONG_STUB_VERSION")> _
    Public Shared ReadOnly Property RPC_X_WRONG_STUB_VERSION() As SystemErrorCode
      Get
        ' If the field holds Nothing, CType returns Nothing when SystemErrorCode is a class and
        ' the type's default value when it is a structure. Neither case throws here; the
        ' difference only shows in what the test then compares.
        Return CType(m_privateType.GetStaticField("RPC_X_WRONG_STUB_VERSION"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' GetStaticField searches static members only. If this member of SystemErrorCode became an
    ''' instance field with the same name, the lookup would stop finding it, even though the
    ''' spelling still matches.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_INVALID_PIPE_OBJECT")> _
    Public Shared ReadOnly Property RPC_X_INVALID_PIPE_OBJECT() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_INVALID_PIPE_OBJECT"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The lookup is for a field, not a property. A shared property named RPC_X_WRONG_PIPE_ORDER in
    ''' SystemErrorCode would not satisfy it; only a shared field with that exact name does.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_WRONG_PIPE_ORDER")> _
    Public Shared ReadOnly Property RPC_X_WRONG_PIPE_ORDER() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_WRONG_PIPE_ORDER"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' Reflection also sees a Const member as a static field. This lookup therefore works the same
    ''' whether the source is a Shared ReadOnly field or a constant, and the value comes back as
    ''' Object either way.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_WRONG_PIPE_VERSION")> _
    Public Shared ReadOnly Property RPC_X_WRONG_PIPE_VERSION() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_WRONG_PIPE_VERSION"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' This Public property has the type SystemErrorCode, so SystemErrorCode itself must be public
    ''' for the class to compile. Reflection is needed only to reach its fields, not the type.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_GROUP_MEMBER_NOT_FOUND")> _
    Public Shared ReadOnly Property RPC_S_GROUP_MEMBER_NOT_FOUND() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_GROUP_MEMBER_NOT_FOUND"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The getter is Shared and uses only the shared m_privateType. A test therefore reads it on
    ''' the class itself, as SystemErrorCode_Accessor.EPT_S_CANT_CREATE, without creating an
    ''' accessor instance.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("EPT_S_CANT_CREATE")> _
    Public Shared ReadOnly Property EPT_S_CANT_CREATE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("EPT_S_CANT_CREATE"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The getters only read, so several tests running at once can read these properties together.
    ''' They see different values only if some code writes the shared field through m_privateType in
    ''' the meantime.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_OBJECT")> _
    Public Shared ReadOnly Property RPC_S_INVALID_OBJECT() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_INVALID_OBJECT"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' Fields are looked up by name, not by position. The properties can therefore be regrouped or
    ''' sorted without changing what any of them returns.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_TIME")> _
    Public Shared ReadOnly Property ERROR_INVALID_TIME() As SystemErrorCode
      Get
        ' GetStaticField binds to public and non-public static fields alike, so changing the
        ' accessibility of ERROR_INVALID_TIME in SystemErrorCode leaves this lookup working. Only
        ' the field's name and its being shared matter.
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_TIME"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_FORM_NAME")> _
    Public Shared ReadOnly Property ERROR_INVALID_FORM_NAME() As SystemErrorCode
      Get
        ' A failed lookup or cast throws from inside this getter. The exception ends the test at
        ' the line that reads the property, and none of the assertions after that line run.
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_FORM_NAME"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_FORM_SIZE")> _
    Public Shared ReadOnly Property ERROR_INVALID_FORM_SIZE() As SystemErrorCode
      Get
        ' ERROR_INVALID_FORM_NAME and ERROR_INVALID_FORM_SIZE differ only in their last word.
        ' Suppose a copied block had its property renamed to ERROR_INVALID_FORM_SIZE but kept the
        ' FORM_NAME string here. Both properties would build, and both would return the FORM_NAME
        ' field.
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_FORM_SIZE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ALREADY_WAITING")> _
    Public Shared ReadOnly Property ERROR_ALREADY_WAITING() As SystemErrorCode
      Get
        ' When SystemErrorCode is a class, two reads return the same object as long as the field
        ' is not reassigned between them. The getter passes on the field's reference rather than
        ' building a new value.
        Return CType(m_privateType.GetStaticField("ERROR_ALREADY_WAITING"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DELETED")> _
    Public Shared ReadOnly Property ERROR_PRINTER_DELETED() As SystemErrorCode
      Get
        ' When SystemErrorCode is a structure, each read yields its own copy. Changing a member of
        ' the returned value in a test leaves the field in SystemErrorCode as it was.
        Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DELETED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PRINTER_STATE")> _
    Public Shared ReadOnly Property ERROR_INVALID_PRINTER_STATE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_PRINTER_STATE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PASSWORD_MUST_CHANGE")> _
    Public Shared ReadOnly Property ERROR_PASSWORD_MUST_CHANGE() As SystemErrorCode
      Get
        ' A test that checks a result against this code, for instance with
        ' Assert.AreEqual(SystemErrorCode_Accessor.ERROR_PASSWORD_MUST_CHANGE, actual), uses
        ' whatever equality SystemErrorCode provides. The getter adds no equality of its own.
        Return CType(m_privateType.GetStaticField("ERROR_PASSWORD_MUST_CHANGE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DOMAIN_CONTROLLER_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_DOMAIN_CONTROLLER_NOT_FOUND() As SystemErrorCode
      Get
        ' Renaming this property affects only its callers in test code. The value returned stays
        ' tied to the GetStaticField string, so leave that string alone unless the field in
        ' SystemErrorCode is renamed as well.
        Return CType(m_privateType.GetStaticField("ERROR_DOMAIN_CONTROLLER_NOT_FOUND"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ACCOUNT_LOCKED_OUT")> _
    Public Shared ReadOnly Property ERROR_ACCOUNT_LOCKED_OUT() As SystemErrorCode
      Get
        ' Renaming the field with a tool that updates only code references leaves this string
        ' literal unchanged. Finding every accessor that still uses the old name takes a plain
        ' text search.
        Return CType(m_privateType.GetStaticField("ERROR_ACCOUNT_LOCKED_OUT"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' The OR_ and EPT_ prefixes are only part of the field names. These are read from the same
    ''' type, through the same PrivateType, as the RPC_ and ERROR_ codes.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("OR_INVALID_OXID")> _
    Public Shared ReadOnly Property OR_INVALID_OXID() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("OR_INVALID_OXID"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("OR_INVALID_OID")> _
    Public Shared ReadOnly Property OR_INVALID_OID() As SystemErrorCode
      Get
        ' OR_INVALID_OID and OR_INVALID_OXID above differ by one letter. A slip between them in
        ' this string either reads the other field without any error or, if no field has the
        ' misspelled name, fails on the first read.
        Return CType(m_privateType.GetStaticField("OR_INVALID_OID"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("OR_INVALID_SET")> _
    Public Shared ReadOnly Property OR_INVALID_SET() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("OR_INVALID_SET"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_SEND_INCOMPLETE")> _
    Public Shared ReadOnly Property RPC_S_SEND_INCOMPLETE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_SEND_INCOMPLETE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_ASYNC_HANDLE")> _
    Public Shared ReadOnly Property RPC_S_INVALID_ASYNC_HANDLE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_INVALID_ASYNC_HANDLE"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' Calling m_privateType.GetStaticField directly in a test would return Object and leave the
    ''' cast to the test. This property does the CType in one place, so callers receive a
    ''' SystemErrorCode.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INVALID_ASYNC_CALL")> _
    Public Shared ReadOnly Property RPC_S_INVALID_ASYNC_CALL() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_INVALID_ASYNC_CALL"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_PIPE_CLOSED")> _
    Public Shared ReadOnly Property RPC_X_PIPE_CLOSED() As SystemErrorCode
      Get
        ' The explicit CType is required here. Converting Object to SystemErrorCode is a narrowing
        ' conversion, which Option Strict On would reject if it were implicit.
        Return CType(m_privateType.GetStaticField("RPC_X_PIPE_CLOSED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_PIPE_DISCIPLINE_ERROR")> _
    Public Shared ReadOnly Property RPC_X_PIPE_DISCIPLINE_ERROR() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_PIPE_DISCIPLINE_ERROR"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_X_PIPE_EMPTY")> _
    Public Shared ReadOnly Property RPC_X_PIPE_EMPTY() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_X_PIPE_EMPTY"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NO_SITENAME")> _
    Public Shared ReadOnly Property ERROR_NO_SITENAME() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_NO_SITENAME"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANT_ACCESS_FILE")> _
    Public Shared ReadOnly Property ERROR_CANT_ACCESS_FILE() As SystemErrorCode
      Get
        ' For this property, GetStaticField receives "ERROR_CANT_ACCESS_FILE", finds the shared
        ' field with exactly that name, and returns its value as Object. CType then converts that
        ' Object to SystemErrorCode, and that is what the test receives.
        Return CType(m_privateType.GetStaticField("ERROR_CANT_ACCESS_FILE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CANT_RESOLVE_FILENAME")> _
    Public Shared ReadOnly Property ERROR_CANT_RESOLVE_FILENAME() As SystemErrorCode
      Get
        ' Each getter's only inputs are its two string literals, and only the GetStaticField
        ' literal takes part in the read. Nothing a test does at the call site can change which
        ' field this property returns.
        Return CType(m_privateType.GetStaticField("ERROR_CANT_RESOLVE_FILENAME"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_ENTRY_TYPE_MISMATCH")> _
    Public Shared ReadOnly Property RPC_S_ENTRY_TYPE_MISMATCH() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_ENTRY_TYPE_MISMATCH"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_NOT_ALL_OBJS_EXPORTED")> _
    Public Shared ReadOnly Property RPC_S_NOT_ALL_OBJS_EXPORTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_NOT_ALL_OBJS_EXPORTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_INTERFACE_NOT_EXPORTED")> _
    Public Shared ReadOnly Property RPC_S_INTERFACE_NOT_EXPORTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_INTERFACE_NOT_EXPORTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PROFILE_NOT_ADDED")> _
    Public Shared ReadOnly Property RPC_S_PROFILE_NOT_ADDED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_PROFILE_NOT_ADDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PRF_ELT_NOT_ADDED")> _
    Public Shared ReadOnly Property RPC_S_PRF_ELT_NOT_ADDED() As SystemErrorCode
      Get
        ' The four names RPC_S_PRF_ELT_NOT_ADDED, RPC_S_PRF_ELT_NOT_REMOVED,
        ' RPC_S_GRP_ELT_NOT_ADDED and RPC_S_GRP_ELT_NOT_REMOVED vary in two places. Swapping PRF
        ' for GRP in this string would quietly read RPC_S_GRP_ELT_NOT_ADDED instead.
        Return CType(m_privateType.GetStaticField("RPC_S_PRF_ELT_NOT_ADDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_PRF_ELT_NOT_REMOVED")> _
    Public Shared ReadOnly Property RPC_S_PRF_ELT_NOT_REMOVED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_PRF_ELT_NOT_REMOVED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_GRP_ELT_NOT_ADDED")> _
    Public Shared ReadOnly Property RPC_S_GRP_ELT_NOT_ADDED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_GRP_ELT_NOT_ADDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("RPC_S_GRP_ELT_NOT_REMOVED")> _
    Public Shared ReadOnly Property RPC_S_GRP_ELT_NOT_REMOVED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("RPC_S_GRP_ELT_NOT_REMOVED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_KM_DRIVER_BLOCKED")> _
    Public Shared ReadOnly Property ERROR_KM_DRIVER_BLOCKED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_KM_DRIVER_BLOCKED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CONTEXT_EXPIRED")> _
    Public Shared ReadOnly Property ERROR_CONTEXT_EXPIRED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_CONTEXT_EXPIRED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PER_USER_TRUST_QUOTA_EXCEEDED")> _
    Public Shared ReadOnly Property ERROR_PER_USER_TRUST_QUOTA_EXCEEDED() As SystemErrorCode
      Get
        ' ERROR_PER_USER_TRUST_QUOTA_EXCEEDED, ERROR_ALL_USER_TRUST_QUOTA_EXCEEDED and
        ' ERROR_USER_DELETE_TRUST_QUOTA_EXCEEDED share a long suffix. A change to the first word
        ' alone is enough to point this string at a different field.
        Return CType(m_privateType.GetStaticField("ERROR_PER_USER_TRUST_QUOTA_EXCEEDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ALL_USER_TRUST_QUOTA_EXCEEDED")> _
    Public Shared ReadOnly Property ERROR_ALL_USER_TRUST_QUOTA_EXCEEDED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_ALL_USER_TRUST_QUOTA_EXCEEDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_USER_DELETE_TRUST_QUOTA_EXCEEDED")> _
    Public Shared ReadOnly Property ERROR_USER_DELETE_TRUST_QUOTA_EXCEEDED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_USER_DELETE_TRUST_QUOTA_EXCEEDED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_AUTHENTICATION_FIREWALL_FAILED")> _
    Public Shared ReadOnly Property ERROR_AUTHENTICATION_FIREWALL_FAILED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_AUTHENTICATION_FIREWALL_FAILED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_REMOTE_PRINT_CONNECTIONS_BLOCKED")> _
    Public Shared ReadOnly Property ERROR_REMOTE_PRINT_CONNECTIONS_BLOCKED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_REMOTE_PRINT_CONNECTIONS_BLOCKED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NTLM_BLOCKED")> _
    Public Shared ReadOnly Property ERROR_NTLM_BLOCKED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_NTLM_BLOCKED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PIXEL_FORMAT")> _
    Public Shared ReadOnly Property ERROR_INVALID_PIXEL_FORMAT() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_PIXEL_FORMAT"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_DRIVER")> _
    Public Shared ReadOnly Property ERROR_BAD_DRIVER() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_BAD_DRIVER"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_WINDOW_STYLE")> _
    Public Shared ReadOnly Property ERROR_INVALID_WINDOW_STYLE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_WINDOW_STYLE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_METAFILE_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property ERROR_METAFILE_NOT_SUPPORTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_METAFILE_NOT_SUPPORTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TRANSFORM_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property ERROR_TRANSFORM_NOT_SUPPORTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_TRANSFORM_NOT_SUPPORTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CLIPPING_NOT_SUPPORTED")> _
    Public Shared ReadOnly Property ERROR_CLIPPING_NOT_SUPPORTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_CLIPPING_NOT_SUPPORTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_CMM")> _
    Public Shared ReadOnly Property ERROR_INVALID_CMM() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_CMM"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PROFILE")> _
    Public Shared ReadOnly Property ERROR_INVALID_PROFILE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_PROFILE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TAG_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_TAG_NOT_FOUND() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_TAG_NOT_FOUND"), SystemErrorCode)
      End Get
    End Property

    ''' <summary>
    ''' This reads a different field from ERROR_TAG_NOT_FOUND above. Whether the two hold equal
    ''' values depends on SystemErrorCode alone, and this class neither assumes nor checks it.
    ''' </summary>
    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_TAG_NOT_PRESENT")> _
    Public Shared ReadOnly Property ERROR_TAG_NOT_PRESENT() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_TAG_NOT_PRESENT"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DUPLICATE_TAG")> _
    Public Shared ReadOnly Property ERROR_DUPLICATE_TAG() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_DUPLICATE_TAG"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILE_NOT_ASSOCIATED_WITH_DEVICE")> _
    Public Shared ReadOnly Property ERROR_PROFILE_NOT_ASSOCIATED_WITH_DEVICE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_PROFILE_NOT_ASSOCIATED_WITH_DEVICE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILE_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_PROFILE_NOT_FOUND() As SystemErrorCode
      Get
        ' ERROR_PROFILE_NOT_FOUND, ERROR_INVALID_PROFILE and ERROR_PROFILE_DOES_NOT_MATCH_DEVICE
        ' are three separate fields. The lookup matches the whole name, so a shared word never
        ' links what they return.
        Return CType(m_privateType.GetStaticField("ERROR_PROFILE_NOT_FOUND"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_COLORSPACE")> _
    Public Shared ReadOnly Property ERROR_INVALID_COLORSPACE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_COLORSPACE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ICM_NOT_ENABLED")> _
    Public Shared ReadOnly Property ERROR_ICM_NOT_ENABLED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_ICM_NOT_ENABLED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DELETING_ICM_XFORM")> _
    Public Shared ReadOnly Property ERROR_DELETING_ICM_XFORM() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_DELETING_ICM_XFORM"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_TRANSFORM")> _
    Public Shared ReadOnly Property ERROR_INVALID_TRANSFORM() As SystemErrorCode
      Get
        ' ERROR_INVALID_TRANSFORM and ERROR_TRANSFORM_NOT_SUPPORTED contain the same word in
        ' different positions. Each string must name its own field in full for its property to
        ' read that field.
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_TRANSFORM"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_COLORSPACE_MISMATCH")> _
    Public Shared ReadOnly Property ERROR_COLORSPACE_MISMATCH() As SystemErrorCode
      Get
        ' ERROR_COLORSPACE_MISMATCH and ERROR_INVALID_COLORSPACE are read as two unrelated fields.
        ' A test comparing them gets whatever values SystemErrorCode assigns, with nothing
        ' enforced here.
        Return CType(m_privateType.GetStaticField("ERROR_COLORSPACE_MISMATCH"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_COLORINDEX")> _
    Public Shared ReadOnly Property ERROR_INVALID_COLORINDEX() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_COLORINDEX"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PROFILE_DOES_NOT_MATCH_DEVICE")> _
    Public Shared ReadOnly Property ERROR_PROFILE_DOES_NOT_MATCH_DEVICE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_PROFILE_DOES_NOT_MATCH_DEVICE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CONNECTED_OTHER_PASSWORD")> _
    Public Shared ReadOnly Property ERROR_CONNECTED_OTHER_PASSWORD() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_CONNECTED_OTHER_PASSWORD"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_CONNECTED_OTHER_PASSWORD_DEFAULT")> _
    Public Shared ReadOnly Property ERROR_CONNECTED_OTHER_PASSWORD_DEFAULT() As SystemErrorCode
      Get
        ' GetStaticField matches the whole name, so ERROR_CONNECTED_OTHER_PASSWORD never finds
        ' this field. The _DEFAULT suffix must stay in the string for this property to read its
        ' own field.
        Return CType(m_privateType.GetStaticField("ERROR_CONNECTED_OTHER_PASSWORD_DEFAULT"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_BAD_USERNAME")> _
    Public Shared ReadOnly Property ERROR_BAD_USERNAME() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_BAD_USERNAME"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_NOT_CONNECTED")> _
    Public Shared ReadOnly Property ERROR_NOT_CONNECTED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_NOT_CONNECTED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_OPEN_FILES")> _
    Public Shared ReadOnly Property ERROR_OPEN_FILES() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_OPEN_FILES"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_ACTIVE_CONNECTIONS")> _
    Public Shared ReadOnly Property ERROR_ACTIVE_CONNECTIONS() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_ACTIVE_CONNECTIONS"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_DEVICE_IN_USE")> _
    Public Shared ReadOnly Property ERROR_DEVICE_IN_USE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_DEVICE_IN_USE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_UNKNOWN_PRINT_MONITOR")> _
    Public Shared ReadOnly Property ERROR_UNKNOWN_PRINT_MONITOR() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_UNKNOWN_PRINT_MONITOR"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_DRIVER_IN_USE")> _
    Public Shared ReadOnly Property ERROR_PRINTER_DRIVER_IN_USE() As SystemErrorCode
      Get
        ' ERROR_PRINTER_DRIVER_IN_USE, ERROR_PRINT_MONITOR_IN_USE and ERROR_DEVICE_IN_USE end
        ' alike. Only the exact full string decides which of them this getter returns.
        Return CType(m_privateType.GetStaticField("ERROR_PRINTER_DRIVER_IN_USE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SPOOL_FILE_NOT_FOUND")> _
    Public Shared ReadOnly Property ERROR_SPOOL_FILE_NOT_FOUND() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_SPOOL_FILE_NOT_FOUND"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SPL_NO_STARTDOC")> _
    Public Shared ReadOnly Property ERROR_SPL_NO_STARTDOC() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_SPL_NO_STARTDOC"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_SPL_NO_ADDJOB")> _
    Public Shared ReadOnly Property ERROR_SPL_NO_ADDJOB() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_SPL_NO_ADDJOB"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINT_PROCESSOR_ALREADY_INSTALLED")> _
    Public Shared ReadOnly Property ERROR_PRINT_PROCESSOR_ALREADY_INSTALLED() As SystemErrorCode
      Get
        ' ERROR_PRINT_PROCESSOR_ALREADY_INSTALLED and ERROR_PRINT_MONITOR_ALREADY_INSTALLED below
        ' differ in one word. Copying one block to make the other means changing the attribute,
        ' the property name and this string together.
        Return CType(m_privateType.GetStaticField("ERROR_PRINT_PROCESSOR_ALREADY_INSTALLED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINT_MONITOR_ALREADY_INSTALLED")> _
    Public Shared ReadOnly Property ERROR_PRINT_MONITOR_ALREADY_INSTALLED() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_PRINT_MONITOR_ALREADY_INSTALLED"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_INVALID_PRINT_MONITOR")> _
    Public Shared ReadOnly Property ERROR_INVALID_PRINT_MONITOR() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_INVALID_PRINT_MONITOR"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINT_MONITOR_IN_USE")> _
    Public Shared ReadOnly Property ERROR_PRINT_MONITOR_IN_USE() As SystemErrorCode
      Get
        Return CType(m_privateType.GetStaticField("ERROR_PRINT_MONITOR_IN_USE"), SystemErrorCode)
      End Get
    End Property

    <Microsoft.VisualStudio.TestTools.UnitTesting.ShadowingAttribute("ERROR_PRINTER_HAS_JOBS_QUEUED")> _
    Public Shared ReadOnly Property ERROR_PRINTER_HAS_JOBS_QUEUED() As SystemErrorCode
      Get
        ' If a test uses a property name that does not exist in any part of the class, the build
        ' fails. A misspelled string inside an existing getter builds, and the mistake shows only
        ' when that getter runs.
        Return CType(m_privateType.GetStaticField("ERROR_PRINTER_HAS_JOBS_QUEUED"), SystemErrorCode)
      End Get
    End Property
  End Class
End Namespace
