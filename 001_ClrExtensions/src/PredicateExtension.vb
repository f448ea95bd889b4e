Public Module PredicateExtension

    ''' <summary>
    ''' The same test as a Func(Of T, Boolean)
    ''' </summary>
    <Extension()>
    Public Function ToFunction(Of T)(ByVal predicate As Predicate(Of T)) As Func(Of T, Boolean)
        Return New Func(Of T, Boolean)(AddressOf predicate.Invoke)
    End Function

End Module
