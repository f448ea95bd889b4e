Option Explicit On
Option Infer Off
Option Strict On

Imports ClrExtensions.Net.Rest

''' <summary>
''' The connection every resource request goes through. It sends each
''' <see cref="RestCall">RestCall</see> as is (the urls name api.netflix.com; a proxy set through
''' WebRequest.DefaultWebProxy or the http_proxy variable can route them elsewhere) and turns the
''' service's failures into <see cref="NetflixException">NetflixException</see> objects.
''' </summary>
''' <remarks>
''' <example>
''' <code><![CDATA[
'''  Dim netflix As New NetflixConnection()
'''  Dim searchResults As CatalogTitleCollection = netflix.Catalog.TitleSearch("terminator", 2)
''' ]]></code>
''' </example>
''' </remarks>
Public Class NetflixConnection

  ''' <summary>
  ''' The error code header the service sends with its 403 reply once the daily request limit
  ''' has passed.
  ''' </summary>
  Private Const ErrorCodeHeader As String = "X-Mashery-Error-Code"
  Private Const DailyLimitErrorCode As String = "ERR_403_DEVELOPER_OVER_RATE"

  Private m_Catalog As Catalog

  Public Sub New()
  End Sub

  ''' <summary>
  ''' The catalog resources, created once around this connection.
  ''' </summary>
  Public ReadOnly Property Catalog() As Catalog
    Get
      If m_Catalog Is Nothing Then
        m_Catalog = New Catalog(Me)
      End If
      Return m_Catalog
    End Get
  End Property

  ''' <summary>
  ''' Sends the call and returns the response body as a reader, which the caller must dispose.
  ''' </summary>
  Friend Function RequestResourceStream(ByVal restCall As RestCall) As IO.StreamReader
    Dim response As Net.WebResponse

    Try
      response = restCall.CreateHttpWebRequest().GetResponse()
    Catch ex As Net.WebException
      Throw ToNetflixException(restCall, ex)
    End Try
    Return New IO.StreamReader(response.GetResponseStream())
  End Function

  ''' <summary>
  ''' Sends the call and returns the whole response body as text.
  ''' </summary>
  Friend Function RequestResource(ByVal restCall As RestCall) As String
    Using reader As IO.StreamReader = RequestResourceStream(restCall)
      Return reader.ReadToEnd()
    End Using
  End Function

  ''' <summary>
  ''' Sends the call and returns the root element of the XML response.
  ''' </summary>
  Friend Function RequestXmlResource(ByVal restCall As RestCall) As XElement
    Return XDocument.Parse(RequestResource(restCall)).Root
  End Function

  ''' <summary>
  ''' A 404 becomes a NotFoundException, the daily limit reply a DailyRequestCountException, any
  ''' other failure a NetflixException; each keeps the WebException as its inner exception.
  ''' </summary>
  Private Shared Function ToNetflixException(ByVal restCall As RestCall, ByVal ex As Net.WebException) As NetflixException
    Dim response As Net.HttpWebResponse = TryCast(ex.Response, Net.HttpWebResponse)

    If response IsNot Nothing Then
      If response.StatusCode = Net.HttpStatusCode.NotFound Then
        Return New NotFoundException("Not found: " & restCall.ToString(), ex)
      End If
      If response.StatusCode = Net.HttpStatusCode.Forbidden AndAlso _
         response.Headers(ErrorCodeHeader) = DailyLimitErrorCode Then
        Return New DailyRequestCountException("The daily request limit has passed.", ex)
      End If
    End If
    Return New NetflixException("The request failed: " & restCall.ToString(), ex)
  End Function

End Class
