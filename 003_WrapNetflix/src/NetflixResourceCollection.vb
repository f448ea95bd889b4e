Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' Defines members used to access a collection.
''' </summary>
Public Class NetflixResourceCollection
  Inherits ObjectModel.ReadOnlyCollection(Of NetflixResource)

  ''' <summary>
  ''' Wraps the list without copying. It cannot be changed through this collection.
  ''' </summary>
  Public Sub New(ByVal list As IList(Of NetflixResource))
    MyBase.New(list)
  End Sub

End Class
