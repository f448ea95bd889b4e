Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a season <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">catalog title</see>.
''' </summary>
''' <remarks>
''' Use this object for accessing information about seasons. See <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">CatalogTitle</see>.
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
'''    If TypeOf title Is CatalogSeason Then
'''      ' Cast to CatalogSeason
'''      Dim movie As CatalogSeason = DirectCast(title, CatalogSeason)
'''
'''      ' Present seasons' synopsis link
'''      Console.WriteLine("Synopsis link " & movie.SynopsisLink.Id)
'''    End If
'''  Next
''' ]]></code>
''' </example>
''' </remarks>
Public Class CatalogSeason
  Inherits CatalogTitle

  ''' <summary>
  ''' ParseEntry tells a season from a series by CatalogSeries.IdPrefix plus a "/seasons/" segment
  ''' in the id, not by comparing with this constant.
  ''' </summary>
  Public Const IdPrefix As String = "http://api.netflix.com/catalog/titles/series/"

#Region " Construction "
  ''' <summary>
  ''' Adds nothing to CatalogTitle. ParseEntry creates it only for series ids that contain
  ''' "/seasons/".
  ''' </summary>
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub
#End Region

End Class
