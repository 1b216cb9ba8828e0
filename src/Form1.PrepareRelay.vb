' Runs a fixed start-up exchange with a relay over the form's serial port when Button8 is clicked.
' The handler opens SerialPort and writes a hard-coded list of frames one after another. After
' each frame, a loop reads and discards whatever comes back until Read throws. ProgressBar2 is
' stepped between groups of frames, and Timer1 is held off for the whole exchange. On success the
' port is closed and Button4 becomes usable; if opening fails the buttons, bar and timer go back
' to their idle settings.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Progress indicator for the exchange; it is shown and stepped only inside Button8_Click and
    ''' is hidden and reset to 0 on each of the handler's three exit paths.
    ''' </summary>
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Runs entirely on the UI thread: every write and read is synchronous, so the click returns
    ''' only when the whole exchange has finished or failed.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
    ' The outer Try covers failures after the port is open; the nested Try below handles only the
    ' open step, so an unreachable port never reaches the outer Catch and its restart message.
    Try
        Try
            ' Timer1 is stopped before the port is touched and is re-enabled on the open-failure
            ' path and after success, but not in the outer Catch.
            Timer1.Enabled = False
            ' Open throws when the port cannot be opened, for example if it is absent or already
            ' in use; control then goes to the Catch just below, which exits without writing
            ' anything.
            SerialPort.Open()
            Button8.Enabled = False
            ProgressBar2.Visible = True
            ' First of ten one-step increments, so if Value starts at 0 the bar needs a Maximum of
            ' at least 10; setting Value above Maximum throws ArgumentOutOfRangeException, which
            ' lands in the inner Catch for this step and in the outer Catch for the later ones.
            ProgressBar2.Value = ProgressBar2.Value + 1
        Catch ex As Exception
            ' Undoes the UI changes made so far and re-enables Button8 and Timer1, so the user can
            ' retry after connecting the relay; Exit Sub skips the whole exchange.
            ProgressBar2.Visible = False
            ProgressBar2.Value = 0
            Button8.Enabled = True
            MsgBox("Röle, bilgisayara bağlı değil.", , "SYBERA Enerji")
            Timer1.Enabled = True
            Exit Sub
        End Try
        ' New Byte(4) declares an upper bound of 4, giving five elements. In every five-byte frame
        ' in this handler the fourth byte equals the second plus the third (&H40 + &H1 = &H41,
        ' &H7A + &H1 = &H7B, &H5A + &H1 = &H5B), so changing either of those bytes means changing
        ' the fourth as well.
        Dim k1 As Byte() = New Byte(4) {&H10, &H40, &H1, &H41, &H16}
        SerialPort.Write(k1, 0, k1.Length)
        ' Dim ok1(1024) creates 1025 zeroed bytes; every response buffer below is sized the same
        ' way.
        Dim ok1(1024) As Byte
        Try
            ' Last returns a Byte, which is always between 0 and 255, so the comparison with -1 is
            ' always true and the loop ends only when Read throws. The empty Catch swallows that
            ' exception, whatever its type, and the sequence moves on to the next frame. Each
            ' drain therefore lasts until the port signals a failure, typically the
            ' TimeoutException raised when ReadTimeout is set and no more data arrives.
            While ok1.Last <> -1
                ' Each Read starts at index 0, so later chunks overwrite earlier ones; the buffer
                ' is not examined after the loop, so the reply is consumed and dropped before the
                ' next frame is sent.
                SerialPort.Read(ok1, 0, ok1.Length)
            End While
        Catch ex As Exception
        End Try
        ' From here the same write-then-drain block repeats with only the frame and variable names
        ' changing; the short frames switch between the &H7A and &H5A forms, with three longer
        ' frames inserted.
        Dim k2 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k2, 0, k2.Length)
        Dim ok2(1024) As Byte
        Try
            While ok2.Last <> -1
                SerialPort.Read(ok2, 0, ok2.Length)
            End While
        Catch ex As Exception
        End Try
        ' Each frame is sent only after the previous drain ends, so inserting, removing or
        ' reordering a block changes the exact sequence the relay receives.
        Dim k3 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(k3, 0, k3.Length)
        Dim ok10(1024) As Byte
        Try
            While ok10.Last <> -1
                SerialPort.Read(ok10, 0, ok10.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress steps sit at irregular points in the list, so they mark groups of frames rather
        ' than equal shares of the work.
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k32 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k32, 0, k32.Length)
        Dim ok32(1024) As Byte
        Try
            While ok32.Last <> -1
                SerialPort.Read(ok32, 0, ok32.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k2_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(k2_1, 0, k2_1.Length)
        Dim ok2_1(1024) As Byte
        Try
            While ok2_1.Last <> -1
                SerialPort.Read(ok2_1, 0, ok2_1.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k2_2 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k2_2, 0, k2_2.Length)
        Dim ok2_2(1024) As Byte
        Try
            While ok2_2.Last <> -1
                SerialPort.Read(ok2_2, 0, ok2_2.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k2_3 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(k2_3, 0, k2_3.Length)
        Dim ok2_3(1024) As Byte
        Try
            While ok2_3.Last <> -1
                SerialPort.Read(ok2_3, 0, ok2_3.Length)
            End While
        Catch ex As Exception
        End Try
        ' New Byte(20) gives 21 bytes. In each of the three long frames the second and third bytes
        ' equal the count of bytes from the fifth through the third-to-last, and the
        ' second-to-last byte is the low byte of their sum. Here 15 bytes (&HF) sum to 738, and
        ' 738 Mod 256 = 226 = &HE2.
        Dim k6 As Byte() = New Byte(20) {&H68, &HF, &HF, &H68, &H73, &H1, &H6, &H81, &H8, &H1, &HFF, &H0, &H70, &H17, &H30, &HF, &H6, &H8, &HB, &HE2, &H16}
        SerialPort.Write(k6, 0, k6.Length)
        Dim ok6(1024) As Byte
        Try
            While ok6.Last <> -1
                SerialPort.Read(ok6, 0, ok6.Length)
            End While
        Catch ex As Exception
        End Try
        ' A &H5A short frame is sent after each of the three long frames before the next long one
        ' goes out.
        Dim ok612 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok612, 0, ok612.Length)
        Dim ok61(1024) As Byte
        Try
            While ok61.Last <> -1
                SerialPort.Read(ok61, 0, ok61.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        ' Same long-frame layout with 14 counted bytes (&HE); New Byte(19) gives 20 bytes, and
        ' editing any counted byte requires recomputing both the count and the second-to-last
        ' byte.
        Dim k7 As Byte() = New Byte(19) {&H68, &HE, &HE, &H68, &H73, &H1, &HFF, &HB4, &H52, &H45, &H41, &H44, &H43, &H4F, &H4E, &H46, &HD, &HA, &H80, &H16}
        SerialPort.Write(k7, 0, k7.Length)
        Dim ok7(1024) As Byte
        Try
            While ok7.Last <> -1
                SerialPort.Read(ok7, 0, ok7.Length)
            End While
        Catch ex As Exception
        End Try
        Dim okkk12 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(okkk12, 0, okkk12.Length)
        Dim okkkk21(1024) As Byte
        Try
            While okkkk21.Last <> -1
                SerialPort.Read(okkkk21, 0, okkkk21.Length)
            End While
        Catch ex As Exception
        End Try
        ' Same layout with 9 counted bytes summing to 653, whose low byte, 653 - 512 = 141, is the
        ' &H8D before the end byte.
        Dim k8 As Byte() = New Byte(14) {&H68, &H9, &H9, &H68, &H73, &H1, &H7, &H81, &H9, &H1, &HFF, &H0, &H88, &H8D, &H16}
        SerialPort.Write(k8, 0, k8.Length)
        Dim ok8(1024) As Byte
        Try
            While ok8.Last <> -1
                SerialPort.Read(ok8, 0, ok8.Length)
            End While
        Catch ex As Exception
        End Try
        Dim okkk1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(okkk1, 0, okkk1.Length)
        Dim okkkk1(1024) As Byte
        Try
            While okkkk1.Last <> -1
                SerialPort.Read(okkkk1, 0, okkkk1.Length)
            End While
        Catch ex As Exception
        End Try
        ' Back to short frames; from here to the end the handler only switches between the &H7A
        ' and &H5A frames, with progress steps in between.
        Dim k9 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k9, 0, k9.Length)
        Dim ok9(1024) As Byte
        Try
            While ok9.Last <> -1
                SerialPort.Read(ok9, 0, ok9.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok3 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok3, 0, ok3.Length)
        Dim ok21(1024) As Byte
        Try
            While ok21.Last <> -1
                SerialPort.Read(ok21, 0, ok21.Length)
            End While
        Catch ex As Exception
        End Try
        ' Each step below costs at least one full drain per frame, so the time between bar updates
        ' grows with the number of frames in the group.
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k11 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k11, 0, k11.Length)
        Dim ok11(1024) As Byte
        Try
            While ok11.Last <> -1
                SerialPort.Read(ok11, 0, ok11.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok5 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok5, 0, ok5.Length)
        Dim ok29(1024) As Byte
        Try
            While ok29.Last <> -1
                SerialPort.Read(ok29, 0, ok29.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k13 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k13, 0, k13.Length)
        Dim ok13(1024) As Byte
        Try
            While ok13.Last <> -1
                SerialPort.Read(ok13, 0, ok13.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok7_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok7_1, 0, ok7_1.Length)
        Dim ok41(1024) As Byte
        Try
            While ok41.Last <> -1
                SerialPort.Read(ok41, 0, ok41.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k15 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k15, 0, k15.Length)
        Dim ok15(1024) As Byte
        Try
            While ok15.Last <> -1
                SerialPort.Read(ok15, 0, ok15.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok9_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok9_1, 0, ok9_1.Length)
        Dim ok51(1024) As Byte
        Try
            While ok51.Last <> -1
                SerialPort.Read(ok51, 0, ok51.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k17 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k17, 0, k17.Length)
        Dim ok17(1024) As Byte
        Try
            While ok17.Last <> -1
                SerialPort.Read(ok17, 0, ok17.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok11_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok11_1, 0, ok11_1.Length)
        Dim ok61_1(1024) As Byte
        Try
            While ok61_1.Last <> -1
                SerialPort.Read(ok61_1, 0, ok61_1.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k19 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k19, 0, k19.Length)
        Dim ok19(1024) As Byte
        Try
            While ok19.Last <> -1
                SerialPort.Read(ok19, 0, ok19.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok13_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok13_1, 0, ok13_1.Length)
        Dim ok71(1024) As Byte
        Try
            While ok71.Last <> -1
                SerialPort.Read(ok71, 0, ok71.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k21 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k21, 0, k21.Length)
        Dim ok21_1(1024) As Byte
        Try
            While ok21_1.Last <> -1
                SerialPort.Read(ok21_1, 0, ok21_1.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok15_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok15_1, 0, ok15_1.Length)
        Dim ok81(1024) As Byte
        Try
            While ok81.Last <> -1
                SerialPort.Read(ok81, 0, ok81.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k23 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k23, 0, k23.Length)
        Dim ok23(1024) As Byte
        Try
            While ok23.Last <> -1
                SerialPort.Read(ok23, 0, ok23.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok17_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok17_1, 0, ok17_1.Length)
        Dim ok91(1024) As Byte
        Try
            While ok91.Last <> -1
                SerialPort.Read(ok91, 0, ok91.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k25 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k25, 0, k25.Length)
        Dim ok25(1024) As Byte
        Try
            While ok25.Last <> -1
                SerialPort.Read(ok25, 0, ok25.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok19_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok19_1, 0, ok19_1.Length)
        Dim ok101(1024) As Byte
        Try
            While ok101.Last <> -1
                SerialPort.Read(ok101, 0, ok101.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k27 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k27, 0, k27.Length)
        Dim ok27(1024) As Byte
        Try
            While ok27.Last <> -1
                SerialPort.Read(ok27, 0, ok27.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok21_2 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok21_2, 0, ok21_2.Length)
        Dim ok111(1024) As Byte
        Try
            While ok111.Last <> -1
                SerialPort.Read(ok111, 0, ok111.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k29 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k29, 0, k29.Length)
        Dim ok29_1(1024) As Byte
        Try
            While ok29_1.Last <> -1
                SerialPort.Read(ok29_1, 0, ok29_1.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim ok23_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok23_1, 0, ok23_1.Length)
        Dim ok121(1024) As Byte
        Try
            While ok121.Last <> -1
                SerialPort.Read(ok121, 0, ok121.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k31 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k31, 0, k31.Length)
        Dim ok31(1024) As Byte
        Try
            While ok31.Last <> -1
                SerialPort.Read(ok31, 0, ok31.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok25_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok25_1, 0, ok25_1.Length)
        Dim ok131(1024) As Byte
        Try
            While ok131.Last <> -1
                SerialPort.Read(ok131, 0, ok131.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k33 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k33, 0, k33.Length)
        Dim ok33(1024) As Byte
        Try
            While ok33.Last <> -1
                SerialPort.Read(ok33, 0, ok33.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok27_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok27_1, 0, ok27_1.Length)
        Dim ok141(1024) As Byte
        Try
            While ok141.Last <> -1
                SerialPort.Read(ok141, 0, ok141.Length)
            End While
        Catch ex As Exception
        End Try
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim k35 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k35, 0, k35.Length)
        Dim ok35(1024) As Byte
        Try
            While ok35.Last <> -1
                SerialPort.Read(ok35, 0, ok35.Length)
            End While
        Catch ex As Exception
        End Try
        Dim ok29_2 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok29_2, 0, ok29_2.Length)
        Dim ok151(1024) As Byte
        Try
            While ok151.Last <> -1
                SerialPort.Read(ok151, 0, ok151.Length)
            End While
        Catch ex As Exception
        End Try
        Dim k37 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k37, 0, k37.Length)
        Dim ok37(1024) As Byte
        Try
            While ok37.Last <> -1
                SerialPort.Read(ok37, 0, ok37.Length)
            End While
        Catch ex As Exception
        End Try
        ' Tenth and last step of the bar, taken three frames before the end.
        ProgressBar2.Value = ProgressBar2.Value + 1
        Dim ok31_1 As Byte() = New Byte(4) {&H10, &H5A, &H1, &H5B, &H16}
        SerialPort.Write(ok31_1, 0, ok31_1.Length)
        Dim ok161(1024) As Byte
        Try
            While ok161.Last <> -1
                SerialPort.Read(ok161, 0, ok161.Length)
            End While
        Catch ex As Exception
        End Try
        ' Last frame of the sequence; only a TimeoutException from its drain lets the close-down
        ' below run.
        Dim k39 As Byte() = New Byte(4) {&H10, &H7A, &H1, &H7B, &H16}
        SerialPort.Write(k39, 0, k39.Length)
        Dim ok39(1024) As Byte
        Try
            While ok39.Last <> -1
                SerialPort.Read(ok39, 0, ok39.Length)
            End While
        Catch ex As TimeoutException
        End Try
        ' Reached only after all 44 writes and the last read succeeded. Failures in the other
        ' read loops never stop the sequence.
        ProgressBar2.Visible = False
        ' Resetting Value to 0 means a later run starts the bar again from the first step.
        ProgressBar2.Value = 0
        ' Button8 is enabled here and disabled three lines later, so after success it ends
        ' disabled and only Button4 is newly enabled.
        Button8.Enabled = True
        ' The port is closed before Timer1 restarts, so the timer resumes ticking with the port
        ' already closed.
        SerialPort.Close()
        Button4.Enabled = True
        Button8.Enabled = False
        Timer1.Enabled = True
    Catch ex As Exception
        ' Exceptions from Write, from the progress bar, from the last read other than a timeout,
        ' or from the UI updates after the sequence get here; the other read loops swallow their
        ' own. The port is closed, Button6 and Button8 stay disabled, and Timer1 is not
        ' re-enabled. The message therefore asks the user to restart the program, and
        ' GroupBox47 is shown.
        ClosePortAfterFailure()
        ' The bar is hidden and reset here as on the other exit paths, whichever step the exchange
        ' had reached.
        ProgressBar2.Visible = False
        ProgressBar2.Value = 0
        Button6.Enabled = False
        Button8.Enabled = False
        Label196.Text = "Bağlantı Koptu."
        MsgBox("Haberleşme sırasında bağlantı koptu. Röle hazırlanamadı." & vbLf & vbLf & "Yazılımın kapatılıp yeniden açılması gerekiyor;" & vbLf & "Ayarlar kaydedilmediyse, kapatılmadan önce kaydedilebilinir.", , "SYBERA Enerji")
        GroupBox47.Visible = True
    End Try
    End Sub
End Class
