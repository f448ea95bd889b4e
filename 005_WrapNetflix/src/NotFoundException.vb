''' <summary>
''' Carries a message and the underlying WebException up through NetflixException, adding no members
''' of its own.
''' </summary>
Public Class NotFoundException : Inherits NetflixException

    Public Sub New(ByVal message As String, ByVal innerException As Net.WebException)
        MyBase.New(message, innerException)
    End Sub

End Class
