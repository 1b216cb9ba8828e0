' Reads a series of replies from a relay over the form's serial port and shows them as hex text,
' then lets the operator move on to the next step. Button4_Click opens the port and sends one long
' frame, then eleven five-byte frames in turn. After each write it sleeps 200 ms and reads that
' reply into its own buffer. Ten replies go through ReadReply and the last one is read inline into
' a larger buffer. The replies to the five-byte frames are written to TextBox1 only after the port
' is closed. Timer1 is held off during the exchange, and on success Button1 is enabled so
' Button1_Click can follow.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared WithEvents so the Handles clauses below can bind Button4.Click and
    ''' Button1.Click to these handlers.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The outer Try catches any failure after the port is open and treats it as a lost link.
        ' The inner Try around Open handles only the not-connected case, which leaves the program
        ' usable.
        Try
            TextBox1.Text = ""

            Try
                ' Timer1 is stopped before the port is touched. It is restarted on the success
                ' path and on the not-connected path, but the outer Catch leaves it stopped.
                Timer1.Enabled = False
                SerialPort.Open()
                Button4.Enabled = False
                ProgressBar1.Visible = True
                ' The bar rises by one here and at seven later steps, eight in all, starting from
                ' the value left by the last reset to 0. Its Maximum must allow that, or the Value
                ' setter throws ArgumentOutOfRangeException and the outer Catch runs.
                ProgressBar1.Value = ProgressBar1.Value + 1
            Catch ex As Exception
                ProgressBar1.Visible = False
                ProgressBar1.Value = 0
                Button4.Enabled = False
                Button8.Enabled = True
                MsgBox("Röle, bilgisayara bağlı değil.", , "Kuzey Elektrik")
                Timer1.Enabled = True
                Exit Sub
            End Try


            ' The opening frame is the only one of this length, and it is written whole with a
            ' single Write call.
            Dim myData(19) As Byte 'Data
            myData(0) = 104
            myData(1) = 14
            myData(2) = 14
            myData(3) = 104
            myData(4) = 83
            myData(5) = 1
            myData(6) = 255
            myData(7) = 74
            myData(8) = 83
            myData(9) = 69
            myData(10) = 84
            myData(11) = 84
            myData(12) = 73
            myData(13) = 78
            myData(14) = 71
            myData(15) = 83
            myData(16) = 13
            myData(17) = 10
            myData(18) = 37 'CheckSum
            myData(19) = 22
            SerialPort.Write(myData, 0, myData.Length) 'ASCII Command
            ' The fixed 200 ms pause gives the relay time to answer before the read. Twelve writes
            ' add up to at least 2.4 s of sleeping on the UI thread, and the form does not respond
            ' during that time.
            Threading.Thread.Sleep(200)

            Dim myResult1(150) As Byte
            ' Each reply is read whole into its own buffer, even when it arrives in pieces. Draining
            ' the port here keeps this reply out of the next read.
            ReadReply(myResult1)
            ' From here the same two five-byte frames alternate, starting with the 122 form. They
            ' differ only in the second and fourth bytes (122/123 against 90/91). Eleven are sent:
            ' myData2 through myData20, then myData26. The order matters because each reply lands
            ' in the buffer declared after its write.
            Dim myData2(4) As Byte 'Data
            myData2(0) = 16
            myData2(1) = 122
            myData2(2) = 1
            myData2(3) = 123 'CheckSum
            myData2(4) = 22
            SerialPort.Write(myData2, 0, myData2.Length)
            Threading.Thread.Sleep(200)
            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myResult2(150) As Byte
            ReadReply(myResult2)

            Dim myData4(4) As Byte 'Data
            myData4(0) = 16
            myData4(1) = 90
            myData4(2) = 1
            myData4(3) = 91 'CheckSum
            myData4(4) = 22
            SerialPort.Write(myData4, 0, myData4.Length)
            Threading.Thread.Sleep(200)

            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myResult4(150) As Byte
            ReadReply(myResult4)

            Dim myData6(4) As Byte 'Data
            myData6(0) = 16
            myData6(1) = 122
            myData6(2) = 1
            myData6(3) = 123 'CheckSum
            myData6(4) = 22
            SerialPort.Write(myData6, 0, myData6.Length)
            Threading.Thread.Sleep(200)

            Dim myResult6(150) As Byte
            ReadReply(myResult6)

            Dim myData8(4) As Byte 'Data
            myData8(0) = 16
            myData8(1) = 90
            myData8(2) = 1
            myData8(3) = 91 'CheckSum
            myData8(4) = 22
            SerialPort.Write(myData8, 0, myData8.Length)
            Threading.Thread.Sleep(200)

            Dim myResult8(150) As Byte
            ReadReply(myResult8)
            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myData10(4) As Byte 'Data
            myData10(0) = 16
            myData10(1) = 122
            myData10(2) = 1
            myData10(3) = 123 'CheckSum
            myData10(4) = 22
            SerialPort.Write(myData10, 0, myData10.Length)
            Threading.Thread.Sleep(200)

            Dim myResult10(150) As Byte
            ReadReply(myResult10)

            Dim myData12(4) As Byte 'Data
            myData12(0) = 16
            myData12(1) = 90
            myData12(2) = 1
            myData12(3) = 91 'CheckSum
            myData12(4) = 22
            SerialPort.Write(myData12, 0, myData12.Length)
            Threading.Thread.Sleep(200)
            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myResult12(150) As Byte
            ReadReply(myResult12)

            Dim myData14(4) As Byte 'Data
            myData14(0) = 16
            myData14(1) = 122
            myData14(2) = 1
            myData14(3) = 123 'CheckSum
            myData14(4) = 22
            SerialPort.Write(myData14, 0, myData14.Length)
            Threading.Thread.Sleep(200)

            Dim myResult14(150) As Byte
            ReadReply(myResult14)
            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myData16(4) As Byte 'Data
            myData16(0) = 16
            myData16(1) = 90
            myData16(2) = 1
            myData16(3) = 91 'CheckSum
            myData16(4) = 22
            SerialPort.Write(myData16, 0, myData16.Length)
            Threading.Thread.Sleep(200)

            Dim myResult16(150) As Byte
            ReadReply(myResult16)

            Dim myData18(4) As Byte 'Data
            myData18(0) = 16
            myData18(1) = 122
            myData18(2) = 1
            myData18(3) = 123 'CheckSum
            myData18(4) = 22
            SerialPort.Write(myData18, 0, myData18.Length)
            Threading.Thread.Sleep(200)

            Dim myResult18(150) As Byte
            ReadReply(myResult18)
            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myData20(4) As Byte 'Data
            myData20(0) = 16
            myData20(1) = 90
            myData20(2) = 1
            myData20(3) = 91 'CheckSum
            myData20(4) = 22
            SerialPort.Write(myData20, 0, myData20.Length)
            Threading.Thread.Sleep(200)

            Dim myResult20(150) As Byte
            ReadReply(myResult20)

            ProgressBar1.Value = ProgressBar1.Value + 1

            Dim myData26(4) As Byte 'Data
            myData26(0) = 16
            myData26(1) = 122
            myData26(2) = 1
            myData26(3) = 123 'CheckSum
            myData26(4) = 22
            SerialPort.Write(myData26, 0, myData26.Length)
            Threading.Thread.Sleep(200)

            ' The last reply, which answers a 122-form frame, is read inline into a 221-byte
            ' buffer. The loop adds each partial Read to position until the buffer is full. A
            ' TimeoutException ends the loop early and is swallowed, so any unread bytes stay
            ' zero. For example, if 180 bytes arrive, indices 180 to 220 remain 0.
            Dim myResult26(220) As Byte
            Dim position As Integer = 0
            Try
                Do While position < myResult26.Length
                    position = position + SerialPort.Read(myResult26, position, myResult26.Length - position)
                Loop
            Catch ex As TimeoutException
            End Try


            ' The port is closed as soon as the last read ends, before any display work starts.
            SerialPort.Close()

            ' Each block shows the first 150 of a reply's 151 bytes, with a dash before each Hex
            ' value. Hex adds no leading zero, so 10 shows as A and 0 as 0. Each block ends with
            ' SON and a blank line, and the blocks follow send order with myResult2 first.
            Dim i1 As Integer
            For i1 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult2(i1))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i2 As Integer
            For i2 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult4(i2))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i3 As Integer
            For i3 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult6(i3))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i4 As Integer
            For i4 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult8(i4))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i5 As Integer
            For i5 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult10(i5))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i6 As Integer
            For i6 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult12(i6))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i7 As Integer
            For i7 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult14(i7))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i8 As Integer
            For i8 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult16(i8))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i9 As Integer
            For i9 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult18(i9))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i10 As Integer
            For i10 = 0 To 149
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult20(i10))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine
            Dim i11 As Integer
            ' The last block shows 220 of the 221 bytes read inline above.
            For i11 = 0 To 219
                TextBox1.Text = TextBox1.Text + "-" + Hex(myResult26(i11))
            Next
            TextBox1.Text = TextBox1.Text + "SON" + Environment.NewLine + Environment.NewLine

            SerialPort.Close()
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            ' Button4 ends disabled because the second assignment wins. Button1 is enabled so the
            ' operator moves on to Button1_Click, and Timer1 resumes.
            Button4.Enabled = True
            Button4.Enabled = False
            Button1.Enabled = True
            Timer1.Enabled = True


        Catch ex As Exception

            ' Reached when a step outside the inner Catch blocks fails, such as a Write after the
            ' link drops, or when the last read fails other than by a timeout. The port is
            ' closed, Button4 and Button6 are disabled and GroupBox47 is shown, and the message
            ' asks the operator to restart the program.
            ClosePortAfterFailure()
            ' Unlike the other two exits, this path does not restart Timer1 and does not enable
            ' Button1. Label196 keeps the lost-connection text until other code changes it.
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Button6.Enabled = False
            Button4.Enabled = False
            Label196.Text = "Bağlantı Koptu."

            MsgBox("Haberleşme sırasında bağlantı koptu. Ayarlar alınamadı." + vbLf _
                   + vbLf + "Yazılımın kapatılıp yeniden açılması gerekiyor;" + vbLf + _
                    "Ayarlar kaydedilmediyse, kapatılmadan önce kaydedilebilinir.", , "Kuzey Elektrik")


            GroupBox47.Visible = True

            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Arms the tab clicks in Form1.TabClicks.vb, which then scroll the lists from the codes that
    ''' Button4_Click read into TextBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All five controls get the same text. Nothing here checks that the reads succeeded; in
        ' this file, Button1 is enabled only at the end of a successful Button4_Click.
        incekontrol.Text = "devrede"
        incekontrol1.Text = "devrede"
        incekontrol2.Text = "devrede"
        incekontrol3.Text = "devrede"
        incekontrol4.Text = "devrede"
    End Sub


End Class
