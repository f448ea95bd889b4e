Public Module VBLanguageExtension

    ''' <summary>
    ''' CInt for text that may be missing: Nothing when value is Nothing or empty.
    ''' </summary>
    Public Function CInt2(ByVal value As String) As Integer?
        If String.IsNullOrEmpty(value) Then Return Nothing
        Return CInt(value)
    End Function

End Module
