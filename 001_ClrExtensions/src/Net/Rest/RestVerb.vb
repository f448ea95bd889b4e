Namespace Net.Rest

    ''' <summary>
    ''' The HTTP method of a REST call (see RestExtension.ToMethodString)
    ''' </summary>
    Public Enum RestVerb
        [Get]
        Post
        Put
        Delete
    End Enum

End Namespace
