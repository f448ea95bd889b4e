''' <summary>
''' Raises events through their delegates, doing nothing where an event has no handlers
''' </summary>
Public Module Events

    Public Sub Raise(ByVal [event] As EventHandler, ByVal sender As Object, ByVal e As EventArgs)
        If [event] IsNot Nothing Then [event](sender, e)
    End Sub

    Public Sub Raise(Of T)(ByVal [event] As EventHandler(Of T), ByVal sender As Object, ByVal e As T)
        If [event] IsNot Nothing Then [event](sender, e)
    End Sub

    ''' <summary>
    ''' Raises the event with EventArgs.Empty
    ''' </summary>
    Public Sub Raise(ByVal [event] As EventHandler(Of EventArgs), ByVal sender As Object)
        Raise([event], sender, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Raises the event with EventArgs.Empty
    ''' </summary>
    Public Sub Raise(ByVal [event] As EventHandler, ByVal sender As Object)
        Raise([event], sender, EventArgs.Empty)
    End Sub

End Module
