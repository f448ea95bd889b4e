Option Explicit On
Option Infer Off
Option Strict On

Imports ClrExtensions
Imports ClrExtensions.Net.Rest

''' <summary>
''' Builds the calls for the catalog resources.
''' </summary>
Friend Class NetflixUrls

  Private Const CatalogTitles As String = "http://api.netflix.com/catalog/titles"

  Private Sub New()
  End Sub

  ''' <summary>
  ''' The index of all catalog titles.
  ''' </summary>
  Public Shared Function GetCatalogTitlesIndex() As RestCall
    Return New RestCall(RestVerb.Get, CatalogTitles & "/index")
  End Function

  ''' <summary>
  ''' One page of a title search: at most maxResults titles from the zero-based startIndex.
  ''' </summary>
  Public Shared Function GetCatalogTitles(ByVal term As String, ByVal startIndex As Integer, ByVal maxResults As Integer) As RestCall
    Return New RestCall(RestVerb.Get, CatalogTitles) _
               .AddParameter("term", term, UrlEncodingMethod.Clr) _
               .AddParameter("start_index", CStr(startIndex), UrlEncodingMethod.Clr) _
               .AddParameter("max_results", CStr(maxResults), UrlEncodingMethod.Clr)
  End Function

  ''' <summary>
  ''' The short titles offered as completions for a partial term.
  ''' </summary>
  Public Shared Function GetCatalogTitlesAutocomplete(ByVal term As String) As RestCall
    Return New RestCall(RestVerb.Get, CatalogTitles & "/autocomplete") _
               .AddParameter("term", term, UrlEncodingMethod.Clr)
  End Function

End Class
