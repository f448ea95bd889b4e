Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents the catalog. See  <see href="http://developer.netflix.com/docs/REST_API_Reference#Catalog">Catalog Resources</see>.
''' </summary>
''' <remarks>
''' Used as the entry point for catalog resources.
''' <br/>
''' <example>
''' <code><![CDATA[
'''  ' Get IOD resources
'''  Dim netflix As New NetflixConnection()
'''  Dim iod As InstantWatcher = netflix.InstantWatcher()
'''
'''  ' Search the entire catalog
'''  Dim searchResults As CatalogTitleCollection = netflix.Catalog.TitleSearch("terminator", 2)
'''
'''  ' Iterate on the search results
'''  For Each title As CatalogTitle In searchResults
'''    ' Identify by type
'''    If TypeOf title Is CatalogMovie Then
'''      ' Cast to CatalogMovie
'''      Dim movie As CatalogMovie = DirectCast(title, CatalogMovie)
'''
'''      ' Present movie's synopsis link
'''      Console.WriteLine("Synopsis link " & movie.SynopsisLink.Id)
'''    End If
'''  Next
''' ]]></code>
''' </example>
''' </remarks>
Public Class Catalog

#Region " Private Fields "

  ''' <summary>
  ''' Set once in the constructor. Every request this catalog makes goes through this connection.
  ''' </summary>
  Private m_Connection As NetflixConnection

#End Region

#Region " Construction "

  ''' <summary>
  ''' Constructor
  ''' </summary>
  ''' <param name="connection">The <see cref="NetflixConnection">NetflixConnection</see> object used for constructing requests.</param>
  ''' <remarks>
  ''' The <see cref="Catalog">Catalog</see> object is created and returned as a member 
  ''' of a <see cref="NetflixConnection">NetflixConnection</see> object.
  ''' </remarks>
  Friend Sub New(ByVal connection As NetflixConnection)
    m_Connection = connection
  End Sub

#End Region
#Region " Public Methods "
  ''' <summary>
  ''' Opens the catalog titles index as a text stream. The caller owns the reader and must dispose
  ''' it, as DownloadIndex does with Using.
  ''' </summary>
  Public Function IndexStream() As IO.StreamReader
    Return Connection.RequestResourceStream(NetflixUrls.GetCatalogTitlesIndex())
  End Function

#End Region

#Region " Title Search "

  ''' <summary>
  ''' Copies the whole index into filename, creating or overwriting the file. Lines are rewritten
  ''' with WriteLine, so the file gets the platform's newline whatever the stream used.
  ''' </summary>
  Public Sub DownloadIndex(ByVal filename As String)
    Using fromNetflix As IO.StreamReader = IndexStream()
      Using toDisk As New IO.StreamWriter(IO.File.Create(filename))
        Dim strBuffer As String

        ' ReadLine returns Nothing only at the end of the stream. An empty line comes back as ""
        ' and is still written.
        strBuffer = fromNetflix.ReadLine
        While strBuffer IsNot Nothing
          toDisk.WriteLine(strBuffer)
          strBuffer = fromNetflix.ReadLine
        End While

      End Using
    End Using
  End Sub

  ''' <summary>
  ''' Performs a search across the catalog.
  ''' </summary>
  ''' <param name="searchTerm">The search term.</param>
  ''' <param name="maxResults">The maximum number to return.</param>
  ''' <returns>A <see cref="CatalogTitleCollection">CatalogTitleCollection</see> object containing the search results.</returns>
  ''' <remarks>
  ''' The maximum number of search results that are possible is set by Netflix. If maxResults exceeds that value, you will get only the maximum number allowed.
  ''' 
  ''' <example>
  ''' <code><![CDATA[
  ''' ' Perform the search
  ''' Dim results As CatalogTitleCollection = netflix.Catalog.TitleSearch("Outrageous Fortune")
  ''' 
  ''' ' Write the list of movies
  ''' For Each t As CatalogTitle In results
  '''   If TypeOf t is CatalogMovie Then
  '''      ' Cast to CatalogMovie
  '''      Dim movie As CatalogMovie = DirectCast(t, CatalogMovie)
  '''   
  '''      ' Write the movie name
  '''      Console.WriteLine(movie.Title)
  '''   End If
  ''' Next
  ''' ]]></code>
  ''' </example>
  ''' </remarks>
  Public Function TitleSearch(ByVal searchTerm As String, ByVal maxResults As Integer) As CatalogTitleCollection

    ' Pages are requested with at most 100 titles each, and each page asks only for what is still
    ' missing. With maxResults 250, it asks for 100, 100, then 50 at starts 0, 100 and 200.
    Dim CurrentPage As XElement
    Dim results As New List(Of CatalogTitle)
    Dim currentStart As Integer = 0

    Do
      CurrentPage = Connection.RequestXmlResource(NetflixUrls.GetCatalogTitles(searchTerm, currentStart, _
                  Math.Min(100, maxResults - results.Count)))

      ' An empty page ends the search, so fewer matches than maxResults returns only what the
      ' service has.
      If CurrentPage.<catalog_title>.Count = 0 Then
        Exit Do
      End If

      For Each node As XElement In CurrentPage.<catalog_title>
        results.Add(CatalogTitle.ParseEntry(Connection, node))
        ' Stops partway through a page once the limit is reached. The rest of that page is
        ' dropped.
        If results.Count >= maxResults Then
          Exit For
        End If
      Next

      ' Exit For only leaves the page, so the paging loop needs its own exit.
      If results.Count >= maxResults Then
        Exit Do
      End If

      ' Advances by the count actually returned rather than the count requested, so a short page
      ' skips no titles.
      currentStart += CurrentPage.<catalog_title>.Count
    Loop

    Return New CatalogTitleCollection(results)
  End Function

#End Region

#Region " Get Catalog Title "

  ''' <summary>
  ''' Fetches a catalog title by netflix id.
  ''' </summary>
  ''' <param name="id">The netflix id.</param>
  ''' <returns>A <see cref="CatalogTitle">CatalogTitle</see> object that represents the title.</returns>
  ''' <remarks>
  ''' <example>
  ''' <code><![CDATA[
  ''' ' Get the title
  ''' Dim title As CatalogTitle = netflix.Catalog.GetTitle("http://api.netflix.com/catalog/titles/movies/70223746")
  ''' 
  ''' ' Check for success
  ''' If title IsNot Nothing Then
  '''   ' Check type
  '''   If TypeOf title Is CatalogMovie Then
  '''     Dim movie As CatalogMovie = DirectCast(title, CatalogMovie)
  '''   
  '''     ' Do something
  '''     Console.WriteLine(movie.SynopsisLink.Id)
  '''   End If
  ''' End If
  ''' ]]></code>
  ''' </example>
  ''' </remarks>
  Public Function GetTitle(ByVal id As String) As CatalogTitle
    ' The id is the full title url and is requested as is with GET. ParseEntry then picks the
    ' subclass from the response's own id.
    Dim node As XElement = Connection.RequestXmlResource(New ClrExtensions.Net.Rest.RestCall(ClrExtensions.Net.Rest.RestVerb.Get, id))
    Return CatalogTitle.ParseEntry(Connection, node)
  End Function


#End Region

#Region " Title Autocompletion "
  ''' <summary>
  ''' Fetches the short titles offered as completions for a search term.
  ''' </summary>
  ''' <param name="searchTerm">The partial search term.</param>
  ''' <returns>A list of short titles.</returns>
  Public Function TitlesForAutocomplete(ByVal searchTerm As String) As List(Of String)
    Dim title As String
    Dim xml As XDocument

    ' The response text is parsed here. Each title element at any depth gives its short attribute
    ' in document order, and one without that attribute gives Nothing.
    title = Connection.RequestResource(NetflixUrls.GetCatalogTitlesAutocomplete(searchTerm))
    xml = XDocument.Parse(title)

    Return (From node In xml...<title> _
            Select node.@short).ToList
  End Function

#End Region

#Region " Internal Properties "

  ''' <summary>
  ''' Gets the connection associated with the enclosing object.
  ''' </summary>
  ''' <returns>A <see cref="NetflixConnection">NetflixConnection</see> object.</returns>
  ''' <remarks>
  ''' The <see cref="Connection">Connection</see> is set in the constructor, "tunneling" it from the calling object. The connection is 
  ''' used to construct requests and is tied to a specific oauth token and secret.
  ''' </remarks>
  Friend ReadOnly Property Connection() As NetflixConnection
    Get
      Return m_Connection
    End Get
  End Property

#End Region

End Class
