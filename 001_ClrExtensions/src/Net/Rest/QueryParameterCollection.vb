Namespace Net.Rest

    ''' <summary>
    ''' The query parameters of a RestCall, in the order they are written
    ''' </summary>
    Public Class QueryParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of QueryParameter)

        ''' <summary>
        ''' Adds each value of each name, not encoded, as a parameter encoded with UrlEncodingMethod.Clr
        ''' </summary>
        Public Sub AddRange(ByVal values As System.Collections.Specialized.NameValueCollection)
            For Each name As String In values.AllKeys
                For Each value As String In values.GetValues(name)
                    Add(New QueryParameter(name, value, UrlEncodingMethod.Clr))
                Next
            Next
        End Sub

    End Class

End Namespace
