Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A rated title in a user's ratings; it reads its id and title as IndexEntry does.
''' </summary>
Public Class RatingItem
  Inherits IndexEntry

  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub

End Class
