' Tests URL reservations through the HTTP Server API wrappers, and one memory helper. The
' constructor initialises the API in configuration mode and Dispose terminates it; xUnit creates a
' new instance for each test, so every test sits between one initialise and one terminate.
' Reserve, Delete and Query wrap the set, delete and query calls for URL ACL entries, and the
' reservation test depends on the order: reserve, query by key, enumerate, delete, query again.
Imports System.Runtime.InteropServices
Imports ClrExtensions
Imports ClrExtensions.Win32
Imports ClrExtensions.Win32.Http

Public Class Win32Tests
    Implements IDisposable

    Private Const UrlAclInfo = HTTP_SERVICE_CONFIG_ID.HttpServiceConfigUrlAclInfo

    Public Sub New()
        HttpApi.HttpInitialize(HTTPAPI_VERSION.HTTPAPI_VERSION_1, HttpInitializeFlags.HTTP_INITIALIZE_CONFIG, IntPtr.Zero).ThrowOnError()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HttpApi.HttpTerminate(HttpInitializeFlags.HTTP_INITIALIZE_CONFIG, IntPtr.Zero).ThrowOnError()
    End Sub

    <Fact>
    Public Sub ReservesAUrlQueriesItExactlyAndByEnumerationThenDeletesIt()
        Dim acl = New UrlAcl("http://+:8080/job/", "Everyone", UrlPermission.Registration)
        Reserve(acl.Url, acl.ToSddl()).ThrowOnError()

        Dim found = Query(New HTTP_SERVICE_CONFIG_URLACL_QUERY With {.KeyDesc = Key(acl.Url)}).Value
        Assert.Equal(acl.Url, found.KeyDesc.pUrlPrefix)
        ' Registration for Everyone is stored as a generic-execute entry, the same one the ToSddl
        ' theory expects.
        Assert.Equal("D:(A;;GX;;;S-1-1-0)", found.ParamDesc.pStringSecurityDescriptor)

        Dim all = New Dictionary(Of String, String)
        Dim enumeration = New HTTP_SERVICE_CONFIG_URLACL_QUERY With {.QueryDesc = HTTP_SERVICE_CONFIG_QUERY_TYPE.HttpServiceConfigQueryNext}
        Dim item = Query(enumeration)
        While item.HasValue
            all.Add(item.Value.KeyDesc.pUrlPrefix, item.Value.ParamDesc.pStringSecurityDescriptor)
            ' Enumeration asks for item dwToken, counting up from 0, until Query returns Nothing.
            ' Reservations made by others are collected too, so only this URL's entry is checked.
            enumeration.dwToken += 1
            item = Query(enumeration)
        End While
        Assert.Equal(acl.ToSddl(), all(acl.Url))

        Delete(acl.Url).ThrowOnError()
        ' After Delete the keyed query fails, and the Win32Exception carries ERROR_FILE_NOT_FOUND.
        Dim gone = Assert.Throws(Of Win32Exception)(Sub() Query(New HTTP_SERVICE_CONFIG_URLACL_QUERY With {.KeyDesc = Key(acl.Url)}))
        Assert.Equal(SystemErrorCode.ERROR_FILE_NOT_FOUND, gone.ErrorCode)
    End Sub

    <Theory>
    <InlineData(UrlPermission.None, "Everyone", "D:")>
    <InlineData(UrlPermission.Registration, "Everyone", "D:(A;;GX;;;S-1-1-0)")>
    <InlineData(UrlPermission.Delegation, "NT AUTHORITY\NETWORK SERVICE", "D:(A;;GW;;;S-1-5-20)")>
    <InlineData(UrlPermission.All, "BUILTIN\Users", "D:(A;;GA;;;S-1-5-32-545)")>
    <InlineData(UrlPermission.Registration Or UrlPermission.Delegation, "Everyone", "D:(A;;GA;;;S-1-1-0)")>
    Public Sub ToSddlGrantsTheAccountItsPermission(permission As UrlPermission, account As String, expected As String)
        ' None gives an empty DACL, and a single permission gives GX or GW. All, or both flags
        ' together, give GA, each granted to the account's SID.
        Assert.Equal(expected, New UrlAcl("http://+:80/", account, permission).ToSddl())
    End Sub

    <Fact>
    Public Sub ZeroMemoryClearsOnlyTheGivenBytes()
        Dim buffer = Marshal.AllocHGlobal(16)
        Try
            Marshal.Copy(Enumerable.Repeat(CByte(&HFF), 16).ToArray(), 0, buffer, 16)
            ' buffer + 4 moves the pointer four bytes, so only bytes 4 to 11 are cleared and the
            ' four bytes at each end keep 255.
            KernelApi.ZeroMemory(buffer + 4, 8)
            Dim bytes(15) As Byte
            Marshal.Copy(buffer, bytes, 0, 16)
            Assert.Equal(New Byte() {255, 255, 255, 255, 0, 0, 0, 0, 0, 0, 0, 0, 255, 255, 255, 255}, bytes)
        Finally
            Marshal.FreeHGlobal(buffer)
        End Try
    End Sub

    Private Shared Function Key(url As String) As HTTP_SERVICE_CONFIG_URLACL_KEY
        Return New HTTP_SERVICE_CONFIG_URLACL_KEY With {.pUrlPrefix = url}
    End Function

    Private Shared Function Reserve(url As String, sddl As String) As SystemErrorCode
        Dim entry = New HTTP_SERVICE_CONFIG_URLACL_SET With {.KeyDesc = Key(url),
            .ParamDesc = New HTTP_SERVICE_CONFIG_URLACL_PARAM With {.pStringSecurityDescriptor = sddl}}
        ' The API takes the native size of the structure, from Marshal.SizeOf, along with the
        ' structure itself.
        Return HttpApi.HttpSetServiceConfiguration(IntPtr.Zero, UrlAclInfo, entry, Marshal.SizeOf(entry), IntPtr.Zero)
    End Function

    Private Shared Function Delete(url As String) As SystemErrorCode
        Dim entry = New HTTP_SERVICE_CONFIG_URLACL_SET With {.KeyDesc = Key(url)}
        Return HttpApi.HttpDeleteServiceConfiguration(IntPtr.Zero, UrlAclInfo, entry, Marshal.SizeOf(entry), IntPtr.Zero)
    End Function

    ''' <summary>
    ''' Queries by HttpApi's protocol: first for the size, then into a buffer of that size. Nothing
    ''' once an enumeration has no more items.
    ''' </summary>
    Private Shared Function Query(request As HTTP_SERVICE_CONFIG_URLACL_QUERY) As HTTP_SERVICE_CONFIG_URLACL_SET?
        Dim size = 0
        ' The first call passes a null buffer of length 0, so the needed length comes back in
        ' size. ThrowOnError lets ERROR_INSUFFICIENT_BUFFER pass here and throws for any other
        ' error.
        Dim code = HttpApi.HttpQueryServiceConfiguration(IntPtr.Zero, UrlAclInfo, request, Marshal.SizeOf(request), IntPtr.Zero, 0, size, IntPtr.Zero)
        If code = SystemErrorCode.ERROR_NO_MORE_ITEMS Then Return Nothing
        code.ThrowOnError(SystemErrorCode.ERROR_INSUFFICIENT_BUFFER)

        Dim buffer = Marshal.AllocHGlobal(size)
        Try
            ' size serves as both the buffer length and the returned length. The Finally frees the
            ' buffer only after PtrToStructure has copied the string fields into managed strings.
            HttpApi.HttpQueryServiceConfiguration(IntPtr.Zero, UrlAclInfo, request, Marshal.SizeOf(request), buffer, size, size, IntPtr.Zero).ThrowOnError()
            Return CType(Marshal.PtrToStructure(buffer, GetType(HTTP_SERVICE_CONFIG_URLACL_SET)), HTTP_SERVICE_CONFIG_URLACL_SET)
        Finally
            Marshal.FreeHGlobal(buffer)
        End Try
    End Function

End Class
