Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A resource of the service, known by its id url and its title.
''' </summary>
Public Interface INetflixResource
  ReadOnly Property Id() As String
  ReadOnly Property Title() As String
End Interface
