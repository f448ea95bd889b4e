Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A title recommended to a user; it reads its id and title as IndexEntry does.
''' </summary>
Public Class RecommendationItem
  Inherits IndexEntry

  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub

End Class
