' Stand-in for the Netflix REST API server (api.netflix.com), which can no longer be had.
' Usage: NetflixApi.exe [port]. It serves Catalog.xml on 127.0.0.1 and answers requests sent to
' it as a proxy, so clients reach it through http_proxy=http://127.0.0.1:port.
Imports System.Configuration

Module Program

    Sub Main(ByVal args As String())
        Dim port As Integer = CInt(If(args.Length > 0, args(0), ConfigurationManager.AppSettings("Port")))
        Dim limit As Integer = CInt(ConfigurationManager.AppSettings("DailyRequestLimit"))
        Dim dataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Catalog.xml")

        Using server As New ApiServer(dataFile, limit, port)
            Console.WriteLine("Netflix API stand-in on http://127.0.0.1:{0}/ (Ctrl+C stops it)", server.Port)
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

End Module
