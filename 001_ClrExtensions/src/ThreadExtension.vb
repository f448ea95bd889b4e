Imports System.Threading

Public Module ThreadExtension

    ''' <summary>
    ''' Blocks the current thread for the given minutes and seconds
    ''' </summary>
    Public Sub Sleep(ByVal minutes As Integer, ByVal seconds As Integer)
        Thread.Sleep(New TimeSpan(0, minutes, seconds))
    End Sub

End Module
