' Stand-in for the Netflix REST API server (api.netflix.com), which can no longer be had.
' It serves the catalog resources WrapNetflix calls from an XML data file (Catalog.xml): the title
' search paged by start_index and max_results, autocomplete, the titles index and one title by its
' id url (404 for an unknown one). It listens on 127.0.0.1 and takes absolute-form requests, as a
' proxy gets them, so clients keep naming api.netflix.com. Past its daily request limit it answers
' 403 with the error code header the service sent.
Imports System.Net
Imports System.Net.Sockets

Public Class ApiServer
    Implements IDisposable

    Private Const MaxResultsAllowed As Integer = 100

    Private ReadOnly m_Listener As TcpListener
    Private ReadOnly m_Titles As List(Of XElement)
    Private ReadOnly m_DailyLimit As Integer
    Private m_Day As Date
    Private m_RequestCount As Integer

    ''' <summary>
    ''' Loads the catalog and starts listening on 127.0.0.1 at port (0 picks a free one).
    ''' </summary>
    Public Sub New(ByVal dataFile As String, ByVal dailyLimit As Integer, ByVal port As Integer)
        m_Titles = XDocument.Load(dataFile).Root.Elements("catalog_title").ToList()
        m_DailyLimit = dailyLimit
        m_Listener = New TcpListener(IPAddress.Loopback, port)
        m_Listener.Start()
        Dim acceptThread As New Threading.Thread(AddressOf AcceptLoop)
        acceptThread.IsBackground = True
        acceptThread.Start()
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(m_Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = m_Listener.AcceptTcpClient()
                Threading.ThreadPool.QueueUserWorkItem(Sub(state) Serve(client))
            Loop
        Catch ex As SocketException
            ' Stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' Reads one request (request line and headers; the calls carry no body), answers it and
    ''' closes the connection.
    ''' </summary>
    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New IO.StreamReader(stream, Text.Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            If requestLine Is Nothing Then Return

            Dim host As String = "api.netflix.com"
            Dim header As String = reader.ReadLine()
            While Not String.IsNullOrEmpty(header)
                If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
                header = reader.ReadLine()
            End While

            Dim target As String = requestLine.Split(" "c)(1)
            Dim reply As Reply = Answer(If(target.StartsWith("/"), New Uri("http://" & host & target), New Uri(target)))

            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(reply.Body)
            Dim head As String = String.Format("HTTP/1.1 {0} {1}" & vbCrLf & "Content-Type: {2}; charset=utf-8" & vbCrLf &
                                               "Content-Length: {3}" & vbCrLf & "Connection: close" & vbCrLf & "{4}" & vbCrLf,
                                               reply.Status, reply.Reason, reply.ContentType, body.Length, reply.ExtraHeader)
            Dim headBytes As Byte() = Text.Encoding.ASCII.GetBytes(head)
            stream.Write(headBytes, 0, headBytes.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub

    Private Function Answer(ByVal url As Uri) As Reply
        SyncLock m_Titles
            If m_Day <> Date.Today Then
                m_Day = Date.Today
                m_RequestCount = 0
            End If
            m_RequestCount += 1
            If m_RequestCount > m_DailyLimit Then
                Return New Reply(403, "Forbidden", "text/html", "<h1>Developer Over Rate</h1>",
                                 "X-Mashery-Error-Code: ERR_403_DEVELOPER_OVER_RATE" & vbCrLf)
            End If
        End SyncLock

        Dim query As Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(url.Query)
        Select Case url.AbsolutePath
            Case "/catalog/titles"
                Return Xml(Search(If(query("term"), ""), CInt(If(query("start_index"), "0")), CInt(If(query("max_results"), "25"))))
            Case "/catalog/titles/autocomplete"
                Return Xml(Autocomplete(If(query("term"), "")))
            Case "/catalog/titles/index"
                Return New Reply(200, "OK", "text/xml", Index(), "")
        End Select

        Dim title As XElement = m_Titles.FirstOrDefault(Function(t) New Uri(t.Element("id").Value).AbsolutePath = url.AbsolutePath)
        If title Is Nothing Then
            Return New Reply(404, "Not Found", "text/xml",
                             "<status><status_code>404</status_code><message>Title not found</message></status>", "")
        End If
        Return Xml(title)
    End Function

    ''' <summary>
    ''' Titles whose regular title holds the term (any case), maxResults (at most 100) from startIndex.
    ''' </summary>
    Private Function Search(ByVal term As String, ByVal startIndex As Integer, ByVal maxResults As Integer) As XElement
        Dim matches As List(Of XElement) = m_Titles.Where(
            Function(t) t.Element("title").@regular.IndexOf(term, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
        Dim pageSize As Integer = Math.Min(maxResults, MaxResultsAllowed)
        Return New XElement("catalog_titles",
                            New XElement("number_of_results", matches.Count),
                            New XElement("start_index", startIndex),
                            New XElement("results_per_page", pageSize),
                            matches.Skip(startIndex).Take(pageSize))
    End Function

    ''' <summary>
    ''' The short titles that start with the term (any case).
    ''' </summary>
    Private Function Autocomplete(ByVal term As String) As XElement
        Return New XElement("autocomplete",
                            From t In m_Titles
                            Where t.Element("title").@short.StartsWith(term, StringComparison.OrdinalIgnoreCase)
                            Select New XElement("autocomplete_item", New XElement("title", New XAttribute("short", t.Element("title").@short))))
    End Function

    ''' <summary>
    ''' Every title's id and title, one entry a line.
    ''' </summary>
    Private Function Index() As String
        Dim text As New Text.StringBuilder()
        text.AppendLine("<?xml version=""1.0"" encoding=""utf-8""?>")
        text.AppendLine("<catalog_titles_index>")
        For Each t As XElement In m_Titles
            text.AppendLine(New XElement("title_index_item", t.Element("id"),
                                         New XElement("title", t.Element("title").@regular)).ToString(SaveOptions.DisableFormatting))
        Next
        text.AppendLine("</catalog_titles_index>")
        Return text.ToString()
    End Function

    Private Shared Function Xml(ByVal content As XElement) As Reply
        Return New Reply(200, "OK", "text/xml", content.ToString(), "")
    End Function

    Private Class Reply
        Public ReadOnly Status As Integer
        Public ReadOnly Reason As String
        Public ReadOnly ContentType As String
        Public ReadOnly Body As String
        Public ReadOnly ExtraHeader As String

        Public Sub New(ByVal status As Integer, ByVal reason As String, ByVal contentType As String,
                       ByVal body As String, ByVal extraHeader As String)
            Me.Status = status
            Me.Reason = reason
            Me.ContentType = contentType
            Me.Body = body
            Me.ExtraHeader = extraHeader
        End Sub
    End Class

End Class
