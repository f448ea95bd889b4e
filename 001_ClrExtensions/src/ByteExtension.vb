Imports System.Text

Public Module ByteExtension

    ''' <summary>
    ''' Each byte written with the numeric format string (e.g. "X2"), one after another.
    ''' </summary>
    <Extension()>
    Public Function ToString(ByVal source As IEnumerable(Of Byte), ByVal format As String) As String
        Return ToString(source, format, 0)
    End Function

    ''' <summary>
    ''' Each byte written with the numeric format string, with a space after every groupingSize
    ''' bytes; a groupingSize of 0 or less writes no spaces.
    ''' </summary>
    <Extension()>
    Public Function ToString(ByVal source As IEnumerable(Of Byte), ByVal format As String, ByVal groupingSize As Integer) As String
        Return Group(source.Select(Function(value) value.ToString(format)), groupingSize)
    End Function

    <Extension()>
    Public Function ToString(ByVal source As IEnumerable(Of Byte), ByVal format As ByteFormat) As String
        Return ToString(source, format, 0)
    End Function

    ''' <summary>
    ''' Each byte written as bits or hexadecimal, with a space after every groupingSize bytes; a
    ''' groupingSize of 0 or less writes no spaces.
    ''' </summary>
    <Extension()>
    Public Function ToString(ByVal source As IEnumerable(Of Byte), ByVal format As ByteFormat, ByVal groupingSize As Integer) As String
        Return Group(source.Select(Function(value) ToString(value, format)), groupingSize)
    End Function

    ''' <summary>
    ''' The byte as eight binary digits, most significant first (10 gives "00001010").
    ''' </summary>
    <Extension()>
    Public Function ToBitString(ByVal value As Byte) As String
        Return Convert.ToString(value, 2).PadLeft(8, "0"c)
    End Function

    <Extension()>
    Public Function ToString(ByVal value As Byte, ByVal format As ByteFormat) As String
        Select Case format
            Case ByteFormat.Bits : Return value.ToBitString
            Case ByteFormat.UpperCaseHex : Return value.ToString("X2")
            Case ByteFormat.LowerCaseHex : Return value.ToString("x2")
            Case Else : Throw New ArgumentOutOfRangeException("format")
        End Select
    End Function

    ''' <summary>
    ''' Whether the bit is 1; bit 0 is the least significant.
    ''' </summary>
    <Extension()>
    Public Function IsBitSet(ByVal value As Byte, ByVal bit As Integer) As Boolean
        Return (value And (1 << bit)) <> 0
    End Function

    ''' <summary>
    ''' The bytes decoded as text in the encoding.
    ''' </summary>
    <Extension()>
    Public Function ToString(ByVal source As IEnumerable(Of Byte), ByVal encoding As Encoding) As String
        Return encoding.GetString(source.ToArray)
    End Function

    ''' <summary>
    ''' The text encoded as bytes in the encoding.
    ''' </summary>
    <Extension()>
    Public Function ToByteArray(ByVal source As String, ByVal encoding As Encoding) As Byte()
        Return encoding.GetBytes(source)
    End Function

    Private Function Group(ByVal parts As IEnumerable(Of String), ByVal groupingSize As Integer) As String
        Dim result As New StringBuilder
        Dim count = 0
        For Each part In parts
            If groupingSize > 0 AndAlso count > 0 AndAlso count Mod groupingSize = 0 Then result.Append(" "c)
            result.Append(part)
            count += 1
        Next
        Return result.ToString
    End Function

End Module
