' Runs the WrapNetflix catalog client against a local NetflixApi.ApiServer by pointing the default
' web proxy at it, so requests for the remote API host reach the local server. NetflixApiFixture
' is created once for the test class through IClassFixture: it installs the proxy when
' constructed, and on Dispose it restores the earlier proxy and disposes the server. The tests
' read titles, searches, ratings and an index served from Catalog.xml, and one test briefly swaps
' in a server with a lower limit.
Imports System.Net
Imports WrapNetflix

''' <summary>
''' Hosts the Netflix API stand-in (stubs/NetflixApi) on a free loopback port for the tests of
''' WrapNetflixTests and routes the library's api.netflix.com requests to it as a proxy.
''' </summary>
Public Class NetflixApiFixture
    Implements IDisposable

    Public Shared ReadOnly DataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Catalog.xml")
    ''' <summary>
    ''' The second argument is 1 in RequestsPastTheDailyLimitThrowDailyRequestCount, where the
    ''' second request fails, so it bounds the requests; 1000 leaves room for every other test.
    ''' </summary>
    Public ReadOnly Server As New NetflixApi.ApiServer(DataFile, 1000, 0)
    ''' <summary>
    ''' Captured before the fixture changes the proxy, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly m_OldProxy As IWebProxy = WebRequest.DefaultWebProxy

    Public Sub New()
        UseProxy(Server)
    End Sub

    Public Shared Sub UseProxy(ByVal server As NetflixApi.ApiServer)
        ' Passing True bypasses the proxy for local addresses, so only remote hosts such as the
        ' API host are sent to the server's port.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & server.Port & "/", True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WebRequest.DefaultWebProxy = m_OldProxy
        Server.Dispose()
    End Sub

End Class

Public Class WrapNetflixTests
    Implements IClassFixture(Of NetflixApiFixture)

    Private Const Titles As String = "http://api.netflix.com/catalog/titles/"
    Private ReadOnly m_Fixture As NetflixApiFixture
    ''' <summary>
    ''' Each test instance gets a new connection and catalog, while the server and the proxy are
    ''' shared through the fixture.
    ''' </summary>
    Private ReadOnly m_Catalog As Catalog = New NetflixConnection().Catalog

    Public Sub New(ByVal fixture As NetflixApiFixture)
        m_Fixture = fixture
    End Sub

    <Fact>
    Public Sub TitleSearchWithFewerMatchesThanMaxResultsEndsAtTheEmptyPage()
        Dim found = m_Catalog.TitleSearch("HARBOR", 10)
        ' The search ignores case and returns only the two matches although ten were allowed, so
        ' paging has to end at the server's empty page.
        Assert.Equal({"Star Harbor", "Quiet Harbor Nights"}, found.Select(Function(t) t.Title))
    End Sub

    <Fact>
    Public Sub TitleSearchWithMoreMatchesStopsAtMaxResults()
        Dim found = m_Catalog.TitleSearch("star", 3)
        Assert.Equal({"Star Harbor", "Starling Road", "The Last Star Cartographer"}, found.Select(Function(t) t.Title))
    End Sub

    <Theory>
    <InlineData("movies/60000001", GetType(CatalogMovie))>
    <InlineData("series/60000010", GetType(CatalogSeries))>
    <InlineData("series/60000010/seasons/60000011", GetType(CatalogSeason))>
    <InlineData("discs/60000020", GetType(CatalogDisc))>
    Public Sub GetTitleGivesTheKindOfTheId(ByVal path As String, ByVal kind As Type)
        ' The kind of title is chosen from the id's path, so a season path nested under its series
        ' gives a season, and the full id is kept.
        Dim title = m_Catalog.GetTitle(Titles & path)
        Assert.IsType(kind, title)
        Assert.Equal(Titles & path, title.Id)
    End Sub

    <Fact>
    Public Sub GetTitleOfAMovieReadsItsProperties()
        Dim movie = m_Catalog.GetTitle(Titles & "movies/60000001")
        Assert.Equal(1987, movie.ReleaseYear)
        ' 6180 seconds is 103 minutes, so Runtime is one hour 43 minutes.
        Assert.Equal(TimeSpan.FromSeconds(6180), movie.Runtime)
        Assert.Equal(3.6D, movie.AverageRating)
        Assert.Equal({"Drama", "Adventure"}, movie.Genres)
        Assert.Equal({"PG"}, movie.MpaaRatings)
        Assert.Equal(Titles & "movies/60000001/synopsis", movie.SynopsisLink.Id)
        Assert.Equal(New Uri("http://cdn.example.invalid/boxshots/large/60000001.jpg"), movie(BoxArtSize.Large))
        Assert.Equal(movie.Id, movie.TitleRef)
    End Sub

    <Fact>
    Public Sub AverageRatingReadsTheServiceDecimalUnderACommaCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' Under de-DE the comma is the decimal separator, yet 3.6 must still be read, so the
            ' parse cannot follow the thread culture. The Finally restores the culture for later
            ' tests.
            Assert.Equal(3.6D, m_Catalog.GetTitle(Titles & "movies/60000001").AverageRating)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub GetTitleOfASeasonReadsItsSeries()
        Dim season = m_Catalog.GetTitle(Titles & "series/60000010/seasons/60000011")
        Assert.Equal("Season 1", season.ShortTitle)
        Assert.Equal(Titles & "series/60000010", season.TitleRef)
        Assert.Equal(Titles & "series/60000010", season.SeriesLink.Id)
        Assert.Equal({"TV-PG"}, season.TvRatings)
    End Sub

    <Fact>
    Public Sub GetTitleOfAnUnknownIdThrowsNotFound()
        ' A missing id is reported as NotFoundException, which wraps the WebException from the
        ' request.
        Dim ex = Assert.Throws(Of NotFoundException)(Function() m_Catalog.GetTitle(Titles & "movies/1"))
        Assert.IsType(Of WebException)(ex.InnerException)
    End Sub

    <Fact>
    Public Sub TitlesForAutocompleteGivesTheShortTitles()
        Assert.Equal({"Star Harbor", "Starling Road", "Starfall Over Millbrook", "Star Patrol"},
                     m_Catalog.TitlesForAutocomplete("star"))
    End Sub

    <Fact>
    Public Sub DownloadIndexWritesEveryLineToTheFile()
        Dim file = IO.Path.GetTempFileName()
        Try
            m_Catalog.DownloadIndex(file)
            Dim lines = IO.File.ReadAllLines(file)
            Assert.Equal(12, lines.Length)
            Dim entries = XDocument.Load(file).Root.Elements().Select(Function(e) New IndexEntry(Nothing, e))
            Assert.Equal("Star Harbor", entries.First().Title)
            Assert.Equal(Titles & "discs/60000020", entries.Last().Id)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub UserRatingIsSetAndReadBack()
        Dim disc = m_Catalog.GetTitle(Titles & "discs/60000020")
        Assert.Equal(Rating.NotInterested, disc.UserRating)
        ' A UserRating that is set reads back at once. On the movie the rating is written into its
        ' Source XML, where HalfStar appears as 1.
        disc.UserRating = Rating.FourStars
        Assert.Equal(Rating.FourStars, disc.UserRating)

        Dim movie = m_Catalog.GetTitle(Titles & "movies/60000002")
        Assert.Equal(Rating.None, movie.UserRating)
        movie.UserRating = Rating.HalfStar
        Assert.Equal("1", movie.Source.<user_rating>.Value)
    End Sub

    <Fact>
    Public Sub RequestsPastTheDailyLimitThrowDailyRequestCount()
        ' A server allowing one request answers the first autocomplete and refuses the second,
        ' which surfaces as DailyRequestCountException wrapping a WebException. The Finally points
        ' the proxy back at the shared server before the limited server is disposed.
        Using limited As New NetflixApi.ApiServer(NetflixApiFixture.DataFile, 1, 0)
            NetflixApiFixture.UseProxy(limited)
            Try
                m_Catalog.TitlesForAutocomplete("star")
                Dim ex = Assert.Throws(Of DailyRequestCountException)(Function() m_Catalog.TitlesForAutocomplete("star"))
                Assert.IsType(Of WebException)(ex.InnerException)
            Finally
                NetflixApiFixture.UseProxy(m_Fixture.Server)
            End Try
        End Using
    End Sub

    <Theory>
    <InlineData(TitleExpansions.None, Nothing)>
    <InlineData(TitleExpansions.All, "synopsis,formats,screen formats,cast,directors,languages and audio,seasons,episodes,discs,similars,filmography")>
    <InlineData(TitleExpansions.Cast Or TitleExpansions.Synopsis, "synopsis,cast")>
    Public Sub ToQueryParameterNamesTheExpansionsInOrder(ByVal value As TitleExpansions, ByVal expected As String)
        ' No expansions give no parameter at all. Otherwise an expand parameter lists the names,
        ' separated by commas, in a fixed order, so synopsis comes before cast even when Cast is
        ' written first.
        Dim parameter = value.ToQueryParameter()
        If expected Is Nothing Then
            Assert.Null(parameter)
        Else
            Assert.Equal("expand", parameter.Name)
            Assert.Equal(expected, parameter.Value)
        End If
    End Sub

    <Theory>
    <InlineData(Rating.None, "no_opinion")>
    <InlineData(Rating.NotInterested, "not_interested")>
    <InlineData(Rating.OneStar, "2")>
    Public Sub RatingStringAndRatingEnumAreInverse(ByVal value As Rating, ByVal text As String)
        ' None and NotInterested use words, while star ratings use numbers, OneStar giving 2.
        ' RatingEnum reverses RatingString.
        Assert.Equal(text, value.RatingString())
        Assert.Equal(value, text.RatingEnum())
    End Sub

    <Fact>
    Public Sub RatingEnumOfNothingIsNone()
        Assert.Equal(Rating.None, CType(Nothing, String).RatingEnum())
    End Sub

    <Fact>
    Public Sub AccessTokenLeavesAMissingKeyNothing()
        ' The raw response is split into percent-decoded values, so T%2B1 becomes T+1. A key that
        ' is absent, such as the user id, stays Nothing, and RawData keeps the text unchanged.
        Dim token As New AccessToken("oauth_token=T%2B1&oauth_token_secret=S2")
        Assert.Equal("T+1", token.Token)
        Assert.Equal("S2", token.TokenSecret)
        Assert.Null(token.UserId)
        Assert.Equal("oauth_token=T%2B1&oauth_token_secret=S2", token.RawData)
    End Sub

End Class
