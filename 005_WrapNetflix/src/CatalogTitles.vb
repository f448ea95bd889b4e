Public Class CatalogTitles
    Inherits DocumentCollectionBase(Of CatalogTitle)

    Public Sub New(ByVal rawSource As String)
        MyBase.New(rawSource)
        ' Only direct children of the root are read, so an empty <catalog_titles> document gives
        ' an empty collection.
        For Each i In Source.<catalog_title>
            Add(New CatalogTitle(i))
        Next
    End Sub

    'The default number of results per page is 10, while the maximum value is 100.
    'The results_per_page attribute is only relevant when making standard paged calls for Title objects.
    'If a call returns no matching results, it will return an empty <catalog_titles> document.
    Public ReadOnly Property ResultsPerPage() As Integer
        Get
            ' The element text is converted implicitly, so non-numeric text throws
            ' InvalidCastException.
            Return Source.<results_per_page>.Value
        End Get
    End Property

    Public ReadOnly Property StartIndex() As Integer
        Get
            Return Source.<start_index>.Value
        End Get
    End Property

    'NOTE: number_of_results is only relevant to standard paged calls for Title objects. This default call for the user's catalog includes a number_of_results element that is not relevant.
    Public ReadOnly Property NumberOfResults() As Integer
        Get
            Return Source.<number_of_results>.Value
        End Get
    End Property
End Class
