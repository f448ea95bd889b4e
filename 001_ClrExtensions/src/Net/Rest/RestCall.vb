Namespace Net.Rest

    ''' <summary>
    ''' A call to a REST resource: a verb and a url made of scheme, root, path and query parameters
    ''' </summary>
    Public Class RestCall

        Private ReadOnly m_Verb As RestVerb
        Private ReadOnly m_Scheme As RestScheme
        Private ReadOnly m_Root As String
        Private ReadOnly m_Path As String
        Private ReadOnly m_Query As New QueryParameterCollection

        ''' <summary>
        ''' A call to an absolute http or https url; its query, if any, becomes query parameters
        ''' </summary>
        ''' <param name="url">e.g. http://api.netflix.com/catalog/titles?term=star%20trek</param>
        Public Sub New(ByVal verb As RestVerb, ByVal url As String)
            Dim uri As New Uri(url)
            m_Verb = verb
            m_Scheme = CType([Enum].Parse(GetType(RestScheme), uri.Scheme, True), RestScheme)
            m_Root = uri.Authority
            m_Path = uri.AbsolutePath

            Dim values As New System.Collections.Specialized.NameValueCollection
            For Each pair As String In uri.Query.TrimStart("?"c).Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim parts = pair.Split({"="c}, 2)
                values.Add(System.Net.WebUtility.UrlDecode(parts(0)), If(parts.Length > 1, System.Net.WebUtility.UrlDecode(parts(1)), ""))
            Next
            m_Query.AddRange(values)
        End Sub

        Public ReadOnly Property Verb() As RestVerb
            Get
                Return m_Verb
            End Get
        End Property

        ''' <summary>
        ''' The HTTP method of the verb, e.g. "GET"
        ''' </summary>
        Public ReadOnly Property HttpMethod() As String
            Get
                Return m_Verb.ToMethodString
            End Get
        End Property

        Public ReadOnly Property Scheme() As RestScheme
            Get
                Return m_Scheme
            End Get
        End Property

        ''' <summary>
        ''' The host, with its port where the url gives one that is not the scheme's default
        ''' </summary>
        Public ReadOnly Property Root() As String
            Get
                Return m_Root
            End Get
        End Property

        ''' <summary>
        ''' The path from the root on, starting with "/"
        ''' </summary>
        Public ReadOnly Property Path() As String
            Get
                Return m_Path
            End Get
        End Property

        ''' <summary>
        ''' Adds a query parameter
        ''' </summary>
        ''' <returns>this call, so that calls can be chained</returns>
        Public Function AddParameter(ByVal name As String, ByVal value As String, ByVal encoding As UrlEncodingMethod) As RestCall
            m_Query.Add(New QueryParameter(name, value, encoding))
            Return Me
        End Function

        ''' <summary>
        ''' scheme://root/path?name=value&amp;name=value
        ''' </summary>
        Public Function ToUrlString() As String
            Dim url As String = m_Scheme.ToSchemeString & "://" & m_Root & m_Path
            If m_Query.Count = 0 Then Return url
            Return url & "?" & String.Join("&", m_Query.Select(Function(p) p.ToString))
        End Function

        Public Function ToUri() As Uri
            Return New Uri(ToUrlString)
        End Function

        ''' <summary>
        ''' The method and the url, e.g. "GET http://api.netflix.com/catalog/titles"
        ''' </summary>
        Public Overrides Function ToString() As String
            Return HttpMethod & " " & ToUrlString()
        End Function

        ''' <summary>
        ''' A request for the url with the call's method; nothing is sent until it is used
        ''' </summary>
        Public Function CreateHttpWebRequest() As System.Net.HttpWebRequest
            Dim request = CType(System.Net.WebRequest.Create(ToUri), System.Net.HttpWebRequest)
            request.Method = HttpMethod
            Return request
        End Function

    End Class

End Namespace
