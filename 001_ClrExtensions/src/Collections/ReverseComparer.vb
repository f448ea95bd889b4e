Namespace Collections

''' <summary>
''' Compares in the opposite order of another comparer
''' </summary>
Public Class ReverseComparer(Of T)
    Implements IComparer(Of T)

    Private m_Base As IComparer(Of T)

    ''' <param name="base">the comparer whose order is reversed</param>
    Public Sub New(ByVal base As IComparer(Of T))
        m_Base = base
    End Sub

    ''' <summary>
    ''' The base comparer's result with x and y swapped
    ''' </summary>
    Public Function Compare(ByVal x As T, ByVal y As T) As Integer Implements IComparer(Of T).Compare
        Return m_Base.Compare(y, x)
    End Function

End Class

End Namespace
