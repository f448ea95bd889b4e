Public Module CollectionExtension

    ''' <summary>
    ''' Adds every item of source to target
    ''' </summary>
    <Extension()>
    Public Sub AddRange(Of T)(ByVal target As ICollection(Of T), ByVal source As IEnumerable(Of T))
        For Each item In source
            target.Add(item)
        Next
    End Sub

End Module
