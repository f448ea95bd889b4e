Imports System.Runtime.InteropServices

Namespace Win32.Http
    ''' <summary>
    ''' Every function returns its status directly as the native error code, so check the return
    ''' value rather than the last Win32 error. Call HttpInitialize with HTTP_INITIALIZE_CONFIG
    ''' before the configuration functions, and match each successful call with HttpTerminate using
    ''' the same flags. Pass the service handle and overlapped arguments as IntPtr.Zero for
    ''' synchronous use. Each length argument is the byte size of the structure passed, as given by
    ''' Marshal.SizeOf. To query, call once with a zero-length output buffer so pReturnLength
    ''' receives the needed size, allocate that many bytes, then call again.
    ''' </summary>
    Public Module HttpApi

        ''' <summary>
        ''' The HttpSetServiceConfiguration function is used to store 
        ''' all services wide configuration information. Currently, two 
        ''' types of global configuration information are persisted in 
        ''' this version of HTTP.SYS: SSL Certificate information and URL 
        ''' Namespace reservations.
        ''' </summary>
        <DllImport("httpapi.dll", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Function HttpSetServiceConfiguration(ServiceIntPtr As IntPtr,
                                                ConfigId As HTTP_SERVICE_CONFIG_ID,
                                                ByRef configInformation As HTTP_SERVICE_CONFIG_URLACL_SET,
                                                ConfigInformationLength As Integer,
                                                pOverlapped As IntPtr) As SystemErrorCode
        End Function

        ''' <summary>
        ''' The HttpDeleteServiceConfiguration function deletes the specified 
        ''' configuration information from the store.
        ''' </summary>
        <DllImport("httpapi.dll", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Function HttpDeleteServiceConfiguration(ServiceIntPtr As IntPtr,
                                                ConfigId As HTTP_SERVICE_CONFIG_ID,
                                                ByRef configInformation As HTTP_SERVICE_CONFIG_URLACL_SET,
                                                ConfigInformationLength As Integer,
                                                pOverlapped As IntPtr) As SystemErrorCode
        End Function

        ''' <summary>
        ''' The HttpInitialize function Initializes the HTTP Server API driver 
        ''' and allocates the user mode data structures required to support the 
        ''' API on the calling application's behalf. Successful calls to this 
        ''' function open a handle to the HTTP API Server driver. For more 
        ''' information, see Server Application Lifetime and HttpTerminate. 
        ''' For the client-only case see the section Using the HTTP Server API 
        ''' on the HTTP Server API Reference page.
        ''' </summary>
        <DllImport("httpapi.dll", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Function HttpInitialize(version As HTTPAPI_VERSION,
                                 flags As HttpInitializeFlags,
                                        pReservedn As IntPtr) As SystemErrorCode
        End Function

        ''' <summary>
        ''' The HttpQueryServiceConfiguration function is used to query 
        ''' various types of global configuration information. In this release, 
        ''' two types of global configuration information are persisted in the 
        ''' URL Namespace.
        ''' </summary>
        <DllImport("httpapi.dll", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Function HttpQueryServiceConfiguration(
                            ServiceHandle As IntPtr,
                            ConfigId As HTTP_SERVICE_CONFIG_ID,
                            ByRef inputConfigInfo As HTTP_SERVICE_CONFIG_URLACL_QUERY,
                            InputConfigInfoLength As Integer,
                            pOutputConfigInfo As IntPtr,
                            OutputConfigInfoLength As Integer,
                            ByRef pReturnLength As Integer,
                            pOverlapped As IntPtr) As SystemErrorCode
        End Function

        ''' <summary>
        ''' The HttpTerminate function indicates that an application no longer 
        ''' requires HTTP services. The <see cref="HttpInitialize">HttpInitialize</see> 
        ''' function must previously have been called by the application.
        ''' </summary>
        <DllImport("httpapi.dll", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Function HttpTerminate(flags As HttpInitializeFlags,
                                        pReservedn As IntPtr) As SystemErrorCode
        End Function

    End Module

End Namespace
