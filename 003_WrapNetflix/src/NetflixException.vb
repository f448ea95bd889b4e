Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A failed request to the service; the failed web request is kept as the inner exception.
''' </summary>
Public Class NetflixException
  Inherits Exception

  Public Sub New(ByVal message As String, ByVal innerException As Net.WebException)
    MyBase.New(message, innerException)
  End Sub

End Class
