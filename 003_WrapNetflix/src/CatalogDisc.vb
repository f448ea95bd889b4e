Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Represents a disc <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">catalog title</see>.
''' </summary>
''' <remarks>
''' Use this object for accessing information about a disc (DVD or BlueRay). See <see href="http://developer.netflix.com/docs/REST_API_Reference#Titles">CatalogTitle</see>.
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
'''    If TypeOf title Is CatalogDisc Then
'''      ' Cast to CatalogDisc
'''      Dim disc As CatalogDisc = DirectCast(title, CatalogDisc)
'''
'''      ' Present disc's delivery format
'''      Console.WriteLine("Disc Format " & disc.DeliveryFormats(0))
'''    End If
'''  Next
''' ]]></code>
''' </example>
''' </remarks>
Public Class CatalogDisc
  Inherits CatalogTitle

  ''' <summary>
  ''' ParseEntry tests this prefix before any other, so a matching id always becomes a CatalogDisc.
  ''' The trailing slash requires a path segment after "discs".
  ''' </summary>
  Public Const IdPrefix As String = "http://api.netflix.com/catalog/titles/discs/"

#Region " Construction "
  ''' <summary>
  ''' Adds nothing to CatalogTitle. The type only records which prefix the id matched in ParseEntry.
  ''' </summary>
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub
#End Region

End Class
