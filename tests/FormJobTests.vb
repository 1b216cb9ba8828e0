''' <summary>
''' Checks three Form1 jobs on a shown form: Button10 closing it, Button1 arming tab clicks that
''' scroll ListBox6 from TextBox1's record text, and Label21's message box together with
''' PictureBox1's cursor. The tab, visibility and Enabled state are set in code, so each control can
''' be used without earlier steps.
''' </summary>
Public Class FormJobTests
    <Fact>
    Public Sub Button10ClosesTheProgram()
        Dim form As New WindowsApplication.Form1()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage5
        form.GroupBox47.Visible = True
        form.Button10.PerformClick()
        Assert.True(FormDriver.WaitFor(Function() form.IsDisposed, 2000))
    End Sub

    <Fact>
    Public Sub Button1ArmsTheTabClicksToScrollTheListsFromTextBox1()
        Using form As New WindowsApplication.Form1()
            form.Show()
            ' Record 17, group 1, value 3 in the dash-separated hex form the relay tests find in
            ' TextBox1; value 3 should scroll ListBox6 to index 2.
            form.TextBox1.Text = "-68-0-A-17-0-1-3-0-D-ASON"
            form.TabControl1.SelectedTab = form.TabPage5
            form.Button1.Enabled = True
            form.Button1.PerformClick()
            form.TabControl1.SelectedIndex = 2
            Application.DoEvents()
            ' The scroll is expected on the tab control's click, so OnClick is raised only after
            ' the index change has been pumped.
            FormDriver.Raise(form.TabControl1, "OnClick")
            Assert.Equal(2, form.ListBox6.TopIndex)
            Assert.Equal("devrede değil", form.incekontrol1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ContactBoxAndHandCursor()
        Using form As New WindowsApplication.Form1()
            form.Show()
            Dim boxes = FormDriver.AnswerModals(Sub() FormDriver.Raise(form.Label21, "OnClick"))
            Assert.Single(boxes)
            Assert.StartsWith("Tüm soru, öneri ve isteklerin için:", boxes(0))
            FormDriver.Raise(form.PictureBox1, "OnMouseHover")
            Assert.Equal(Cursors.Hand, form.Cursor)
            FormDriver.Raise(form.PictureBox1, "OnMouseLeave")
            Assert.Equal(Cursors.Default, form.Cursor)
        End Using
    End Sub
End Class
