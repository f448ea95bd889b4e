Public Module ComparerExtension

    ''' <summary>
    ''' A comparer that sorts in the opposite order of base
    ''' </summary>
    <Extension()>
    Public Function Reverse(Of T)(ByVal base As IComparer(Of T)) As IComparer(Of T)
        Return New Collections.ReverseComparer(Of T)(base)
    End Function

End Module
