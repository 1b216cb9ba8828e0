''' <summary>
''' Checks the option tabs' wiring on Form1: a master check box that shows a panel and ticks or
''' clears three boxes together, three boxes that exclude one another, and combo boxes that leave
''' just one group box of five visible. Each test sets Checked or SelectedItem in code and relies on
''' the change handlers running as they would for a user's click. The first and third tests show the
''' form and select the tab pages first; the exclusive-box test works on a form that is never shown.
''' </summary>
Public Class OptionTests
    <Fact>
    Public Sub MasterBoxShowsItsPanelAndTicksAndClearsItsThreeBoxes()
        Using form As New WindowsApplication.Form1()
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage4
            form.ComboBox1.SelectedItem = "Led 7 Kırmızı"
            form.CheckBox162.Checked = True
            Assert.True(form.Panel1.Visible)
            Assert.True(form.CheckBox6.Checked And form.CheckBox7.Checked And form.CheckBox8.Checked)
            form.CheckBox162.Checked = False
            Assert.False(form.Panel1.Visible)
            Assert.False(form.CheckBox6.Checked Or form.CheckBox7.Checked Or form.CheckBox8.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub BoxOfAnExclusiveThreeClearsTheOtherTwo()
        Using form As New WindowsApplication.Form1()
            form.CheckBox187.Checked = True
            form.CheckBox188.Checked = True
            ' Ticking 188 must clear 187, and ticking 189 then clears both, so at most one of the
            ' three stays checked.
            Assert.False(form.CheckBox187.Checked)
            form.CheckBox189.Checked = True
            Assert.False(form.CheckBox187.Checked Or form.CheckBox188.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ComboBoxesShowOnlyTheMatchingGroupBox()
        Using form As New WindowsApplication.Form1()
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage4
            form.ComboBox1.SelectedItem = "Led 6 Yeşil"
            ' Each combo maps its items to its five group boxes in its own order: Led 6 Yeşil
            ' shows the second box, 1. Çıkış Kontağı the fifth, and 5. Giriş Kontağı the first.
            Assert.Equal({False, True, False, False, False}, {form.GroupBox29, form.GroupBox30, form.GroupBox31, form.GroupBox32, form.GroupBox33}.Select(Function(g) g.Visible).ToArray())
            form.TabControl5.SelectedTab = form.TabPage13
            form.ComboBox2.SelectedItem = "1. Çıkış Kontağı"
            Assert.Equal({False, False, False, False, True}, {form.GroupBox35, form.GroupBox36, form.GroupBox37, form.GroupBox38, form.GroupBox39}.Select(Function(g) g.Visible).ToArray())
            form.TabControl5.SelectedTab = form.TabPage14
            form.ComboBox3.SelectedItem = "5. Giriş Kontağı"
            Assert.Equal({True, False, False, False, False}, {form.GroupBox34, form.GroupBox40, form.GroupBox41, form.GroupBox42, form.GroupBox43}.Select(Function(g) g.Visible).ToArray())
        End Using
    End Sub
End Class
