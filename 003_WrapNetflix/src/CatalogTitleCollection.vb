Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Defines members used to access a collection.
''' </summary>
''' <remarks>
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
Public Class CatalogTitleCollection
  Inherits ObjectModel.ReadOnlyCollection(Of CatalogTitle)

  ''' <summary>
  ''' Wraps the list without copying it, so changes made through another reference to that list show
  ''' through. TitleSearch keeps no other reference to the list it passes.
  ''' </summary>
  Public Sub New(ByVal list As IList(Of CatalogTitle))
    MyBase.New(list)
  End Sub

End Class
