Namespace Collections

Partial Friend Class ObjectEnumerator

    ''' <summary>
    ''' Wraps a non-generic enumerator
    ''' </summary>
    ''' <param name="source">the enumerator that is walked</param>
    Public Sub New(ByVal source As IEnumerator)
        m_Source = source
    End Sub

    ''' <summary>
    ''' The source's current item
    ''' </summary>
    Public ReadOnly Property Current() As Object Implements IEnumerator(Of Object).Current, IEnumerator.Current
        Get
            Return m_Source.Current
        End Get
    End Property

End Class    ' ObjectEnumerator

End Namespace    ' ClrExtensions.Collections
