Namespace Win32.Http

    ''' <summary>
    ''' Members take the implicit values 0, 1 and 2, which must match the native numbering because
    ''' ConfigId is passed straight to httpapi.dll. Reordering or inserting members changes which
    ''' store is addressed.
    ''' </summary>
    Public Enum HTTP_SERVICE_CONFIG_ID
        HttpServiceConfigIPListenList
        HttpServiceConfigSSLCertInfo
        HttpServiceConfigUrlAclInfo
    End Enum

    ''' <summary>
    ''' Exact is 0 and Next is 1. Keep this order for the same reason.
    ''' </summary>
    Public Enum HTTP_SERVICE_CONFIG_QUERY_TYPE
        HttpServiceConfigQueryExact
        HttpServiceConfigQueryNext
    End Enum

    <Flags()>
    Public Enum HttpInitializeFlags As UInteger
        ''' <summary>
        ''' Initialize HTTP server APIs.
        ''' </summary>
        HTTP_INITIALIZE_SERVER = &H1

        ''' <summary>
        ''' Initialize HTTP configuration APIs. Note that this flag does 
        ''' not start the HTTP service that provides configuration 
        ''' information.
        ''' </summary>        
        HTTP_INITIALIZE_CONFIG = &H2

    End Enum

    <Flags()>
    Public Enum UrlPermission As Integer
        ''' <summary>
        ''' Because the enum has the Flags attribute, HasFlag(None) is always True, so test for None
        ''' by equality.
        ''' </summary>
        None = 0
        ''' <summary>
        ''' Registration of addresses only.
        ''' </summary>
        Registration = 1
        ''' <summary>
        ''' Delegation of addresses only.
        ''' </summary>
        Delegation = 2
        ''' <summary>
        ''' Registration and delegation of addresses.
        ''' </summary>
        All = Registration Or Delegation
    End Enum

    ''' <summary>
    ''' Passed ByRef to native code, so field order and types must stay as declared. A VB structure
    ''' is laid out sequentially by default.
    ''' </summary>
    Public Structure HTTP_SERVICE_CONFIG_URLACL_QUERY
        ''' <summary>
        ''' Specifies which URL reservation in the store will 
        ''' be queried when multiple entries might match. For 
        ''' more information, see the second block of text 
        ''' after Table 1 in the Remarks section.
        ''' </summary>
        Public QueryDesc As HTTP_SERVICE_CONFIG_QUERY_TYPE
        ''' <summary>
        ''' Match key for out configInformation.
        ''' </summary>
        Public KeyDesc As HTTP_SERVICE_CONFIG_URLACL_KEY
        ''' <summary>
        ''' Used only with HttpServiceConfigQueryNext. It is the index of the entry to return,
        ''' starting at 0 and increasing by one per call until no more items remain.
        ''' </summary>
        Public dwToken As Integer
    End Structure

    Public Structure HTTP_SERVICE_CONFIG_URLACL_SET
        ''' <summary>
        ''' Key for the URL that is being queried or set. For
        ''' common usage scenarios, see the notes in the information 
        ''' section.
        ''' </summary>
        Public KeyDesc As HTTP_SERVICE_CONFIG_URLACL_KEY
        ''' <summary>
        ''' Security descriptor parameter for the handler.
        ''' </summary>
        Public ParamDesc As HTTP_SERVICE_CONFIG_URLACL_PARAM
    End Structure

    Public Structure HTTPAPI_VERSION
        Public HttpApiMajorVersion As UShort
        Public HttpApiMinorVersion As UShort

        Public Shared ReadOnly HTTPAPI_VERSION_1 As New HTTPAPI_VERSION With {.HttpApiMajorVersion = 1}
        Public Shared ReadOnly HTTPAPI_VERSION_2 As New HTTPAPI_VERSION With {.HttpApiMajorVersion = 2}
    End Structure

    Public Structure HTTP_SERVICE_CONFIG_URLACL_KEY
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)>
        Public pUrlPrefix As String
    End Structure

    Public Structure HTTP_SERVICE_CONFIG_URLACL_PARAM
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)>
        Public pStringSecurityDescriptor As String
    End Structure

End Namespace
