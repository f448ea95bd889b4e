Namespace Collections

Partial Friend Class ObjectEnumerable

    ''' <summary>
    ''' Wraps a non-generic sequence
    ''' </summary>
    ''' <param name="source">the sequence whose items are handed out as Object</param>
    Public Sub New(ByVal source As IEnumerable)
        m_Source = source
    End Sub

End Class    ' ObjectEnumerable

End Namespace    ' ClrExtensions.Collections
