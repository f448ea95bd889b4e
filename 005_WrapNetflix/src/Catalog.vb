Public Class Catalog
    Private m_Connection As NetflixConnection

    ''' <summary>
    ''' Friend, so a Catalog is only created inside this library around an existing connection.
    ''' </summary>
    Friend Sub New(ByVal connection As NetflixConnection)
        m_Connection = connection
    End Sub

    Public Function IndexStream() As IO.StreamReader
        'Responds with an XML representation of the catalog titles index.
        Return Connection.RequestCatalogStream(NetflixUrls.GetCatalogTitlesIndex())
    End Function

    Public Function TitleSearch(ByVal searchTerm As String) As CatalogTitles
        ' Using default paging paramters
        Return TitleSearch(searchTerm, Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Passing Nothing for either paging value leaves that choice to the service's default.
    ''' </summary>
    Public Function TitleSearch(ByVal searchTerm As String, ByVal startIndex As Integer?, ByVal maxResultsPerPage As Integer?) As CatalogTitles
        'The catalog always returns ​Complete Title objects. Failed searches return an empty <catalog_titles> document.
        Dim source = Connection.RequestCatalogBase(NetflixUrls.GetCatalogTitles(searchTerm, startIndex, maxResultsPerPage))
        Return New CatalogTitles(source)
    End Function

    Public Function TitlesForAutocomplete(ByVal searchTerm As String) As List(Of String)
        'The Catalog Titles Autocomplete REST call allows you to access a list of movie titles that are intended to match the title a user has begun to type in a search box.
        'This does not return full catalog titles but only simple strings. That’s why this function just returns a list of strings.
        Dim source = Connection.RequestCatalogBase(NetflixUrls.GetCatalogTitlesAutocomplete(searchTerm))


        ' An empty or malformed response makes Parse throw XmlException.
        Dim doc = XDocument.Parse(source)
        ' The descendant axis gathers every <title> at any depth, and a title lacking a short
        ' attribute adds Nothing to the list.
        Dim titles = From node In doc...<title> Select node.@short
        Return titles.ToList

    End Function

    Public ReadOnly Property Connection() As NetflixConnection
        Get
            Return m_Connection
        End Get
    End Property
    
End Class
