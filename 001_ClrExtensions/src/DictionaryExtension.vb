Imports System.Collections.ObjectModel

Public Module DictionaryExtension

    ''' <summary>
    ''' The keys that an enumerator walks, cast to T
    ''' </summary>
    ''' <param name="this">the enumerator, which is read to its end</param>
    <Extension()>
    Public Function Keys(Of T)(ByVal this As IDictionaryEnumerator) As Collection(Of T)
        Dim result As New Collection(Of T)
        While this.MoveNext
            result.Add(CType(this.Key, T))
        End While
        Return result
    End Function

    ''' <summary>
    ''' The keys that an enumerator walks
    ''' </summary>
    ''' <param name="this">the enumerator, which is read to its end</param>
    <Extension()>
    Public Function Keys(ByVal this As IDictionaryEnumerator) As Collection(Of Object)
        Return this.Keys(Of Object)()
    End Function

    ''' <summary>
    ''' The values that an enumerator walks
    ''' </summary>
    ''' <param name="this">the enumerator, which is read to its end</param>
    <Extension()>
    Public Function Values(ByVal this As IDictionaryEnumerator) As Collection(Of Object)
        Dim result As New Collection(Of Object)
        While this.MoveNext
            result.Add(this.Value)
        End While
        Return result
    End Function

    ''' <summary>
    ''' The entries that an enumerator walks
    ''' </summary>
    ''' <param name="this">the enumerator, which is read to its end</param>
    <Extension()>
    Public Function Entries(ByVal this As IDictionaryEnumerator) As Collection(Of DictionaryEntry)
        Dim result As New Collection(Of DictionaryEntry)
        While this.MoveNext
            result.Add(this.Entry)
        End While
        Return result
    End Function

    ''' <summary>
    ''' Runs action on each key and its value
    ''' </summary>
    <Extension()>
    Public Sub ForEach(Of TKey, TValue)(ByVal source As IDictionary(Of TKey, TValue), ByVal action As Action(Of TKey, TValue))
        For Each pair In source
            action(pair.Key, pair.Value)
        Next
    End Sub

    ''' <summary>
    ''' A dictionary of the pairs; a key that comes twice throws ArgumentException
    ''' </summary>
    <Extension()>
    Public Function ToDictionary(Of TKey, TValue)(ByVal this As IEnumerable(Of KeyValuePair(Of TKey, TValue))) As Dictionary(Of TKey, TValue)
        Dim result As New Dictionary(Of TKey, TValue)
        For Each pair In this
            result.Add(pair.Key, pair.Value)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Writes each entry as key, columnSeparator, value, with rowSeparator between entries;
    ''' ToDictionary reads it back
    ''' </summary>
    <Extension()>
    Public Function StringJoin(ByVal this As IDictionary(Of String, String), ByVal rowSeparator As String, ByVal columnSeparator As String) As String
        Return this.Select(Function(pair) pair.Key & columnSeparator & pair.Value).Join(rowSeparator)
    End Function

    ''' <summary>
    ''' Writes keys and values alternately with separator between each two; ToDictionary reads it back
    ''' </summary>
    <Extension()>
    Public Function StringJoin(ByVal this As IDictionary(Of String, String), ByVal separator As String) As String
        Return this.StringJoin(separator, separator)
    End Function

    ''' <summary>
    ''' Reads what StringJoin writes: rows split by rowSeparator, each row split at its first
    ''' columnSeparator into key and value
    ''' </summary>
    <Extension()>
    Public Function ToDictionary(ByVal source As String, ByVal rowSeparator As String, ByVal columnSeparator As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        If String.IsNullOrEmpty(source) Then Return result
        For Each row In source.Split(New String() {rowSeparator}, StringSplitOptions.None)
            Dim parts = row.Split(New String() {columnSeparator}, 2, StringSplitOptions.None)
            result.Add(parts(0), parts(1))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Reads keys and values that alternate with separator between each two, as StringJoin writes them
    ''' </summary>
    <Extension()>
    Public Function ToDictionary(ByVal source As String, ByVal separator As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        If String.IsNullOrEmpty(source) Then Return result
        Dim items = source.Split(New String() {separator}, StringSplitOptions.None)
        For i = 0 To items.Length - 1 Step 2
            result.Add(items(i), items(i + 1))
        Next
        Return result
    End Function

End Module
