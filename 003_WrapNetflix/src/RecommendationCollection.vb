Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A Recommendation is an observation existing between two catalog titles.
''' </summary>
Public Class RecommendationCollection
  Inherits ObjectModel.ReadOnlyCollection(Of RecommendationItem)

  ''' <summary>
  ''' Wraps the list without copying. It cannot be changed through this collection.
  ''' </summary>
  Public Sub New(ByVal list As IList(Of RecommendationItem))
    MyBase.New(list)
  End Sub

End Class
