''' <summary>
''' Runs the form's message loop while a test waits for the program to reach a state, and answers
''' the modal message boxes the program shows.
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

    ''' <summary>
    ''' Runs action; each message box it opens is closed from a timer. Returns the boxes' texts.
    ''' </summary>
    Public Function AnswerMessageBoxes(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If message IsNot Nothing Then
                        texts.Add(CStr(message.GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        answerer.Start()
        Try
            action()
        Finally
            answerer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Raises a control's protected On... event method as the user's mouse would.</summary>
    Public Sub Raise(control As Control, onMethod As String)
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub
End Module
