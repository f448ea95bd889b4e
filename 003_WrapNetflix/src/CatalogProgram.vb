Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a program <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">catalog title</see>.
''' </summary>
''' <remarks>
''' Use this object for accessing information about programs. See <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">CatalogTitle</see>.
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
'''    If TypeOf title Is CatalogProgram Then
'''      ' Cast to CatalogProgram
'''      Dim program As CatalogProgram = DirectCast(title, CatalogProgram)
'''
'''      ' Present the last time this show aired.
'''      Console.WriteLine("Last Aired " & program.SynopsisLink.LastModified)
'''    End If
'''  Next
''' ]]></code>
''' </example>
''' </remarks>
Public Class CatalogProgram
  Inherits CatalogTitle

  ''' <summary>
  ''' Id prefix for program titles, compared with StartsWith, so the trailing slash is part of the
  ''' match.
  ''' </summary>
  Public Const IdPrefix As String = "http://api.netflix.com/catalog/titles/programs/"

#Region " Construction "
  ''' <summary>
  ''' Adds nothing to CatalogTitle. All title properties, links and categories come from the source
  ''' element passed here.
  ''' </summary>
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub
#End Region

End Class
