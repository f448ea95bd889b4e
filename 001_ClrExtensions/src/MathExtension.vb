Public Module MathExtension

    ''' <summary>
    ''' The primes in ascending order, without end: 2, 3, 5, 7, 11, ...
    ''' </summary>
    Public Function Primes() As IEnumerable(Of Integer)
        Return New PrimeGenerator
    End Function

    ''' <summary>
    ''' The endless prime sequence; each enumeration starts again at 2.
    ''' </summary>
    Private Class PrimeGenerator
        Implements IEnumerable(Of Integer)

        Public Function GetEnumerator() As IEnumerator(Of Integer) Implements IEnumerable(Of Integer).GetEnumerator
            Return New PrimeEnumerator
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

    End Class

    ''' <summary>
    ''' Walks the primes, finding each one the first time it is reached and keeping it in m_List.
    ''' </summary>
    Private Class PrimeEnumerator
        Implements IEnumerator(Of Integer)

        ''' <summary>The primes found so far, in ascending order</summary>
        Private m_List As New List(Of Integer)
        ''' <summary>The index in m_List of Current; -1 before the first MoveNext</summary>
        Private m_CurrentIndex As Integer = -1

        Public ReadOnly Property Current() As Integer Implements IEnumerator(Of Integer).Current
            Get
                Return m_List(m_CurrentIndex)
            End Get
        End Property

        Private ReadOnly Property Current1() As Object Implements IEnumerator.Current
            Get
                Return Current
            End Get
        End Property

        ''' <summary>
        ''' Moves to the next prime; the sequence never ends, so this always returns True.
        ''' </summary>
        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            m_CurrentIndex += 1
            While m_CurrentIndex >= m_List.Count
                Dim candidate = If(m_List.Count = 0, 2, m_List(m_List.Count - 1) + 1)
                Do Until IsPrime(candidate)
                    candidate += 1
                Loop
                m_List.Add(candidate)
            End While
            Return True
        End Function

        ''' <summary>
        ''' True when no prime found so far up to the square root of candidate divides it.
        ''' m_List holds every prime below candidate, since candidates are tried in order.
        ''' </summary>
        Private Function IsPrime(ByVal candidate As Integer) As Boolean
            For Each prime In m_List
                If CLng(prime) * prime > candidate Then Return True
                If candidate Mod prime = 0 Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' Goes back to before the first prime; the primes found stay in m_List.
        ''' </summary>
        Public Sub Reset() Implements IEnumerator.Reset
            m_CurrentIndex = -1
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Module
