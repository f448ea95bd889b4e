''' <summary>
''' A place to try code out while developing; it holds none now.
''' </summary>
Public Class Scratch

    Public Shared Sub test()
    End Sub

End Class
