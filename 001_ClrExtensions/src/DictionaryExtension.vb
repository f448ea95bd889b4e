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

End Module
