Public Module DoubleExtension

    ''' <summary>
    ''' value raised to exponent.
    ''' </summary>
    <Extension()>
    Public Function Pow(ByVal value As Double, ByVal exponent As Double) As Double
        Return Math.Pow(value, exponent)
    End Function

    ''' <summary>
    ''' value raised to a whole exponent, by repeated squaring; a negative exponent gives the reciprocal.
    ''' </summary>
    <Extension()>
    Public Function Pow(ByVal value As Double, ByVal exponent As Integer) As Double
        Dim result = 1.0
        Dim factor = value
        Dim remaining = Math.Abs(CLng(exponent))
        While remaining > 0
            If (remaining And 1) = 1 Then result *= factor
            factor *= factor
            remaining >>= 1
        End While
        Return If(exponent < 0, 1.0 / result, result)
    End Function

End Module
