' Lets a Dictionary be keyed by two or three values instead of one. Each member builds a composite
' Tuple through MakeKey and passes it to the inherited Dictionary, so these overloads and the
' base's single-key members share one store. Lookups work because the Tuple compares its parts by
' value: a key made afresh on each call finds the entry stored earlier.
Namespace Collections

''' <summary>
''' A dictionary whose key is made of two values
''' </summary>
Public Class Dictionary(Of TKey1, TKey2, TValue)
    Inherits Global.System.Collections.Generic.Dictionary(Of Tuple(Of TKey1, TKey2), TValue)

    ''' <summary>
    ''' The composite key under which the two values are stored
    ''' </summary>
    Public Shared Function MakeKey(ByVal key1 As TKey1, ByVal key2 As TKey2) As Tuple(Of TKey1, TKey2)
        ' Key parts may be Nothing; the tuple itself never is, so the base dictionary accepts it
        ' as a key.
        Return New Tuple(Of TKey1, TKey2)(key1, key2)
    End Function

    ''' <summary>
    ''' As in the base, adding the same pair twice throws ArgumentException; for example, Add(1,
    ''' "a", x) followed by Add(1, "a", y) fails.
    ''' </summary>
    Public Overloads Sub Add(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal value As TValue)
        MyBase.Add(MakeKey(key1, key2), value)
    End Sub

    Default Public Overloads Property Item(ByVal key1 As TKey1, ByVal key2 As TKey2) As TValue
        Get
            ' Throws KeyNotFoundException when no entry has both values.
            Return MyBase.Item(MakeKey(key1, key2))
        End Get
        Set(ByVal value As TValue)
            ' Adds an entry, or replaces the value already stored under the pair.
            MyBase.Item(MakeKey(key1, key2)) = value
        End Set
    End Property

    Public Overloads Function ContainsKey(ByVal key1 As TKey1, ByVal key2 As TKey2) As Boolean
        Return MyBase.ContainsKey(MakeKey(key1, key2))
    End Function

    ''' <summary>
    ''' Returns False when no entry had the pair, leaving the dictionary unchanged.
    ''' </summary>
    Public Overloads Function Remove(ByVal key1 As TKey1, ByVal key2 As TKey2) As Boolean
        Return MyBase.Remove(MakeKey(key1, key2))
    End Function

End Class

''' <summary>
''' A dictionary whose key is made of three values
''' </summary>
Public Class Dictionary(Of TKey1, TKey2, TKey3, TValue)
    Inherits Global.System.Collections.Generic.Dictionary(Of Tuple(Of TKey1, TKey2, TKey3), TValue)

    ''' <summary>
    ''' The composite key under which the three values are stored
    ''' </summary>
    Public Shared Function MakeKey(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Tuple(Of TKey1, TKey2, TKey3)
        Return New Tuple(Of TKey1, TKey2, TKey3)(key1, key2, key3)
    End Function

    ''' <summary>
    ''' The duplicate rule is the same as in the two-key Add.
    ''' </summary>
    Public Overloads Sub Add(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3, ByVal value As TValue)
        MyBase.Add(MakeKey(key1, key2, key3), value)
    End Sub

    Default Public Overloads Property Item(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As TValue
        Get
            ' Throws KeyNotFoundException unless all three values match a stored key.
            Return MyBase.Item(MakeKey(key1, key2, key3))
        End Get
        Set(ByVal value As TValue)
            MyBase.Item(MakeKey(key1, key2, key3)) = value
        End Set
    End Property

    Public Overloads Function ContainsKey(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Boolean
        Return MyBase.ContainsKey(MakeKey(key1, key2, key3))
    End Function

    Public Overloads Function Remove(ByVal key1 As TKey1, ByVal key2 As TKey2, ByVal key3 As TKey3) As Boolean
        Return MyBase.Remove(MakeKey(key1, key2, key3))
    End Function

End Class

End Namespace
