Public Module EnumExtension

    ''' <summary>
    ''' Whether value is a member of its enum; for a Flags enum also a combination of its members
    ''' (Read Or Write), but not a value with any other bit set.
    ''' </summary>
    <Extension()>
    Public Function EnumIsDefined(Of T)(ByVal value As T) As Boolean
        If [Enum].IsDefined(GetType(T), value) Then Return True
        If Not GetType(T).IsDefined(GetType(FlagsAttribute), False) Then Return False
        Dim all = 0UL
        For Each member In [Enum].GetValues(GetType(T))
            all = all Or ToBits(member)
        Next
        Dim bits = ToBits(value)
        Return bits <> 0 AndAlso (bits And Not all) = 0
    End Function

    Private Function ToBits(ByVal value As Object) As ULong
        If [Enum].GetUnderlyingType(value.GetType) Is GetType(ULong) Then Return Convert.ToUInt64(value)
        Return BitConverter.ToUInt64(BitConverter.GetBytes(Convert.ToInt64(value)), 0)
    End Function

End Module
