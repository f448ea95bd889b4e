Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A read-only collection of <see cref="RatingItem">RatingItem</see> objects.
''' </summary>
Public Class RatingCollection
  Inherits ObjectModel.ReadOnlyCollection(Of RatingItem)

  ''' <summary>
  ''' Wraps the list without copying. It cannot be changed through this collection.
  ''' </summary>
  Public Sub New(ByVal list As IList(Of RatingItem))
    MyBase.New(list)
  End Sub

End Class
