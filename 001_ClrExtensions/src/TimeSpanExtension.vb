Public Module TimeSpanExtension

    <Extension()>
    Public Function AddDays(ByVal value As TimeSpan, ByVal days As Integer) As TimeSpan
        Return value.Add(TimeSpan.FromDays(days))
    End Function

    <Extension()>
    Public Function AddHours(ByVal value As TimeSpan, ByVal hours As Integer) As TimeSpan
        Return value.Add(TimeSpan.FromHours(hours))
    End Function

    <Extension()>
    Public Function AddMinutes(ByVal value As TimeSpan, ByVal minutes As Integer) As TimeSpan
        Return value.Add(TimeSpan.FromMinutes(minutes))
    End Function

    <Extension()>
    Public Function AddSeconds(ByVal value As TimeSpan, ByVal seconds As Integer) As TimeSpan
        Return value.Add(TimeSpan.FromSeconds(seconds))
    End Function

    <Extension()>
    Public Function AddMilliseconds(ByVal value As TimeSpan, ByVal milliseconds As Integer) As TimeSpan
        Return value.Add(TimeSpan.FromMilliseconds(milliseconds))
    End Function

    ''' <summary>
    ''' The longer of the two.
    ''' </summary>
    Public Function Max(ByVal valueA As TimeSpan, ByVal valueB As TimeSpan) As TimeSpan
        Return If(valueA > valueB, valueA, valueB)
    End Function

    ''' <summary>
    ''' The longest of the values.
    ''' </summary>
    ''' <exception cref="InvalidOperationException">no values are given</exception>
    Public Function Max(ByVal ParamArray values() As TimeSpan) As TimeSpan
        Return Enumerable.Max(values)
    End Function

    ''' <summary>
    ''' The shorter of the two.
    ''' </summary>
    Public Function Min(ByVal valueA As TimeSpan, ByVal valueB As TimeSpan) As TimeSpan
        Return If(valueA < valueB, valueA, valueB)
    End Function

    ''' <summary>
    ''' The shortest of the values.
    ''' </summary>
    ''' <exception cref="InvalidOperationException">no values are given</exception>
    Public Function Min(ByVal ParamArray values() As TimeSpan) As TimeSpan
        Return Enumerable.Min(values)
    End Function

End Module
