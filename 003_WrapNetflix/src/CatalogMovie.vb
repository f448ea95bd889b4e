Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a movie <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">catalog title</see>.
''' </summary>
''' <remarks>
''' Use this object for accessing information about movies. See <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">CatalogTitle</see>.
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
Public Class CatalogMovie
  Inherits CatalogTitle

  ''' <summary>
  ''' This prefix has no trailing slash, so any id starting with this text matches. ParseEntry tests
  ''' it last, after the disc and series prefixes.
  ''' </summary>
  Public Const IdPrefix As String = "http://api.netflix.com/catalog/titles/movies"

#Region " Construction "
  ''' <summary>
  ''' Passes both arguments straight to CatalogTitle. Every property reads the same source element.
  ''' </summary>
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub
#End Region

End Class
