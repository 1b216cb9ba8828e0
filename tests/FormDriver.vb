''' <summary>
''' Runs the form's message loop while a test waits for the program to reach a state.
''' </summary>
Public Module FormDriver
    Public Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim stopAt = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition()
            If DateTime.Now > stopAt Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function
End Module
