Imports Microsoft.VisualStudio.TestTools.UnitTesting

Namespace ClrExtensions.Win32
Partial Public Class SystemErrorCode_Accessor
    Inherits BaseShadow

#Region "System.Enum Accessor section"
#End Region

#Region "ClrExtensions.Win32.SystemErrorCode enum accessor section"
    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_UNWILLING_TO_PERFORM.
    ''' Description: While processing a request, the directory service found that it could not perform the requested operation.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_UNWILLING_TO_PERFORM</value>
    <Shadowing("ERROR_DS_UNWILLING_TO_PERFORM")>
    Public Shared ReadOnly Property ERROR_DS_UNWILLING_TO_PERFORM() As SystemErrorCode
        Get
            ' The field is found by this string at run time, so the compiler does not check it.
            ' The string must spell the enum member exactly, with matching case, and must agree
            ' with the name in the Shadowing attribute above. If the member is renamed and both
            ' are not updated, this getter fails only when a test reads it.
            Return CType(m_privateType.GetStaticField("ERROR_DS_UNWILLING_TO_PERFORM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_LOOP_DETECT.
    ''' Description: While processing a request, the directory service found a loop in the directory service tree.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_LOOP_DETECT</value>
    <Shadowing("ERROR_DS_LOOP_DETECT")>
    Public Shared ReadOnly Property ERROR_DS_LOOP_DETECT() As SystemErrorCode
        Get
            ' GetStaticField returns the field's value as Object. CType unboxes it back to
            ' SystemErrorCode, which works only while the reflected field still has that enum
            ' type. Otherwise the cast throws an InvalidCastException.
            Return CType(m_privateType.GetStaticField("ERROR_DS_LOOP_DETECT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAMING_VIOLATION.
    ''' Description: The user has entered a request that violates the directory service naming rules.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAMING_VIOLATION</value>
    <Shadowing("ERROR_DS_NAMING_VIOLATION")>
    Public Shared ReadOnly Property ERROR_DS_NAMING_VIOLATION() As SystemErrorCode
        Get
            ' No value is cached, so each read repeats the reflection lookup. The field is a
            ' constant, so every read gives the same value. A test that uses one code many times
            ' can read it once into a local.
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAMING_VIOLATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJECT_RESULTS_TOO_LARGE.
    ''' Description: The requested object is too large.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJECT_RESULTS_TOO_LARGE</value>
    <Shadowing("ERROR_DS_OBJECT_RESULTS_TOO_LARGE")>
    Public Shared ReadOnly Property ERROR_DS_OBJECT_RESULTS_TOO_LARGE() As SystemErrorCode
        Get
            ' The value is read from the loaded library when the test runs. A constant referenced
            ' directly would instead be copied into the test assembly when it is built. So this
            ' getter gives the value in the library the tests actually run against.
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJECT_RESULTS_TOO_LARGE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_AFFECTS_MULTIPLE_DSAS.
    ''' Description: A request was made to modify an object on more than one Directory Server and affects multiple Directory Servers.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_AFFECTS_MULTIPLE_DSAS</value>
    <Shadowing("ERROR_DS_AFFECTS_MULTIPLE_DSAS")>
    Public Shared ReadOnly Property ERROR_DS_AFFECTS_MULTIPLE_DSAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_AFFECTS_MULTIPLE_DSAS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SERVER_DOWN.
    ''' Description: The Directory Server cannot function at this time.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SERVER_DOWN</value>
    <Shadowing("ERROR_DS_SERVER_DOWN")>
    Public Shared ReadOnly Property ERROR_DS_SERVER_DOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SERVER_DOWN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_LOCAL_ERROR.
    ''' Description: The Directory Server is not operational.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_LOCAL_ERROR</value>
    <Shadowing("ERROR_DS_LOCAL_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_LOCAL_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_LOCAL_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ENCODING_ERROR.
    ''' Description: The Directory Service encountered an error parsing a retrieved string from the directory.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ENCODING_ERROR</value>
    <Shadowing("ERROR_DS_ENCODING_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_ENCODING_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ENCODING_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_DECODING_ERROR.
    ''' Description: The Directory Service encountered an error parsing an object in the directory.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_DECODING_ERROR</value>
    <Shadowing("ERROR_DS_DECODING_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_DECODING_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DECODING_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_FILTER_UNKNOWN.
    ''' Description: The Directory Service encountered an undefined search filter.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_FILTER_UNKNOWN</value>
    <Shadowing("ERROR_DS_FILTER_UNKNOWN")>
    Public Shared ReadOnly Property ERROR_DS_FILTER_UNKNOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_FILTER_UNKNOWN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_PARAM_ERROR.
    ''' Description: The Directory Service encountered an error while executing a search.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_PARAM_ERROR</value>
    <Shadowing("ERROR_DS_PARAM_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_PARAM_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_PARAM_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NOT_SUPPORTED.
    ''' Description: The Directory Service does not support the requested operation.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NOT_SUPPORTED</value>
    <Shadowing("ERROR_DS_NOT_SUPPORTED")>
    Public Shared ReadOnly Property ERROR_DS_NOT_SUPPORTED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NOT_SUPPORTED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_RESULTS_RETURNED.
    ''' Description: The Directory Service does not return any results.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_RESULTS_RETURNED</value>
    <Shadowing("ERROR_DS_NO_RESULTS_RETURNED")>
    Public Shared ReadOnly Property ERROR_DS_NO_RESULTS_RETURNED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_RESULTS_RETURNED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CONTROL_NOT_FOUND.
    ''' Description: The Directory Service does not support the control.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CONTROL_NOT_FOUND</value>
    <Shadowing("ERROR_DS_CONTROL_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_CONTROL_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CONTROL_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CLIENT_LOOP.
    ''' Description: A referral loop was detected by the client.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CLIENT_LOOP</value>
    <Shadowing("ERROR_DS_CLIENT_LOOP")>
    Public Shared ReadOnly Property ERROR_DS_CLIENT_LOOP() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CLIENT_LOOP"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_REFERRAL_LIMIT_EXCEEDED.
    ''' Description: The referral limit was exceeded by the client.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_REFERRAL_LIMIT_EXCEEDED</value>
    <Shadowing("ERROR_DS_REFERRAL_LIMIT_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DS_REFERRAL_LIMIT_EXCEEDED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_REFERRAL_LIMIT_EXCEEDED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SORT_CONTROL_MISSING.
    ''' Description: The Directory Service cannot service the request because the ERROR_DS_SORT_CONTROL_MISSING was not supplied.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SORT_CONTROL_MISSING</value>
    <Shadowing("ERROR_DS_SORT_CONTROL_MISSING")>
    Public Shared ReadOnly Property ERROR_DS_SORT_CONTROL_MISSING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SORT_CONTROL_MISSING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OFFSET_RANGE_ERROR.
    ''' Description: The Directory Service cannot return offset values that can be represented by using signed 32-bit integers.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OFFSET_RANGE_ERROR</value>
    <Shadowing("ERROR_DS_OFFSET_RANGE_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_OFFSET_RANGE_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OFFSET_RANGE_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ROOT_MUST_BE_NC.
    ''' Description: The root object must be a naming context.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ROOT_MUST_BE_NC</value>
    <Shadowing("ERROR_DS_ROOT_MUST_BE_NC")>
    Public Shared ReadOnly Property ERROR_DS_ROOT_MUST_BE_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ROOT_MUST_BE_NC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ADD_REPLICA_INHIBITED.
    ''' Description: The Directory Service failed to add a CR-Ref Object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ADD_REPLICA_INHIBITED</value>
    <Shadowing("ERROR_DS_ADD_REPLICA_INHIBITED")>
    Public Shared ReadOnly Property ERROR_DS_ADD_REPLICA_INHIBITED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ADD_REPLICA_INHIBITED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATT_NOT_DEF_IN_SCHEMA.
    ''' Description: A reference to an attribute that is not defined in the schema occured.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATT_NOT_DEF_IN_SCHEMA</value>
    <Shadowing("ERROR_DS_ATT_NOT_DEF_IN_SCHEMA")>
    Public Shared ReadOnly Property ERROR_DS_ATT_NOT_DEF_IN_SCHEMA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_NOT_DEF_IN_SCHEMA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_MAX_OBJ_SIZE_EXCEEDED.
    ''' Description: The maximum size of an object has been exceeded.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_MAX_OBJ_SIZE_EXCEEDED</value>
    <Shadowing("ERROR_DS_MAX_OBJ_SIZE_EXCEEDED")>
    Public Shared ReadOnly Property ERROR_DS_MAX_OBJ_SIZE_EXCEEDED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MAX_OBJ_SIZE_EXCEEDED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJ_STRING_NAME_EXISTS.
    ''' Description: An attempt was made to add an object to the directory with a name that is already in use.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJ_STRING_NAME_EXISTS</value>
    <Shadowing("ERROR_DS_OBJ_STRING_NAME_EXISTS")>
    Public Shared ReadOnly Property ERROR_DS_OBJ_STRING_NAME_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_STRING_NAME_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_RDN_DEFINED_IN_SCHEMA.
    ''' Description: An attempt was made to add an object of a class that has no defined naming attribute.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_RDN_DEFINED_IN_SCHEMA</value>
    <Shadowing("ERROR_DS_NO_RDN_DEFINED_IN_SCHEMA")>
    Public Shared ReadOnly Property ERROR_DS_NO_RDN_DEFINED_IN_SCHEMA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_RDN_DEFINED_IN_SCHEMA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_RDN_DOESNT_MATCH_SCHEMA.
    ''' Description: An attempt was made to add an object of a class without a defined naming attribute.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_RDN_DOESNT_MATCH_SCHEMA</value>
    <Shadowing("ERROR_DS_RDN_DOESNT_MATCH_SCHEMA")>
    Public Shared ReadOnly Property ERROR_DS_RDN_DOESNT_MATCH_SCHEMA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_RDN_DOESNT_MATCH_SCHEMA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_REQUESTED_ATTS_FOUND.
    ''' Description: The requested attribute does not exist.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_REQUESTED_ATTS_FOUND</value>
    <Shadowing("ERROR_DS_NO_REQUESTED_ATTS_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_NO_REQUESTED_ATTS_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_REQUESTED_ATTS_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_USER_BUFFER_TO_SMALL.
    ''' Description: The user buffer is too small.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_USER_BUFFER_TO_SMALL</value>
    <Shadowing("ERROR_DS_USER_BUFFER_TO_SMALL")>
    Public Shared ReadOnly Property ERROR_DS_USER_BUFFER_TO_SMALL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_USER_BUFFER_TO_SMALL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATT_IS_NOT_ON_OBJ.
    ''' Description: The specified directory service attribute or value does not exist.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATT_IS_NOT_ON_OBJ</value>
    <Shadowing("ERROR_DS_ATT_IS_NOT_ON_OBJ")>
    Public Shared ReadOnly Property ERROR_DS_ATT_IS_NOT_ON_OBJ() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_IS_NOT_ON_OBJ"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ILLEGAL_MOD_OPERATION.
    ''' Description: The attempt to modify the object is not allowed.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ILLEGAL_MOD_OPERATION</value>
    <Shadowing("ERROR_DS_ILLEGAL_MOD_OPERATION")>
    Public Shared ReadOnly Property ERROR_DS_ILLEGAL_MOD_OPERATION() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ILLEGAL_MOD_OPERATION"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJ_TOO_LARGE.
    ''' Description: The specified object is too large.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJ_TOO_LARGE</value>
    <Shadowing("ERROR_DS_OBJ_TOO_LARGE")>
    Public Shared ReadOnly Property ERROR_DS_OBJ_TOO_LARGE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_TOO_LARGE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_BAD_INSTANCE_TYPE.
    ''' Description: The specified instance type is not valid.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_BAD_INSTANCE_TYPE</value>
    <Shadowing("ERROR_DS_BAD_INSTANCE_TYPE")>
    Public Shared ReadOnly Property ERROR_DS_BAD_INSTANCE_TYPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BAD_INSTANCE_TYPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_MASTERDSA_REQUIRED.
    ''' Description: The operation must be performed at a master DSA.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_MASTERDSA_REQUIRED</value>
    <Shadowing("ERROR_DS_MASTERDSA_REQUIRED")>
    Public Shared ReadOnly Property ERROR_DS_MASTERDSA_REQUIRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MASTERDSA_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJECT_CLASS_REQUIRED.
    ''' Description: The object class attribute must be specified.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJECT_CLASS_REQUIRED</value>
    <Shadowing("ERROR_DS_OBJECT_CLASS_REQUIRED")>
    Public Shared ReadOnly Property ERROR_DS_OBJECT_CLASS_REQUIRED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJECT_CLASS_REQUIRED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_MISSING_REQUIRED_ATT.
    ''' Description: A required attribute is missing.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_MISSING_REQUIRED_ATT</value>
    <Shadowing("ERROR_DS_MISSING_REQUIRED_ATT")>
    Public Shared ReadOnly Property ERROR_DS_MISSING_REQUIRED_ATT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_MISSING_REQUIRED_ATT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATT_NOT_DEF_FOR_CLASS.
    ''' Description: An attempt was made to modify an object to include an attribute that is not legal for its class.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATT_NOT_DEF_FOR_CLASS</value>
    <Shadowing("ERROR_DS_ATT_NOT_DEF_FOR_CLASS")>
    Public Shared ReadOnly Property ERROR_DS_ATT_NOT_DEF_FOR_CLASS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_NOT_DEF_FOR_CLASS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATT_ALREADY_EXISTS.
    ''' Description: The specified attribute is already present on the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATT_ALREADY_EXISTS</value>
    <Shadowing("ERROR_DS_ATT_ALREADY_EXISTS")>
    Public Shared ReadOnly Property ERROR_DS_ATT_ALREADY_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_ALREADY_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_ADD_ATT_VALUES.
    ''' Description: The specified attribute is not present, or has no values.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_ADD_ATT_VALUES</value>
    <Shadowing("ERROR_DS_CANT_ADD_ATT_VALUES")>
    Public Shared ReadOnly Property ERROR_DS_CANT_ADD_ATT_VALUES() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_ADD_ATT_VALUES"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SINGLE_VALUE_CONSTRAINT.
    ''' Description: Mutliple values were specified for an attribute that can have only one value.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SINGLE_VALUE_CONSTRAINT</value>
    <Shadowing("ERROR_DS_SINGLE_VALUE_CONSTRAINT")>
    Public Shared ReadOnly Property ERROR_DS_SINGLE_VALUE_CONSTRAINT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SINGLE_VALUE_CONSTRAINT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_RANGE_CONSTRAINT.
    ''' Description: A value for the attribute was not in the acceptable range of values.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_RANGE_CONSTRAINT</value>
    <Shadowing("ERROR_DS_RANGE_CONSTRAINT")>
    Public Shared ReadOnly Property ERROR_DS_RANGE_CONSTRAINT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_RANGE_CONSTRAINT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATT_VAL_ALREADY_EXISTS.
    ''' Description: The specified value is already present on the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATT_VAL_ALREADY_EXISTS</value>
    <Shadowing("ERROR_DS_ATT_VAL_ALREADY_EXISTS")>
    Public Shared ReadOnly Property ERROR_DS_ATT_VAL_ALREADY_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATT_VAL_ALREADY_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_REM_MISSING_ATT.
    ''' Description: The attribute cannot be removed because it is not present on the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_REM_MISSING_ATT</value>
    <Shadowing("ERROR_DS_CANT_REM_MISSING_ATT")>
    Public Shared ReadOnly Property ERROR_DS_CANT_REM_MISSING_ATT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_REM_MISSING_ATT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_REM_MISSING_ATT_VAL.
    ''' Description: The attribute value cannot be removed because it is not present on the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_REM_MISSING_ATT_VAL</value>
    <Shadowing("ERROR_DS_CANT_REM_MISSING_ATT_VAL")>
    Public Shared ReadOnly Property ERROR_DS_CANT_REM_MISSING_ATT_VAL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_REM_MISSING_ATT_VAL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ROOT_CANT_BE_SUBREF.
    ''' Description: The specified root object cannot be a subref.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ROOT_CANT_BE_SUBREF</value>
    <Shadowing("ERROR_DS_ROOT_CANT_BE_SUBREF")>
    Public Shared ReadOnly Property ERROR_DS_ROOT_CANT_BE_SUBREF() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ROOT_CANT_BE_SUBREF"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_CHAINING.
    ''' Description: Chaining is not available.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_CHAINING</value>
    <Shadowing("ERROR_DS_NO_CHAINING")>
    Public Shared ReadOnly Property ERROR_DS_NO_CHAINING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_CHAINING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_CHAINED_EVAL.
    ''' Description: The chained evaluation is not available.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_CHAINED_EVAL</value>
    <Shadowing("ERROR_DS_NO_CHAINED_EVAL")>
    Public Shared ReadOnly Property ERROR_DS_NO_CHAINED_EVAL() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_CHAINED_EVAL"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_PARENT_OBJECT.
    ''' Description: The operation could not be performed because the object's parent is either uninstantiated or deleted.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_PARENT_OBJECT</value>
    <Shadowing("ERROR_DS_NO_PARENT_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_NO_PARENT_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_PARENT_OBJECT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_PARENT_IS_AN_ALIAS.
    ''' Description: Having a parent that is an alias is not allowed. Directory Services does not permit nested aliases.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_PARENT_IS_AN_ALIAS</value>
    <Shadowing("ERROR_DS_PARENT_IS_AN_ALIAS")>
    Public Shared ReadOnly Property ERROR_DS_PARENT_IS_AN_ALIAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_PARENT_IS_AN_ALIAS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_MIX_MASTER_AND_REPS.
    ''' Description: While processing a request, an object was found that is either not instantiated or not writeable.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_MIX_MASTER_AND_REPS</value>
    <Shadowing("ERROR_DS_CANT_MIX_MASTER_AND_REPS")>
    Public Shared ReadOnly Property ERROR_DS_CANT_MIX_MASTER_AND_REPS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_MIX_MASTER_AND_REPS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CHILDREN_EXIST.
    ''' Description: The object cannot be deleted because it has subordinate objects present.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CHILDREN_EXIST</value>
    <Shadowing("ERROR_DS_CHILDREN_EXIST")>
    Public Shared ReadOnly Property ERROR_DS_CHILDREN_EXIST() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CHILDREN_EXIST"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJ_NOT_FOUND.
    ''' Description: The requested object is not present.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJ_NOT_FOUND</value>
    <Shadowing("ERROR_DS_OBJ_NOT_FOUND")>
    Public Shared ReadOnly Property ERROR_DS_OBJ_NOT_FOUND() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_NOT_FOUND"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ALIASED_OBJ_MISSING.
    ''' Description: The requested object cannot be found, but an alias was found.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ALIASED_OBJ_MISSING</value>
    <Shadowing("ERROR_DS_ALIASED_OBJ_MISSING")>
    Public Shared ReadOnly Property ERROR_DS_ALIASED_OBJ_MISSING() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ALIASED_OBJ_MISSING"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_BAD_NAME_SYNTAX.
    ''' Description: An invalid dn syntax has been specified.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_BAD_NAME_SYNTAX</value>
    <Shadowing("ERROR_DS_BAD_NAME_SYNTAX")>
    Public Shared ReadOnly Property ERROR_DS_BAD_NAME_SYNTAX() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_BAD_NAME_SYNTAX"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ALIAS_POINTS_TO_ALIAS.
    ''' Description: The object is an alias.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ALIAS_POINTS_TO_ALIAS</value>
    <Shadowing("ERROR_DS_ALIAS_POINTS_TO_ALIAS")>
    Public Shared ReadOnly Property ERROR_DS_ALIAS_POINTS_TO_ALIAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ALIAS_POINTS_TO_ALIAS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_DEREF_ALIAS.
    ''' Description: The object alias could not be dereferenced.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_DEREF_ALIAS</value>
    <Shadowing("ERROR_DS_CANT_DEREF_ALIAS")>
    Public Shared ReadOnly Property ERROR_DS_CANT_DEREF_ALIAS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DEREF_ALIAS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OUT_OF_SCOPE.
    ''' Description: The attempted operation is outside the scope of the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OUT_OF_SCOPE</value>
    <Shadowing("ERROR_DS_OUT_OF_SCOPE")>
    Public Shared ReadOnly Property ERROR_DS_OUT_OF_SCOPE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OUT_OF_SCOPE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJECT_BEING_REMOVED.
    ''' Description: The specified object can not be removed at this time.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJECT_BEING_REMOVED</value>
    <Shadowing("ERROR_DS_OBJECT_BEING_REMOVED")>
    Public Shared ReadOnly Property ERROR_DS_OBJECT_BEING_REMOVED() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJECT_BEING_REMOVED"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_DELETE_DSA_OBJ.
    ''' Description: The delete operation cannot be performed on a dsa object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_DELETE_DSA_OBJ</value>
    <Shadowing("ERROR_DS_CANT_DELETE_DSA_OBJ")>
    Public Shared ReadOnly Property ERROR_DS_CANT_DELETE_DSA_OBJ() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_DELETE_DSA_OBJ"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_GENERIC_ERROR.
    ''' Description: A directory service error has occurred.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_GENERIC_ERROR</value>
    <Shadowing("ERROR_DS_GENERIC_ERROR")>
    Public Shared ReadOnly Property ERROR_DS_GENERIC_ERROR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_GENERIC_ERROR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_DSA_MUST_BE_INT_MASTER.
    ''' Description: The operation can only be performed on an internal master dsa object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_DSA_MUST_BE_INT_MASTER</value>
    <Shadowing("ERROR_DS_DSA_MUST_BE_INT_MASTER")>
    Public Shared ReadOnly Property ERROR_DS_DSA_MUST_BE_INT_MASTER() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_DSA_MUST_BE_INT_MASTER"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CLASS_NOT_DSA.
    ''' Description: The object must be of class DSA.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CLASS_NOT_DSA</value>
    <Shadowing("ERROR_DS_CLASS_NOT_DSA")>
    Public Shared ReadOnly Property ERROR_DS_CLASS_NOT_DSA() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CLASS_NOT_DSA"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_INSUFF_ACCESS_RIGHTS.
    ''' Description: Insufficient access rights to perform the operation.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_INSUFF_ACCESS_RIGHTS</value>
    <Shadowing("ERROR_DS_INSUFF_ACCESS_RIGHTS")>
    Public Shared ReadOnly Property ERROR_DS_INSUFF_ACCESS_RIGHTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INSUFF_ACCESS_RIGHTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ILLEGAL_SUPERIOR.
    ''' Description: The object cannot be added because the parent is not on the list of possible superiors.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ILLEGAL_SUPERIOR</value>
    <Shadowing("ERROR_DS_ILLEGAL_SUPERIOR")>
    Public Shared ReadOnly Property ERROR_DS_ILLEGAL_SUPERIOR() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ILLEGAL_SUPERIOR"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_ATTRIBUTE_OWNED_BY_SAM.
    ''' Description: Access to the attribute is not permitted because the attribute is owned by the Security Accounts Manager.
    '''    (Security Accounts Manager (SAM) is a RPC interface for managing "well-known users" and domain users [wikipedia]
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_ATTRIBUTE_OWNED_BY_SAM</value>
    <Shadowing("ERROR_DS_ATTRIBUTE_OWNED_BY_SAM")>
    Public Shared ReadOnly Property ERROR_DS_ATTRIBUTE_OWNED_BY_SAM() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_ATTRIBUTE_OWNED_BY_SAM"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAME_TOO_MANY_PARTS.
    ''' Description: The name has too many parts.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAME_TOO_MANY_PARTS</value>
    <Shadowing("ERROR_DS_NAME_TOO_MANY_PARTS")>
    Public Shared ReadOnly Property ERROR_DS_NAME_TOO_MANY_PARTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_TOO_MANY_PARTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAME_TOO_LONG.
    ''' Description: The name is too long.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAME_TOO_LONG</value>
    <Shadowing("ERROR_DS_NAME_TOO_LONG")>
    Public Shared ReadOnly Property ERROR_DS_NAME_TOO_LONG() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_TOO_LONG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAME_VALUE_TOO_LONG.
    ''' Description: The name value is too long.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAME_VALUE_TOO_LONG</value>
    <Shadowing("ERROR_DS_NAME_VALUE_TOO_LONG")>
    Public Shared ReadOnly Property ERROR_DS_NAME_VALUE_TOO_LONG() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_VALUE_TOO_LONG"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAME_UNPARSEABLE.
    ''' Description: The directory service encountered an error parsing a name.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAME_UNPARSEABLE</value>
    <Shadowing("ERROR_DS_NAME_UNPARSEABLE")>
    Public Shared ReadOnly Property ERROR_DS_NAME_UNPARSEABLE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_UNPARSEABLE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NAME_TYPE_UNKNOWN.
    ''' Description: The directory service cannot get the attribute type for a name.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NAME_TYPE_UNKNOWN</value>
    <Shadowing("ERROR_DS_NAME_TYPE_UNKNOWN")>
    Public Shared ReadOnly Property ERROR_DS_NAME_TYPE_UNKNOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NAME_TYPE_UNKNOWN"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NOT_AN_OBJECT.
    ''' Description: The name does not identify an object; the name identifies a phantom.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NOT_AN_OBJECT</value>
    <Shadowing("ERROR_DS_NOT_AN_OBJECT")>
    Public Shared ReadOnly Property ERROR_DS_NOT_AN_OBJECT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NOT_AN_OBJECT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SEC_DESC_TOO_SHORT.
    ''' Description: The security descriptor is too short.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SEC_DESC_TOO_SHORT</value>
    <Shadowing("ERROR_DS_SEC_DESC_TOO_SHORT")>
    Public Shared ReadOnly Property ERROR_DS_SEC_DESC_TOO_SHORT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SEC_DESC_TOO_SHORT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SEC_DESC_INVALID.
    ''' Description: The security descriptor is invalid.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SEC_DESC_INVALID</value>
    <Shadowing("ERROR_DS_SEC_DESC_INVALID")>
    Public Shared ReadOnly Property ERROR_DS_SEC_DESC_INVALID() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SEC_DESC_INVALID"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_DELETED_NAME.
    ''' Description: Deleted name failed.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_DELETED_NAME</value>
    <Shadowing("ERROR_DS_NO_DELETED_NAME")>
    Public Shared ReadOnly Property ERROR_DS_NO_DELETED_NAME() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_DELETED_NAME"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SUBREF_MUST_HAVE_PARENT.
    ''' Description: The parent object of a subref must exist.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SUBREF_MUST_HAVE_PARENT</value>
    <Shadowing("ERROR_DS_SUBREF_MUST_HAVE_PARENT")>
    Public Shared ReadOnly Property ERROR_DS_SUBREF_MUST_HAVE_PARENT() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SUBREF_MUST_HAVE_PARENT"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NCNAME_MUST_BE_NC.
    ''' Description: The naming context for the object must be a naming context.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NCNAME_MUST_BE_NC</value>
    <Shadowing("ERROR_DS_NCNAME_MUST_BE_NC")>
    Public Shared ReadOnly Property ERROR_DS_NCNAME_MUST_BE_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NCNAME_MUST_BE_NC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CANT_ADD_SYSTEM_ONLY.
    ''' Description: It is only possible to add this object to a directory when the installation sequence is run.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CANT_ADD_SYSTEM_ONLY</value>
    <Shadowing("ERROR_DS_CANT_ADD_SYSTEM_ONLY")>
    Public Shared ReadOnly Property ERROR_DS_CANT_ADD_SYSTEM_ONLY() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CANT_ADD_SYSTEM_ONLY"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_CLASS_MUST_BE_CONCRETE.
    ''' Description: The requested class can not be added to the directory because it is an abstract class..
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_CLASS_MUST_BE_CONCRETE</value>
    <Shadowing("ERROR_DS_CLASS_MUST_BE_CONCRETE")>
    Public Shared ReadOnly Property ERROR_DS_CLASS_MUST_BE_CONCRETE() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_CLASS_MUST_BE_CONCRETE"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_INVALID_DMD.
    ''' Description: The schema object could not be found each time it was referenced during the installation sequence.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_INVALID_DMD</value>
    <Shadowing("ERROR_DS_INVALID_DMD")>
    Public Shared ReadOnly Property ERROR_DS_INVALID_DMD() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_INVALID_DMD"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_OBJ_GUID_EXISTS.
    ''' Description: Duplicate GUID passed during object creation.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_OBJ_GUID_EXISTS</value>
    <Shadowing("ERROR_DS_OBJ_GUID_EXISTS")>
    Public Shared ReadOnly Property ERROR_DS_OBJ_GUID_EXISTS() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_OBJ_GUID_EXISTS"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NOT_ON_BACKLINK.
    ''' Description: The specified object's back link is not on the object.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NOT_ON_BACKLINK</value>
    <Shadowing("ERROR_DS_NOT_ON_BACKLINK")>
    Public Shared ReadOnly Property ERROR_DS_NOT_ON_BACKLINK() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NOT_ON_BACKLINK"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_NO_CROSSREF_FOR_NC.
    ''' Description: No cross-reference for the      naming context could be found.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_NO_CROSSREF_FOR_NC</value>
    <Shadowing("ERROR_DS_NO_CROSSREF_FOR_NC")>
    Public Shared ReadOnly Property ERROR_DS_NO_CROSSREF_FOR_NC() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_NO_CROSSREF_FOR_NC"), SystemErrorCode)
        End Get
    End Property

    ''' <summary>
    ''' Exposes the public, constant field SystemErrorCode.ERROR_DS_SHUTTING_DOWN.
    ''' Description: The Operation could not be performed because the directory service is shutting down.
    ''' </summary>
    ''' <value>SystemErrorCode.ERROR_DS_SHUTTING_DOWN</value>
    <Shadowing("ERROR_DS_SHUTTING_DOWN")>
    Public Shared ReadOnly Property ERROR_DS_SHUTTING_DOWN() As SystemErrorCode
        Get
            Return CType(m_privateType.GetStaticField("ERROR_DS_SHUTTING_DOWN"), SystemErrorCode)
        End Get
    End Property

#End Region
End Class
End Namespace
