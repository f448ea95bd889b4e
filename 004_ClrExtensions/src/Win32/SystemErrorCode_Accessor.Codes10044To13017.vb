' Gives unit tests read access to shared fields of SystemErrorCode, which the region title marks
' as private, with one public read-only property per field for the Winsock, Winsock QoS and IPsec
' error names. Every getter takes the same path. It passes its field name as a string to
' GetStaticField on the shared m_privateType, gets the value back as Object, and converts it with
' CType to SystemErrorCode. The ShadowingAttribute on each property carries the same name, so the
' test tooling can relate the accessor to the member it stands for.
Option Strict On
Option Explicit On
Option Infer Off
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

#Region "Class Variables"

#End Region

#Region "Accessors for Private Shared Fields"

   ''' <summary>
   ''' The name in ShadowingAttribute and the string passed to GetStaticField are the same literal.
   ''' Both must stay in step with each other and with the field as declared in SystemErrorCode.
   ''' Renaming the property alone leaves the lookup intact. Renaming either string alone does not.
   ''' </summary>
   <ShadowingAttribute("WSAESOCKTNOSUPPORT")>
   Public Shared ReadOnly Property WSAESOCKTNOSUPPORT() As SystemErrorCode
      Get
         ' GetStaticField finds the field by name through reflection each time this getter runs. A
         ' field that is removed or renamed in SystemErrorCode therefore still compiles here and
         ' only fails when a test reads this property. The result comes back as Object, and Option
         ' Strict On requires the explicit CType. CType throws InvalidCastException if the stored
         ' value is not a SystemErrorCode.
         Return CType(m_privateType.GetStaticField("WSAESOCKTNOSUPPORT"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' This follows the same pattern as the property above. The literal is the only link to the
   ''' field, so copy it exactly when adding another accessor.
   ''' </summary>
   <ShadowingAttribute("WSAEOPNOTSUPP")>
   Public Shared ReadOnly Property WSAEOPNOTSUPP() As SystemErrorCode
      Get
         ' Only this string argument chooses the field. GetStaticField never looks at the property
         ' name or the attribute, so a literal pasted from a neighbouring accessor would quietly
         ' return that neighbour's value instead of failing.
         Return CType(m_privateType.GetStaticField("WSAEOPNOTSUPP"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The attribute argument is metadata for the tooling's mapping to the shadowed member and is
   ''' not read by the getter below. That is why it and the call literal have to be edited together.
   ''' </summary>
   <ShadowingAttribute("WSAEPFNOSUPPORT")>
   Public Shared ReadOnly Property WSAEPFNOSUPPORT() As SystemErrorCode
      Get
         ' The 15-character literal "WSAEPFNOSUPPORT" differs from the one in WSAEAFNOSUPPORT
         ' below only in its fifth letter, P against A. A typo swapping them would not throw,
         ' because both names exist; it would just return the other field.
         Return CType(m_privateType.GetStaticField("WSAEPFNOSUPPORT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEAFNOSUPPORT")>
   Public Shared ReadOnly Property WSAEAFNOSUPPORT() As SystemErrorCode
      Get
         ' The property is Shared because the target is a static field. The call goes through the
         ' type-level m_privateType, so a test reads the value without constructing any accessor
         ' instance.
         Return CType(m_privateType.GetStaticField("WSAEAFNOSUPPORT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEADDRINUSE")>
   Public Shared ReadOnly Property WSAEADDRINUSE() As SystemErrorCode
      Get
         ' WSAEADDRINUSE and WSAEADDRNOTAVAIL share a common prefix. Reflection matches each
         ' complete literal as a whole name, with no prefix or partial matching, so each resolves
         ' separately.
         Return CType(m_privateType.GetStaticField("WSAEADDRINUSE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEADDRNOTAVAIL")>
   Public Shared ReadOnly Property WSAEADDRNOTAVAIL() As SystemErrorCode
      Get
         ' Nothing is cached between calls. Each read runs a fresh reflection lookup and returns
         ' the field's current value, so a test reading this property inside a loop pays that cost
         ' on every pass.
         Return CType(m_privateType.GetStaticField("WSAEADDRNOTAVAIL"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENETDOWN")>
   Public Shared ReadOnly Property WSAENETDOWN() As SystemErrorCode
      Get
         ' If the field holds Nothing, CType yields Nothing for a reference type or the type's
         ' default for a value type. That case returns quietly instead of throwing, so an
         ' assertion has to catch it.
         Return CType(m_privateType.GetStaticField("WSAENETDOWN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENETUNREACH")>
   Public Shared ReadOnly Property WSAENETUNREACH() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAENETUNREACH"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENETRESET")>
   Public Shared ReadOnly Property WSAENETRESET() As SystemErrorCode
      Get
         ' The property declares an empty parameter list, so Visual Basic accepts both
         ' WSAENETRESET and WSAENETRESET() in test code. Both forms run this same getter and
         ' repeat the lookup.
         Return CType(m_privateType.GetStaticField("WSAENETRESET"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAECONNABORTED")>
   Public Shared ReadOnly Property WSAECONNABORTED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAECONNABORTED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAECONNRESET")>
   Public Shared ReadOnly Property WSAECONNRESET() As SystemErrorCode
      Get
         ' WSAECONNABORTED, WSAECONNRESET and WSAECONNREFUSED further down all begin with
         ' WSAECONN. Only the tail of each literal tells them apart, and the lookup has no
         ' fallback when that tail is wrong.
         Return CType(m_privateType.GetStaticField("WSAECONNRESET"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENOBUFS")>
   Public Shared ReadOnly Property WSAENOBUFS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAENOBUFS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEISCONN")>
   Public Shared ReadOnly Property WSAEISCONN() As SystemErrorCode
      Get
         ' WSAEISCONN and WSAENOTCONN differ only by the NOT in the middle. Both are real names,
         ' so swapping the two literals would pass compilation and lookup, and would show up only
         ' as a wrong test assertion.
         Return CType(m_privateType.GetStaticField("WSAEISCONN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENOTCONN")>
   Public Shared ReadOnly Property WSAENOTCONN() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAENOTCONN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAESHUTDOWN")>
   Public Shared ReadOnly Property WSAESHUTDOWN() As SystemErrorCode
      Get
         ' The conversion runs after the lookup, so a missing field and a wrongly typed stored
         ' value fail at different steps. The first fails inside GetStaticField, the second in
         ' CType.
         Return CType(m_privateType.GetStaticField("WSAESHUTDOWN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAETOOMANYREFS")>
   Public Shared ReadOnly Property WSAETOOMANYREFS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAETOOMANYREFS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAETIMEDOUT")>
   Public Shared ReadOnly Property WSAETIMEDOUT() As SystemErrorCode
      Get
         ' Visual Basic lets a caller write the property as wsaetimedout because identifiers
         ' ignore case. The string handed to reflection gets no such leniency and must keep the
         ' declared casing.
         Return CType(m_privateType.GetStaticField("WSAETIMEDOUT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAECONNREFUSED")>
   Public Shared ReadOnly Property WSAECONNREFUSED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAECONNREFUSED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAELOOP")>
   Public Shared ReadOnly Property WSAELOOP() As SystemErrorCode
      Get
         ' Test code binds to the property name at compile time, so renaming WSAELOOP breaks its
         ' callers visibly. That is the opposite of a change made only to the string, which
         ' compiles and then fails at run time.
         Return CType(m_privateType.GetStaticField("WSAELOOP"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENAMETOOLONG")>
   Public Shared ReadOnly Property WSAENAMETOOLONG() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAENAMETOOLONG"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEHOSTDOWN")>
   Public Shared ReadOnly Property WSAEHOSTDOWN() As SystemErrorCode
      Get
         ' WSAEHOSTDOWN and WSAEHOSTUNREACH pair up the same way as WSAENETDOWN and WSAENETUNREACH
         ' above. Each of the four names is looked up on its own, so a test may read and compare
         ' any two of them.
         Return CType(m_privateType.GetStaticField("WSAEHOSTDOWN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEHOSTUNREACH")>
   Public Shared ReadOnly Property WSAEHOSTUNREACH() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEHOSTUNREACH"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAENOTEMPTY")>
   Public Shared ReadOnly Property WSAENOTEMPTY() As SystemErrorCode
      Get
         ' The getter has no side effect beyond the reflection read and the shared initialization
         ' noted further down. Reading it before, after or between other accessors does not change
         ' what they return.
         Return CType(m_privateType.GetStaticField("WSAENOTEMPTY"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEPROCLIM")>
   Public Shared ReadOnly Property WSAEPROCLIM() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEPROCLIM"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEUSERS")>
   Public Shared ReadOnly Property WSAEUSERS() As SystemErrorCode
      Get
         ' Option Infer Off has no effect on these one-line getters because none declares a local.
         ' A local added to hold the lookup result would need an explicit type such as Object.
         Return CType(m_privateType.GetStaticField("WSAEUSERS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEDQUOT")>
   Public Shared ReadOnly Property WSAEDQUOT() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEDQUOT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAESTALE")>
   Public Shared ReadOnly Property WSAESTALE() As SystemErrorCode
      Get
         ' CType applies Visual Basic conversions, including user-defined operators. DirectCast
         ' would demand the exact runtime type or one derived from it, so swapping one for the
         ' other can change which stored values convert.
         Return CType(m_privateType.GetStaticField("WSAESTALE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEREMOTE")>
   Public Shared ReadOnly Property WSAEREMOTE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEREMOTE"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The first read of any field of SystemErrorCode can run that type's shared initialization. A
   ''' failure there surfaces on whichever property a test happens to touch first, not on any
   ''' particular code.
   ''' </summary>
   <ShadowingAttribute("WSASYSNOTREADY")>
   Public Shared ReadOnly Property WSASYSNOTREADY() As SystemErrorCode
      Get
         ' Names with no E after WSA, such as WSASYSNOTREADY and WSAVERNOTSUPPORTED, are matched
         ' exactly as written. The lookup adds or strips nothing, so the literal must be the field
         ' name itself.
         Return CType(m_privateType.GetStaticField("WSASYSNOTREADY"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAVERNOTSUPPORTED")>
   Public Shared ReadOnly Property WSAVERNOTSUPPORTED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAVERNOTSUPPORTED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSANOTINITIALISED")>
   Public Shared ReadOnly Property WSANOTINITIALISED() As SystemErrorCode
      Get
         ' WSANOTINITIALISED must keep the spelling of the declared field. Changing the spelling
         ' in either literal alone makes the lookup miss, while changing only the property name
         ' just changes what tests call.
         Return CType(m_privateType.GetStaticField("WSANOTINITIALISED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEDISCON")>
   Public Shared ReadOnly Property WSAEDISCON() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEDISCON"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' WSAENOMORE and WSA_E_NO_MORE further down are looked up by different strings and read
   ''' different fields. One accessor cannot stand in for the other, and deleting either leaves the
   ''' other working.
   ''' </summary>
   <ShadowingAttribute("WSAENOMORE")>
   Public Shared ReadOnly Property WSAENOMORE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAENOMORE"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' WSAECANCELLED and WSA_E_CANCELLED are likewise separate lookups. Each resolves only its own
   ''' field name.
   ''' </summary>
   <ShadowingAttribute("WSAECANCELLED")>
   Public Shared ReadOnly Property WSAECANCELLED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAECANCELLED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEINVALIDPROCTABLE")>
   Public Shared ReadOnly Property WSAEINVALIDPROCTABLE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEINVALIDPROCTABLE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEINVALIDPROVIDER")>
   Public Shared ReadOnly Property WSAEINVALIDPROVIDER() As SystemErrorCode
      Get
         ' WSAEINVALIDPROCTABLE and WSAEINVALIDPROVIDER diverge only after WSAEINVALIDPRO. A
         ' literal completed to the wrong ending still names a real field and returns its value
         ' without error.
         Return CType(m_privateType.GetStaticField("WSAEINVALIDPROVIDER"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEPROVIDERFAILEDINIT")>
   Public Shared ReadOnly Property WSAEPROVIDERFAILEDINIT() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAEPROVIDERFAILEDINIT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSASYSCALLFAILURE")>
   Public Shared ReadOnly Property WSASYSCALLFAILURE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSASYSCALLFAILURE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSASERVICE_NOT_FOUND")>
   Public Shared ReadOnly Property WSASERVICE_NOT_FOUND() As SystemErrorCode
      Get
         ' The two NOT_FOUND accessors here return their values independently. A test asserting
         ' that they differ relies on the values stored in SystemErrorCode, not on anything this
         ' class checks.
         Return CType(m_privateType.GetStaticField("WSASERVICE_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSATYPE_NOT_FOUND")>
   Public Shared ReadOnly Property WSATYPE_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSATYPE_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' Underscores are part of the lookup key. Reflection matches the exact text, including case, so
   ''' WSA_E_NO_MORE and WSAENOMORE name different fields.
   ''' </summary>
   <ShadowingAttribute("WSA_E_NO_MORE")>
   Public Shared ReadOnly Property WSA_E_NO_MORE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_E_NO_MORE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_E_CANCELLED")>
   Public Shared ReadOnly Property WSA_E_CANCELLED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_E_CANCELLED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAEREFUSED")>
   Public Shared ReadOnly Property WSAEREFUSED() As SystemErrorCode
      Get
         ' WSAEREFUSED and WSAECONNREFUSED share an ending but are distinct fields. Reading one
         ' never touches the other, so a test covering both must call both properties.
         Return CType(m_privateType.GetStaticField("WSAEREFUSED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSAHOST_NOT_FOUND")>
   Public Shared ReadOnly Property WSAHOST_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSAHOST_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSATRY_AGAIN")>
   Public Shared ReadOnly Property WSATRY_AGAIN() As SystemErrorCode
      Get
         ' Between the WSA_E_ names above and the WSA_QOS_ group below sit names with a single
         ' underscore, such as WSATRY_AGAIN. Each accessor has to copy its field's underscores
         ' exactly.
         Return CType(m_privateType.GetStaticField("WSATRY_AGAIN"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSANO_RECOVERY")>
   Public Shared ReadOnly Property WSANO_RECOVERY() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSANO_RECOVERY"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSANO_DATA")>
   Public Shared ReadOnly Property WSANO_DATA() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSANO_DATA"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The names from here on carry the WSA_QOS_ prefix and work the same way. Each is a read-only
   ''' view, so tests cannot change the hidden values through this class; writing one would take a
   ''' separate call on the PrivateType.
   ''' </summary>
   <ShadowingAttribute("WSA_QOS_RECEIVERS")>
   Public Shared ReadOnly Property WSA_QOS_RECEIVERS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_RECEIVERS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_SENDERS")>
   Public Shared ReadOnly Property WSA_QOS_SENDERS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_SENDERS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_NO_SENDERS")>
   Public Shared ReadOnly Property WSA_QOS_NO_SENDERS() As SystemErrorCode
      Get
         ' WSA_QOS_SENDERS and WSA_QOS_NO_SENDERS differ by the NO_ segment, as do the two
         ' RECEIVERS accessors. Losing that segment in a literal returns the opposite field's
         ' value rather than failing.
         Return CType(m_privateType.GetStaticField("WSA_QOS_NO_SENDERS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_NO_RECEIVERS")>
   Public Shared ReadOnly Property WSA_QOS_NO_RECEIVERS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_NO_RECEIVERS"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The property type is SystemErrorCode whatever the name suggests, so a test compares these
   ''' values the same way as the failure codes around it.
   ''' </summary>
   <ShadowingAttribute("WSA_QOS_REQUEST_CONFIRMED")>
   Public Shared ReadOnly Property WSA_QOS_REQUEST_CONFIRMED() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_REQUEST_CONFIRMED"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_ADMISSION_FAILURE")>
   Public Shared ReadOnly Property WSA_QOS_ADMISSION_FAILURE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_ADMISSION_FAILURE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_POLICY_FAILURE")>
   Public Shared ReadOnly Property WSA_QOS_POLICY_FAILURE() As SystemErrorCode
      Get
         ' Every WSA_QOS_ literal shares the same 8-character prefix, W-S-A-_-Q-O-S-_, so the
         ' distinguishing part comes late in long strings. Copying one string into all three
         ' places keeps them from drifting apart.
         Return CType(m_privateType.GetStaticField("WSA_QOS_POLICY_FAILURE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_BAD_STYLE")>
   Public Shared ReadOnly Property WSA_QOS_BAD_STYLE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_BAD_STYLE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_BAD_OBJECT")>
   Public Shared ReadOnly Property WSA_QOS_BAD_OBJECT() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_BAD_OBJECT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_TRAFFIC_CTRL_ERROR")>
   Public Shared ReadOnly Property WSA_QOS_TRAFFIC_CTRL_ERROR() As SystemErrorCode
      Get
         ' The literal abbreviates CTRL exactly as the declared field does. The lookup does not
         ' expand abbreviations, so writing CONTROL here would search for a different name.
         Return CType(m_privateType.GetStaticField("WSA_QOS_TRAFFIC_CTRL_ERROR"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_GENERIC_ERROR")>
   Public Shared ReadOnly Property WSA_QOS_GENERIC_ERROR() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_GENERIC_ERROR"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_ESERVICETYPE")>
   Public Shared ReadOnly Property WSA_QOS_ESERVICETYPE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_ESERVICETYPE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFLOWSPEC")>
   Public Shared ReadOnly Property WSA_QOS_EFLOWSPEC() As SystemErrorCode
      Get
         ' WSA_QOS_EFLOWSPEC here and WSA_QOS_EPSFLOWSPEC further down differ by the PS inserted
         ' after the E. Each is looked up as its own complete name.
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFLOWSPEC"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EPROVSPECBUF")>
   Public Shared ReadOnly Property WSA_QOS_EPROVSPECBUF() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EPROVSPECBUF"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFILTERSTYLE")>
   Public Shared ReadOnly Property WSA_QOS_EFILTERSTYLE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFILTERSTYLE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFILTERTYPE")>
   Public Shared ReadOnly Property WSA_QOS_EFILTERTYPE() As SystemErrorCode
      Get
         ' The three EFILTER accessors, ending in STYLE, TYPE and COUNT, differ only in their last
         ' word. Each read is independent, so a test can check them in any combination.
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFILTERTYPE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFILTERCOUNT")>
   Public Shared ReadOnly Property WSA_QOS_EFILTERCOUNT() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFILTERCOUNT"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EOBJLENGTH")>
   Public Shared ReadOnly Property WSA_QOS_EOBJLENGTH() As SystemErrorCode
      Get
         ' Each WSA_QOS_ getter does one reflection read and one conversion. There is no state
         ' shared between these accessors, so nothing needs resetting between tests.
         Return CType(m_privateType.GetStaticField("WSA_QOS_EOBJLENGTH"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFLOWCOUNT")>
   Public Shared ReadOnly Property WSA_QOS_EFLOWCOUNT() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFLOWCOUNT"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' This literal has to match the declared field character for character. Keep the property name,
   ''' the attribute argument and the string identical to the field exactly as it is spelled in
   ''' SystemErrorCode. Altering any one of them alone makes the lookup fail at run time.
   ''' </summary>
   <ShadowingAttribute("WSA_QOS_EUNKOWNPSOBJ")>
   Public Shared ReadOnly Property WSA_QOS_EUNKOWNPSOBJ() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EUNKOWNPSOBJ"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EPOLICYOBJ")>
   Public Shared ReadOnly Property WSA_QOS_EPOLICYOBJ() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EPOLICYOBJ"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EFLOWDESC")>
   Public Shared ReadOnly Property WSA_QOS_EFLOWDESC() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EFLOWDESC"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EPSFLOWSPEC")>
   Public Shared ReadOnly Property WSA_QOS_EPSFLOWSPEC() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EPSFLOWSPEC"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_EPSFILTERSPEC")>
   Public Shared ReadOnly Property WSA_QOS_EPSFILTERSPEC() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_EPSFILTERSPEC"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_ESDMODEOBJ")>
   Public Shared ReadOnly Property WSA_QOS_ESDMODEOBJ() As SystemErrorCode
      Get
         ' ESDMODEOBJ and ESHAPERATEOBJ both start with ES and end with OBJ. Only the middle
         ' separates them, and the lookup treats each full string as an unrelated key.
         Return CType(m_privateType.GetStaticField("WSA_QOS_ESDMODEOBJ"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_ESHAPERATEOBJ")>
   Public Shared ReadOnly Property WSA_QOS_ESHAPERATEOBJ() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("WSA_QOS_ESHAPERATEOBJ"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("WSA_QOS_RESERVED_PETYPE")>
   Public Shared ReadOnly Property WSA_QOS_RESERVED_PETYPE() As SystemErrorCode
      Get
         ' WSA_QOS_RESERVED_PETYPE closes the WSA_QOS_ group. Like the others it is read by name
         ' alone, so its position in this list has no bearing on the lookup.
         Return CType(m_privateType.GetStaticField("WSA_QOS_RESERVED_PETYPE"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The names from here on are the ERROR_IPSEC_ constants. The same single-literal rule applies,
   ''' and each property reads its field independently of the others.
   ''' </summary>
   <ShadowingAttribute("ERROR_IPSEC_QM_POLICY_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_QM_POLICY_EXISTS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_QM_POLICY_EXISTS"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The EXISTS, NOT_FOUND and IN_USE accessors in this run are separate lookups. A test can read
   ''' any subset of them in any order.
   ''' </summary>
   <ShadowingAttribute("ERROR_IPSEC_QM_POLICY_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_QM_POLICY_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_QM_POLICY_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_QM_POLICY_IN_USE")>
   Public Shared ReadOnly Property ERROR_IPSEC_QM_POLICY_IN_USE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_QM_POLICY_IN_USE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_POLICY_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_POLICY_EXISTS() As SystemErrorCode
      Get
         ' MM and QM are used here as written, not expanded. The QM_POLICY and MM_POLICY runs,
         ' each with EXISTS, NOT_FOUND and IN_USE, make six independent lookups.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_POLICY_EXISTS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_POLICY_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_POLICY_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_POLICY_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_POLICY_IN_USE")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_POLICY_IN_USE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_POLICY_IN_USE"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_FILTER_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_FILTER_EXISTS() As SystemErrorCode
      Get
         ' ERROR_IPSEC_MM_FILTER_EXISTS and ERROR_IPSEC_TRANSPORT_FILTER_EXISTS below share the
         ' FILTER_EXISTS tail. The segment before that tail decides which field is read.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_FILTER_EXISTS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_FILTER_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_FILTER_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_FILTER_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_TRANSPORT_FILTER_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_TRANSPORT_FILTER_EXISTS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TRANSPORT_FILTER_EXISTS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_TRANSPORT_FILTER_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_TRANSPORT_FILTER_NOT_FOUND() As SystemErrorCode
      Get
         ' The TRANSPORT_FILTER names and the TUNNEL_FILTER names at the end are parallel. Each of
         ' those four accessors resolves its own string, and none falls back to its counterpart.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TRANSPORT_FILTER_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_AUTH_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_AUTH_EXISTS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_AUTH_EXISTS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_AUTH_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_AUTH_NOT_FOUND() As SystemErrorCode
      Get
         ' The MM_AUTH accessors repeat the EXISTS, NOT_FOUND and IN_USE endings of MM_POLICY.
         ' Only the AUTH or POLICY word separates matching literals, and neither group stands in
         ' for the other.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_AUTH_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_MM_AUTH_IN_USE")>
   Public Shared ReadOnly Property ERROR_IPSEC_MM_AUTH_IN_USE() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_MM_AUTH_IN_USE"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' The DEFAULT_ names are distinct fields from the plain MM and QM names above. Each string is
   ''' resolved on its own and nothing here ties the two groups together.
   ''' </summary>
   <ShadowingAttribute("ERROR_IPSEC_DEFAULT_MM_POLICY_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_DEFAULT_MM_POLICY_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_DEFAULT_MM_POLICY_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_DEFAULT_MM_AUTH_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_DEFAULT_MM_AUTH_NOT_FOUND() As SystemErrorCode
      Get
         ' This literal is longer than ERROR_IPSEC_MM_AUTH_NOT_FOUND by the 8-character DEFAULT_
         ' segment. Dropping that segment would silently read the non-default field instead.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_DEFAULT_MM_AUTH_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_DEFAULT_QM_POLICY_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_DEFAULT_QM_POLICY_NOT_FOUND() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_DEFAULT_QM_POLICY_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

   ''' <summary>
   ''' This is the last accessor in the region. A new one added below needs its own
   ''' ShadowingAttribute and matching literal, or it will not line up with the shadowed field.
   ''' </summary>
   <ShadowingAttribute("ERROR_IPSEC_TUNNEL_FILTER_EXISTS")>
   Public Shared ReadOnly Property ERROR_IPSEC_TUNNEL_FILTER_EXISTS() As SystemErrorCode
      Get
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TUNNEL_FILTER_EXISTS"),SystemErrorCode)
      End Get
   End Property

   <ShadowingAttribute("ERROR_IPSEC_TUNNEL_FILTER_NOT_FOUND")>
   Public Shared ReadOnly Property ERROR_IPSEC_TUNNEL_FILTER_NOT_FOUND() As SystemErrorCode
      Get
         ' Appending accessors after this one cannot change what it returns, since its getter
         ' depends on nothing but its own literal and m_privateType.
         Return CType(m_privateType.GetStaticField("ERROR_IPSEC_TUNNEL_FILTER_NOT_FOUND"),SystemErrorCode)
      End Get
   End Property

#End Region

End Class
End Namespace
