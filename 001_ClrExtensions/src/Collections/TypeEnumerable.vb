Namespace Collections

''' <summary>
''' Wrapper that hands out the items of a non-generic sequence as T, for use with
''' for-each type construct.
''' </summary>
Friend Class TypeEnumerable(Of T)
    Implements IEnumerable(Of T)

    Private m_Source As IEnumerable

    ''' <param name="source">the sequence whose items are all of type T</param>
    Public Sub New(ByVal source As IEnumerable)
        m_Source = source
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
        Return New TypeEnumerator(Of T)(m_Source.GetEnumerator)

    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()

    End Function

End Class    ' TypeEnumerable

''' <summary>
''' Wrapper that hands out the items of a non-generic enumerator as T.
''' </summary>
Friend Class TypeEnumerator(Of T)
    Implements IEnumerator(Of T)

    Private m_Source As IEnumerator
    Private m_Disposed As Boolean    ' To detect redundant calls

    ''' <param name="source">the enumerator that is walked</param>
    Public Sub New(ByVal source As IEnumerator)
        m_Source = source
    End Sub

    ''' <summary>
    ''' The source's current item, cast to T
    ''' </summary>
    Public ReadOnly Property Current() As T Implements IEnumerator(Of T).Current
        Get
            Return CType(m_Source.Current, T)
        End Get
    End Property

    Private ReadOnly Property Current1() As Object Implements IEnumerator.Current
        Get
            Return m_Source.Current
        End Get
    End Property

    Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
        Return m_Source.MoveNext()

    End Function

    Public Sub Reset() Implements IEnumerator.Reset
        m_Source.Reset()

    End Sub

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not m_Disposed Then
            If disposing Then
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

End Class    ' TypeEnumerator

End Namespace    ' ClrExtensions.Collections
