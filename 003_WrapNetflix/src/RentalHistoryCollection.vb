Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' RentalHistory is used to track the rental usage of a user's total account. 
''' <example>
''' <code>
''' Dim user As User
''' Dim history As RentalHistory
''' Dim hItem As HistoryItem
''' Dim index As Integer
''' 
'''  ' Set up the user
''' user = nf.CreateUser("", "")
''' 
''' ' Obtain the user's rental history
''' history = user.RentalHistory
''' 
''' ' Enumerate the user's rental history
'''  index = 0
'''  Do While history.Count > index
'''    hItem = history.ElementAt(index)
'''    hItem.Accessing()
'''    Console.WriteLine(hItem.Titles.Count & " " & hItem.StartDate)
'''    index += 1
'''  Loop
''' </code>
''' </example>
''' </summary>
Public Class RentalHistoryCollection
  Inherits ObjectModel.ReadOnlyCollection(Of RentalHistoryItem)

  ''' <summary>
  ''' A read-only view over the given list, without copying it. Index order matches the list passed
  ''' in, and Add or Remove through IList throws NotSupportedException.
  ''' </summary>
  Public Sub New(ByVal list As IList(Of RentalHistoryItem))
    MyBase.New(list)
  End Sub

End Class
