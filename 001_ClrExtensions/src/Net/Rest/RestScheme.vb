Namespace Net.Rest

    ''' <summary>
    ''' The url scheme of a REST call (see RestExtension.ToSchemeString)
    ''' </summary>
    Public Enum RestScheme
        Http
        https
    End Enum

End Namespace
