''' <summary>
''' How a query parameter's value is encoded in a url.
''' </summary>
Public Enum UrlEncodingMethod
    ''' <summary>
    ''' The framework's own url encoding (WebUtility.UrlEncode): a space becomes "+", letters, digits
    ''' and - _ . ! * ( ) stay as they are, every other byte of the UTF-8 form becomes %XX.
    ''' </summary>
    Clr
    ''' <summary>
    ''' The percent-encoding that OAuth signatures need (RFC 3986): letters, digits and - . _ ~ stay
    ''' as they are, every other byte of the UTF-8 form, the space too, becomes %XX (upper-case hex).
    ''' </summary>
    OAuth
    ''' <summary>
    ''' The same method as Clr, under the name of the framework call it makes.
    ''' </summary>
    UrlEncode = Clr
End Enum
