' Exposes named SystemErrorCode values to unit tests as shared read-only properties. Each property
' reads the static field whose name is written as a string literal in its getter. Every getter
' passes that literal to m_privateType.GetStaticField and converts the returned Object with CType,
' and all of them use the same m_privateType. No property calls another, so they can be read in
' any order and need no setup beyond whatever gives m_privateType its value. Each property also
' carries a ShadowingAttribute holding the same literal, which ties the accessor member to the
' field it reads.
Imports ClrExtensions.Win32
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
	Inherits BaseShadow
	
	''' <summary>
	''' The name given to ShadowingAttribute, the property name and the string passed to
	''' GetStaticField are the same text. When a property is added or renamed, all three must change
	''' together. If only the attribute or only the string changes, the property reads a different
	''' member than the one it is named after.
	''' </summary>
	<ShadowingAttribute("ERROR_CTX_SHADOW_INVALID")>  _
	Public Shared ReadOnly Property ERROR_CTX_SHADOW_INVALID() As SystemErrorCode
		Get
			' GetStaticField finds the field by its string name through reflection at run time.
			' The compiler does not check that the name still exists on the target type, so
			' renaming or removing that field there only shows up when a test reads this property.
			' The lookup runs again on every read, because nothing here caches the result. A test
			' that reads the same code in a loop pays the reflection cost each time.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SHADOW_INVALID"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' ShadowingAttribute only records the name as metadata. The value returned comes from the
	''' string in the getter alone, so editing the attribute never changes what the property reads.
	''' </summary>
	<ShadowingAttribute("ERROR_CTX_SHADOW_DISABLED")>  _
	Public Shared ReadOnly Property ERROR_CTX_SHADOW_DISABLED() As SystemErrorCode
		Get
			' CType converts the Object returned by reflection into SystemErrorCode. If the field
			' on the target type ever holds a different type, this read throws an
			' InvalidCastException rather than returning a wrong value.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SHADOW_DISABLED"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' These properties are Shared, and a Shared getter can reach only shared members. So
	''' m_privateType must be a shared member available through BaseShadow or this class, and a test
	''' reads a code without creating an accessor instance.
	''' </summary>
	<ShadowingAttribute("ERROR_CTX_CLIENT_LICENSE_IN_USE")>  _
	Public Shared ReadOnly Property ERROR_CTX_CLIENT_LICENSE_IN_USE() As SystemErrorCode
		Get
			' If GetStaticField returns Nothing, CType does not throw. It yields the default value
			' of SystemErrorCode, so a test comparing against this property would then compare
			' against that default and not the field's real value.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_CLIENT_LICENSE_IN_USE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_CLIENT_LICENSE_NOT_SET")>  _
	Public Shared ReadOnly Property ERROR_CTX_CLIENT_LICENSE_NOT_SET() As SystemErrorCode
		Get
			' The two CLIENT_LICENSE getters differ only in their final words. Swapping their
			' strings still compiles, and each property would then return the other's code without
			' any error from this class.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_CLIENT_LICENSE_NOT_SET"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' A typo in the attribute string is not caught here. Only a typo in the getter string changes
	''' behaviour, and that one surfaces when the property is read.
	''' </summary>
	<ShadowingAttribute("ERROR_CTX_LICENSE_NOT_AVAILABLE")>  _
	Public Shared ReadOnly Property ERROR_CTX_LICENSE_NOT_AVAILABLE() As SystemErrorCode
		Get
			' No exception handling wraps the lookup, so a missing field or failed cast reaches
			' the test that read this property directly.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_LICENSE_NOT_AVAILABLE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_LICENSE_CLIENT_INVALID")>  _
	Public Shared ReadOnly Property ERROR_CTX_LICENSE_CLIENT_INVALID() As SystemErrorCode
		Get
			' The word order here is LICENSE_CLIENT, the reverse of the CLIENT_LICENSE entries
			' above. The string must keep this order, because the reversed words name a different
			' field or none at all.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_LICENSE_CLIENT_INVALID"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_LICENSE_EXPIRED")>  _
	Public Shared ReadOnly Property ERROR_CTX_LICENSE_EXPIRED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_LICENSE_EXPIRED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_SHADOW_NOT_RUNNING")>  _
	Public Shared ReadOnly Property ERROR_CTX_SHADOW_NOT_RUNNING() As SystemErrorCode
		Get
			' SHADOW here is only part of the field name being looked up. The lookup treats it as
			' plain text like the rest, and it gives these entries no grouping with the other
			' SHADOW codes.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SHADOW_NOT_RUNNING"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_SHADOW_ENDED_BY_MODE_CHANGE")>  _
	Public Shared ReadOnly Property ERROR_CTX_SHADOW_ENDED_BY_MODE_CHANGE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SHADOW_ENDED_BY_MODE_CHANGE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_ACTIVATION_COUNT_EXCEEDED")>  _
	Public Shared ReadOnly Property ERROR_ACTIVATION_COUNT_EXCEEDED() As SystemErrorCode
		Get
			' ERROR_ACTIVATION_COUNT_EXCEEDED sits among the CTX entries without the CTX prefix.
			' Its string follows the field's own spelling, not the names of its neighbours.
			Return CType(m_privateType.GetStaticField("ERROR_ACTIVATION_COUNT_EXCEEDED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_WINSTATIONS_DISABLED")>  _
	Public Shared ReadOnly Property ERROR_CTX_WINSTATIONS_DISABLED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_WINSTATIONS_DISABLED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_ENCRYPTION_LEVEL_REQUIRED")>  _
	Public Shared ReadOnly Property ERROR_CTX_ENCRYPTION_LEVEL_REQUIRED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_ENCRYPTION_LEVEL_REQUIRED"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' The property has only a Get, so a test cannot assign a code through this accessor. The value
	''' always comes from the target field.
	''' </summary>
	<ShadowingAttribute("ERROR_CTX_SESSION_IN_USE")>  _
	Public Shared ReadOnly Property ERROR_CTX_SESSION_IN_USE() As SystemErrorCode
		Get
			' The getter keeps no state of its own. Two reads return the same value as long as the
			' target field itself does not change between them.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SESSION_IN_USE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_NO_FORCE_LOGOFF")>  _
	Public Shared ReadOnly Property ERROR_CTX_NO_FORCE_LOGOFF() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_NO_FORCE_LOGOFF"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_ACCOUNT_RESTRICTION")>  _
	Public Shared ReadOnly Property ERROR_CTX_ACCOUNT_RESTRICTION() As SystemErrorCode
		Get
			' Visual Basic property names are case-insensitive and must be unique within the
			' class, so adding a second property with this name fails to compile. A second
			' property with another name that reuses this string would compile and return the same
			' code.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_ACCOUNT_RESTRICTION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_RDP_PROTOCOL_ERROR")>  _
	Public Shared ReadOnly Property ERROR_RDP_PROTOCOL_ERROR() As SystemErrorCode
		Get
			' ERROR_RDP_PROTOCOL_ERROR and ERROR_DS_PROTOCOL_ERROR further down share a suffix but
			' are separate fields. Each string carries the full name, so the two lookups never
			' read the same field.
			Return CType(m_privateType.GetStaticField("ERROR_RDP_PROTOCOL_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_CDM_CONNECT")>  _
	Public Shared ReadOnly Property ERROR_CTX_CDM_CONNECT() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_CDM_CONNECT"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_CDM_DISCONNECT")>  _
	Public Shared ReadOnly Property ERROR_CTX_CDM_DISCONNECT() As SystemErrorCode
		Get
			' CONNECT and DISCONNECT are separate fields. A test that checks both directions reads
			' each property on its own.
			Return CType(m_privateType.GetStaticField("ERROR_CTX_CDM_DISCONNECT"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_CTX_SECURITY_LAYER_ERROR")>  _
	Public Shared ReadOnly Property ERROR_CTX_SECURITY_LAYER_ERROR() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_CTX_SECURITY_LAYER_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_TS_INCOMPATIBLE_SESSIONS")>  _
	Public Shared ReadOnly Property ERROR_TS_INCOMPATIBLE_SESSIONS() As SystemErrorCode
		Get
			' The TS prefix is another spelling among these session codes, and the string must
			' keep it exactly.
			Return CType(m_privateType.GetStaticField("ERROR_TS_INCOMPATIBLE_SESSIONS"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' The file replication entries use an FRS_ERR prefix instead of ERROR. The string passed to
	''' GetStaticField must keep that prefix exactly as the field is spelled on the target type,
	''' because the lookup matches the name as written.
	''' </summary>
	<ShadowingAttribute("FRS_ERR_INVALID_API_SEQUENCE")>  _
	Public Shared ReadOnly Property FRS_ERR_INVALID_API_SEQUENCE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_INVALID_API_SEQUENCE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_STARTING_SERVICE")>  _
	Public Shared ReadOnly Property FRS_ERR_STARTING_SERVICE() As SystemErrorCode
		Get
			' STARTING_SERVICE and STOPPING_SERVICE differ by one word. Each getter must name its
			' own field, because a mix-up still compiles and returns a valid code.
			Return CType(m_privateType.GetStaticField("FRS_ERR_STARTING_SERVICE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_STOPPING_SERVICE")>  _
	Public Shared ReadOnly Property FRS_ERR_STOPPING_SERVICE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_STOPPING_SERVICE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_INTERNAL_API")>  _
	Public Shared ReadOnly Property FRS_ERR_INTERNAL_API() As SystemErrorCode
		Get
			' FRS_ERR_INTERNAL, the next property, is a prefix of this name. If the _API suffix
			' were dropped from this string, the lookup would not fail, since this class also
			' reads a field of that shorter name. This property would then quietly return the
			' FRS_ERR_INTERNAL code.
			Return CType(m_privateType.GetStaticField("FRS_ERR_INTERNAL_API"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_INTERNAL")>  _
	Public Shared ReadOnly Property FRS_ERR_INTERNAL() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_INTERNAL"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_SERVICE_COMM")>  _
	Public Shared ReadOnly Property FRS_ERR_SERVICE_COMM() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_SERVICE_COMM"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_INSUFFICIENT_PRIV")>  _
	Public Shared ReadOnly Property FRS_ERR_INSUFFICIENT_PRIV() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_INSUFFICIENT_PRIV"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_AUTHENTICATION")>  _
	Public Shared ReadOnly Property FRS_ERR_AUTHENTICATION() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_AUTHENTICATION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_PARENT_INSUFFICIENT_PRIV")>  _
	Public Shared ReadOnly Property FRS_ERR_PARENT_INSUFFICIENT_PRIV() As SystemErrorCode
		Get
			' PARENT_INSUFFICIENT_PRIV extends FRS_ERR_INSUFFICIENT_PRIV above with one word.
			' Dropping PARENT_ from this string would read that other field and still succeed, so
			' the full name must stay.
			Return CType(m_privateType.GetStaticField("FRS_ERR_PARENT_INSUFFICIENT_PRIV"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_PARENT_AUTHENTICATION")>  _
	Public Shared ReadOnly Property FRS_ERR_PARENT_AUTHENTICATION() As SystemErrorCode
		Get
			' This property relates to FRS_ERR_AUTHENTICATION as the PARENT_ variant does to the
			' privilege code above. Each one is still a separate lookup.
			Return CType(m_privateType.GetStaticField("FRS_ERR_PARENT_AUTHENTICATION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_CHILD_TO_PARENT_COMM")>  _
	Public Shared ReadOnly Property FRS_ERR_CHILD_TO_PARENT_COMM() As SystemErrorCode
		Get
			' CHILD_TO_PARENT and PARENT_TO_CHILD use the same words in opposite order. Each
			' string must keep its own order, because both names exist and either typo would read
			' the wrong one.
			Return CType(m_privateType.GetStaticField("FRS_ERR_CHILD_TO_PARENT_COMM"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_PARENT_TO_CHILD_COMM")>  _
	Public Shared ReadOnly Property FRS_ERR_PARENT_TO_CHILD_COMM() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_PARENT_TO_CHILD_COMM"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_SYSVOL_POPULATE")>  _
	Public Shared ReadOnly Property FRS_ERR_SYSVOL_POPULATE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_SYSVOL_POPULATE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_SYSVOL_POPULATE_TIMEOUT")>  _
	Public Shared ReadOnly Property FRS_ERR_SYSVOL_POPULATE_TIMEOUT() As SystemErrorCode
		Get
			' FRS_ERR_SYSVOL_POPULATE is a prefix of this name. The _TIMEOUT suffix must stay in
			' this string, because without it the lookup silently returns the plain populate code.
			' Likewise, adding _TIMEOUT to the shorter property's string would make it return this
			' code.
			Return CType(m_privateType.GetStaticField("FRS_ERR_SYSVOL_POPULATE_TIMEOUT"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_SYSVOL_IS_BUSY")>  _
	Public Shared ReadOnly Property FRS_ERR_SYSVOL_IS_BUSY() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_SYSVOL_IS_BUSY"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_SYSVOL_DEMOTE")>  _
	Public Shared ReadOnly Property FRS_ERR_SYSVOL_DEMOTE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_SYSVOL_DEMOTE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("FRS_ERR_INVALID_SERVICE_PARAMETER")>  _
	Public Shared ReadOnly Property FRS_ERR_INVALID_SERVICE_PARAMETER() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("FRS_ERR_INVALID_SERVICE_PARAMETER"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' The DS_S prefix differs from both the FRS_ERR entries above and the ERROR_DS entries below.
	''' The string must match it character for character.
	''' </summary>
	<ShadowingAttribute("DS_S_SUCCESS")>  _
	Public Shared ReadOnly Property DS_S_SUCCESS() As SystemErrorCode
		Get
			' This getter follows the same pattern as the error codes around it, even though the
			' name says success and not error. Reading it still goes through reflection and the
			' same cast, so it fails in the same ways when the field name or type no longer
			' matches.
			Return CType(m_privateType.GetStaticField("DS_S_SUCCESS"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' The directory service entries from here on share the ERROR_DS prefix. The lookup gives that
	''' prefix no special meaning, so each string must still match its field's full name.
	''' </summary>
	<ShadowingAttribute("ERROR_DS_NOT_INSTALLED")>  _
	Public Shared ReadOnly Property ERROR_DS_NOT_INSTALLED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_NOT_INSTALLED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_MEMBERSHIP_EVALUATED_LOCALLY")>  _
	Public Shared ReadOnly Property ERROR_DS_MEMBERSHIP_EVALUATED_LOCALLY() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_MEMBERSHIP_EVALUATED_LOCALLY"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_NO_ATTRIBUTE_OR_VALUE")>  _
	Public Shared ReadOnly Property ERROR_DS_NO_ATTRIBUTE_OR_VALUE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_NO_ATTRIBUTE_OR_VALUE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_INVALID_ATTRIBUTE_SYNTAX")>  _
	Public Shared ReadOnly Property ERROR_DS_INVALID_ATTRIBUTE_SYNTAX() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_ATTRIBUTE_SYNTAX"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_ATTRIBUTE_TYPE_UNDEFINED")>  _
	Public Shared ReadOnly Property ERROR_DS_ATTRIBUTE_TYPE_UNDEFINED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_ATTRIBUTE_TYPE_UNDEFINED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_ATTRIBUTE_OR_VALUE_EXISTS")>  _
	Public Shared ReadOnly Property ERROR_DS_ATTRIBUTE_OR_VALUE_EXISTS() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_ATTRIBUTE_OR_VALUE_EXISTS"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' ERROR_DS_BUSY and FRS_ERR_SYSVOL_IS_BUSY both mention busy but are unrelated fields. Only
	''' the exact name decides which value is read.
	''' </summary>
	<ShadowingAttribute("ERROR_DS_BUSY")>  _
	Public Shared ReadOnly Property ERROR_DS_BUSY() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_BUSY"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_UNAVAILABLE")>  _
	Public Shared ReadOnly Property ERROR_DS_UNAVAILABLE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_UNAVAILABLE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_NO_RIDS_ALLOCATED")>  _
	Public Shared ReadOnly Property ERROR_DS_NO_RIDS_ALLOCATED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_NO_RIDS_ALLOCATED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_NO_MORE_RIDS")>  _
	Public Shared ReadOnly Property ERROR_DS_NO_MORE_RIDS() As SystemErrorCode
		Get
			' NO_MORE_RIDS and NO_RIDS_ALLOCATED above are distinct fields with overlapping words.
			' Each getter names exactly one of them.
			Return CType(m_privateType.GetStaticField("ERROR_DS_NO_MORE_RIDS"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_INCORRECT_ROLE_OWNER")>  _
	Public Shared ReadOnly Property ERROR_DS_INCORRECT_ROLE_OWNER() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_INCORRECT_ROLE_OWNER"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_RIDMGR_INIT_ERROR")>  _
	Public Shared ReadOnly Property ERROR_DS_RIDMGR_INIT_ERROR() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_RIDMGR_INIT_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_OBJ_CLASS_VIOLATION")>  _
	Public Shared ReadOnly Property ERROR_DS_OBJ_CLASS_VIOLATION() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_CLASS_VIOLATION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CANT_ON_NON_LEAF")>  _
	Public Shared ReadOnly Property ERROR_DS_CANT_ON_NON_LEAF() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_ON_NON_LEAF"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CANT_ON_RDN")>  _
	Public Shared ReadOnly Property ERROR_DS_CANT_ON_RDN() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_ON_RDN"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CANT_MOD_OBJ_CLASS")>  _
	Public Shared ReadOnly Property ERROR_DS_CANT_MOD_OBJ_CLASS() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MOD_OBJ_CLASS"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CROSS_DOM_MOVE_ERROR")>  _
	Public Shared ReadOnly Property ERROR_DS_CROSS_DOM_MOVE_ERROR() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CROSS_DOM_MOVE_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_GC_NOT_AVAILABLE")>  _
	Public Shared ReadOnly Property ERROR_DS_GC_NOT_AVAILABLE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_GC_NOT_AVAILABLE"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' These policy and promotion codes sit among the directory service entries but carry no DS in
	''' their names. Each lookup string follows the field's own spelling, not the grouping in this
	''' file.
	''' </summary>
	<ShadowingAttribute("ERROR_SHARED_POLICY")>  _
	Public Shared ReadOnly Property ERROR_SHARED_POLICY() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_SHARED_POLICY"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_POLICY_OBJECT_NOT_FOUND")>  _
	Public Shared ReadOnly Property ERROR_POLICY_OBJECT_NOT_FOUND() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_POLICY_OBJECT_NOT_FOUND"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_POLICY_ONLY_IN_DS")>  _
	Public Shared ReadOnly Property ERROR_POLICY_ONLY_IN_DS() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_POLICY_ONLY_IN_DS"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_PROMOTION_ACTIVE")>  _
	Public Shared ReadOnly Property ERROR_PROMOTION_ACTIVE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_PROMOTION_ACTIVE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_NO_PROMOTION_ACTIVE")>  _
	Public Shared ReadOnly Property ERROR_NO_PROMOTION_ACTIVE() As SystemErrorCode
		Get
			' ERROR_NO_PROMOTION_ACTIVE and ERROR_PROMOTION_ACTIVE are opposite states held in two
			' fields. NO_ must stay in this string, because without it the getter reads
			' ERROR_PROMOTION_ACTIVE and still succeeds.
			Return CType(m_privateType.GetStaticField("ERROR_NO_PROMOTION_ACTIVE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_OPERATIONS_ERROR")>  _
	Public Shared ReadOnly Property ERROR_DS_OPERATIONS_ERROR() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_OPERATIONS_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_PROTOCOL_ERROR")>  _
	Public Shared ReadOnly Property ERROR_DS_PROTOCOL_ERROR() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_PROTOCOL_ERROR"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_TIMELIMIT_EXCEEDED")>  _
	Public Shared ReadOnly Property ERROR_DS_TIMELIMIT_EXCEEDED() As SystemErrorCode
		Get
			' TIMELIMIT, SIZELIMIT and ADMIN_LIMIT are three separate fields. A test for a
			' specific limit must read the matching property.
			Return CType(m_privateType.GetStaticField("ERROR_DS_TIMELIMIT_EXCEEDED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_SIZELIMIT_EXCEEDED")>  _
	Public Shared ReadOnly Property ERROR_DS_SIZELIMIT_EXCEEDED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_SIZELIMIT_EXCEEDED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_ADMIN_LIMIT_EXCEEDED")>  _
	Public Shared ReadOnly Property ERROR_DS_ADMIN_LIMIT_EXCEEDED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_ADMIN_LIMIT_EXCEEDED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_COMPARE_FALSE")>  _
	Public Shared ReadOnly Property ERROR_DS_COMPARE_FALSE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_COMPARE_FALSE"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' This property and ERROR_DS_COMPARE_FALSE are separate fields read by separate names. A test
	''' that needs both outcomes must read both properties, because neither is derived from the
	''' other here.
	''' </summary>
	<ShadowingAttribute("ERROR_DS_COMPARE_TRUE")>  _
	Public Shared ReadOnly Property ERROR_DS_COMPARE_TRUE() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_COMPARE_TRUE"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_AUTH_METHOD_NOT_SUPPORTED")>  _
	Public Shared ReadOnly Property ERROR_DS_AUTH_METHOD_NOT_SUPPORTED() As SystemErrorCode
		Get
			' The AUTH entries that follow are each looked up by their full name. None is derived
			' from another.
			Return CType(m_privateType.GetStaticField("ERROR_DS_AUTH_METHOD_NOT_SUPPORTED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_STRONG_AUTH_REQUIRED")>  _
	Public Shared ReadOnly Property ERROR_DS_STRONG_AUTH_REQUIRED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_STRONG_AUTH_REQUIRED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_INAPPROPRIATE_AUTH")>  _
	Public Shared ReadOnly Property ERROR_DS_INAPPROPRIATE_AUTH() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_INAPPROPRIATE_AUTH"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_AUTH_UNKNOWN")>  _
	Public Shared ReadOnly Property ERROR_DS_AUTH_UNKNOWN() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_AUTH_UNKNOWN"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_REFERRAL")>  _
	Public Shared ReadOnly Property ERROR_DS_REFERRAL() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_REFERRAL"),SystemErrorCode)
		End Get
	End Property
	
	''' <summary>
	''' ERROR_DS_UNAVAILABLE above is a prefix of this name. Losing the _CRIT_EXTENSION suffix from
	''' this string would return that other code rather than fail.
	''' </summary>
	<ShadowingAttribute("ERROR_DS_UNAVAILABLE_CRIT_EXTENSION")>  _
	Public Shared ReadOnly Property ERROR_DS_UNAVAILABLE_CRIT_EXTENSION() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_UNAVAILABLE_CRIT_EXTENSION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CONFIDENTIALITY_REQUIRED")>  _
	Public Shared ReadOnly Property ERROR_DS_CONFIDENTIALITY_REQUIRED() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CONFIDENTIALITY_REQUIRED"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_INAPPROPRIATE_MATCHING")>  _
	Public Shared ReadOnly Property ERROR_DS_INAPPROPRIATE_MATCHING() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_INAPPROPRIATE_MATCHING"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_CONSTRAINT_VIOLATION")>  _
	Public Shared ReadOnly Property ERROR_DS_CONSTRAINT_VIOLATION() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_CONSTRAINT_VIOLATION"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_NO_SUCH_OBJECT")>  _
	Public Shared ReadOnly Property ERROR_DS_NO_SUCH_OBJECT() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_NO_SUCH_OBJECT"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_ALIAS_PROBLEM")>  _
	Public Shared ReadOnly Property ERROR_DS_ALIAS_PROBLEM() As SystemErrorCode
		Get
			' ERROR_DS_ALIAS_DEREF_PROBLEM below contains this name's words plus DEREF_. Each
			' string must keep its exact form, because removing or adding DEREF_ swaps which
			' existing field is read.
			Return CType(m_privateType.GetStaticField("ERROR_DS_ALIAS_PROBLEM"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_INVALID_DN_SYNTAX")>  _
	Public Shared ReadOnly Property ERROR_DS_INVALID_DN_SYNTAX() As SystemErrorCode
		Get
			Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_DN_SYNTAX"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_IS_LEAF")>  _
	Public Shared ReadOnly Property ERROR_DS_IS_LEAF() As SystemErrorCode
		Get
			' IS_LEAF and CANT_ON_NON_LEAF above are separate fields despite the shared word. Each
			' is read by its own full name.
			Return CType(m_privateType.GetStaticField("ERROR_DS_IS_LEAF"),SystemErrorCode)
		End Get
	End Property
	
	<ShadowingAttribute("ERROR_DS_ALIAS_DEREF_PROBLEM")>  _
	Public Shared ReadOnly Property ERROR_DS_ALIAS_DEREF_PROBLEM() As SystemErrorCode
		Get
			' The order of the properties has no effect on behaviour, since each one looks up its
			' own field by name. A new code can be inserted anywhere in the class.
			Return CType(m_privateType.GetStaticField("ERROR_DS_ALIAS_DEREF_PROBLEM"),SystemErrorCode)
		End Get
	End Property
	
End Class
End Namespace
