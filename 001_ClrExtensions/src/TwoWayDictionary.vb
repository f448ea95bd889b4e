''' <summary>
''' A one-to-one map that looks up from either side: each left value maps to one right value and
''' each right value back to its left value.
''' </summary>
Public Class TwoWayDictionary(Of TLeft, TRight)

    Private m_FromLeft As New Dictionary(Of TLeft, TRight)
    Private m_FromRight As New Dictionary(Of TRight, TLeft)

    ''' <summary>
    ''' Maps left to right and right to left
    ''' </summary>
    ''' <exception cref="ArgumentException">left or right is already mapped; nothing is added</exception>
    Public Sub Add(ByVal left As TLeft, ByVal right As TRight)
        If m_FromRight.ContainsKey(right) Then Throw New ArgumentException("The right value is already mapped.", "right")
        m_FromLeft.Add(left, right)
        m_FromRight.Add(right, left)
    End Sub

    Public Function ContainsLeft(ByVal left As TLeft) As Boolean
        Return m_FromLeft.ContainsKey(left)
    End Function

    Public Function ContainsRight(ByVal right As TRight) As Boolean
        Return m_FromRight.ContainsKey(right)
    End Function

    ''' <summary>
    ''' Removes the pair that holds this left value
    ''' </summary>
    ''' <returns>False if left was not mapped</returns>
    Public Function RemoveLeft(ByVal left As TLeft) As Boolean
        Dim right As TRight
        If Not m_FromLeft.TryGetValue(left, right) Then Return False
        m_FromLeft.Remove(left)
        m_FromRight.Remove(right)
        Return True
    End Function

    ''' <summary>
    ''' Removes the pair that holds this right value
    ''' </summary>
    ''' <returns>False if right was not mapped</returns>
    Public Function RemoveRight(ByVal right As TRight) As Boolean
        Dim left As TLeft
        If Not m_FromRight.TryGetValue(right, left) Then Return False
        m_FromRight.Remove(right)
        m_FromLeft.Remove(left)
        Return True
    End Function

    ''' <summary>
    ''' A copy of the map from left to right
    ''' </summary>
    Public Function ToLeftDictionary() As Dictionary(Of TLeft, TRight)
        Return New Dictionary(Of TLeft, TRight)(m_FromLeft)
    End Function

    ''' <summary>
    ''' A copy of the map from right to left
    ''' </summary>
    Public Function ToRightDictionary() As Dictionary(Of TRight, TLeft)
        Return New Dictionary(Of TRight, TLeft)(m_FromRight)
    End Function

    ''' <summary>
    ''' The number of pairs
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return m_FromLeft.Count
        End Get
    End Property

    Public Sub Clear()
        m_FromLeft.Clear()
        m_FromRight.Clear()
    End Sub

    Public Function LeftKeys() As Dictionary(Of TLeft, TRight).KeyCollection
        Return m_FromLeft.Keys
    End Function

    Public Function RightKeys() As Dictionary(Of TRight, TLeft).KeyCollection
        Return m_FromRight.Keys
    End Function

End Class
