' Starts the relay settings form, refuses to run beside another copy of itself, and then polls the
' serial port on a timer to show whether the relay can be reached. Helpers read a relay reply into
' a buffer, close the port after a failed exchange, and format text as hex or numbers as binary.
' Three combo boxes each show the one group box that matches the chosen LED, output contact or
' input contact. The open and save buttons move settings text between a file and the ekran text
' box, and they swap which buttons are enabled, so that opening a file leads to Button3 and saving
' leads to Button2.
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents toplam4 As System.Windows.Forms.TextBox
    Friend WithEvents toplam3 As System.Windows.Forms.TextBox
    Friend WithEvents toplam2 As System.Windows.Forms.TextBox
    Friend WithEvents toplam As System.Windows.Forms.TextBox
    Friend WithEvents toplam10 As System.Windows.Forms.TextBox
    Friend WithEvents toplam9 As System.Windows.Forms.TextBox
    Friend WithEvents toplam8 As System.Windows.Forms.TextBox
    Friend WithEvents toplam7 As System.Windows.Forms.TextBox
    Friend WithEvents toplam6 As System.Windows.Forms.TextBox
    Friend WithEvents toplam10a As System.Windows.Forms.TextBox
    Friend WithEvents toplam8a As System.Windows.Forms.TextBox
    Friend WithEvents toplam6a As System.Windows.Forms.TextBox
    Friend WithEvents toplam4a As System.Windows.Forms.TextBox
    Friend WithEvents toplam2a As System.Windows.Forms.TextBox
    Friend WithEvents toplam10aa As System.Windows.Forms.TextBox
    Friend WithEvents toplam8aa As System.Windows.Forms.TextBox
    Friend WithEvents toplam6aa As System.Windows.Forms.TextBox
    Friend WithEvents toplam4aa As System.Windows.Forms.TextBox
    Friend WithEvents toplam2aa As System.Windows.Forms.TextBox
    Friend WithEvents toplam10aaa As System.Windows.Forms.TextBox
    Friend WithEvents toplam8aaa As System.Windows.Forms.TextBox
    Friend WithEvents toplam6aaa As System.Windows.Forms.TextBox
    Friend WithEvents toplam4aaa As System.Windows.Forms.TextBox
    Friend WithEvents toplam2aaa As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetProcessesByName also returns the current process, so an upper bound above 0 means at
        ' least two processes share this name; End then stops the program at once, before the
        ' timer is started.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("Yazılım zaten açık. Aynı anda iki tanesinin açık olması, dalgınlıkla ayarlarda karışıklığa sebep olabilir. O nedenle ikincisi açılmayacak.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            End
        End If
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Opening and then closing the port serves as a probe of reachability. Open throws if the
        ' port is missing or held by another program, and also if this form already has it open,
        ' so during an exchange the label shows the detached text.
        Try
            SerialPort.Open()
            SerialPort.Close()
            Label196.Text = "Röleye bağlı."
        Catch ex As Exception
            Label196.Text = "Röleden ayrı."
        End Try
    End Sub
    ''' <summary>
    ''' GroupBox47's "Kapat": after a dropped connection the program must be closed and opened again.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The two overloads append to TextBox1; this one always ends the message with CRLF, while the
    ''' other adds CRLF only when linefeed is True. Each call reassigns the whole Text.
    ''' </summary>
    Private Sub WriteMessage(ByVal message As String)
        TextBox1.Text &= message & vbCrLf
    End Sub
    Private Sub WriteMessage(ByVal message As String, ByVal linefeed As Boolean)
        TextBox1.Text &= message
        If linefeed Then
            TextBox1.Text &= vbCrLf
        End If
    End Sub
    ''' <summary>
    ''' Drains the relay's reply to a frame into buffer. Each Read writes after the
    ''' bytes already read, so byte 0 holds the first byte of the reply even when it arrives in
    ''' pieces. The drain ends when Read throws, usually once ReadTimeout passes with no data, or
    ''' when the buffer is full.
    ''' </summary>
    Private Sub ReadReply(ByVal buffer As Byte())
        Dim position As Integer = 0
        Try
            Do While position < buffer.Length
                ' Read returns how many bytes it stored, so position advances past them. For
                ' example, with an 8-byte buffer, a first Read of 3 bytes leads to the next Read
                ' filling from offset 3 with room for 5.
                position = position + SerialPort.Read(buffer, position, buffer.Length - position)
            Loop
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closes the port when an exchange with the relay fails, so that it is not left open; a
    ''' port that cannot be closed is left as it is.
    ''' </summary>
    Private Sub ClosePortAfterFailure()
        Try
            If SerialPort.IsOpen Then SerialPort.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each character becomes its Asc code in uppercase hex followed by a space, and the final
    ''' space is trimmed, so "AB" gives "41 42". Codes are not zero-padded, so code 10 gives "A",
    ''' and an empty string returns "".
    ''' </summary>
    Public Function StringToHex(ByVal str As String) As String
        Dim sTemp As String = ""
        For i As Integer = 0 To str.Length - 1
            sTemp += Asc(str.Substring(i, 1)).ToString("x").ToUpper() & " "
        Next
        Return sTemp.Trim()
    End Function
    ''' <summary>
    ''' Builds the binary digits by recursion, with the quotient's digits first and the remainder
    ''' digit last. For 6, the calls give ToBinary(3) &amp; "0", then ToBinary(1) &amp; "1" &amp;
    ''' "0", which is "110". Int floors the Double from the division, so 5 / 2 = 2.5 becomes 2. Any
    ''' value below 2, negatives included, is returned as its own decimal text. Trim removes the
    ''' leading space that Str puts before non-negative numbers.
    ''' </summary>
    Public Function ToBinary(ByVal TBSayi As Integer) As String
        If (TBSayi < 2) Then
            ToBinary = Trim(Str(TBSayi))
            Exit Function
        End If
        ToBinary = ToBinary(Int(TBSayi / 2)) & Trim(Str(TBSayi Mod 2))
    End Function
    ''' <summary>
    ''' Each If sets its own group box, so when the text exactly matches one name only that box
    ''' shows; any other text hides all five. The two handlers below follow the same pattern for
    ''' output and input contacts.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Led 5 Kırmızı" Then
            GroupBox29.Visible = True
        Else
            GroupBox29.Visible = False
        End If
        If ComboBox1.Text = "Led 6 Yeşil" Then
            GroupBox30.Visible = True
        Else
            GroupBox30.Visible = False
        End If
        If ComboBox1.Text = "Led 6 Kırmızı" Then
            GroupBox31.Visible = True
        Else
            GroupBox31.Visible = False
        End If
        If ComboBox1.Text = "Led 7 Yeşil" Then
            GroupBox32.Visible = True
        Else
            GroupBox32.Visible = False
        End If
        If ComboBox1.Text = "Led 7 Kırmızı" Then
            GroupBox33.Visible = True
        Else
            GroupBox33.Visible = False
        End If
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "5. Çıkış Kontağı" Then
            GroupBox35.Visible = True
        Else
            GroupBox35.Visible = False
        End If
        If ComboBox2.Text = "4. Çıkış Kontağı" Then
            GroupBox36.Visible = True
        Else
            GroupBox36.Visible = False
        End If
        If ComboBox2.Text = "3. Çıkış Kontağı" Then
            GroupBox37.Visible = True
        Else
            GroupBox37.Visible = False
        End If
        If ComboBox2.Text = "2. Çıkış Kontağı" Then
            GroupBox38.Visible = True
        Else
            GroupBox38.Visible = False
        End If
        If ComboBox2.Text = "1. Çıkış Kontağı" Then
            GroupBox39.Visible = True
        Else
            GroupBox39.Visible = False
        End If
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "5. Giriş Kontağı" Then
            GroupBox34.Visible = True
        Else
            GroupBox34.Visible = False
        End If
        If ComboBox3.Text = "4. Giriş Kontağı" Then
            GroupBox40.Visible = True
        Else
            GroupBox40.Visible = False
        End If
        If ComboBox3.Text = "3. Giriş Kontağı" Then
            GroupBox41.Visible = True
        Else
            GroupBox41.Visible = False
        End If
        If ComboBox3.Text = "2. Giriş Kontağı" Then
            GroupBox42.Visible = True
        Else
            GroupBox42.Visible = False
        End If
        If ComboBox3.Text = "1. Giriş Kontağı" Then
            GroupBox43.Visible = True
        Else
            GroupBox43.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Checking CheckBox430 clears 431 and 432. Unchecking it changes neither of them.
    ''' </summary>
    Private Sub CheckBox430_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox430.CheckedChanged
        If CheckBox430.Checked = True Then CheckBox432.Checked = False
        If CheckBox430.Checked = True Then CheckBox431.Checked = False
    End Sub
    Private Sub openTextFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openTextFile.Click
        Dim xx As DateTime = DateTime.Now
        Dim yil As String = xx.Year.ToString()
        Dim ay As String = xx.Month.ToString()
        Dim gun As String = xx.Day.ToString()
        Try
            With odlgTextFile
                ' The suggested name ends with today's day . month . year, without zero padding,
                ' for example "(5 . 3 . 2024)".
                .FileName = "Röle Ayarları" & " (" & gun & " . " & ay & " . " & yil & ")"
                .DefaultExt = "txt"
                .DereferenceLinks = True
                .Filter = "Text files (*.txt)|*.txt|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Önceden Hazırlanmış Ayar Dosyası Seç"
                .ValidateNames = True
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Try
                        ekran.Text = My.Computer.FileSystem.ReadAllText(.FileName)
                    Catch ex As Exception
                        ' Rethrowing sends a read failure to the outer Catch, which reports the
                        ' file as not found and restores the buttons.
                        Throw ex
                    End Try
                Else
                    ' If the dialog is cancelled, Open stays available and Button3 stays disabled.
                    Button3.Enabled = False
                    openTextFile.Enabled = True
                    Return
                End If
            End With
        Catch ex As Exception
            MsgBox("Ayar dosyası bulunamadı.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            Button3.Enabled = False
            openTextFile.Enabled = True
            Return
        End Try
        ' The buttons are swapped before the content is checked; the Catch below swaps them back
        ' if the check fails.
        Button3.Enabled = True
        openTextFile.Enabled = False
        Try
            ' Takes the text between "A.Tr.Primeri;" and ";;{10-2000};" and parses it as a
            ' Decimal. For "A.Tr.Primeri;400;;{10-2000};" the start is 0 + 13 = 13 and the end
            ' marker is at 16, so the substring is "400". This single value is the only check on
            ' the file. A missing end marker gives a negative length, and non-numeric text or a
            ' value outside NumericUpDown3's range also throws, which sends control to the Catch.
            NumericUpDown3.Value = CDec(ekran.Text.Substring(ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length, ekran.Text.IndexOf(";;{10-2000};") - (ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length)))
            ' The accepted text is kept in ekranyedek, which the error paths put back into ekran.
            ekranyedek.Text = ekran.Text
        Catch ex As Exception
            MsgBox("Seçilen dosya, uygun bir ayar dosyası değil.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            ' Puts back the last accepted text. If no file has been accepted yet, ekranyedek still
            ' holds whatever it held before.
            ekran.Text = ekranyedek.Text
            Button3.Enabled = False
            openTextFile.Enabled = True

        End Try
    End Sub
    Private Sub btnSaveTextFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveTextFile.Click
        Dim xx As DateTime = DateTime.Now
        Dim yil As String = xx.Year.ToString()
        Dim ay As String = xx.Month.ToString()
        Dim gun As String = xx.Day.ToString()
        Try
            With sdlgTextFile
                .AddExtension = True
                .CheckPathExists = True
                .CreatePrompt = False
                .OverwritePrompt = True
                .ValidateNames = True
                .DefaultExt = "txt"
                .FileName = "Röle Ayarları" & " (" & gun & " . " & ay & " . " & yil & ")"
                .Title = "Ayarları Bu Dosyaya Kaydet"
                .Filter = "Text files (*.txt)|*.txt|All files|*.*"
                .FilterIndex = 1
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Overwrites the chosen file with ekran's text in ASCII. That encoding writes
                    ' "?" for each non-ASCII character, such as Turkish letters, so those
                    ' characters do not survive a later open.
                    My.Computer.FileSystem.WriteAllText(.FileName, ekran.Text, False, System.Text.Encoding.ASCII)
                End If
            End With
        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ' The exception's message is shown with the form's own title as the caption.
            MsgBox(strMsg, MsgBoxStyle.Exclamation, Text)
        End Try
        ' These lines run whether the save succeeded, was cancelled or failed, so Save is disabled
        ' and Button2 is enabled in every case.
        btnSaveTextFile.Enabled = False
        Button2.Enabled = True
    End Sub
End Class
