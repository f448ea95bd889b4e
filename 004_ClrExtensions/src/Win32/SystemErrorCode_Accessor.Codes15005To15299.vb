' Gives unit tests read access to SystemErrorCode values that the tested type keeps in static
' fields, by reading each field through reflection rather than referencing it directly. Every
' property is Shared and ReadOnly, and each getter does one thing: it passes a field name to
' GetStaticField on m_privateType, which the class inherits from BaseShadow, then converts the
' Object that comes back. The inherited m_privateType is the only state the properties share, so
' they need no instance and no order of calls. Each read goes to the tested type at the moment it
' runs. The imported test-tools namespace supplies BaseShadow and the Shadowing attribute.
Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
    
    Partial Public Class SystemErrorCode_Accessor
        Inherits BaseShadow
        
        ''' <summary>
        ''' Each property reads the static field named both in its Shadowing attribute and in its
        ''' GetStaticField call. Both strings must equal the field name exactly, because a mismatch
        ''' still compiles but fails when the test runs.
        ''' </summary>
        <Shadowing("ERROR_EVT_INVALID_EVENT_DATA")>  _
        Public Shared ReadOnly Property ERROR_EVT_INVALID_EVENT_DATA() As SystemErrorCode
            Get
                ' The value is fetched again on every access rather than cached. It comes back as
                ' Object, so CType converts it to SystemErrorCode.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_INVALID_EVENT_DATA"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Shadowing records which member of the tested type this property stands for. The getter
        ''' below does not read it, so editing the attribute alone never changes the value returned.
        ''' </summary>
        <Shadowing("ERROR_EVT_CHANNEL_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EVT_CHANNEL_NOT_FOUND() As SystemErrorCode
            Get
                ' GetStaticField finds the field by this string at run time, so its letter case
                ' must match the field exactly, even though Visual Basic ignores case in
                ' identifiers.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_CHANNEL_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Because the property is Shared, tests call it on the class itself, for example
        ''' SystemErrorCode_Accessor.ERROR_EVT_MALFORMED_XML_TEXT, without creating an accessor
        ''' instance first.
        ''' </summary>
        <Shadowing("ERROR_EVT_MALFORMED_XML_TEXT")>  _
        Public Shared ReadOnly Property ERROR_EVT_MALFORMED_XML_TEXT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_MALFORMED_XML_TEXT"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' There is no setter, so a test cannot assign this field through the accessor. Every
        ''' property in this class is read-only in the same way.
        ''' </summary>
        <Shadowing("ERROR_EVT_SUBSCRIPTION_TO_DIRECT_CHANNEL")>  _
        Public Shared ReadOnly Property ERROR_EVT_SUBSCRIPTION_TO_DIRECT_CHANNEL() As SystemErrorCode
            Get
                ' The CType target must stay SystemErrorCode to match the property type. With
                ' Option Strict On, returning the Object directly would not compile, because
                ' Object to SystemErrorCode is a narrowing conversion.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_SUBSCRIPTION_TO_DIRECT_CHANNEL"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_CONFIGURATION_ERROR")>  _
        Public Shared ReadOnly Property ERROR_EVT_CONFIGURATION_ERROR() As SystemErrorCode
            Get
                ' Reading through m_privateType lets a test reach the field even when the tested
                ' type does not expose it publicly, which a direct reference could not do.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_CONFIGURATION_ERROR"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_QUERY_RESULT_STALE")>  _
        Public Shared ReadOnly Property ERROR_EVT_QUERY_RESULT_STALE() As SystemErrorCode
            Get
                ' Trace of this getter: the literal goes to GetStaticField, which returns the
                ' field's current value typed as Object. CType converts that Object to
                ' SystemErrorCode, and the test receives the result.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_QUERY_RESULT_STALE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_QUERY_RESULT_INVALID_POSITION")>  _
        Public Shared ReadOnly Property ERROR_EVT_QUERY_RESULT_INVALID_POSITION() As SystemErrorCode
            Get
                ' If the Object returned cannot be converted to SystemErrorCode, CType throws
                ' InvalidCastException on this line, and the test that read the property fails
                ' here.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_QUERY_RESULT_INVALID_POSITION"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_NON_VALIDATING_MSXML")>  _
        Public Shared ReadOnly Property ERROR_EVT_NON_VALIDATING_MSXML() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_NON_VALIDATING_MSXML"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' The trailing underscore continues the line, so the attribute attaches to the property
        ''' declared directly below. A new line placed between them must keep that continuation
        ''' intact.
        ''' </summary>
        <Shadowing("ERROR_EVT_FILTER_ALREADYSCOPED")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_ALREADYSCOPED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_ALREADYSCOPED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_NOTELTSET")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_NOTELTSET() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_NOTELTSET"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_INVARG")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_INVARG() As SystemErrorCode
            Get
                ' Nothing here checks arguments or catches exceptions. Any exception from the
                ' lookup or the conversion reaches the calling test unchanged and fails it at the
                ' point of the read.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_INVARG"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_INVTEST")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_INVTEST() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_INVTEST"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_INVTYPE")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_INVTYPE() As SystemErrorCode
            Get
                ' Nothing is cached, so each read pays for a reflection lookup. A test that reads
                ' this value inside a loop repeats that lookup on every pass.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_INVTYPE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_PARSEERR")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_PARSEERR() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_PARSEERR"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_UNSUPPORTEDOP")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_UNSUPPORTEDOP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_UNSUPPORTEDOP"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_UNEXPECTEDTOKEN")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_UNEXPECTEDTOKEN() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_UNEXPECTEDTOKEN"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_INVALID_OPERATION_OVER_ENABLED_DIRECT_CHANNEL")>  _
        Public Shared ReadOnly Property ERROR_EVT_INVALID_OPERATION_OVER_ENABLED_DIRECT_CHANNEL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_INVALID_OPERATION_OVER_ENABLED_DIRECT_CHANNEL"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_INVALID_CHANNEL_PROPERTY_VALUE")>  _
        Public Shared ReadOnly Property ERROR_EVT_INVALID_CHANNEL_PROPERTY_VALUE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_INVALID_CHANNEL_PROPERTY_VALUE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_INVALID_PUBLISHER_PROPERTY_VALUE")>  _
        Public Shared ReadOnly Property ERROR_EVT_INVALID_PUBLISHER_PROPERTY_VALUE() As SystemErrorCode
            Get
                ' A test reading ERROR_EVT_INVALID_PUBLISHER_PROPERTY_VALUE gets exactly what the
                ' tested type's field of that name holds. No mapping, offset or default is applied
                ' on the way.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_INVALID_PUBLISHER_PROPERTY_VALUE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_CHANNEL_CANNOT_ACTIVATE")>  _
        Public Shared ReadOnly Property ERROR_EVT_CHANNEL_CANNOT_ACTIVATE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_CHANNEL_CANNOT_ACTIVATE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_TOO_COMPLEX")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_TOO_COMPLEX() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_TOO_COMPLEX"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_MESSAGE_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EVT_MESSAGE_NOT_FOUND() As SystemErrorCode
            Get
                ' The getter adds no logic of its own. Any difference between what a test sees
                ' here and what the tested type holds can come only from the CType conversion.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_MESSAGE_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_MESSAGE_ID_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EVT_MESSAGE_ID_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_MESSAGE_ID_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_UNRESOLVED_VALUE_INSERT")>  _
        Public Shared ReadOnly Property ERROR_EVT_UNRESOLVED_VALUE_INSERT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_UNRESOLVED_VALUE_INSERT"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_UNRESOLVED_PARAMETER_INSERT")>  _
        Public Shared ReadOnly Property ERROR_EVT_UNRESOLVED_PARAMETER_INSERT() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_UNRESOLVED_PARAMETER_INSERT"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_MAX_INSERTS_REACHED")>  _
        Public Shared ReadOnly Property ERROR_EVT_MAX_INSERTS_REACHED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_MAX_INSERTS_REACHED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_EVENT_DEFINITION_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EVT_EVENT_DEFINITION_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_EVENT_DEFINITION_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_MESSAGE_LOCALE_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EVT_MESSAGE_LOCALE_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_MESSAGE_LOCALE_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_VERSION_TOO_OLD")>  _
        Public Shared ReadOnly Property ERROR_EVT_VERSION_TOO_OLD() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_VERSION_TOO_OLD"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_VERSION_TOO_NEW")>  _
        Public Shared ReadOnly Property ERROR_EVT_VERSION_TOO_NEW() As SystemErrorCode
            Get
                ' Nothing here keeps the values distinct. If two fields in the tested type hold
                ' equal values, two properties with different names return equal results.
                Return CType(m_privateType.GetStaticField("ERROR_EVT_VERSION_TOO_NEW"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_CANNOT_OPEN_CHANNEL_OF_QUERY")>  _
        Public Shared ReadOnly Property ERROR_EVT_CANNOT_OPEN_CHANNEL_OF_QUERY() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_CANNOT_OPEN_CHANNEL_OF_QUERY"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_PUBLISHER_DISABLED")>  _
        Public Shared ReadOnly Property ERROR_EVT_PUBLISHER_DISABLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_PUBLISHER_DISABLED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EVT_FILTER_OUT_OF_RANGE")>  _
        Public Shared ReadOnly Property ERROR_EVT_FILTER_OUT_OF_RANGE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EVT_FILTER_OUT_OF_RANGE"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' The prefix changes here, but the access pattern is identical; only the field name string
        ''' differs.
        ''' </summary>
        <Shadowing("ERROR_EC_SUBSCRIPTION_CANNOT_ACTIVATE")>  _
        Public Shared ReadOnly Property ERROR_EC_SUBSCRIPTION_CANNOT_ACTIVATE() As SystemErrorCode
            Get
                ' This group reads from the same inherited m_privateType as the ERROR_EVT_
                ' properties. Every prefix group therefore targets one tested type, not one type
                ' per prefix.
                Return CType(m_privateType.GetStaticField("ERROR_EC_SUBSCRIPTION_CANNOT_ACTIVATE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EC_LOG_DISABLED")>  _
        Public Shared ReadOnly Property ERROR_EC_LOG_DISABLED() As SystemErrorCode
            Get
                ' Trace: SystemErrorCode_Accessor.ERROR_EC_LOG_DISABLED passes
                ' "ERROR_EC_LOG_DISABLED" to GetStaticField. The returned Object is converted by
                ' CType, and that SystemErrorCode value goes back to the test.
                Return CType(m_privateType.GetStaticField("ERROR_EC_LOG_DISABLED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EC_CIRCULAR_FORWARDING")>  _
        Public Shared ReadOnly Property ERROR_EC_CIRCULAR_FORWARDING() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EC_CIRCULAR_FORWARDING"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EC_CREDSTORE_FULL")>  _
        Public Shared ReadOnly Property ERROR_EC_CREDSTORE_FULL() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EC_CREDSTORE_FULL"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EC_CRED_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_EC_CRED_NOT_FOUND() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_EC_CRED_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_EC_NO_ACTIVE_CHANNEL")>  _
        Public Shared ReadOnly Property ERROR_EC_NO_ACTIVE_CHANNEL() As SystemErrorCode
            Get
                ' All getters share m_privateType. If it were Nothing, this call would throw
                ' NullReferenceException, and so would the call in every other property, not just
                ' this one.
                Return CType(m_privateType.GetStaticField("ERROR_EC_NO_ACTIVE_CHANNEL"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as above. Adding a property means copying one block and changing the name
        ''' in both places.
        ''' </summary>
        <Shadowing("ERROR_MUI_FILE_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_MUI_FILE_NOT_FOUND() As SystemErrorCode
            Get
                ' Each block spells the name three times. Only this literal decides which field is
                ' read. The property name is what tests call, and the attribute is not consulted
                ' by the getter.
                Return CType(m_privateType.GetStaticField("ERROR_MUI_FILE_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INVALID_FILE")>  _
        Public Shared ReadOnly Property ERROR_MUI_INVALID_FILE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INVALID_FILE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INVALID_RC_CONFIG")>  _
        Public Shared ReadOnly Property ERROR_MUI_INVALID_RC_CONFIG() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INVALID_RC_CONFIG"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INVALID_LOCALE_NAME")>  _
        Public Shared ReadOnly Property ERROR_MUI_INVALID_LOCALE_NAME() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INVALID_LOCALE_NAME"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INVALID_ULTIMATEFALLBACK_NAME")>  _
        Public Shared ReadOnly Property ERROR_MUI_INVALID_ULTIMATEFALLBACK_NAME() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INVALID_ULTIMATEFALLBACK_NAME"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_FILE_NOT_LOADED")>  _
        Public Shared ReadOnly Property ERROR_MUI_FILE_NOT_LOADED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_FILE_NOT_LOADED"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' This name breaks the ERROR_MUI_ run but is read the same way. The order of properties in
        ''' this class has no effect on any value returned.
        ''' </summary>
        <Shadowing("ERROR_RESOURCE_ENUM_USER_STOP")>  _
        Public Shared ReadOnly Property ERROR_RESOURCE_ENUM_USER_STOP() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_RESOURCE_ENUM_USER_STOP"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INTLSETTINGS_UILANG_NOT_INSTALLED")>  _
        Public Shared ReadOnly Property ERROR_MUI_INTLSETTINGS_UILANG_NOT_INSTALLED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INTLSETTINGS_UILANG_NOT_INSTALLED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MUI_INTLSETTINGS_INVALID_LOCALE_NAME")>  _
        Public Shared ReadOnly Property ERROR_MUI_INTLSETTINGS_INVALID_LOCALE_NAME() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MUI_INTLSETTINGS_INVALID_LOCALE_NAME"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern again. Each getter is independent, so removing one affects no other.
        ''' </summary>
        <Shadowing("ERROR_MCA_INVALID_CAPABILITIES_STRING")>  _
        Public Shared ReadOnly Property ERROR_MCA_INVALID_CAPABILITIES_STRING() As SystemErrorCode
            Get
                ' The getter takes no parameters, so each call performs the same lookup with the
                ' same string. The only input that can vary between calls is the field's current
                ' value in the tested type.
                Return CType(m_privateType.GetStaticField("ERROR_MCA_INVALID_CAPABILITIES_STRING"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_INVALID_VCP_VERSION")>  _
        Public Shared ReadOnly Property ERROR_MCA_INVALID_VCP_VERSION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MCA_INVALID_VCP_VERSION"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_MONITOR_VIOLATES_MCCS_SPECIFICATION")>  _
        Public Shared ReadOnly Property ERROR_MCA_MONITOR_VIOLATES_MCCS_SPECIFICATION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MCA_MONITOR_VIOLATES_MCCS_SPECIFICATION"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_MCCS_VERSION_MISMATCH")>  _
        Public Shared ReadOnly Property ERROR_MCA_MCCS_VERSION_MISMATCH() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MCA_MCCS_VERSION_MISMATCH"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_UNSUPPORTED_MCCS_VERSION")>  _
        Public Shared ReadOnly Property ERROR_MCA_UNSUPPORTED_MCCS_VERSION() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MCA_UNSUPPORTED_MCCS_VERSION"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_INTERNAL_ERROR")>  _
        Public Shared ReadOnly Property ERROR_MCA_INTERNAL_ERROR() As SystemErrorCode
            Get
                ' The returned value is not validated here. Whatever the field holds is returned
                ' as is once CType has converted it.
                Return CType(m_privateType.GetStaticField("ERROR_MCA_INTERNAL_ERROR"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_INVALID_TECHNOLOGY_TYPE_RETURNED")>  _
        Public Shared ReadOnly Property ERROR_MCA_INVALID_TECHNOLOGY_TYPE_RETURNED() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_MCA_INVALID_TECHNOLOGY_TYPE_RETURNED"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_MCA_UNSUPPORTED_COLOR_TEMPERATURE")>  _
        Public Shared ReadOnly Property ERROR_MCA_UNSUPPORTED_COLOR_TEMPERATURE() As SystemErrorCode
            Get
                ' This is the last ERROR_MCA_ block. The two properties that follow share no
                ' prefix but read their fields in exactly the same way.
                Return CType(m_privateType.GetStaticField("ERROR_MCA_UNSUPPORTED_COLOR_TEMPERATURE"),SystemErrorCode)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern. A field missing from the tested type makes only its own getter fail.
        ''' </summary>
        <Shadowing("ERROR_AMBIGUOUS_SYSTEM_DEVICE")>  _
        Public Shared ReadOnly Property ERROR_AMBIGUOUS_SYSTEM_DEVICE() As SystemErrorCode
            Get
                Return CType(m_privateType.GetStaticField("ERROR_AMBIGUOUS_SYSTEM_DEVICE"),SystemErrorCode)
            End Get
        End Property
        
        <Shadowing("ERROR_SYSTEM_DEVICE_NOT_FOUND")>  _
        Public Shared ReadOnly Property ERROR_SYSTEM_DEVICE_NOT_FOUND() As SystemErrorCode
            Get
                ' This is the last property in the class. Nothing here enumerates the properties,
                ' so a new block can be appended after this one without touching any other.
                Return CType(m_privateType.GetStaticField("ERROR_SYSTEM_DEVICE_NOT_FOUND"),SystemErrorCode)
            End Get
        End Property
    End Class
End Namespace
