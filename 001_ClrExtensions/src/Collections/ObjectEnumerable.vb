Namespace Collections

''' <summary>
''' Wrapper for objects implementing ITypedEnumerator, for use with
''' for-each type construct.
''' </summary>
Partial Friend Class ObjectEnumerable
    Implements IEnumerable(Of Object)

    Private m_Source As IEnumerable

    Public Function GetEnumerator() As IEnumerator(Of Object) Implements IEnumerable(Of Object).GetEnumerator
        ' Each call wraps a new enumerator obtained from the source.
        Return New ObjectEnumerator(m_Source.GetEnumerator)

    End Function

    ''' <summary>
    ''' Non-generic callers reach the same generic enumerator.
    ''' </summary>
    Private Function IEnumerable_GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()

    End Function

End Class    ' ObjectEnumerable

End Namespace    ' ClrExtensions.Collections
