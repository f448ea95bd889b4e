Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a master for a number of release cycles, each containing the same content. 
''' <example>
''' The television version of M*A*S*H constitutes a title.
''' </example>
''' </summary>
''' <remarks>
''' A title is an aggregation of common media. They exist in three 
''' variants: <see cref="CatalogMovie">theatrical movie</see>, <see cref="CatalogSeries">tv series</see>, 
''' and <see cref="CatalogProgram">general programming</see>. In reality, the 
''' metadata is what Netflix sells rights on, and the title refers 
''' to a collection of the same content. Releases of a title are 
''' further divided into discs (also known as DVD titles).
''' <para/>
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
Public MustInherit Class CatalogTitle
  Inherits NetflixResource

#Region " Netflix Id Url "
  ''' <summary>
  ''' Gets the netflix id url used to create rest requests.
  ''' </summary>
  ''' <value>String</value>
  ''' <returns>String containing Netflix id Url.</returns>
  ''' <remarks>
  ''' This value is read only. The id value is supplied by Netflix, in its
  ''' atom response, and parsed by WrapNetflix.
  ''' </remarks>
  Public Overrides ReadOnly Property Id() As String
    Get
      ' Text of the first id child, or Nothing when there is none. ParseEntry chose the subclass
      ' from this same value.
      Return Source.<id>.Value
    End Get
  End Property
#End Region

#Region " Title "

  ''' <summary>
  ''' Contains the official title of the requested resource.
  ''' </summary>
  ''' <value>String</value>
  ''' <returns>String containing the resource's title</returns>
  ''' <remarks>
  ''' There's usually more than one title represented in the 
  ''' catalog, per <see cref="CatalogDisc">CatalogDisc</see>, some 
  ''' are titles derived from other titles. These sub titles would 
  ''' be represented by season, as in "The simpsons Season 1". This 
  ''' field would appear as "Season 1" and the disc title as "The Simpsons"
  ''' </remarks>
  Public Overrides ReadOnly Property Title() As String
    Get
      ' The regular attribute of the first title child. It is Nothing when either is missing.
      Return Source.<title>.@regular
    End Get
  End Property

  ''' <summary>
  ''' In reality, the metadata is what Netflix sells rights on, and the 
  ''' title refers to a collection of the same content. Releases of a title 
  ''' are further divided into discs (also known as DVD titles).
  ''' </summary>
  ''' <value>String</value>
  ''' <returns>
  ''' String containing Netflix id url constituting a unique reference to this 
  ''' object.
  ''' </returns>
  ''' <remarks>
  ''' This reference is provided by Netflix, and parsed by WrapNetflix.
  ''' </remarks>
  Public ReadOnly Property TitleRef() As String
    Get
      ' Falls back to this title's own Id when no link carries the catalog/title rel, so a url is
      ' returned either way.
      If FindRelLink("http://schemas.netflix.com/catalog/title") IsNot Nothing Then
        Return FindRelLink("http://schemas.netflix.com/catalog/title").Id
      Else
        Return Id
      End If
    End Get
  End Property

  ''' <summary>
  ''' Nothing when no such link exists. Unlike TitleRef, there is no fallback to Id.
  ''' </summary>
  Public ReadOnly Property TitleRefNode() As ResourceLink
    Get
      Return FindRelLink("http://schemas.netflix.com/catalog/title")
    End Get
  End Property

  ''' <summary>
  ''' Exposes the Netflix short title. Used to 
  ''' disambiguate two objects with identical 
  ''' titles.
  ''' </summary>
  ''' <value>String</value>
  ''' <returns>The short title.</returns>
  ''' <remarks>
  ''' Netflix provides a means to distinguish titles from one another. This is done 
  ''' through a short title. To distinguish two movies named "The Pianist" the short 
  ''' title for one is "The Pianist (Adrien Brody)". WrapNetflix parses this from the 
  ''' atom response.
  ''' </remarks>
  Public ReadOnly Property ShortTitle() As String
    Get
      ' Nothing when the title child or its short attribute is missing.
      Return Source.<title>.@short
    End Get
  End Property
#End Region

#Region " User Rating "
  ''' <summary>
  ''' Exposes the user's rating.
  ''' </summary>
  ''' <value>
  ''' <see cref="WrapNetflix.Rating">Rating</see>
  ''' </value>
  ''' <returns>
  ''' See <see href="http://developer.netflix.com/docs/REST_API_Reference#AboutRatingsandStars">About 
  ''' Ratings and Stars</see>.
  ''' </returns>
  Public Property UserRating() As Rating
    Get
      ' When no user_rating child exists, Value is Nothing, and that is what RatingEnum receives.
      Return Source.<user_rating>.Value.RatingEnum
    End Get
    Set(ByVal value As Rating)
      ' Value is Nothing only when no user_rating child exists. The element is added first because
      ' assigning Value on an empty sequence changes nothing. This edits only the in-memory XML.
      If Source.<user_rating>.Value Is Nothing Then
        Source.Add(New XElement("user_rating"))
      End If
      Source.<user_rating>.Value = value.RatingString()
    End Set
  End Property


#End Region

#Region " Box Art Region"

  ''' <summary>
  ''' Retrieves a Uri for the album art, given the requested size.
  ''' </summary>
  ''' <param name="size">requested size, as enumerated in the <see cref="BoxArtSize">BoxArtSize</see> enumeration.</param>
  ''' <returns>Returns a Uri if the requested size of cover art exists.</returns>
  ''' <remarks>
  ''' Returns the <see href="http://www.netflix.com/reference/BoxArt#rUri">URL</see> for a boxart image that best fits the 
  ''' <see href="http://www.netflix.com/reference/BoxArt#rSize">size</see> specification. 
  ''' <example>
  ''' <code><![CDATA[
  ''' ' Retrieve the large boxart
  ''' Dim uri As Uri = movie.BoxArt(BoxArtSize.Large)
  ''' If uri IsNot Nothing Then
  '''   Dim wc As New WebClient
  '''   Dim bytes() As Byte = wc.DownloadData(uri)
  ''' End If
  ''' ]]></code>
  ''' </example>
  ''' </remarks>
  Default Public ReadOnly Property BoxArt(ByVal size As BoxArtSize) As Uri
    Get
      ' A missing box_art element or size attribute gives Nothing. A size outside the three
      ' handled values throws.
      Dim value As String

      value = Nothing
      Select Case size
        Case BoxArtSize.Large
          value = Source.<box_art>.@large
        Case BoxArtSize.Medium
          value = Source.<box_art>.@medium
        Case BoxArtSize.Small
          value = Source.<box_art>.@small
        Case Else
          Throw New ArgumentOutOfRangeException("size")
      End Select

      ' In VB, Nothing compares equal to "", so a missing attribute returns Nothing here instead
      ' of reaching the Uri constructor.
      If value <> "" Then
        Return New Uri(value)
      Else
        Return Nothing
      End If
    End Get
  End Property

#End Region

#Region " Synopsis Link "
  Public ReadOnly Property SynopsisLink() As ResourceLink
    Get
      ' Nothing when no link has the title "synopsis".
      Return FindLink("synopsis")
    End Get
  End Property

#End Region

#Region " Categories Region"

  ''' <summary>
  ''' Retrieves the labels of the category elements whose scheme attribute matches the tv ratings scheme.
  ''' </summary>
  ''' <returns>Collection of strings whose contents express the rating.</returns>
  ''' <remarks>
  ''' Returns rating text that best fits a <see href="http://www.netflix.com/reference/Categories#rCoreCategories">category</see>. 
  ''' The <see href="http://www.netflix.com/reference/Categories#rCategory">category</see> specification has an enumerated list of terms. 
  ''' <example>
  ''' <code><![CDATA[ 
  ''' Console.WriteLine("Movie: " & Movie.Title)
  ''' For Each rt As String in Movie.TvRatings
  '''   Console.WriteLine(" TV Rating: " & rt)
  ''' Next
  ''' ]]></code>
  ''' </example>
  ''' </remarks>
  Public ReadOnly Property TvRatings() As IList(Of String)
    Get
      ' Labels of every category with this scheme, in document order. The list is empty, never
      ' Nothing, when none match.
      Return FindCategories("http://api.netflix.com/categories/tv_ratings")
    End Get
  End Property

  ''' <summary>
  ''' Same lookup as TvRatings with the MPAA scheme.
  ''' </summary>
  Public ReadOnly Property MpaaRatings() As IList(Of String)
    Get
      Return FindCategories("http://api.netflix.com/categories/mpaa_ratings")
    End Get
  End Property

  ''' <summary>
  ''' A title can list several genres. All matching labels are returned in document order.
  ''' </summary>
  Public ReadOnly Property Genres() As IList(Of String)
    Get
      Return FindCategories("http://api.netflix.com/categories/genres")
    End Get
  End Property
#End Region

#Region " Release Year "
  ''' <summary>
  ''' Exposes the release year of the title.
  ''' </summary>
  ''' <value>Integer</value>
  ''' <returns>An Integer</returns>
  Public ReadOnly Property ReleaseYear() As Integer?
    Get
      Return ClrExtensions.VBLanguageExtension.CInt2(Source.<release_year>.Value)
    End Get
  End Property

#End Region

#Region " Runtime "
  ''' <summary>
  ''' Provides access to the runtime as a timespan. 
  ''' </summary>
  ''' <value>
  ''' Timespan if defined, same if Null.
  ''' </value>
  ''' <remarks>
  ''' If the runtime is not known, Nothing is returned.
  ''' </remarks>
  Public ReadOnly Property Runtime() As TimeSpan?
    Get
      Dim runTimeInSeconds As Integer

      ' The runtime is in seconds, so 5400 gives 1:30:00. A missing element converts to 0 and,
      ' like any non-positive value, reads as unknown. Non-numeric text throws.
      runTimeInSeconds = CInt(Source.<runtime>.Value)
      If runTimeInSeconds > 0 Then
        Return New TimeSpan(0, 0, runTimeInSeconds)
      Else
        Return Nothing
      End If
    End Get
  End Property

#End Region

#Region " Resource Links "

  ''' <summary>
  ''' Link lookups match the title attribute exactly, including spaces and case. Each returns
  ''' Nothing when absent.
  ''' </summary>
  Public ReadOnly Property FormatsLink() As ResourceLink
    Get
      Return FindLink("formats")
    End Get
  End Property

  Public ReadOnly Property ScreenFormatsLink() As ResourceLink
    Get
      Return FindLink("screen formats")
    End Get
  End Property

  Public ReadOnly Property CastLink() As ResourceLink
    Get
      Return FindLink("cast")
    End Get
  End Property

  Public ReadOnly Property DirectorsLink() As ResourceLink
    Get
      Return FindLink("directors")
    End Get
  End Property

  Public ReadOnly Property LanguagesAndAudioLink() As ResourceLink
    Get
      Return FindLink("languages and audio")
    End Get
  End Property

#End Region

#Region " Average Rating "

  Public ReadOnly Property AverageRating() As Decimal
    Get
      ' A missing element converts to 0, so no rating and a zero rating look the same. The text is
      ' read as an XML decimal (dot separator, any locale), so non-numeric text throws.
      Return CType(Source.<average_rating>.FirstOrDefault(), Decimal?).GetValueOrDefault()
    End Get
  End Property

#End Region

#Region " Episode & Disc Links "
  Public ReadOnly Property SeriesLink() As ResourceLink
    Get
      Return FindLink("series")
    End Get
  End Property

  Public ReadOnly Property DiscsLink() As ResourceLink
    Get
      Return FindLink("discs")
    End Get
  End Property

  Public ReadOnly Property EpisodesLink() As ResourceLink
    Get
      Return FindLink("episodes")
    End Get
  End Property
#End Region

#Region " Web Page "

  Public ReadOnly Property SimilarsLink() As ResourceLink
    Get
      Return FindLink("similars")
    End Get
  End Property


  Public ReadOnly Property OfficialWebpageLink() As ResourceLink
    Get
      Return FindLink("official webpage")
    End Get
  End Property

  ''' <summary>
  ''' Returns Nothing when the link is missing or its id is empty. Only a non-empty id reaches the
  ''' Uri constructor, which throws on malformed text.
  ''' </summary>
  Public ReadOnly Property WebPageLink() As Uri
    Get
      Dim webPageNode As ResourceLink
      Dim generalWebPage As String

      webPageNode = FindLink("web page")
      If webPageNode Is Nothing Then
        Return Nothing
      End If
      generalWebPage = webPageNode.Id
      If generalWebPage = "" Then
        Return Nothing
      End If
      Return New Uri(generalWebPage)
    End Get
  End Property

#End Region

#Region " Link Names "

  Public ReadOnly Property AwardsLink() As ResourceLink
    Get
      Return FindLink("awards")
    End Get
  End Property

#End Region

#Region " Accessory Properties "

  Public ReadOnly Property DeliveryFormats() As IList(Of String)
    Get
      ' Labels in the title_formats scheme, in document order. The list is empty when none are
      ' listed.
      Return FindCategories("http://api.netflix.com/categories/title_formats")
    End Get
  End Property

  Public ReadOnly Property LinkNames() As IList(Of String)
    Get
      ' One entry per direct link child, in document order. A link without a title attribute
      ' contributes Nothing.
      Return Source.<link>.Select(Function(node) node.@title).ToList()
    End Get
  End Property

#End Region

#Region " Construction "
  ''' <summary>
  ''' Factory for the kind of <see cref="CatalogTitle">CatalogTitle</see> object.
  ''' </summary>
  ''' <param name="connection">A <see cref="NetflixConnection">NetflixConnection</see> object</param>
  ''' <param name="source">XElement received from RequestXmlResource</param>
  ''' <returns>
  ''' A <see cref="CatalogDisc">CatalogDisc</see> object if the item element's id
  ''' field matches CatalogDisc.IdPrefix. A <see cref="CatalogSeason">CatalogSeason</see> or
  ''' <see cref="CatalogSeries">CatalogSeries</see> object if it matches CatalogSeries.IdPrefix.
  ''' A <see cref="CatalogMovie">CatalogMovie</see> object if the id field matches CatalogMovie.IdPrefix. 
  ''' </returns>
  ''' <remarks>
  ''' This is an internal call to simplify calling.
  ''' </remarks>
  Public Shared Function ParseEntry(ByVal connection As NetflixConnection, ByVal source As XElement) As CatalogTitle
    Dim idUri As String

    ' The order of tests matters: disc prefix first, then series (season when the id has
    ' "/seasons/"), then movie. A source without an id fails here on Nothing, and any other id
    ' throws FormatException.
    idUri = source.<id>.Value
    If idUri.StartsWith(CatalogDisc.IdPrefix) Then
      Return New CatalogDisc(connection, source)
    ElseIf idUri.StartsWith(CatalogSeries.IdPrefix) Then
      ' Season ids sit under the series prefix, so this segment is the only thing separating them.
      If idUri.Contains("/seasons/") Then
        Return New CatalogSeason(connection, source)
      Else
        Return New CatalogSeries(connection, source)
      End If
    ElseIf idUri.StartsWith(CatalogMovie.IdPrefix) Then
      Return New CatalogMovie(connection, source)
    Else
      Throw New FormatException("Cannot parse the id & " & idUri)
    End If

  End Function

  ''' <summary>
  ''' Initializes the title object.
  ''' </summary>
  ''' <param name="connection">A <see cref="NetflixConnection">NetflixConnection</see> object</param>
  ''' <param name="source">Xml node used to create the <see cref="NetflixResource">NetflixResource</see> object.</param>
  Protected Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    ' Protected, so instances come from ParseEntry or subclass constructors.
    MyBase.New(connection, source)
  End Sub

#End Region

End Class
