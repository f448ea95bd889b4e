' Tests RestCall and QueryParameter: how a call joins its URL with added parameters, how each
' encoding method escapes a value, and how verbs and schemes become strings. A call is built from
' a verb and a URL, parameters are appended fluently, and ToUrlString, ToString and
' CreateHttpWebRequest read the finished state.
Imports System.ComponentModel
Imports ClrExtensions
Imports ClrExtensions.Net.Rest

Public Class RestTests

    <Fact>
    Public Sub RestCallFromAnAbsoluteUrlWithAddedParametersGivesTheUrlAndARequestWithItsMethod()
        Dim [call] = New RestCall(RestVerb.Post, "http://api.netflix.com/catalog/titles") _
            .AddParameter("term", "star trek", UrlEncodingMethod.UrlEncode) _
            .AddParameter("start_index", "0", UrlEncodingMethod.Clr)

        Assert.Equal("http://api.netflix.com/catalog/titles?term=star+trek&start_index=0", [call].ToUrlString())
        Dim request = [call].CreateHttpWebRequest()
        Assert.Equal("POST", request.Method)
        Assert.Equal([call].ToUrlString(), request.RequestUri.AbsoluteUri)
    End Sub

    <Theory>
    <InlineData(UrlEncodingMethod.Clr, "q=a+b%26c%3D%2F%3F!*(%27)%7E%C3%A9")>
    <InlineData(UrlEncodingMethod.OAuth, "q=a%20b%26c%3D%2F%3F%21%2A%28%27%29~%C3%A9")>
    Public Sub EachEncodingMethodEncodesReservedCharactersAndSpaces(encoding As UrlEncodingMethod, expected As String)
        ' The Clr form writes a space as + and leaves ! * ( ) as they are, but escapes the
        ' apostrophe and the tilde. The OAuth form writes %20 and escapes all of those except the
        ' tilde. Both write é as its UTF-8 bytes.
        Assert.Equal(expected, New QueryParameter("q", "a b&c=/?!*(')~é", encoding).ToString())
    End Sub

    <Theory>
    <InlineData("https://api.netflix.com:8443/catalog/titles?term=star%20trek&max_results=5",
                "https://api.netflix.com:8443/catalog/titles?term=star+trek&max_results=5&start_index=10")>
    <InlineData("http://api.netflix.com/catalog/titles/movies/70223746",
                "http://api.netflix.com/catalog/titles/movies/70223746?start_index=10")>
    Public Sub AUrlsOwnQueryIsKeptBeforeAddedParameters(url As String, expected As String)
        ' In the first case the URL's %20 comes out as +, so the URL's own query is decoded and
        ' written again. The port and path stay as given, and added parameters follow after &, or
        ' after ? when there was no query.
        Dim [call] = New RestCall(RestVerb.Get, url).AddParameter("start_index", "10", UrlEncodingMethod.Clr)
        Assert.Equal(expected, [call].ToUrlString())
        Assert.Equal("GET " & expected, [call].ToString())
    End Sub

    <Fact>
    Public Sub RestExtensionRejectsAVerbOrSchemeOutsideTheEnum()
        Assert.Equal("DELETE", RestVerb.Delete.ToMethodString())
        Assert.Equal("https", RestScheme.https.ToSchemeString())
        Assert.Throws(Of InvalidEnumArgumentException)(Function() CType(4, RestVerb).ToMethodString())
        Assert.Throws(Of InvalidEnumArgumentException)(Function() CType(2, RestScheme).ToSchemeString())
    End Sub

End Class
