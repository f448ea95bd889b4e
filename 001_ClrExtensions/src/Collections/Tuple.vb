Namespace Collections

''' <summary>
''' Two values compared as one; either may be Nothing
''' </summary>
Public Class Tuple(Of TA, TB)
    Implements IEquatable(Of Tuple(Of TA, TB))

    Private m_A As TA
    Private m_B As TB

    Public Sub New(ByVal a As TA, ByVal b As TB)
        m_A = a
        m_B = b
    End Sub

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return Equals(TryCast(obj, Tuple(Of TA, TB)))
    End Function

    ''' <summary>
    ''' True when both values are equal, two Nothing values counting as equal
    ''' </summary>
    Public Overloads Function Equals(ByVal other As Tuple(Of TA, TB)) As Boolean Implements IEquatable(Of Tuple(Of TA, TB)).Equals
        If other Is Nothing Then Return False
        Return EqualityComparer(Of TA).Default.Equals(m_A, other.m_A) AndAlso EqualityComparer(Of TB).Default.Equals(m_B, other.m_B)
    End Function

    Public Overrides Function GetHashCode() As Integer
        Dim hash As Integer = EqualityComparer(Of TA).Default.GetHashCode(m_A)
        Return ((hash << 5) Or (hash >> 27)) Xor EqualityComparer(Of TB).Default.GetHashCode(m_B)
    End Function

End Class

''' <summary>
''' Three values compared as one; any may be Nothing
''' </summary>
Public Class Tuple(Of TA, TB, TC)
    Implements IEquatable(Of Tuple(Of TA, TB, TC))

    Private m_A As TA
    Private m_B As TB
    Private m_C As TC

    Public Sub New(ByVal a As TA, ByVal b As TB, ByVal c As TC)
        m_A = a
        m_B = b
        m_C = c
    End Sub

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return Equals(TryCast(obj, Tuple(Of TA, TB, TC)))
    End Function

    ''' <summary>
    ''' True when all three values are equal, two Nothing values counting as equal
    ''' </summary>
    Public Overloads Function Equals(ByVal other As Tuple(Of TA, TB, TC)) As Boolean Implements IEquatable(Of Tuple(Of TA, TB, TC)).Equals
        If other Is Nothing Then Return False
        Return EqualityComparer(Of TA).Default.Equals(m_A, other.m_A) AndAlso EqualityComparer(Of TB).Default.Equals(m_B, other.m_B) AndAlso EqualityComparer(Of TC).Default.Equals(m_C, other.m_C)
    End Function

    Public Overrides Function GetHashCode() As Integer
        Dim hash As Integer = EqualityComparer(Of TA).Default.GetHashCode(m_A)
        hash = ((hash << 5) Or (hash >> 27)) Xor EqualityComparer(Of TB).Default.GetHashCode(m_B)
        Return ((hash << 5) Or (hash >> 27)) Xor EqualityComparer(Of TC).Default.GetHashCode(m_C)
    End Function

End Class

End Namespace
