Public Module ActionExtensions

    ''' <summary>
    ''' Runs action the given number of times; zero or fewer runs it not at all
    ''' </summary>
    <Extension()>
    Public Sub Repeat(ByVal action As Action, ByVal occurances As Integer)
        For i = 1 To occurances
            action()
        Next
    End Sub

    ''' <summary>
    ''' Runs action the given number of times, passing the run's index from 0
    ''' </summary>
    <Extension()>
    Public Sub Repeat(ByVal action As Action(Of Integer), ByVal occurances As Integer)
        For i = 0 To occurances - 1
            action(i)
        Next
    End Sub

End Module
