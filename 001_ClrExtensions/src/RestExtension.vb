Imports ClrExtensions.Net.Rest

Public Module RestExtension

    ''' <summary>
    ''' The HTTP method of a verb: "GET", "POST", "PUT" or "DELETE"
    ''' </summary>
    ''' <exception cref="ComponentModel.InvalidEnumArgumentException">value is none of the verbs</exception>
    <Extension()>
    Public Function ToMethodString(ByVal value As RestVerb) As String
        Select Case value
            Case RestVerb.Get : Return "GET"
            Case RestVerb.Post : Return "POST"
            Case RestVerb.Put : Return "PUT"
            Case RestVerb.Delete : Return "DELETE"
        End Select
        Throw New ComponentModel.InvalidEnumArgumentException("value", CInt(value), GetType(RestVerb))
    End Function

    ''' <summary>
    ''' The url scheme of a RestScheme: "http" or "https"
    ''' </summary>
    ''' <exception cref="ComponentModel.InvalidEnumArgumentException">value is none of the schemes</exception>
    <Extension()>
    Public Function ToSchemeString(ByVal value As RestScheme) As String
        Select Case value
            Case RestScheme.Http : Return "http"
            Case RestScheme.https : Return "https"
        End Select
        Throw New ComponentModel.InvalidEnumArgumentException("value", CInt(value), GetType(RestScheme))
    End Function

End Module
