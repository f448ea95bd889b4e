''' <summary>
''' Gives typed read access to one catalog_title XML element held by DocumentBase. Each property
''' re-reads the element on every call and caches nothing. The link properties all go through
''' FindLink, which matches a link's title attribute. The rating and genre lists go through
''' FindCategories, which matches a category's scheme attribute.
''' </summary>
Public Class CatalogTitle
    Inherits DocumentBase

    Public Sub New(ByVal source As XElement)
        MyBase.New(source)
    End Sub

    Public ReadOnly Property Id() As String
        Get
            'Like almost everything else in the catalog, this is unique.
            'Example: <id>http://api.netflix.com/catalog/titles/movies/144282</id>
            Return Source.<id>.Value
        End Get
    End Property

    Public ReadOnly Property FullTitle() As String
        Get
            Return Source.<title>.@regular
        End Get
    End Property

    Public ReadOnly Property ShortTitle() As String
        Get
            Return Source.<title>.@short
        End Get
    End Property

    ''' <summary>
    ''' The size picks which box_art attribute to read. A size outside these three cases falls out
    ''' of the Select and returns Nothing, as does a missing box_art element or attribute.
    ''' </summary>
    Default Public ReadOnly Property BoxArt(ByVal size As BoxArtSize) As String
        Get
            Select Case size
                Case BoxArtSize.Small
                    Return Source.<box_art>.@small
                Case BoxArtSize.Medium
                    Return Source.<box_art>.@medium
                Case BoxArtSize.Large
                    Return Source.<box_art>.@large
            End Select
        End Get
    End Property

    'Example: http://api.netflix.com/catalog/titles/movies/70131313
    Public Function FindLink(ByVal linkTitle As String) As String
        ' Returns the href of the first link whose title equals linkTitle exactly, with case
        ' counting, or Nothing when none matches.
        Return Source.<link> _
                .Where(Function(node) node.@title = linkTitle) _
                .Select(Function(node) node.@href) _
                .FirstOrDefault
    End Function

    'Example: http://api.netflix.com/catalog/titles/movies/70113800/cast
    Public Function FindCategories(ByVal categoryScheme As String) As List(Of String)
        ' Collects the label of every category whose scheme matches, in document order. No match
        ' gives an empty list, not Nothing.
        Return Source.<category> _
                .Where(Function(node) node.@scheme = categoryScheme) _
                .Select(Function(node) node.@label) _
                .ToList
    End Function

    Public ReadOnly Property SynopsisLink() As String
        Get
            Return FindLink("synopsis")
        End Get
    End Property

    'Figures with Category Schemes in the Netflix API typically have the scheme listed inline after the figure in the <category> element 
    'http://api.netflix.com/catalog/titles/movies/70108194/tv_ratings
    Public ReadOnly Property TvRatings() As List(Of String)
        Get
            ' The scheme must match the attribute text exactly, so this URI string has to equal
            ' what the feed sends.
            Return FindCategories("http://api.netflix.com/categories/tv_ratings")
        End Get
    End Property

    'http://api.netflix.com/catalog/titles/movies/70108194/genres
    Public ReadOnly Property Genres() As List(Of String)
        Get
            Return FindCategories("http://api.netflix.com/categories/genres")
        End Get
    End Property

    Public ReadOnly Property ReleaseYear() As Integer
        Get
            ' The element text goes through Visual Basic's string-to-Integer conversion, so
            ' non-numeric text throws.
            Return Source.<release_year>.Value
        End Get
    End Property

    Public ReadOnly Property Runtime() As TimeSpan
        Get
            ' The runtime text is used as seconds: 5400 becomes a TimeSpan of 1 hour 30 minutes.
            Return New TimeSpan(0, 0, Source.<runtime>.Value)
        End Get
    End Property

    Public ReadOnly Property FormatsLink() As String
        Get
            Return FindLink("formats")
        End Get
    End Property

    Public ReadOnly Property ScreenFormatsLink() As String
        Get
            Return FindLink("screen formats")
        End Get
    End Property

    Public ReadOnly Property CastLink() As String
        Get
            Return FindLink("cast")
        End Get
    End Property

    Public ReadOnly Property DirectorsLink() As String
        Get
            Return FindLink("directors")
        End Get
    End Property

    Public ReadOnly Property LanguagesAndAudioLink() As String
        Get
            Return FindLink("languages and audio")
        End Get
    End Property

    ''' <summary>
    ''' Casting a missing element to Decimal? gives Nothing, so a title without average_rating
    ''' reports 0 instead of throwing.
    ''' </summary>
    Public ReadOnly Property AverageRating() As Decimal
        Get
            ' The text is read as an XML decimal (dot separator, any locale), so non-numeric text throws.
            Return CType(Source.<average_rating>.FirstOrDefault(), Decimal?).GetValueOrDefault()
        End Get
    End Property

    Public ReadOnly Property SeriesLink() As String
        Get
            Return FindLink("series")
        End Get
    End Property
    Public ReadOnly Property EpisodesLink() As String
        Get
            Return FindLink("episodes")
        End Get
    End Property
    Public ReadOnly Property SimilarsLink() As String
        Get
            Return FindLink("similars")
        End Get
    End Property

    Public ReadOnly Property OfficialWebpageLink() As String
        Get
            Return FindLink("official webpage")
        End Get
    End Property

    Public ReadOnly Property WebpageLink() As String
        Get
            ' The match is exact, so this never returns the link titled official webpage.
            Return FindLink("webpage")
        End Get
    End Property
End Class
