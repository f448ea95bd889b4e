' Empties an ASP.NET Cache by removing, one at a time, each key its enumerator yields.
Imports System.Runtime.CompilerServices
Imports System.Web.Caching
Imports ClrExtensions

Public Module CacheExtension

    ''' <summary>
    ''' Clear the cache
    ''' </summary>
    ''' <param name="this">the cache</param>
    <Extension()> <UntestedAttribute()>
    Public Sub Clear(ByVal this As Cache)
        For Each key As String In this.GetEnumerator.Keys(Of String)()
            ' Remove returns Nothing for a key already gone, so an entry expiring mid-loop causes
            ' no error.
            this.Remove(key)
        Next
    End Sub

End Module
