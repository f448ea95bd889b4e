Imports System.Drawing

Public Module ColorExtension

    ''' <summary>
    ''' The colour with the hue (degrees, 0 to 360), saturation and lightness (0 to 1).
    ''' </summary>
    Public Function FromHsl(ByVal hue As Single, ByVal saturation As Single, ByVal lightness As Single) As Color
        If saturation = 0 Then Return Gray(lightness)
        Dim q = If(lightness < 0.5F, lightness * (1 + saturation), lightness + saturation - lightness * saturation)
        Dim p = 2 * lightness - q
        Dim h = hue / 360
        Return Color.FromArgb(ToByte(C(p, q, Tc(h + 1 / 3.0F))), ToByte(C(p, q, Tc(h))), ToByte(C(p, q, Tc(h - 1 / 3.0F))))
    End Function

    ''' <summary>
    ''' Brings a colour component's hue position back into 0 to 1.
    ''' </summary>
    Private Function Tc(ByVal t As Single) As Single
        If t < 0 Then Return t + 1
        If t > 1 Then Return t - 1
        Return t
    End Function

    ''' <summary>
    ''' A colour component (0 to 1) at hue position tc, between the lowest level p and the highest q.
    ''' </summary>
    Private Function C(ByVal p As Single, ByVal q As Single, ByVal tc As Single) As Single
        If tc < 1 / 6.0F Then Return p + (q - p) * 6 * tc
        If tc < 0.5F Then Return q
        If tc < 2 / 3.0F Then Return p + (q - p) * (2 / 3.0F - tc) * 6
        Return p
    End Function

    ''' <summary>
    ''' The colour with the hue (degrees, 0 to 360), saturation and value (0 to 1).
    ''' </summary>
    Public Function FromHsv(ByVal hue As Single, ByVal saturation As Single, ByVal value As Single) As Color
        If saturation = 0 Then Return Gray(value)
        Dim h = hue / 60 Mod 6
        Dim sector = CInt(Math.Floor(h))
        Dim f = h - sector
        Dim p = value * (1 - saturation)
        Dim q = value * (1 - saturation * f)
        Dim t = value * (1 - saturation * (1 - f))
        Select Case sector
            Case 0 : Return Color.FromArgb(ToByte(value), ToByte(t), ToByte(p))
            Case 1 : Return Color.FromArgb(ToByte(q), ToByte(value), ToByte(p))
            Case 2 : Return Color.FromArgb(ToByte(p), ToByte(value), ToByte(t))
            Case 3 : Return Color.FromArgb(ToByte(p), ToByte(q), ToByte(value))
            Case 4 : Return Color.FromArgb(ToByte(t), ToByte(p), ToByte(value))
            Case Else : Return Color.FromArgb(ToByte(value), ToByte(p), ToByte(q))
        End Select
    End Function

    Private Function Gray(ByVal level As Single) As Color
        Return Color.FromArgb(ToByte(level), ToByte(level), ToByte(level))
    End Function

    Private Function ToByte(ByVal component As Single) As Integer
        Return CInt(component * 255)
    End Function

End Module
