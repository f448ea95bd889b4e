Public Module DecimalExtension

    ''' <summary>
    ''' 10 raised to exponent, worked out in Decimal so that it stays exact (Pow10(-2) = 0.01).
    ''' </summary>
    Public Function Pow10(ByVal exponent As Integer) As Decimal
        Dim result = 1D
        For i = 1 To Math.Abs(exponent)
            result = If(exponent > 0, result * 10D, result / 10D)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Cuts value to precision decimal places, towards zero (1.239 gives 1.23, -1.239 gives -1.23).
    ''' </summary>
    <Extension()>
    Public Function TruncatePrecision(ByVal value As Decimal, ByVal precision As Integer) As Decimal
        Dim factor = Pow10(precision)
        Return Decimal.Truncate(value * factor) / factor
    End Function

    ''' <summary>
    ''' The square root of the mean of the squares of the values.
    ''' </summary>
    <Extension()>
    Public Function RootMeanSquare(ByVal source As IList(Of Decimal)) As Decimal
        Dim sum = 0D
        For Each value In source
            sum += value * value
        Next
        Return CDec(Math.Sqrt(CDbl(sum / source.Count)))
    End Function

    ''' <summary>
    ''' The most frequent values: all of them when several share the highest count, in the order
    ''' they first appear. Empty for an empty list.
    ''' </summary>
    <Extension()>
    Public Function Mode(ByVal source As IList(Of Decimal)) As List(Of Decimal)
        Dim counts = source.GroupBy(Function(value) value).ToList
        Dim highest = If(counts.Count = 0, 0, counts.Max(Function(group) group.Count))
        Return counts.Where(Function(group) group.Count = highest).Select(Function(group) group.Key).ToList
    End Function

    ''' <summary>
    ''' The population standard deviation: the square root of the mean squared distance from the mean.
    ''' </summary>
    <Extension()>
    Public Function StandardDeviation(ByVal source As IList(Of Decimal)) As Decimal
        Dim mean = source.Sum / source.Count
        Return source.Select(Function(value) value - mean).ToList.RootMeanSquare
    End Function

    ''' <summary>
    ''' The mean of the absolute differences between each predicted value and the actual value at
    ''' the same position.
    ''' </summary>
    ''' <exception cref="ArgumentException">the lists differ in length</exception>
    <Extension()>
    Public Function MeanAbsoluteError(ByVal predictedList As IList(Of Decimal), ByVal actualList As IList(Of Decimal)) As Decimal
        If predictedList.Count <> actualList.Count Then Throw New ArgumentException("The lists must have the same length.", "actualList")
        Dim sum = 0D
        For i = 0 To predictedList.Count - 1
            sum += Math.Abs(predictedList(i) - actualList(i))
        Next
        Return sum / predictedList.Count
    End Function

End Module
