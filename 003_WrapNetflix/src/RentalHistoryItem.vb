Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A title in a user's rental history. Like IndexEntry, Title is the text of the title element.
''' </summary>
Public Class RentalHistoryItem
  Inherits NetflixResource

  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub

  Public Overrides ReadOnly Property Title() As String
    Get
      Return Source.<title>.Value
    End Get
  End Property

  Public Overrides ReadOnly Property Id() As String
    Get
      Return Source.<id>.Value
    End Get
  End Property

End Class
