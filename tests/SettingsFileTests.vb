''' <summary>
''' The settings-file jobs on "Ayarları Gönder": open (openTextFile), put into the options (Button3),
''' write back (Button2), save (btnSaveTextFile), and the error paths they check for. The example
''' file is data/sample-settings.txt.
''' </summary>
Public Class SettingsFileTests
    ''' <summary>
    ''' An absolute path, so the name typed into the file dialog and the File.ReadAllText calls in
    ''' the tests name the same file.
    ''' </summary>
    Private Shared ReadOnly Sample As String = IO.Path.GetFullPath("data/sample-settings.txt")

    ''' <summary>Shows the form on "Ayarları Gönder" and opens file through openTextFile.</summary>
    Private Shared Function Opened(file As String, Optional messages As List(Of String) = Nothing) As WindowsApplication.Form1
        Dim form As New WindowsApplication.Form1()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage5
        ' AnswerModals types file into the open dialog and accepts it; any message boxes the open
        ' job shows are passed back through messages, which callers may leave out.
        Dim texts = FormDriver.AnswerModals(Sub() form.openTextFile.PerformClick(), file)
        If messages IsNot Nothing Then messages.AddRange(texts)
        ' The caller gets the shown form and disposes of it through its Using block.
        Return form
    End Function

    ''' <summary>A new file in the temp folder holding text (none is written for Nothing).</summary>
    Private Shared Function TempFile(Optional text As String = Nothing) As String
        ' A GUID in the name keeps tests from sharing a file; with no text only a path is made,
        ' and the save test's dialog writes the file.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "settings-" & Guid.NewGuid().ToString("N") & ".txt")
        If text IsNot Nothing Then IO.File.WriteAllText(file, text)
        Return file
    End Function

    <Fact>
    Public Sub OpenTextFileReadsTheFileAndEnablesButton3()
        Dim messages As New List(Of String)
        Using form = Opened(Sample, messages)
            Assert.Empty(messages)
            ' ekran must show the file's text unchanged, and NumericUpDown3 must already hold the
            ' sample's A.Tr.Primeri value of 400 after opening alone.
            Assert.Equal(IO.File.ReadAllText(Sample), form.ekran.Text)
            Assert.Equal(400D, form.NumericUpDown3.Value)
            ' Opening and Button3 take turns: after an open only Button3 is offered, and Button3
            ' turns openTextFile back on, as the next test checks.
            Assert.True(form.Button3.Enabled)
            Assert.False(form.openTextFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Button3PutsTheValuesIntoTheOptions()
        Using form = Opened(Sample)
            Assert.Empty(FormDriver.AnswerModals(Sub() form.Button3.PerformClick()))
            ' IP>Aktif -G1;2 and 3Io>Aktif -G1;1: the second and the first button of their pairs.
            Assert.True(form.RadioButton8.Checked)
            Assert.True(form.RadioButton20.Checked)
            ' IP>Egri;3 scrolls ListBox6 to item 2; IP>TZC;0,15 and OTK zamani1;0,5 are 0.15 and
            ' 0.5 in the Turkish culture.
            Assert.Equal(2, form.ListBox6.TopIndex)
            Assert.Equal(0.15D, form.NumericUpDown12.Value)
            Assert.Equal(0.5D, form.NumericUpDown6.Value)
            ' L7 Kirmizi A;34829 has bits 0, 2, 3, 11 and 15 set.
            Assert.Equal({True, False, True, True, False, True, True},
                         {form.CheckBox6, form.CheckBox7, form.CheckBox8, form.CheckBox153, form.CheckBox150, form.CheckBox307, form.CheckBox148}.Select(Function(c) c.Checked))
            Assert.Equal("devrede", form.Hincekontrol.Text)
            Assert.Equal("devrede", form.Hincekontrol4.Text)
            Assert.False(form.Button3.Enabled)
            Assert.True(form.openTextFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Button2WritesChangedOptionsIntoTheText()
        Using form = Opened(Sample)
            form.Button3.PerformClick()
            form.NumericUpDown3.Value = 750
            form.NumericUpDown12.Value = 0.3D
            form.RadioButton7.Checked = True
            form.ListBox6.TopIndex = 4
            form.CheckBox7.Checked = True
            Assert.Empty(FormDriver.AnswerModals(Sub() form.Button2.PerformClick()))
            Assert.Contains("A.Tr.Primeri;750;;{10-2000}", form.ekran.Text)
            ' 0.3 is written back with a decimal comma as 0,3, the same Turkish form the reader
            ' accepts.
            Assert.Contains("22;IP>TZC;0,3;;Aralik", form.ekran.Text)
            ' RadioButton7 is the first button of its pair, so IP>Aktif -G1 changes from 2 to 1.
            Assert.Contains("IP>Aktif        -G1;1;", form.ekran.Text)
            ' TopIndex 4 is written as curve 5, one above the index, just as curve 3 was read as
            ' index 2.
            Assert.Contains("23;IP>Egri;5;", form.ekran.Text)
            ' CheckBox7 is bit 1, so ticking it turns 34829 into 34829 + 2 = 34831.
            Assert.Contains("L7 Kirmizi A;34831;", form.ekran.Text)
            ' Button2 and btnSaveTextFile take turns, the same way openTextFile and Button3 do.
            Assert.False(form.Button2.Enabled)
            Assert.True(form.btnSaveTextFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BtnSaveTextFileWritesTheTextToTheFile()
        Dim file = TempFile()
        Using form = Opened(Sample)
            form.Button2.PerformClick()
            Try
                ' The save dialog gets the temp file's name; the file is compared with ekran and
                ' is deleted even when that comparison fails.
                Assert.Empty(FormDriver.AnswerModals(Sub() form.btnSaveTextFile.PerformClick(), file))
                Assert.Equal(form.ekran.Text, IO.File.ReadAllText(file))
            Finally
                IO.File.Delete(file)
            End Try
            Assert.False(form.btnSaveTextFile.Enabled)
            Assert.True(form.Button2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FileWithoutAValidATrPrimeriRecordIsRefusedAndTheAcceptedTextPutBack()
        ' 5000 lies outside the 10-2000 range the sample gives for A.Tr.Primeri, so this copy must
        ' fail the open check.
        Dim file = TempFile(IO.File.ReadAllText(Sample).Replace("A.Tr.Primeri;400;", "A.Tr.Primeri;5000;"))
        Try
            Using form = Opened(Sample)
                form.Button3.PerformClick()
                ' The form already holds the sample's accepted text; a refused open must put that
                ' text back and keep Button3 off, as it was after Button3.
                Assert.Equal({"Seçilen dosya, uygun bir ayar dosyası değil."}, FormDriver.AnswerModals(Sub() form.openTextFile.PerformClick(), file))
                Assert.Equal(IO.File.ReadAllText(Sample), form.ekran.Text)
                Assert.False(form.Button3.Enabled)
                Assert.True(form.openTextFile.Enabled)
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub MissingRecordStopsButton3AndButton2WithTheirMessages()
        ' Drops exactly one record line, record 126 OTK zamani3 together with its CR LF, so
        ' nothing else in the file changes.
        Dim broken = IO.File.ReadAllText(Sample).Replace("1;99;126;OTK zamani3;60;S;Aralik 0.10-180.00S" & vbCrLf, "")
        Dim file = TempFile(broken)
        Try
            Using form = Opened(file)
                ' This file opens without complaint; only Button3 notices the missing record, and
                ' it leaves ekran and the options as they were.
                Assert.Equal({"Seçilen ayar dosyasının bir kısmı silinmiş. Ayarlar seçeneklere yerleştirilemedi."},
                             FormDriver.AnswerModals(Sub() form.Button3.PerformClick()))
                Assert.Equal(broken, form.ekran.Text)
                Assert.NotEqual("devrede", form.Hincekontrol.Text)
                ' Button2 works on whatever text ekran holds, so the broken text is set again
                ' explicitly.
                form.ekran.Text = broken
                Assert.Equal({"Seçilen ayar dosyası bozulmuş."}, FormDriver.AnswerModals(Sub() form.Button2.PerformClick()))
                Assert.Equal(broken, form.ekran.Text)
                ' A failed Button2 does not offer saving.
                Assert.False(form.btnSaveTextFile.Enabled)
                ' So does a curve label that is not found, instead of its digit going elsewhere.
                form.ekran.Text = IO.File.ReadAllText(Sample).Replace("23;IP>Egri;", "23;IP>EGRI;")
                Assert.Equal({"Seçilen ayar dosyası bozulmuş."}, FormDriver.AnswerModals(Sub() form.Button2.PerformClick()))
                ' On failure Button2 restores the text last accepted, here the opened broken file,
                ' rather than the text it was just given.
                Assert.Equal(broken, form.ekran.Text)
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
