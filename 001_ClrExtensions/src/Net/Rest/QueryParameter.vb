Namespace Net.Rest

    ''' <summary>
    ''' A name and value in the query of a url, written encoded by its UrlEncodingMethod
    ''' </summary>
    Public Class QueryParameter

        Private m_Name As String
        Private m_Value As String
        Private ReadOnly m_Encoding As UrlEncodingMethod

        ''' <param name="value">the value as it is, not encoded</param>
        ''' <param name="encoding">how ToString encodes the value</param>
        Public Sub New(ByVal name As String, ByVal value As String, ByVal encoding As UrlEncodingMethod)
            m_Name = name
            m_Value = value
            m_Encoding = encoding
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

        ''' <summary>
        ''' The value as it is, not encoded
        ''' </summary>
        Public ReadOnly Property Value() As String
            Get
                Return m_Value
            End Get
        End Property

        ''' <summary>
        ''' name=value, the value encoded
        ''' </summary>
        Public Overrides Function ToString() As String
            Return m_Name & "=" & Encode(m_Value, m_Encoding)
        End Function

        Private Shared Function Encode(ByVal value As String, ByVal encoding As UrlEncodingMethod) As String
            If value Is Nothing Then Return ""
            If encoding <> UrlEncodingMethod.OAuth Then Return System.Net.WebUtility.UrlEncode(value)

            Dim result As New System.Text.StringBuilder
            For Each b As Byte In System.Text.Encoding.UTF8.GetBytes(value)
                Dim c As Char = ChrW(b)
                If Char.IsLetterOrDigit(c) AndAlso b < 128 OrElse "-._~".IndexOf(c) >= 0 Then
                    result.Append(c)
                Else
                    result.Append("%"c).Append(b.ToString("X2"))
                End If
            Next
            Return result.ToString
        End Function

    End Class

End Namespace
