Namespace Security.OAuth

    ''' <summary>
    ''' The ways an OAuth request can be signed
    ''' </summary>
    Public Enum SignatureTypes
        HMACSHA1
        PLAINTEXT
        RSASHA1
    End Enum

End Namespace
