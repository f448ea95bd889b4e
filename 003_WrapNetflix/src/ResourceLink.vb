Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A link element of a resource: its href is the Id of the linked resource.
''' </summary>
Public Class ResourceLink
  Inherits NetflixResource

  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub

  Public Overrides ReadOnly Property Id() As String
    Get
      Return Source.@href
    End Get
  End Property

  Public Overrides ReadOnly Property Title() As String
    Get
      Return Source.@title
    End Get
  End Property

End Class
