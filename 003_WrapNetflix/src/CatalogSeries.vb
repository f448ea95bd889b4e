Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a series <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">catalog title</see>.
''' </summary>
''' <remarks>
''' Use this object for accessing information about series. See <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">CatalogTitle</see>.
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
'''    If TypeOf title Is CatalogSeries Then
'''      ' Cast to CatalogSeries
'''      Dim ser As CatalogSeries = DirectCast(title, CatalogSeries)
'''
'''      ' Present series' synopsis link
'''      Console.WriteLine("Synopsis link " & ser.SynopsisLink.Id)
'''    End If
'''  Next
''' 
''' ]]></code>
''' </example>
''' </remarks>
Public Class CatalogSeries
  Inherits CatalogTitle

  ''' <summary>
  ''' No trailing slash, so ParseEntry matches any id starting with this text. Ids that also contain
  ''' "/seasons/" become CatalogSeason instead. This prefix is tested after the disc prefix and
  ''' before the movie prefix.
  ''' </summary>
  Public Const IdPrefix As String = "http://api.netflix.com/catalog/titles/series"

#Region " Construction "
  ''' <summary>
  ''' Constructor.
  ''' </summary>
  ''' <param name="connection">The <see cref="WrapNetflix.NetflixConnection">NetflixConnection</see> object.</param>
  ''' <param name="source">Xml node used to create the object.</param>
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    ' Adds nothing to CatalogTitle.
    MyBase.New(connection, source)
  End Sub

#End Region

End Class
