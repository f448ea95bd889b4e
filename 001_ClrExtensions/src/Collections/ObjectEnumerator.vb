' Adapts a non-generic IEnumerator to IEnumerator(Of Object) by forwarding MoveNext and Reset to
' the wrapped source, and disposes that source on Dispose when it implements IDisposable.
Namespace Collections

''' <summary>
''' Wrapper for objects implementing ITypedEnumerator, for use with
''' for-each type construct.
''' </summary>
Partial Friend Class ObjectEnumerator
    Implements IEnumerator(Of Object)

    Private m_Source As IEnumerator
    ''' <summary>
    ''' Set once disposal has run, so later Dispose calls do nothing and the source is disposed at
    ''' most once.
    ''' </summary>
    Private m_Disposed As Boolean    ' To detect redundant calls

    Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
        Return m_Source.MoveNext()

    End Function

    Public Sub Reset() Implements IEnumerator.Reset
        m_Source.Reset()

    End Sub

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not m_Disposed Then
            If disposing Then
                ' TryCast yields Nothing for sources that do not implement IDisposable, so those
                ' are skipped rather than failing.
                Dim sourceDisposable As IDisposable = TryCast(m_Source, IDisposable)
                If sourceDisposable IsNot Nothing Then sourceDisposable.Dispose()
            End If
            m_Disposed = True
        End If

    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)

    End Sub

End Class    ' ObjectEnumerator

End Namespace    ' ClrExtensions.Collections
