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
    ''' Runs action while a timer answers the modal windows it opens (under Mono, the toolkit's own
    ''' forms in Application.OpenForms): a message box is closed and its text kept; a file dialog
    ''' gets fileName in its name box and is accepted. Returns the message box texts in order.
    ''' </summary>
    Public Function AnswerModals(action As Action, Optional fileName As String = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New List(Of Form)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not answered.Contains(f)).ToList()
                        answered.Add(dialog)
                        Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If message IsNot Nothing Then
                            texts.Add(CStr(message.GetValue(dialog)))
                            dialog.Close()
                        Else
                            dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                            ' After this tick, so that a box the dialog opens is answered by the next one.
                            dialog.BeginInvoke(New Action(AddressOf CType(dialog.AcceptButton, Button).PerformClick))
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Raises a control's protected On... event method as the user's mouse would.</summary>
    Public Sub Raise(control As Control, onMethod As String)
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub
End Module
