Imports System.Globalization
Imports System.Text.RegularExpressions

Public Module LongExtension

    Public Const B As Long = 1
    Public Const KB As Long = 1024 * B
    Public Const MB As Long = 1024 * KB
    Public Const GB As Long = 1024 * MB

    ''' <summary>
    ''' The byte count as text in the largest unit it fills at least once, with up to two decimals:
    ''' 512 gives "512 B", 1536 gives "1.5 KB", 5368709120 gives "5 GB".
    ''' </summary>
    <Extension()>
    Public Function ToByteSize(ByVal bytes As Long) As String
        Dim size = Math.Abs(bytes)
        Dim unit = B, name = "B"
        If size >= GB Then
            unit = GB : name = "GB"
        ElseIf size >= MB Then
            unit = MB : name = "MB"
        ElseIf size >= KB Then
            unit = KB : name = "KB"
        End If
        Return (CDec(bytes) / unit).ToString("0.##", CultureInfo.InvariantCulture) & " " & name
    End Function

    ''' <summary>
    ''' The inverse of ToByteSize: a number followed by B, KB, MB or GB (any case; no unit means bytes).
    ''' </summary>
    ''' <exception cref="FormatException">value is not a number with one of these units</exception>
    <Extension()>
    Public Function ParseByteSize(ByVal value As String) As Long
        Dim match = Regex.Match(value, "^\s*(-?[0-9]*\.?[0-9]+)\s*(B|KB|MB|GB)?\s*$", RegexOptions.IgnoreCase)
        If Not match.Success Then Throw New FormatException("Not a byte size: " & value)
        Dim unit = B
        Select Case match.Groups(2).Value.ToUpperInvariant
            Case "KB" : unit = KB
            Case "MB" : unit = MB
            Case "GB" : unit = GB
        End Select
        Return CLng(Decimal.Parse(match.Groups(1).Value, CultureInfo.InvariantCulture) * unit)
    End Function

End Module
