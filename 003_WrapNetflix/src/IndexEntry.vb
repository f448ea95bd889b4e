' Wraps an XML element as a resource whose title and id come from the text of its title and id
' children.
Option Explicit On
Option Infer Off
Option Strict On

Public Class IndexEntry
  Inherits NetflixResource

#Region " Construction "
  Public Sub New(ByVal connection As NetflixConnection, ByVal source As XElement)
    MyBase.New(connection, source)
  End Sub
#End Region

#Region " Overrides "

  Public Overrides ReadOnly Property Title() As String
    Get
      ' Reads the element text rather than the regular attribute that CatalogTitle uses; with no
      ' title child this returns Nothing.
      Return Source.<title>.Value
    End Get
  End Property

  Public Overrides ReadOnly Property Id() As String
    Get
      Return Source.<id>.Value
    End Get
  End Property

#End Region

End Class
