Option Strict Off
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the form's settings to the relay. It opens the port and runs a fixed sequence of short
    ''' and long frames, draining the reply after each. Then it builds and sends the first settings
    ''' telegram from groups 0 to 5, repeats the frame sequence, and sends the second telegram from
    ''' groups 14 to 21. Everything runs on the calling thread, and each drain blocks until its Read
    ''' throws. Any exception after the port opens lands in the outer handler.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Holds the candidate checksum for the first settings telegram. It starts as decimal text
        ' such as "111" and becomes "&H"-prefixed hex text such as "&H6E" inside the search loops.
        ' Option Strict Off reads either form back as a number, so the same variable works as both
        ' a counter and the byte source.
        Dim toplam8aa1 As String
        ' Base value for the first telegram's checksum candidates. It comes from data2b after the
        ' 255 reduction, and both search loops for that telegram start from it.
        Dim data2k As Integer
        ' Candidate checksum for the second settings telegram. It is handled exactly like
        ' toplam8aa1 but starts from byt2.
        Dim toplam10aa1 As String
        ' Base value for the second telegram's checksum candidates. It comes from byt1 after its
        ' own reduction.
        Dim byt2 As Integer
        ' Pass counter for the checksum searches. It is set to 0 before each of the four search
        ' loops and stops each loop at 136 passes.
        Dim hh As Integer
        ' Running sum of the first telegram's field values. It is read only by the reduction that
        ' produces data2k.
        Dim data2b As Integer
        ' Running sum of the second telegram's field values. It is set to 0 just before its first
        ' addition.
        Dim byt1 As Integer
        ' These hold "&H" hex strings. Option Strict Off converts them to Byte when they are
        ' stored into a frame, so "&H5E" is sent as 94. Any of them left unassigned is Nothing at
        ' that point.
        Dim RadioButton42Deger, NumericUpDown58Deger, NumericUpDown57Deger, ListBox17Deger, NumericUpDown56Alt, NumericUpDown56Ust As String
        ' Field strings for records 0x4C to 0x50 of the first telegram. Each five-record group
        ' keeps the same shape: a radio value, an unscaled byte, a byte scaled by 100, a list row,
        ' and a two-byte split.
        Dim RadioButton40Deger, NumericUpDown55Deger, NumericUpDown54Deger, ListBox16Deger, NumericUpDown53Alt, NumericUpDown53Ust As String
        ' Records 0x51 to 0x53 form a shorter group of three fields: a radio value, an unscaled
        ' two-byte split and a byte scaled by 100.
        Dim RadioButton38Deger, NumericUpDown52Alt, NumericUpDown52Ust, NumericUpDown51Deger As String
        ' Fields for records 0x55 to 0x59, with the same five-field shape as records 0x47 to 0x4B.
        Dim RadioButton26Deger, NumericUpDown37Deger, NumericUpDown36Deger, ListBox12Deger, NumericUpDown35Alt, NumericUpDown35Ust As String
        ' Fields for records 0x5A to 0x5E.
        Dim RadioButton28Deger, NumericUpDown40Deger, NumericUpDown39Deger, ListBox13Deger, NumericUpDown38Alt, NumericUpDown38Ust As String
        ' Fields for records 0x5F to 0x61, the last three records of the first telegram.
        Dim RadioButton30Deger, NumericUpDown42Alt, NumericUpDown42Ust, NumericUpDown41Deger As String
        ' The second telegram's fields start here, with records 0x63 to 0x67.
        Dim RadioButton32Deger, NumericUpDown45Deger, NumericUpDown44Deger, ListBox14Deger, NumericUpDown43Alt, NumericUpDown43Ust As String
        ' Fields for records 0x68 to 0x6C of the second telegram.
        Dim RadioButton34Deger, NumericUpDown48Deger, NumericUpDown47Deger, ListBox15Deger, NumericUpDown46Alt, NumericUpDown46Ust As String
        ' Fields for records 0x6D to 0x6F. Record 0x71, which follows them in the telegram, has no
        ' variable because its byte is fixed.
        Dim RadioButton36Deger, NumericUpDown50Alt, NumericUpDown50Ust, NumericUpDown49Deger As String
        ' Fields for records 0x7A to 0x7C: a radio value, a NumericUpDown5 value limited to 0 to
        ' 4, and a two-byte split scaled by 100.
        Dim RadioButton5Deger, NumericUpDown5Deger, NumericUpDown6Alt, NumericUpDown6Ust As String
        ' Split bytes for records 0x7D and 0x7E, both scaled by 100.
        Dim NumericUpDown10Alt, NumericUpDown10Ust, NumericUpDown9Alt, NumericUpDown9Ust As String
        ' Split bytes for record 0x7F, scaled by 100, and record 0x80, scaled by 10.
        Dim NumericUpDown8Alt, NumericUpDown8Ust, NumericUpDown7Alt, NumericUpDown7Ust As String
    ' Every exception raised after the port opens ends up in the handler at the end of the method,
    ' which reports a lost connection. Only the nested Try just below catches failures
    ' differently.
    Try
        ' This Try covers only opening the port and the first UI changes. A failure here is
        ' reported as the relay not being connected, not as a lost connection.
        Try

            ' Timer1 is stopped for the whole exchange. The not-connected path and the normal end
            ' both re-enable it.
            Timer1.Enabled = False
            ' Open throws if the port is missing, in use by another program or already open. In
            ' every case the user sees the relay-not-connected message and the method exits before
            ' anything is written.
            SerialPort.Open()
            Button9.Enabled = False
            ' The bar is shown here and hidden again on every exit from this method.
            ProgressBar5.Visible = True
            ' This is the first of 22 progress steps, and the Value is reset to 0 on every exit
            ' shown. The bar's Maximum must be at least 22, because a Value above Maximum throws
            ' into the outer handler.
            ProgressBar5.Value = ProgressBar5.Value + 1
        Catch ex As Exception
            ' This undoes the changes made before the failure. Timer1 runs again, the bar is
            ' hidden and zeroed, and Button6 is enabled.
            Timer1.Enabled = True
            ProgressBar5.Visible = False
            ProgressBar5.Value = 0
            Button6.Enabled = True
            ' Button9 ends up disabled on every exit path of this method, including success.
            Button9.Enabled = False
            MsgBox("Röle, bilgisayara bağlı değil.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            Exit Sub
        End Try
        ' Short frame layout: 0x10, two data bytes, their sum modulo 256, then 0x16. Here 0x40 +
        ' 0x01 = 0x41. If byte 1 or byte 2 changes, byte 3 must change with it.
        Dim TXBuffer0 As Byte() = New Byte(4) {}
        ' The bytes are written in decimal here: 16 is 0x10, 64 is 0x40, 65 is 0x41 and 22 is
        ' 0x16.
        TXBuffer0(0) = 16
        TXBuffer0(1) = 64
        TXBuffer0(2) = 1
        TXBuffer0(3) = 65
        TXBuffer0(4) = 22
        ' The frame is written without any wait. The drain that follows paces the exchange,
        ' because it returns only once a Read throws.
        SerialPort.Write(TXBuffer0, 0, TXBuffer0.Length)

        ' Reply drain used after every send. A Byte is always 0 to 255 and never equals -1, so
        ' this condition is always true. The loop ends only when Read throws, for example with a
        ' TimeoutException once the port's read timeout elapses. The empty Catch treats that
        ' exception as the end of the reply.
        Dim Buffer1 As Byte() = New Byte(1024) {}
        ' Every Read refills the buffer from index 0, so only the last chunk received stays in it.
        ' Later steps depend on byte 0 of that last chunk.
        Try
            While Buffer1(1024) <> -1
                ' Read returns as soon as at least one byte is waiting and copies at most 1025
                ' bytes. Index 1024 is written only if a single Read delivers all 1025 bytes.
                SerialPort.Read(Buffer1, 0, Buffer1.Length)
            End While
        Catch ex As Exception
        End Try


        ' This frame and the 0x5A frame below alternate through the exchange. Their byte 1 values
        ' 0x7A and 0x5A differ only in bit 0x20, and the sum byte follows as 0x7B and 0x5B. Keep
        ' the same order and count of sends.
        Dim dText1 = New Byte(4) {}
        dText1(0) = &H10
        dText1(1) = &H7A
        dText1(2) = &H1
        dText1(3) = &H7B
        dText1(4) = &H16
        SerialPort.Write(dText1, 0, dText1.Length)

        ' Each step drains into its own freshly zeroed array. The search loops later decide on
        ' byte 0 of Buffer106 and Buffer244, not on these buffers.
        Dim Buffer2 As Byte() = New Byte(1024) {}
        Try
            While Buffer2(1024) <> -1
                SerialPort.Read(Buffer2, 0, Buffer2.Length)
            End While
        Catch ex As Exception
        End Try

        ' This is the 0x5A frame in decimal: 90 is 0x5A and 91 is 0x5B, which is 0x5A + 0x01.
        Dim TXBuffer1 As Byte() = New Byte(4) {}
        TXBuffer1(0) = 16
        TXBuffer1(1) = 90
        TXBuffer1(2) = 1
        TXBuffer1(3) = 91
        TXBuffer1(4) = 22
        SerialPort.Write(TXBuffer1, 0, TXBuffer1.Length)

        Dim Buffer3 As Byte() = New Byte(1024) {}
        Try
            While Buffer3(1024) <> -1
                SerialPort.Read(Buffer3, 0, Buffer3.Length)
            End While
        Catch ex As Exception
        End Try

        ' Progress step 2 of 22. It comes after the opening 0x40 frame and the first 0x7A/0x5A
        ' pair.
        ProgressBar5.Value = ProgressBar5.Value + 1

        ' Second 0x7A/0x5A pair. Three such pairs go out before the first fixed long frame.
        Dim dText2 = New Byte(4) {}
        dText2(0) = &H10
        dText2(1) = &H7A
        dText2(2) = &H1
        dText2(3) = &H7B
        dText2(4) = &H16
        SerialPort.Write(dText2, 0, dText2.Length)

        Dim Buffer4 As Byte() = New Byte(1024) {}
        Try
            While Buffer4(1024) <> -1
                SerialPort.Read(Buffer4, 0, Buffer4.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer2 As Byte() = New Byte(4) {}
        TXBuffer2(0) = 16
        TXBuffer2(1) = 90
        TXBuffer2(2) = 1
        TXBuffer2(3) = 91
        TXBuffer2(4) = 22
        SerialPort.Write(TXBuffer2, 0, TXBuffer2.Length)

        Dim Buffer5 As Byte() = New Byte(1024) {}
        Try
            While Buffer5(1024) <> -1
                SerialPort.Read(Buffer5, 0, Buffer5.Length)
            End While
        Catch ex As Exception
        End Try

        ' Third and last 0x7A frame before yText1.
        Dim dText3 = New Byte(4) {}
        dText3(0) = &H10
        dText3(1) = &H7A
        dText3(2) = &H1
        dText3(3) = &H7B
        dText3(4) = &H16
        SerialPort.Write(dText3, 0, dText3.Length)

        Dim Buffer6 As Byte() = New Byte(1024) {}
        Try
            While Buffer6(1024) <> -1
                SerialPort.Read(Buffer6, 0, Buffer6.Length)
            End While
        Catch ex As Exception
        End Try

        ' Only this frame's drain separates it from the first long frame.
        Dim TXBuffer3 As Byte() = New Byte(4) {}
        TXBuffer3(0) = 16
        TXBuffer3(1) = 90
        TXBuffer3(2) = 1
        TXBuffer3(3) = 91
        TXBuffer3(4) = 22
        SerialPort.Write(TXBuffer3, 0, TXBuffer3.Length)

        Dim Buffer7 As Byte() = New Byte(1024) {}
        Try
            While Buffer7(1024) <> -1
                SerialPort.Read(Buffer7, 0, Buffer7.Length)
            End While
        Catch ex As Exception
        End Try

        ' Long frame layout: 0x68, length L twice, 0x68, then L body bytes starting at index 4.
        ' After the body comes a checksum equal to the low byte of the body sum, then 0x16. Here L
        ' = 0x0F = 15, the body is indexes 4 to 18, and the sum 0x2E2 gives 0xE2. The array length
        ' must be L + 6 = 21.
        Dim yText1 = New Byte(20) {}
        yText1(0) = &H68
        yText1(1) = &HF
        yText1(2) = &HF
        yText1(3) = &H68
        ' Byte 4 is 0x73 in all three fixed long frames and 0x53 in both settings telegrams. The
        ' two values differ only in bit 0x20, the same bit that separates the 0x7A and 0x5A short
        ' frames.
        yText1(4) = &H73
        yText1(5) = &H1
        yText1(6) = &H6
        yText1(7) = &H81
        yText1(8) = &H8
        yText1(9) = &H1
        yText1(10) = &HFF
        yText1(11) = &H0
        yText1(12) = &H70
        yText1(13) = &H17
        yText1(14) = &H30
        yText1(15) = &HF
        yText1(16) = &H6
        yText1(17) = &H8
        yText1(18) = &HB
        ' Checksum of body bytes 4 to 18. Any change to a body byte means recomputing this value
        ' the same way.
        yText1(19) = &HE2
        yText1(20) = &H16
        ' All 21 bytes go out in one Write, because the count comes from the array's own length.
        SerialPort.Write(yText1, 0, yText1.Length)

        Dim Buffer8 As Byte() = New Byte(1024) {}
        Try
            While Buffer8(1024) <> -1
                SerialPort.Read(Buffer8, 0, Buffer8.Length)
            End While
        Catch ex As Exception
        End Try

        ' Each of the three fixed long frames is followed by a 0x5A frame and its drain before the
        ' next long frame goes out.
        Dim TXBuffer4 As Byte() = New Byte(4) {}
        TXBuffer4(0) = 16
        TXBuffer4(1) = 90
        TXBuffer4(2) = 1
        TXBuffer4(3) = 91
        TXBuffer4(4) = 22
        SerialPort.Write(TXBuffer4, 0, TXBuffer4.Length)

        Dim Buffer9 As Byte() = New Byte(1024) {}
        Try
            While Buffer9(1024) <> -1
                SerialPort.Read(Buffer9, 0, Buffer9.Length)
            End While
        Catch ex As Exception
        End Try

        ' Progress step 3, after the first fixed long frame and its following 0x5A frame.
        ProgressBar5.Value = ProgressBar5.Value + 1

        ' L = 0x0E = 14, so the body is indexes 4 to 17. The body adds up to 0x480, giving
        ' checksum 0x80 at index 18, and the array has 20 bytes.
        Dim yText2 = New Byte(19) {}
        ' Same 0x68 header form as yText1, with its own length byte in both slots.
        yText2(0) = &H68
        yText2(1) = &HE
        yText2(2) = &HE
        yText2(3) = &H68
        yText2(4) = &H73
        yText2(5) = &H1
        yText2(6) = &HFF
        yText2(7) = &HB4
        yText2(8) = &H52
        yText2(9) = &H45
        yText2(10) = &H41
        yText2(11) = &H44
        yText2(12) = &H43
        yText2(13) = &H4F
        yText2(14) = &H4E
        yText2(15) = &H46
        yText2(16) = &HD
        ' Bytes 16 and 17 are 0x0D 0x0A. The same pair ends the header lines and every record in
        ' the settings telegrams.
        yText2(17) = &HA
        yText2(18) = &H80
        yText2(19) = &H16
        SerialPort.Write(yText2, 0, yText2.Length)

        Dim Buffer10 As Byte() = New Byte(1024) {}
        Try
            While Buffer10(1024) <> -1
                SerialPort.Read(Buffer10, 0, Buffer10.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer5 As Byte() = New Byte(4) {}
        TXBuffer5(0) = 16
        TXBuffer5(1) = 90
        TXBuffer5(2) = 1
        TXBuffer5(3) = 91
        TXBuffer5(4) = 22
        SerialPort.Write(TXBuffer5, 0, TXBuffer5.Length)

        Dim Buffer11 As Byte() = New Byte(1024) {}
        Try
            While Buffer11(1024) <> -1
                SerialPort.Read(Buffer11, 0, Buffer11.Length)
            End While
        Catch ex As Exception
        End Try

        ' L = 9, so the body is indexes 4 to 12. The body adds up to 0x28D, giving checksum 0x8D
        ' at index 13, and the array has 15 bytes.
        Dim yText3 = New Byte(14) {}
        yText3(0) = &H68
        yText3(1) = &H9
        yText3(2) = &H9
        yText3(3) = &H68
        yText3(4) = &H73
        yText3(5) = &H1
        ' Bytes 4 to 11 match yText1 except at indexes 6 and 8, which are one higher here (0x07
        ' and 0x09 instead of 0x06 and 0x08). Byte 12 is 0x88 instead of 0x70, and the body ends
        ' there.
        yText3(6) = &H7
        yText3(7) = &H81
        yText3(8) = &H9
        yText3(9) = &H1
        yText3(10) = &HFF
        yText3(11) = &H0
        yText3(12) = &H88
        yText3(13) = &H8D
        yText3(14) = &H16
        SerialPort.Write(yText3, 0, yText3.Length)

        Dim Buffer12 As Byte() = New Byte(1024) {}
        Try
            While Buffer12(1024) <> -1
                SerialPort.Read(Buffer12, 0, Buffer12.Length)
            End While
        Catch ex As Exception
        End Try

        ' From here to the end of this exchange, 32 frames alternate. They start with this 0x5A
        ' frame and end with a 0x7A frame, 16 of each.
        Dim TXBuffer6 As Byte() = New Byte(4) {}
        TXBuffer6(0) = 16
        TXBuffer6(1) = 90
        TXBuffer6(2) = 1
        TXBuffer6(3) = 91
        TXBuffer6(4) = 22
        SerialPort.Write(TXBuffer6, 0, TXBuffer6.Length)

        Dim Buffer13 As Byte() = New Byte(1024) {}
        Try
            While Buffer13(1024) <> -1
                SerialPort.Read(Buffer13, 0, Buffer13.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText4 = New Byte(4) {}
        dText4(0) = &H10
        dText4(1) = &H7A
        dText4(2) = &H1
        dText4(3) = &H7B
        dText4(4) = &H16
        SerialPort.Write(dText4, 0, dText4.Length)

        Dim Buffer14 As Byte() = New Byte(1024) {}
        Try
            While Buffer14(1024) <> -1
                SerialPort.Read(Buffer14, 0, Buffer14.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer7 As Byte() = New Byte(4) {}
        TXBuffer7(0) = 16
        TXBuffer7(1) = 90
        TXBuffer7(2) = 1
        TXBuffer7(3) = 91
        TXBuffer7(4) = 22
        SerialPort.Write(TXBuffer7, 0, TXBuffer7.Length)

        Dim Buffer15 As Byte() = New Byte(1024) {}
        Try
            While Buffer15(1024) <> -1
                SerialPort.Read(Buffer15, 0, Buffer15.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 4. In this stretch the bar advances after every two or three pairs of
        ' frames, so it does not move evenly.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText5 = New Byte(4) {}
        dText5(0) = &H10
        dText5(1) = &H7A
        dText5(2) = &H1
        dText5(3) = &H7B
        dText5(4) = &H16
        SerialPort.Write(dText5, 0, dText5.Length)

        Dim Buffer16 As Byte() = New Byte(1024) {}
        Try
            While Buffer16(1024) <> -1
                SerialPort.Read(Buffer16, 0, Buffer16.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer8 As Byte() = New Byte(4) {}
        TXBuffer8(0) = 16
        TXBuffer8(1) = 90
        TXBuffer8(2) = 1
        TXBuffer8(3) = 91
        TXBuffer8(4) = 22
        SerialPort.Write(TXBuffer8, 0, TXBuffer8.Length)

        Dim Buffer17 As Byte() = New Byte(1024) {}
        Try
            While Buffer17(1024) <> -1
                SerialPort.Read(Buffer17, 0, Buffer17.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText6 = New Byte(4) {}
        dText6(0) = &H10
        dText6(1) = &H7A
        dText6(2) = &H1
        dText6(3) = &H7B
        dText6(4) = &H16
        SerialPort.Write(dText6, 0, dText6.Length)

        Dim Buffer18 As Byte() = New Byte(1024) {}
        Try
            While Buffer18(1024) <> -1
                SerialPort.Read(Buffer18, 0, Buffer18.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer9 As Byte() = New Byte(4) {}
        TXBuffer9(0) = 16
        TXBuffer9(1) = 90
        TXBuffer9(2) = 1
        TXBuffer9(3) = 91
        TXBuffer9(4) = 22
        SerialPort.Write(TXBuffer9, 0, TXBuffer9.Length)

        Dim Buffer19 As Byte() = New Byte(1024) {}
        Try
            While Buffer19(1024) <> -1
                SerialPort.Read(Buffer19, 0, Buffer19.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 5.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText7 = New Byte(4) {}
        dText7(0) = &H10
        dText7(1) = &H7A
        dText7(2) = &H1
        dText7(3) = &H7B
        dText7(4) = &H16
        SerialPort.Write(dText7, 0, dText7.Length)

        Dim Buffer20 As Byte() = New Byte(1024) {}
        Try
            While Buffer20(1024) <> -1
                SerialPort.Read(Buffer20, 0, Buffer20.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer10 As Byte() = New Byte(4) {}
        TXBuffer10(0) = 16
        TXBuffer10(1) = 90
        TXBuffer10(2) = 1
        TXBuffer10(3) = 91
        TXBuffer10(4) = 22
        SerialPort.Write(TXBuffer10, 0, TXBuffer10.Length)

        Dim Buffer21 As Byte() = New Byte(1024) {}
        Try
            While Buffer21(1024) <> -1
                SerialPort.Read(Buffer21, 0, Buffer21.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText8 = New Byte(4) {}
        dText8(0) = &H10
        dText8(1) = &H7A
        dText8(2) = &H1
        dText8(3) = &H7B
        dText8(4) = &H16
        SerialPort.Write(dText8, 0, dText8.Length)

        Dim Buffer22 As Byte() = New Byte(1024) {}
        Try
            While Buffer22(1024) <> -1
                SerialPort.Read(Buffer22, 0, Buffer22.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer11 As Byte() = New Byte(4) {}
        TXBuffer11(0) = 16
        TXBuffer11(1) = 90
        TXBuffer11(2) = 1
        TXBuffer11(3) = 91
        TXBuffer11(4) = 22
        SerialPort.Write(TXBuffer11, 0, TXBuffer11.Length)

        Dim Buffer23 As Byte() = New Byte(1024) {}
        Try
            While Buffer23(1024) <> -1
                SerialPort.Read(Buffer23, 0, Buffer23.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText9 = New Byte(4) {}
        dText9(0) = &H10
        dText9(1) = &H7A
        dText9(2) = &H1
        dText9(3) = &H7B
        dText9(4) = &H16
        SerialPort.Write(dText9, 0, dText9.Length)

        Dim Buffer24 As Byte() = New Byte(1024) {}
        Try
            While Buffer24(1024) <> -1
                SerialPort.Read(Buffer24, 0, Buffer24.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer12 As Byte() = New Byte(4) {}
        TXBuffer12(0) = 16
        TXBuffer12(1) = 90
        TXBuffer12(2) = 1
        TXBuffer12(3) = 91
        TXBuffer12(4) = 22
        SerialPort.Write(TXBuffer12, 0, TXBuffer12.Length)

        Dim Buffer25 As Byte() = New Byte(1024) {}
        Try
            While Buffer25(1024) <> -1
                SerialPort.Read(Buffer25, 0, Buffer25.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 6.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText10 = New Byte(4) {}
        dText10(0) = &H10
        dText10(1) = &H7A
        dText10(2) = &H1
        dText10(3) = &H7B
        dText10(4) = &H16
        SerialPort.Write(dText10, 0, dText10.Length)

        Dim Buffer26 As Byte() = New Byte(1024) {}
        Try
            While Buffer26(1024) <> -1
                SerialPort.Read(Buffer26, 0, Buffer26.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer13 As Byte() = New Byte(4) {}
        TXBuffer13(0) = 16
        TXBuffer13(1) = 90
        TXBuffer13(2) = 1
        TXBuffer13(3) = 91
        TXBuffer13(4) = 22
        SerialPort.Write(TXBuffer13, 0, TXBuffer13.Length)

        Dim Buffer27 As Byte() = New Byte(1024) {}
        Try
            While Buffer27(1024) <> -1
                SerialPort.Read(Buffer27, 0, Buffer27.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText11 = New Byte(4) {}
        dText11(0) = &H10
        dText11(1) = &H7A
        dText11(2) = &H1
        dText11(3) = &H7B
        dText11(4) = &H16
        SerialPort.Write(dText11, 0, dText11.Length)

        Dim Buffer28 As Byte() = New Byte(1024) {}
        Try
            While Buffer28(1024) <> -1
                SerialPort.Read(Buffer28, 0, Buffer28.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer14 As Byte() = New Byte(4) {}
        TXBuffer14(0) = 16
        TXBuffer14(1) = 90
        TXBuffer14(2) = 1
        TXBuffer14(3) = 91
        TXBuffer14(4) = 22
        SerialPort.Write(TXBuffer14, 0, TXBuffer14.Length)

        Dim Buffer29 As Byte() = New Byte(1024) {}
        Try
            While Buffer29(1024) <> -1
                SerialPort.Read(Buffer29, 0, Buffer29.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 7.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText12 = New Byte(4) {}
        dText12(0) = &H10
        dText12(1) = &H7A
        dText12(2) = &H1
        dText12(3) = &H7B
        dText12(4) = &H16
        SerialPort.Write(dText12, 0, dText12.Length)

        Dim Buffer30 As Byte() = New Byte(1024) {}
        Try
            While Buffer30(1024) <> -1
                SerialPort.Read(Buffer30, 0, Buffer30.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer15 As Byte() = New Byte(4) {}
        TXBuffer15(0) = 16
        TXBuffer15(1) = 90
        TXBuffer15(2) = 1
        TXBuffer15(3) = 91
        TXBuffer15(4) = 22
        SerialPort.Write(TXBuffer15, 0, TXBuffer15.Length)

        Dim Buffer31 As Byte() = New Byte(1024) {}
        Try
            While Buffer31(1024) <> -1
                SerialPort.Read(Buffer31, 0, Buffer31.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText13 = New Byte(4) {}
        dText13(0) = &H10
        dText13(1) = &H7A
        dText13(2) = &H1
        dText13(3) = &H7B
        dText13(4) = &H16
        SerialPort.Write(dText13, 0, dText13.Length)

        Dim Buffer32 As Byte() = New Byte(1024) {}
        Try
            While Buffer32(1024) <> -1
                SerialPort.Read(Buffer32, 0, Buffer32.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer16 As Byte() = New Byte(4) {}
        TXBuffer16(0) = 16
        TXBuffer16(1) = 90
        TXBuffer16(2) = 1
        TXBuffer16(3) = 91
        TXBuffer16(4) = 22
        SerialPort.Write(TXBuffer16, 0, TXBuffer16.Length)

        Dim Buffer33 As Byte() = New Byte(1024) {}
        Try
            While Buffer33(1024) <> -1
                SerialPort.Read(Buffer33, 0, Buffer33.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText14 = New Byte(4) {}
        dText14(0) = &H10
        dText14(1) = &H7A
        dText14(2) = &H1
        dText14(3) = &H7B
        dText14(4) = &H16
        SerialPort.Write(dText14, 0, dText14.Length)

        Dim Buffer34 As Byte() = New Byte(1024) {}
        Try
            While Buffer34(1024) <> -1
                SerialPort.Read(Buffer34, 0, Buffer34.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 8. Here the step falls between a 0x7A frame and the 0x5A frame after it,
        ' not at the end of a pair.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim TXBuffer17 As Byte() = New Byte(4) {}
        TXBuffer17(0) = 16
        TXBuffer17(1) = 90
        TXBuffer17(2) = 1
        TXBuffer17(3) = 91
        TXBuffer17(4) = 22
        SerialPort.Write(TXBuffer17, 0, TXBuffer17.Length)

        Dim Buffer35 As Byte() = New Byte(1024) {}
        Try
            While Buffer35(1024) <> -1
                SerialPort.Read(Buffer35, 0, Buffer35.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText15 = New Byte(4) {}
        dText15(0) = &H10
        dText15(1) = &H7A
        dText15(2) = &H1
        dText15(3) = &H7B
        dText15(4) = &H16
        SerialPort.Write(dText15, 0, dText15.Length)

        Dim Buffer36 As Byte() = New Byte(1024) {}
        Try
            While Buffer36(1024) <> -1
                SerialPort.Read(Buffer36, 0, Buffer36.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer18 As Byte() = New Byte(4) {}
        TXBuffer18(0) = 16
        TXBuffer18(1) = 90
        TXBuffer18(2) = 1
        TXBuffer18(3) = 91
        TXBuffer18(4) = 22
        SerialPort.Write(TXBuffer18, 0, TXBuffer18.Length)

        Dim Buffer37 As Byte() = New Byte(1024) {}
        Try
            While Buffer37(1024) <> -1
                SerialPort.Read(Buffer37, 0, Buffer37.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText16 = New Byte(4) {}
        dText16(0) = &H10
        dText16(1) = &H7A
        dText16(2) = &H1
        dText16(3) = &H7B
        dText16(4) = &H16
        SerialPort.Write(dText16, 0, dText16.Length)

        Dim Buffer38 As Byte() = New Byte(1024) {}
        Try
            While Buffer38(1024) <> -1
                SerialPort.Read(Buffer38, 0, Buffer38.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer19 As Byte() = New Byte(4) {}
        TXBuffer19(0) = 16
        TXBuffer19(1) = 90
        TXBuffer19(2) = 1
        TXBuffer19(3) = 91
        TXBuffer19(4) = 22
        SerialPort.Write(TXBuffer19, 0, TXBuffer19.Length)

        Dim Buffer39 As Byte() = New Byte(1024) {}
        Try
            While Buffer39(1024) <> -1
                SerialPort.Read(Buffer39, 0, Buffer39.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 9.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText17 = New Byte(4) {}
        dText17(0) = &H10
        dText17(1) = &H7A
        dText17(2) = &H1
        dText17(3) = &H7B
        dText17(4) = &H16
        SerialPort.Write(dText17, 0, dText17.Length)

        Dim Buffer40 As Byte() = New Byte(1024) {}
        Try
            While Buffer40(1024) <> -1
                SerialPort.Read(Buffer40, 0, Buffer40.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer20 As Byte() = New Byte(4) {}
        TXBuffer20(0) = 16
        TXBuffer20(1) = 90
        TXBuffer20(2) = 1
        TXBuffer20(3) = 91
        TXBuffer20(4) = 22
        SerialPort.Write(TXBuffer20, 0, TXBuffer20.Length)

        Dim Buffer41 As Byte() = New Byte(1024) {}
        Try
            While Buffer41(1024) <> -1
                SerialPort.Read(Buffer41, 0, Buffer41.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText18 = New Byte(4) {}
        dText18(0) = &H10
        dText18(1) = &H7A
        dText18(2) = &H1
        dText18(3) = &H7B
        dText18(4) = &H16
        SerialPort.Write(dText18, 0, dText18.Length)

        Dim Buffer42 As Byte() = New Byte(1024) {}
        Try
            While Buffer42(1024) <> -1
                SerialPort.Read(Buffer42, 0, Buffer42.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 10. This is the last step of the first exchange; the next one comes when
        ' the first checksum search begins.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim TXBuffer21 As Byte() = New Byte(4) {}
        TXBuffer21(0) = 16
        TXBuffer21(1) = 90
        TXBuffer21(2) = 1
        TXBuffer21(3) = 91
        TXBuffer21(4) = 22
        SerialPort.Write(TXBuffer21, 0, TXBuffer21.Length)

        Dim Buffer43 As Byte() = New Byte(1024) {}
        Try
            While Buffer43(1024) <> -1
                SerialPort.Read(Buffer43, 0, Buffer43.Length)
            End While
        Catch ex As Exception
        End Try

        ' This is the 44th frame of the first exchange, and Buffer44 is its 44th drain. Since each
        ' drain lasts until a Read throws, the exchange takes at least 44 read timeouts.
        Dim dText19 = New Byte(4) {}
        dText19(0) = &H10
        dText19(1) = &H7A
        dText19(2) = &H1
        dText19(3) = &H7B
        dText19(4) = &H16
        SerialPort.Write(dText19, 0, dText19.Length)

        Dim Buffer44 As Byte() = New Byte(1024) {}
        Try
            While Buffer44(1024) <> -1
                SerialPort.Read(Buffer44, 0, Buffer44.Length)
            End While
        Catch ex As Exception
        End Try


        ' Start of the fields for the first telegram. The radio button gives 1 or 2 in record
        ' 0x47, index 29. The "&H" prefix is removed so the digit can be read as a decimal number
        ' for the sum. That only works because every value here is a single digit.
        If RadioButton42.Checked Then RadioButton42Deger = "&H1" Else RadioButton42Deger = "&H2"
        ' toplam7 is a text control used as scratch space. Each field overwrites its Text, and
        ' only the number read back from it reaches data2b.
        toplam7.Text = RadioButton42Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        ' data2b adds up the value of every field in the first telegram. It starts at 0 as an
        ' Integer local.
        Dim sayi As Integer = toplam7.Text : data2b = data2b + sayi

        ' Record 0x48, index 36. The value is sent unscaled in one byte, so it must be a whole
        ' number from 0 to 255.
        atemp.Text = NumericUpDown58.Value
        ' Hex gives uppercase digits with no leading zeros, so 200 gives "C8". The "&H" prefix
        ' added next lets the text convert back to a byte when the telegram is built.
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown58Deger = atemp2.Text
        ' The sum gets the same number that is sent, 200 in the example.
        Dim sayi1 As Integer = atemp.Text : data2b = data2b + sayi1

        ' Record 0x49, index 43. The value is scaled by 100 into a single byte, so only 0 to 2.55
        ' fits; for example 1.25 becomes 125, or "&H7D". At 2.56 the string "&H100" throws when
        ' the telegram is built. The sum gets the scaled value.
        atemp.Text = NumericUpDown57.Value
        ' The byte is computed from NumericUpDown57.Value directly. For example, 0.75 becomes 75,
        ' Hex turns it into "4B", and "&H4B" is sent.
        atemp1.Text = 100 * NumericUpDown57.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown57Deger = atemp3.Text
        Dim sayi2 As Integer = atemp1.Text : data2b = data2b + sayi2
        ' Uses TopIndex, the first visible row of the list, not the selected row. Rows 0 to 5 map
        ' to 1 to 6. Any other TopIndex leaves the variable as Nothing, and then the Remove(0, 2)
        ' below throws on an empty string.
        If ListBox17.TopIndex = 0 Then ListBox17Deger = "&H1"
        If ListBox17.TopIndex = 1 Then ListBox17Deger = "&H2"
        If ListBox17.TopIndex = 2 Then ListBox17Deger = "&H3"
        If ListBox17.TopIndex = 3 Then ListBox17Deger = "&H4"
        If ListBox17.TopIndex = 4 Then ListBox17Deger = "&H5"
        If ListBox17.TopIndex = 5 Then ListBox17Deger = "&H6"
        toplam7.Text = ListBox17Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi3 As Integer = toplam7.Text : data2b = data2b + sayi3

        ' Two-byte setting: the value times 100 is split into a low byte (Alt) and a high byte
        ' (Ust). The low byte goes first, at indexes 57 and 58 of record 0x4B. Example: 3.5 gives
        ' 350, which is "15E" in hex, so Ust = "&H1" and Alt = "&H5E".
        atemp.Text = NumericUpDown56.Value : atemp.Text = 100 * atemp.Text
        ' The number of hex digits picks the branch below: one or two digits up to 255, three
        ' digits up to 4095, four digits up to 65535.
        atemp1.Text = Hex(atemp.Text)
        ' One or two hex digits means the value is 255 or less, so the high byte is 0.
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown56Alt = atemp2.Text
            ' atemp3 receives "&H0" only as scratch text. The high-byte variable gets its own
            ' "&H0" on the next line.
            atemp3.Text = "&H0"
            NumericUpDown56Ust = "&H0"
        End If

        ' Three hex digits: the first digit is the high byte and the last two are the low byte.
        If atemp1.Text.Length = 3 Then
            ' For 350 ("15E"), the first digit "1" becomes the high byte "&H1".
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown56Ust = atemp3.Text

            ' The last two digits, "5E" in the example, become the low byte.
            atemp4.Text = atemp1.Text.Substring(1, 2)
            ' Dropping a leading zero does not change the byte, because "&H05" and "&H5" convert
            ' to the same value.
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown56Alt = atemp5.Text
            End If
            ' This runs whether or not the leading zero was removed, so the low byte is always
            ' "&H" plus whatever remains in atemp4. For 260 ("104") that gives "&H4" with high
            ' byte "&H1".
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown56Alt = atemp5.Text
        End If

        ' Four hex digits cover 0x1000 to 0xFFFF. For values of 65536 or more (a setting of 655.36
        ' or more) none of these branches assigns Alt or Ust.
        If atemp1.Text.Length = 4 Then
            ' Example: 50.00 gives 5000, which is "1388", so the high byte is "&H13" and the low
            ' byte is "&H88".
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown56Ust = atemp3.Text

            ' For 4100 ("1004"), the low pair "04" loses its zero and becomes "&H4", with high
            ' byte "&H10".
            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown56Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown56Alt = atemp5.Text
        End If
        ' The checksum sum gets the whole scaled value, 350 in the example, not the two bytes. The
        ' 255 reduction further down accounts for the difference.
        Dim sayi4 As Integer = atemp.Text : data2b = data2b + sayi4

        ' Group 1 follows the same pattern as group 0: record 0x4C at index 64, then 0x4D at 71
        ' unscaled, 0x4E at 78 scaled by 100.
        If RadioButton40.Checked Then RadioButton40Deger = "&H1" Else RadioButton40Deger = "&H2"
        ' Same radio mapping as RadioButton42: checked gives 1, otherwise 2.
        toplam7.Text = RadioButton40Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi5 As Integer = toplam7.Text : data2b = data2b + sayi5

        atemp.Text = NumericUpDown55.Value
        ' Unscaled single byte from 0 to 255, handled like record 0x48.
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown55Deger = atemp2.Text
        Dim sayi6 As Integer = atemp.Text : data2b = data2b + sayi6

        atemp.Text = NumericUpDown54.Value
        ' Scaled by 100 like NumericUpDown57. The largest value that fits is 2.55, which gives 255
        ' and "&HFF".
        atemp1.Text = 100 * NumericUpDown54.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown54Deger = atemp3.Text
        Dim sayi7 As Integer = atemp1.Text : data2b = data2b + sayi7
        ' Record 0x4F, index 85, with the same TopIndex mapping as ListBox17.
        If ListBox16.TopIndex = 0 Then ListBox16Deger = "&H1"
        If ListBox16.TopIndex = 1 Then ListBox16Deger = "&H2"
        If ListBox16.TopIndex = 2 Then ListBox16Deger = "&H3"
        If ListBox16.TopIndex = 3 Then ListBox16Deger = "&H4"
        If ListBox16.TopIndex = 4 Then ListBox16Deger = "&H5"
        If ListBox16.TopIndex = 5 Then ListBox16Deger = "&H6"
        toplam7.Text = ListBox16Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi8 As Integer = toplam7.Text : data2b = data2b + sayi8

        ' Record 0x50 takes this value times 100 split across indexes 92 and 93, low byte first.
        atemp.Text = NumericUpDown53.Value : atemp.Text = 100 * atemp.Text
        ' Example: 10.00 gives 1000, which is "3E8", so the high byte is "&H3" and the low byte is
        ' "&HE8".
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown53Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown53Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown53Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown53Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown53Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown53Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown53Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown53Alt = atemp5.Text
        End If
        ' As for NumericUpDown56, the sum gets the whole scaled value, 1000 in the example.
        Dim sayi9 As Integer = atemp.Text : data2b = data2b + sayi9

        ' Record 0x51, index 99.
        If RadioButton38.Checked Then RadioButton38Deger = "&H1" Else RadioButton38Deger = "&H2"
        ' Radio value 1 or 2 for record 0x51, using the same rule as the other radio fields.
        toplam7.Text = RadioButton38Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi10 As Integer = toplam7.Text : data2b = data2b + sayi10

        ' Record 0x52, indexes 106 and 107. The value is split into two bytes without scaling.
        ' Only the two- and three-digit branches exist, so values up to 0xFFF (4095) are assigned
        ' and larger ones leave T2 and C2 unassigned.
        atemp.Text = NumericUpDown52.Value
        ' Example: 300 is "12C", giving high byte "&H1" and low byte "&H2C". 200 is "C8", giving
        ' "&HC8" with high byte "&H0".
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown52Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown52Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown52Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown52Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown52Alt = atemp5.Text
        End If
        ' The sum gets the unscaled value, 300 in the example.
        Dim sayi11 As Integer = atemp.Text : data2b = data2b + sayi11
        ' Record 0x53, index 113. The value is scaled by 100 into one byte, so the range is 0 to
        ' 2.55.
        atemp.Text = NumericUpDown51.Value
        ' Here the text form of the value is multiplied, and Option Strict Off converts it back to
        ' a number. The byte comes out the same way as for the other fields scaled by 100.
        atemp1.Text = 100 * atemp.Text
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown51Deger = atemp3.Text
        Dim sayi12 As Integer = atemp1.Text : data2b = data2b + sayi12
        ' Group 3 fills records 0x55 to 0x59; the record codes skip 0x54. Index 120 holds this
        ' radio value.
        If RadioButton26.Checked Then RadioButton26Deger = "&H1" Else RadioButton26Deger = "&H2"
        toplam7.Text = RadioButton26Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi13 As Integer = toplam7.Text : data2b = data2b + sayi13

        ' Record 0x56, index 127, unscaled, 0 to 255.
        atemp.Text = NumericUpDown37.Value
        ' Unscaled byte again. A value above 255 gives three hex digits, and its "&H" string
        ' cannot go into a single byte.
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown37Deger = atemp2.Text
        Dim sayi14 As Integer = atemp.Text : data2b = data2b + sayi14

        ' Record 0x57, index 134, scaled by 100, 0 to 2.55.
        atemp.Text = NumericUpDown36.Value
        atemp1.Text = 100 * NumericUpDown36.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown36Deger = atemp3.Text
        Dim sayi15 As Integer = atemp1.Text : data2b = data2b + sayi15
        ' Record 0x58, index 141.
        If ListBox12.TopIndex = 0 Then ListBox12Deger = "&H1"
        If ListBox12.TopIndex = 1 Then ListBox12Deger = "&H2"
        If ListBox12.TopIndex = 2 Then ListBox12Deger = "&H3"
        If ListBox12.TopIndex = 3 Then ListBox12Deger = "&H4"
        If ListBox12.TopIndex = 4 Then ListBox12Deger = "&H5"
        If ListBox12.TopIndex = 5 Then ListBox12Deger = "&H6"
        toplam7.Text = ListBox12Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi16 As Integer = toplam7.Text : data2b = data2b + sayi16

        ' Record 0x59 takes this value times 100 split across indexes 148 and 149.
        atemp.Text = NumericUpDown35.Value : atemp.Text = 100 * atemp.Text
        ' This two-byte record is handled exactly like NumericUpDown56. Any change to the split
        ' must be repeated in every copy of this block, once for each two-byte record in both
        ' telegrams.
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown35Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown35Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown35Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown35Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown35Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown35Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown35Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown35Alt = atemp5.Text
        End If
        Dim sayi17 As Integer = atemp.Text : data2b = data2b + sayi17

        ' Group 4: record 0x5A at index 155.
        If RadioButton28.Checked Then RadioButton28Deger = "&H1" Else RadioButton28Deger = "&H2"
        toplam7.Text = RadioButton28Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi18 As Integer = toplam7.Text : data2b = data2b + sayi18

        ' Record 0x5B, index 162, unscaled.
        atemp.Text = NumericUpDown40.Value
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown40Deger = atemp2.Text
        Dim sayi19 As Integer = atemp.Text : data2b = data2b + sayi19

        ' Record 0x5C, index 169, scaled by 100, 0 to 2.55.
        atemp.Text = NumericUpDown39.Value
        ' Scaled by 100 into a single byte, so 0.10 gives 10 and "&HA".
        atemp1.Text = 100 * NumericUpDown39.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown39Deger = atemp3.Text
        Dim sayi20 As Integer = atemp1.Text : data2b = data2b + sayi20
        ' Record 0x5D, index 176.
        If ListBox13.TopIndex = 0 Then ListBox13Deger = "&H1"
        If ListBox13.TopIndex = 1 Then ListBox13Deger = "&H2"
        If ListBox13.TopIndex = 2 Then ListBox13Deger = "&H3"
        If ListBox13.TopIndex = 3 Then ListBox13Deger = "&H4"
        If ListBox13.TopIndex = 4 Then ListBox13Deger = "&H5"
        If ListBox13.TopIndex = 5 Then ListBox13Deger = "&H6"
        toplam7.Text = ListBox13Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi21 As Integer = toplam7.Text : data2b = data2b + sayi21

        ' Record 0x5E takes this value times 100 split across indexes 183 and 184.
        atemp.Text = NumericUpDown38.Value : atemp.Text = 100 * atemp.Text
        ' Same split again. The four-digit branch below has no blank lines but runs the same
        ' steps.
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown38Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown38Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown38Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown38Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown38Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown38Ust = atemp3.Text
            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown38Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown38Alt = atemp5.Text
        End If
        Dim sayi22 As Integer = atemp.Text : data2b = data2b + sayi22

        ' Group 5: record 0x5F at index 190.
        If RadioButton30.Checked Then RadioButton30Deger = "&H1" Else RadioButton30Deger = "&H2"
        toplam7.Text = RadioButton30Deger : toplam7.Text = toplam7.Text.Remove(0, 2)
        Dim sayi23 As Integer = toplam7.Text : data2b = data2b + sayi23

        ' Record 0x60, indexes 197 and 198. The value is split without scaling, up to 0xFFF, like
        ' NumericUpDown52.
        atemp.Text = NumericUpDown42.Value
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown42Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown42Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown42Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown42Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown42Alt = atemp5.Text
        End If
        ' The sum gets the unscaled value, as for NumericUpDown52.
        Dim sayi24 As Integer = atemp.Text : data2b = data2b + sayi24
        ' Record 0x61, index 204, scaled by 100 into one byte.
        atemp.Text = NumericUpDown41.Value
        atemp1.Text = 100 * atemp.Text
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown41Deger = atemp3.Text
        ' Last field of the first telegram. data2b now holds 26 additions, one for each record.
        Dim sayi25 As Integer = atemp1.Text : data2b = data2b + sayi25
        ' Turns the field sum into the first candidate checksum. The sum uses whole setting
        ' values, but a split field puts only its low and high byte into the telegram. For 350
        ' (0x15E) the two bytes add to 0x5E+0x01 = 95, which is 255 less than 350. Subtracting 255
        ' repeatedly removes that kind of surplus.
        toplam8.Text = data2b : toplam7.Text = Hex(toplam8.Text) : toplam7.Text = "&H" & toplam7.Text
        toplam8a.Text = toplam8.Text
        ' Under Option Strict Off the Text is compared and subtracted as a number. Worked example:
        ' a sum of 1000 becomes 745, then 490, then 235, and stops because 235 is not above 384. A
        ' sum of 384 or less is not reduced at all.
        While toplam8a.Text > 384
            toplam8a.Text = toplam8a.Text - 255
        End While
        ' Continuing the example, 235 - 129 = 106 for data2k. A sum below 129 gives a negative
        ' data2k, and the first candidate is then below 0 unless data2k is at least -4.
        Dim sonuc1 As Integer = toplam8a.Text - 129
        ' Any sum above 384 leaves the loop between 130 and 384, so data2k ends up between 1 and
        ' 255. data2k is never above 255, and it is 0 or less only when the sum is 129 or less.
        toplam8aaa.Text = sonuc1
        data2k = sonuc1
        ' toplam8aaa and toplam8aa only receive copies of the result, in decimal and hex; the
        ' search uses data2k. Hex of a negative Integer gives eight digits, so -5 gives
        ' "FFFFFFFB".
        toplam8aa.Text = Hex(data2k)
        ' The value stored is data2k+5 as decimal text. The loop subtracts 1 before the first
        ' send, so the first candidate sent is data2k+4.
        toplam8aa1 = data2k + 4 : toplam8aa1 = toplam8aa1 + 1
        ' Counts the passes of the downward search.
        hh = 0


        ' Progress step 11, reached just before the first checksum search starts.
        ProgressBar5.Value = ProgressBar5.Value + 1
        ' Both searches for the first telegram share Buffer106, and it is never cleared. If the
        ' downward search ends on a 0x10 reply, the upward search below sees the same byte and
        ' runs no passes. A pass whose Read times out before any byte arrives leaves byte 0 from
        ' the pass before.
        Dim Buffer106 As Byte() = New Byte(1024) {}
        ' Checksum search for the first settings telegram. Each pass sends the whole telegram with
        ' the next candidate checksum byte, then drains the reply. The search stops once byte 0 of
        ' the reply read in the last pass is 0x10 (Hex(16) is "10") or after 136 passes.
        ' Buffer106 starts zeroed and Hex(0) is "0", so at least one pass always runs.
        While Hex(Buffer106(0)) <> "10" And hh < 136
            ' toplam8aa1 is a String that changes form on each pass. The subtraction reads it as a
            ' number, Hex turns it into hex digits, and the "&H" prefix lets Option Strict Off
            ' read it back as a number on the next pass. The candidates run from data2k+4 down to
            ' data2k-131. With data2k = 106 they are 110, 109, 108 and so on.
            hh = hh + 1 : toplam8aa1 = toplam8aa1 - 1 : toplam8aa1 = Hex(toplam8aa1 And &HFF)
            ' The prefix lets index 208 convert the text to a byte. It also makes the next pass's
            ' subtraction read the text as hex: without it "6E" would not convert, and "10" would
            ' be read as ten. Going below 0 wraps, so 0 - 1 gives -1, and -1 And &HFF gives 255.
            toplam8aa1 = "&H" & toplam8aa1
            ' Layout of the first settings telegram. It starts with 0x68, the length 0xCC twice
            ' and 0x68 again. The 204 body bytes fill indexes 4 to 207, the checksum sits at 208
            ' and 0x16 ends it, so the array must hold 210 bytes. From index 26 on, the body is 26
            ' records of 7 bytes each: a code, 0x00, 0x01, a low byte, a high byte, 0x0D, 0x0A.
            Dim yText4 = New Byte(209) {}
            ' Every pass rebuilds the whole 210-byte array, although only index 208 changes from
            ' one pass to the next.
            yText4(0) = &H68 'START
            yText4(1) = &HCC 'LENGHT
            yText4(2) = &HCC 'LENGHT
            yText4(3) = &H68 'START
            ' Indexes 4 to 25 are the same 22 bytes in both settings telegrams. A change here must
            ' be made in all four telegram builders.
            yText4(4) = &H53
            yText4(5) = &H1
            yText4(6) = &HFF
            yText4(7) = &H4D 'M
            yText4(8) = &H53 'S
            yText4(9) = &H45 'E
            yText4(10) = &H54 'T
            yText4(11) = &H54 'T
            yText4(12) = &H49 'I
            yText4(13) = &H4E 'N
            yText4(14) = &H47 'G
            yText4(15) = &H53 'S
            yText4(16) = &HD
            yText4(17) = &HA
            yText4(18) = &H56
            yText4(19) = &H30
            yText4(20) = &H32
            yText4(21) = &H2E
            yText4(22) = &H31
            yText4(23) = &H35
            yText4(24) = &HD
            yText4(25) = &HA
            ' Each record's code sits at 26 + 7k, its low byte at 29 + 7k and its high byte at 30
            ' + 7k. Record 0x5C, for example, is k = 20, with its code at 166 and its value at
            ' 169.
            yText4(26) = &H47 'G
            yText4(27) = &H0
            yText4(28) = &H1
            ' A single-byte setting goes in the low-byte slot and its high byte stays 0x00. Each
            ' "&H" string converts to a byte here, so a string above "&HFF" or an unassigned one
            ' throws or sends 0.
            yText4(29) = RadioButton42Deger
            yText4(30) = &H0
            yText4(31) = &HD
            yText4(32) = &HA
            yText4(33) = &H48 'H
            yText4(34) = &H0
            yText4(35) = &H1
            yText4(36) = NumericUpDown58Deger
            yText4(37) = &H0
            yText4(38) = &HD
            yText4(39) = &HA
            yText4(40) = &H49 'i
            yText4(41) = &H0
            yText4(42) = &H1
            yText4(43) = NumericUpDown57Deger
            yText4(44) = &H0
            yText4(45) = &HD
            yText4(46) = &HA
            yText4(47) = &H4A
            yText4(48) = &H0
            yText4(49) = &H1
            ' List-row value from 1 to 6, taken from ListBox17.TopIndex.
            yText4(50) = ListBox17Deger
            yText4(51) = &H0
            yText4(52) = &HD
            yText4(53) = &HA
            yText4(54) = &H4B
            yText4(55) = &H0
            yText4(56) = &H1
            ' Low byte first, then high byte, as produced by the split of the scaled value. For
            ' 350 that writes 0x5E and then 0x01.
            yText4(57) = NumericUpDown56Alt
            yText4(58) = NumericUpDown56Ust
            yText4(59) = &HD
            yText4(60) = &HA
            yText4(61) = &H4C 'L
            yText4(62) = &H0
            yText4(63) = &H1
            yText4(64) = RadioButton40Deger
            yText4(65) = &H0
            yText4(66) = &HD
            yText4(67) = &HA
            yText4(68) = &H4D 'M
            yText4(69) = &H0
            yText4(70) = &H1
            yText4(71) = NumericUpDown55Deger
            yText4(72) = &H0
            yText4(73) = &HD
            yText4(74) = &HA
            yText4(75) = &H4E 'N
            yText4(76) = &H0
            yText4(77) = &H1
            yText4(78) = NumericUpDown54Deger
            yText4(79) = &H0
            yText4(80) = &HD
            yText4(81) = &HA
            yText4(82) = &H4F 'o
            yText4(83) = &H0
            yText4(84) = &H1
            yText4(85) = ListBox16Deger
            yText4(86) = &H0
            yText4(87) = &HD
            yText4(88) = &HA
            yText4(89) = &H50 'p
            yText4(90) = &H0
            yText4(91) = &H1
            yText4(92) = NumericUpDown53Alt
            yText4(93) = NumericUpDown53Ust
            yText4(94) = &HD
            yText4(95) = &HA
            yText4(96) = &H51 'q
            yText4(97) = &H0
            yText4(98) = &H1
            yText4(99) = RadioButton38Deger
            yText4(100) = &H0
            yText4(101) = &HD
            yText4(102) = &HA
            yText4(103) = &H52 'r
            yText4(104) = &H0
            yText4(105) = &H1
            ' Unscaled split of NumericUpDown52. For 300 this writes 0x2C and then 0x01.
            yText4(106) = NumericUpDown52Alt
            yText4(107) = NumericUpDown52Ust
            yText4(108) = &HD
            yText4(109) = &HA
            yText4(110) = &H53 's
            yText4(111) = &H0
            yText4(112) = &H1
            yText4(113) = NumericUpDown51Deger
            yText4(114) = &H0
            yText4(115) = &HD
            yText4(116) = &HA
            yText4(117) = &H55 'u
            yText4(118) = &H0
            yText4(119) = &H1
            yText4(120) = RadioButton26Deger
            yText4(121) = &H0
            yText4(122) = &HD
            yText4(123) = &HA
            yText4(124) = &H56 'V
            yText4(125) = &H0
            yText4(126) = &H1
            yText4(127) = NumericUpDown37Deger
            yText4(128) = &H0
            yText4(129) = &HD
            yText4(130) = &HA
            yText4(131) = &H57 'W
            yText4(132) = &H0
            yText4(133) = &H1
            yText4(134) = NumericUpDown36Deger
            yText4(135) = &H0
            yText4(136) = &HD
            yText4(137) = &HA
            yText4(138) = &H58 'X
            yText4(139) = &H0
            yText4(140) = &H1
            yText4(141) = ListBox12Deger
            yText4(142) = &H0
            yText4(143) = &HD
            yText4(144) = &HA
            yText4(145) = &H59 'Y
            yText4(146) = &H0
            yText4(147) = &H1
            yText4(148) = NumericUpDown35Alt
            yText4(149) = NumericUpDown35Ust
            yText4(150) = &HD
            yText4(151) = &HA
            yText4(152) = &H5A 'Z
            yText4(153) = &H0
            yText4(154) = &H1
            yText4(155) = RadioButton28Deger
            yText4(156) = &H0
            yText4(157) = &HD
            yText4(158) = &HA
            yText4(159) = &H5B '[
            yText4(160) = &H0
            yText4(161) = &H1
            yText4(162) = NumericUpDown40Deger
            yText4(163) = &H0
            yText4(164) = &HD
            yText4(165) = &HA
            yText4(166) = &H5C
            yText4(167) = &H0
            yText4(168) = &H1
            yText4(169) = NumericUpDown39Deger
            yText4(170) = &H0
            yText4(171) = &HD
            yText4(172) = &HA
            yText4(173) = &H5D ']
            yText4(174) = &H0
            yText4(175) = &H1
            yText4(176) = ListBox13Deger
            yText4(177) = &H0
            yText4(178) = &HD
            yText4(179) = &HA
            yText4(180) = &H5E
            yText4(181) = &H0
            yText4(182) = &H1
            yText4(183) = NumericUpDown38Alt
            yText4(184) = NumericUpDown38Ust
            yText4(185) = &HD
            yText4(186) = &HA
            yText4(187) = &H5F '_
            yText4(188) = &H0
            yText4(189) = &H1
            yText4(190) = RadioButton30Deger
            yText4(191) = &H0
            yText4(192) = &HD
            yText4(193) = &HA
            yText4(194) = &H60
            yText4(195) = &H0
            yText4(196) = &H1
            yText4(197) = NumericUpDown42Alt
            yText4(198) = NumericUpDown42Ust
            yText4(199) = &HD
            yText4(200) = &HA
            yText4(201) = &H61
            yText4(202) = &H0
            yText4(203) = &H1
            ' Last record of the first telegram. Index 207 closes it, and the candidate checksum
            ' follows.
            yText4(204) = NumericUpDown41Deger
            yText4(205) = &H0
            yText4(206) = &HD
            yText4(207) = &HA
            ' The "&H" candidate string becomes the checksum byte through a late-bound conversion.
            ' Each candidate is kept to its low byte, so it always lies within 0 to 255.
            yText4(208) = toplam8aa1
            yText4(209) = &H16 'END
            ' All 210 bytes go out on each pass.
            SerialPort.Write(yText4, 0, yText4.Length)
            ' Waits 200 ms after sending the full telegram before the drain starts.
            System.Threading.Thread.Sleep(200)
            ' The loop condition reads byte 0 of Buffer106 after this call.
            ReadReply(Buffer106)
        End While


        ' Progress step 12. It is reached whether the downward search stopped on a 0x10 reply or
        ' after 136 passes.
        ProgressBar5.Value = ProgressBar5.Value + 1
        ' Upward half of the search. It starts from data2k+4 again and adds 1 before first use, so
        ' the candidates are data2k+5 up to data2k+140. Together with the downward loop that makes
        ' 272 candidates, data2k-131 to data2k+140. That span is enough to cover all 256 byte
        ' values.
        hh = 0
        ' Unlike the downward start, no extra 1 is added here. This loop adds 1 before the first
        ' use, so the first candidate sent is data2k+5.
        toplam8aa1 = data2k + 4

        ' Runs no passes when the downward search already got 0x10, because Buffer106 is shared
        ' between the two loops.
        While Hex(Buffer106(0)) <> "10" And hh < 136

            ' Above 255 the And wraps to 0, so 255 + 1 gives 256, and 256 And &HFF gives 0.
            hh = hh + 1 : toplam8aa1 = toplam8aa1 + 1 : toplam8aa1 = Hex(toplam8aa1 And &HFF)
            toplam8aa1 = "&H" & toplam8aa1
            ' These are the same bytes as the downward loop's telegram apart from the checksum at
            ' 208. Any change to one builder must also be made in the other and in both builders
            ' of the second telegram.
            Dim yText4 = New Byte(209) {}
            yText4(0) = &H68 'START
            yText4(1) = &HCC 'LENGHT
            yText4(2) = &HCC 'LENGHT
            yText4(3) = &H68 'START
            yText4(4) = &H53
            yText4(5) = &H1
            yText4(6) = &HFF
            yText4(7) = &H4D 'M
            yText4(8) = &H53 'S
            yText4(9) = &H45 'E
            yText4(10) = &H54 'T
            yText4(11) = &H54 'T
            yText4(12) = &H49 'I
            yText4(13) = &H4E 'N
            yText4(14) = &H47 'G
            yText4(15) = &H53 'S
            yText4(16) = &HD
            yText4(17) = &HA
            yText4(18) = &H56
            yText4(19) = &H30
            yText4(20) = &H32
            yText4(21) = &H2E
            yText4(22) = &H31
            yText4(23) = &H35
            yText4(24) = &HD
            yText4(25) = &HA
            yText4(26) = &H47 'G
            yText4(27) = &H0
            yText4(28) = &H1
            yText4(29) = RadioButton42Deger
            yText4(30) = &H0
            yText4(31) = &HD
            yText4(32) = &HA
            yText4(33) = &H48 'H
            yText4(34) = &H0
            yText4(35) = &H1
            yText4(36) = NumericUpDown58Deger
            yText4(37) = &H0
            yText4(38) = &HD
            yText4(39) = &HA
            yText4(40) = &H49 'i
            yText4(41) = &H0
            yText4(42) = &H1
            yText4(43) = NumericUpDown57Deger
            yText4(44) = &H0
            yText4(45) = &HD
            yText4(46) = &HA
            yText4(47) = &H4A
            yText4(48) = &H0
            yText4(49) = &H1
            yText4(50) = ListBox17Deger
            yText4(51) = &H0
            yText4(52) = &HD
            yText4(53) = &HA
            yText4(54) = &H4B
            yText4(55) = &H0
            yText4(56) = &H1
            yText4(57) = NumericUpDown56Alt
            yText4(58) = NumericUpDown56Ust
            yText4(59) = &HD
            yText4(60) = &HA
            yText4(61) = &H4C 'L
            yText4(62) = &H0
            yText4(63) = &H1
            yText4(64) = RadioButton40Deger
            yText4(65) = &H0
            yText4(66) = &HD
            yText4(67) = &HA
            yText4(68) = &H4D 'M
            yText4(69) = &H0
            yText4(70) = &H1
            yText4(71) = NumericUpDown55Deger
            yText4(72) = &H0
            yText4(73) = &HD
            yText4(74) = &HA
            yText4(75) = &H4E 'N
            yText4(76) = &H0
            yText4(77) = &H1
            yText4(78) = NumericUpDown54Deger
            yText4(79) = &H0
            yText4(80) = &HD
            yText4(81) = &HA
            yText4(82) = &H4F 'o
            yText4(83) = &H0
            yText4(84) = &H1
            yText4(85) = ListBox16Deger
            yText4(86) = &H0
            yText4(87) = &HD
            yText4(88) = &HA
            yText4(89) = &H50 'p
            yText4(90) = &H0
            yText4(91) = &H1
            yText4(92) = NumericUpDown53Alt
            yText4(93) = NumericUpDown53Ust
            yText4(94) = &HD
            yText4(95) = &HA
            yText4(96) = &H51 'q
            yText4(97) = &H0
            yText4(98) = &H1
            yText4(99) = RadioButton38Deger
            yText4(100) = &H0
            yText4(101) = &HD
            yText4(102) = &HA
            yText4(103) = &H52 'r
            yText4(104) = &H0
            yText4(105) = &H1
            yText4(106) = NumericUpDown52Alt
            yText4(107) = NumericUpDown52Ust
            yText4(108) = &HD
            yText4(109) = &HA
            yText4(110) = &H53 's
            yText4(111) = &H0
            yText4(112) = &H1
            yText4(113) = NumericUpDown51Deger
            yText4(114) = &H0
            yText4(115) = &HD
            yText4(116) = &HA
            yText4(117) = &H55 'u
            yText4(118) = &H0
            yText4(119) = &H1
            yText4(120) = RadioButton26Deger
            yText4(121) = &H0
            yText4(122) = &HD
            yText4(123) = &HA
            yText4(124) = &H56 'V
            yText4(125) = &H0
            yText4(126) = &H1
            yText4(127) = NumericUpDown37Deger
            yText4(128) = &H0
            yText4(129) = &HD
            yText4(130) = &HA
            yText4(131) = &H57 'W
            yText4(132) = &H0
            yText4(133) = &H1
            yText4(134) = NumericUpDown36Deger
            yText4(135) = &H0
            yText4(136) = &HD
            yText4(137) = &HA
            yText4(138) = &H58 'X
            yText4(139) = &H0
            yText4(140) = &H1
            yText4(141) = ListBox12Deger
            yText4(142) = &H0
            yText4(143) = &HD
            yText4(144) = &HA
            yText4(145) = &H59 'Y
            yText4(146) = &H0
            yText4(147) = &H1
            yText4(148) = NumericUpDown35Alt
            yText4(149) = NumericUpDown35Ust
            yText4(150) = &HD
            yText4(151) = &HA
            yText4(152) = &H5A 'Z
            yText4(153) = &H0
            yText4(154) = &H1
            yText4(155) = RadioButton28Deger
            yText4(156) = &H0
            yText4(157) = &HD
            yText4(158) = &HA
            yText4(159) = &H5B '[
            yText4(160) = &H0
            yText4(161) = &H1
            yText4(162) = NumericUpDown40Deger
            yText4(163) = &H0
            yText4(164) = &HD
            yText4(165) = &HA
            yText4(166) = &H5C
            yText4(167) = &H0
            yText4(168) = &H1
            yText4(169) = NumericUpDown39Deger
            yText4(170) = &H0
            yText4(171) = &HD
            yText4(172) = &HA
            yText4(173) = &H5D ']
            yText4(174) = &H0
            yText4(175) = &H1
            yText4(176) = ListBox13Deger
            yText4(177) = &H0
            yText4(178) = &HD
            yText4(179) = &HA
            yText4(180) = &H5E
            yText4(181) = &H0
            yText4(182) = &H1
            yText4(183) = NumericUpDown38Alt
            yText4(184) = NumericUpDown38Ust
            yText4(185) = &HD
            yText4(186) = &HA
            yText4(187) = &H5F '_
            yText4(188) = &H0
            yText4(189) = &H1
            yText4(190) = RadioButton30Deger
            yText4(191) = &H0
            yText4(192) = &HD
            yText4(193) = &HA
            yText4(194) = &H60
            yText4(195) = &H0
            yText4(196) = &H1
            yText4(197) = NumericUpDown42Alt
            yText4(198) = NumericUpDown42Ust
            yText4(199) = &HD
            yText4(200) = &HA
            yText4(201) = &H61
            yText4(202) = &H0
            yText4(203) = &H1
            yText4(204) = NumericUpDown41Deger
            yText4(205) = &H0
            yText4(206) = &HD
            yText4(207) = &HA
            yText4(208) = toplam8aa1
            yText4(209) = &H16 'END
            SerialPort.Write(yText4, 0, yText4.Length)
            ' At 200 ms per pass, a full run of 136 passes spends 27.2 seconds sleeping, plus the
            ' time of each reply read.
            System.Threading.Thread.Sleep(200)
            ReadReply(Buffer106)
        End While

        ' The second settings telegram gets the same opening short frame and exchange sequence as
        ' the first.
        Dim TXBuffer22 As Byte() = New Byte(4) {}
        TXBuffer22(0) = 16
        TXBuffer22(1) = 64
        TXBuffer22(2) = 1
        TXBuffer22(3) = 65
        TXBuffer22(4) = 22
        SerialPort.Write(TXBuffer22, 0, TXBuffer22.Length)

        ' The second exchange drains into Buffer45 to Buffer88, one fresh array per frame, just as
        ' the first exchange used Buffer1 to Buffer44.
        Dim Buffer45 As Byte() = New Byte(1024) {}
        Try
            While Buffer45(1024) <> -1
                SerialPort.Read(Buffer45, 0, Buffer45.Length)
            End While
        Catch ex As Exception
        End Try

        ' First of three 0x7A/0x5A pairs before the fixed long frames, matching dText1 and
        ' TXBuffer1 in the first exchange.
        Dim dText20 = New Byte(4) {}
        dText20(0) = &H10
        dText20(1) = &H7A
        dText20(2) = &H1
        dText20(3) = &H7B
        dText20(4) = &H16
        SerialPort.Write(dText20, 0, dText20.Length)

        Dim Buffer46 As Byte() = New Byte(1024) {}
        Try
            While Buffer46(1024) <> -1
                SerialPort.Read(Buffer46, 0, Buffer46.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer23 As Byte() = New Byte(4) {}
        TXBuffer23(0) = 16
        TXBuffer23(1) = 90
        TXBuffer23(2) = 1
        TXBuffer23(3) = 91
        TXBuffer23(4) = 22
        SerialPort.Write(TXBuffer23, 0, TXBuffer23.Length)
        Dim Buffer47 As Byte() = New Byte(1024) {}
        Try
            While Buffer47(1024) <> -1
                SerialPort.Read(Buffer47, 0, Buffer47.Length)
            End While
        Catch ex As Exception
        End Try

        ' Progress step 13.
        ProgressBar5.Value = ProgressBar5.Value + 1

        Dim dText21 = New Byte(4) {}
        dText21(0) = &H10
        dText21(1) = &H7A
        dText21(2) = &H1
        dText21(3) = &H7B
        dText21(4) = &H16
        SerialPort.Write(dText21, 0, dText21.Length)

        Dim Buffer48 As Byte() = New Byte(1024) {}
        Try
            While Buffer48(1024) <> -1
                SerialPort.Read(Buffer48, 0, Buffer48.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer24 As Byte() = New Byte(4) {}
        TXBuffer24(0) = 16
        TXBuffer24(1) = 90
        TXBuffer24(2) = 1
        TXBuffer24(3) = 91
        TXBuffer24(4) = 22
        SerialPort.Write(TXBuffer24, 0, TXBuffer24.Length)

        Dim Buffer49 As Byte() = New Byte(1024) {}
        Try
            While Buffer49(1024) <> -1
                SerialPort.Read(Buffer49, 0, Buffer49.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText22 = New Byte(4) {}
        dText22(0) = &H10
        dText22(1) = &H7A
        dText22(2) = &H1
        dText22(3) = &H7B
        dText22(4) = &H16
        SerialPort.Write(dText22, 0, dText22.Length)

        Dim Buffer50 As Byte() = New Byte(1024) {}
        Try
            While Buffer50(1024) <> -1
                SerialPort.Read(Buffer50, 0, Buffer50.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer25 As Byte() = New Byte(4) {}
        TXBuffer25(0) = 16
        TXBuffer25(1) = 90
        TXBuffer25(2) = 1
        TXBuffer25(3) = 91
        TXBuffer25(4) = 22
        SerialPort.Write(TXBuffer25, 0, TXBuffer25.Length)

        Dim Buffer51 As Byte() = New Byte(1024) {}
        Try
            While Buffer51(1024) <> -1
                SerialPort.Read(Buffer51, 0, Buffer51.Length)
            End While
        Catch ex As Exception
        End Try

        ' Same bytes as yText1, including checksum 0xE2.
        Dim yText6 = New Byte(20) {}
        yText6(0) = &H68
        yText6(1) = &HF
        yText6(2) = &HF
        yText6(3) = &H68
        yText6(4) = &H73
        yText6(5) = &H1
        yText6(6) = &H6
        yText6(7) = &H81
        yText6(8) = &H8
        yText6(9) = &H1
        yText6(10) = &HFF
        yText6(11) = &H0
        yText6(12) = &H70
        yText6(13) = &H17
        yText6(14) = &H30
        yText6(15) = &HF
        yText6(16) = &H6
        yText6(17) = &H8
        yText6(18) = &HB
        yText6(19) = &HE2
        yText6(20) = &H16
        SerialPort.Write(yText6, 0, yText6.Length)

        Dim Buffer52 As Byte() = New Byte(1024) {}
        Try
            While Buffer52(1024) <> -1
                SerialPort.Read(Buffer52, 0, Buffer52.Length)
            End While
        Catch ex As Exception
        End Try

        ' 0x5A frame after the first fixed long frame, as TXBuffer4 was in the first exchange.
        Dim TXBuffer26 As Byte() = New Byte(4) {}
        TXBuffer26(0) = 16
        TXBuffer26(1) = 90
        TXBuffer26(2) = 1
        TXBuffer26(3) = 91
        TXBuffer26(4) = 22
        SerialPort.Write(TXBuffer26, 0, TXBuffer26.Length)

        Dim Buffer53 As Byte() = New Byte(1024) {}
        Try
            While Buffer53(1024) <> -1
                SerialPort.Read(Buffer53, 0, Buffer53.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 14.
        ProgressBar5.Value = ProgressBar5.Value + 1
        ' Same bytes as yText2, including checksum 0x80.
        Dim yText7 = New Byte(19) {}
        yText7(0) = &H68
        yText7(1) = &HE
        yText7(2) = &HE
        yText7(3) = &H68
        yText7(4) = &H73
        yText7(5) = &H1
        yText7(6) = &HFF
        yText7(7) = &HB4
        yText7(8) = &H52
        yText7(9) = &H45
        yText7(10) = &H41
        yText7(11) = &H44
        yText7(12) = &H43
        yText7(13) = &H4F
        yText7(14) = &H4E
        yText7(15) = &H46
        yText7(16) = &HD
        yText7(17) = &HA
        yText7(18) = &H80
        yText7(19) = &H16
        SerialPort.Write(yText7, 0, yText7.Length)

        Dim Buffer54 As Byte() = New Byte(1024) {}
        Try
            While Buffer54(1024) <> -1
                SerialPort.Read(Buffer54, 0, Buffer54.Length)
            End While
        Catch ex As Exception
        End Try

        ' 0x5A frame after the second fixed long frame.
        Dim TXBuffer27 As Byte() = New Byte(4) {}
        TXBuffer27(0) = 16
        TXBuffer27(1) = 90
        TXBuffer27(2) = 1
        TXBuffer27(3) = 91
        TXBuffer27(4) = 22
        SerialPort.Write(TXBuffer27, 0, TXBuffer27.Length)

        Dim Buffer55 As Byte() = New Byte(1024) {}
        Try
            While Buffer55(1024) <> -1
                SerialPort.Read(Buffer55, 0, Buffer55.Length)
            End While
        Catch ex As Exception
        End Try

        ' Same bytes as yText3, including checksum 0x8D.
        Dim yText8 = New Byte(14) {}
        yText8(0) = &H68
        yText8(1) = &H9
        yText8(2) = &H9
        yText8(3) = &H68
        yText8(4) = &H73
        yText8(5) = &H1
        yText8(6) = &H7
        yText8(7) = &H81
        yText8(8) = &H9
        yText8(9) = &H1
        yText8(10) = &HFF
        yText8(11) = &H0
        yText8(12) = &H88
        yText8(13) = &H8D
        yText8(14) = &H16
        SerialPort.Write(yText8, 0, yText8.Length)

        Dim Buffer56 As Byte() = New Byte(1024) {}
        Try
            While Buffer56(1024) <> -1
                SerialPort.Read(Buffer56, 0, Buffer56.Length)
            End While
        Catch ex As Exception
        End Try

        ' The 32 alternating frames start here, 16 with 0x5A and 16 with 0x7A, as after yText3 in
        ' the first exchange.
        Dim TXBuffer28 As Byte() = New Byte(4) {}
        TXBuffer28(0) = 16
        TXBuffer28(1) = 90
        TXBuffer28(2) = 1
        TXBuffer28(3) = 91
        TXBuffer28(4) = 22
        SerialPort.Write(TXBuffer28, 0, TXBuffer28.Length)

        Dim Buffer57 As Byte() = New Byte(1024) {}
        Try
            While Buffer57(1024) <> -1
                SerialPort.Read(Buffer57, 0, Buffer57.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText23 = New Byte(4) {}
        dText23(0) = &H10
        dText23(1) = &H7A
        dText23(2) = &H1
        dText23(3) = &H7B
        dText23(4) = &H16
        SerialPort.Write(dText23, 0, dText23.Length)

        Dim Buffer58 As Byte() = New Byte(1024) {}
        Try
            While Buffer58(1024) <> -1
                SerialPort.Read(Buffer58, 0, Buffer58.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer29 As Byte() = New Byte(4) {}
        TXBuffer29(0) = 16
        TXBuffer29(1) = 90
        TXBuffer29(2) = 1
        TXBuffer29(3) = 91
        TXBuffer29(4) = 22
        SerialPort.Write(TXBuffer29, 0, TXBuffer29.Length)

        Dim Buffer59 As Byte() = New Byte(1024) {}
        Try
            While Buffer59(1024) <> -1
                SerialPort.Read(Buffer59, 0, Buffer59.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 15.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText24 = New Byte(4) {}
        dText24(0) = &H10
        dText24(1) = &H7A
        dText24(2) = &H1
        dText24(3) = &H7B
        dText24(4) = &H16
        SerialPort.Write(dText24, 0, dText24.Length)

        Dim Buffer60 As Byte() = New Byte(1024) {}
        Try
            While Buffer60(1024) <> -1
                SerialPort.Read(Buffer60, 0, Buffer60.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer30 As Byte() = New Byte(4) {}
        TXBuffer30(0) = 16
        TXBuffer30(1) = 90
        TXBuffer30(2) = 1
        TXBuffer30(3) = 91
        TXBuffer30(4) = 22
        SerialPort.Write(TXBuffer30, 0, TXBuffer30.Length)

        Dim Buffer61 As Byte() = New Byte(1024) {}
        Try
            While Buffer61(1024) <> -1
                SerialPort.Read(Buffer61, 0, Buffer61.Length)
            End While
        Catch ex As Exception
        End Try
        Dim dText25 = New Byte(4) {}
        dText25(0) = &H10
        dText25(1) = &H7A
        dText25(2) = &H1
        dText25(3) = &H7B
        dText25(4) = &H16
        SerialPort.Write(dText25, 0, dText25.Length)
        Dim Buffer62 As Byte() = New Byte(1024) {}
        Try
            While Buffer62(1024) <> -1
                SerialPort.Read(Buffer62, 0, Buffer62.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer31 As Byte() = New Byte(4) {}
        TXBuffer31(0) = 16
        TXBuffer31(1) = 90
        TXBuffer31(2) = 1
        TXBuffer31(3) = 91
        TXBuffer31(4) = 22
        SerialPort.Write(TXBuffer31, 0, TXBuffer31.Length)

        Dim Buffer63 As Byte() = New Byte(1024) {}
        Try
            While Buffer63(1024) <> -1
                SerialPort.Read(Buffer63, 0, Buffer63.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 16.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText26 = New Byte(4) {}
        dText26(0) = &H10
        dText26(1) = &H7A
        dText26(2) = &H1
        dText26(3) = &H7B
        dText26(4) = &H16
        SerialPort.Write(dText26, 0, dText26.Length)
        Dim Buffer64 As Byte() = New Byte(1024) {}
        Try
            While Buffer64(1024) <> -1
                SerialPort.Read(Buffer64, 0, Buffer64.Length)
            End While
        Catch ex As Exception
        End Try
        Dim TXBuffer32 As Byte() = New Byte(4) {}
        TXBuffer32(0) = 16
        TXBuffer32(1) = 90
        TXBuffer32(2) = 1
        TXBuffer32(3) = 91
        TXBuffer32(4) = 22
        SerialPort.Write(TXBuffer32, 0, TXBuffer32.Length)

        Dim Buffer65 As Byte() = New Byte(1024) {}
        Try
            While Buffer65(1024) <> -1
                SerialPort.Read(Buffer65, 0, Buffer65.Length)
            End While
        Catch ex As Exception
        End Try
        Dim dText27 = New Byte(4) {}
        dText27(0) = &H10
        dText27(1) = &H7A
        dText27(2) = &H1
        dText27(3) = &H7B
        dText27(4) = &H16
        SerialPort.Write(dText27, 0, dText27.Length)
        Dim Buffer66 As Byte() = New Byte(1024) {}
        Try
            While Buffer66(1024) <> -1
                SerialPort.Read(Buffer66, 0, Buffer66.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer33 As Byte() = New Byte(4) {}
        TXBuffer33(0) = 16
        TXBuffer33(1) = 90
        TXBuffer33(2) = 1
        TXBuffer33(3) = 91
        TXBuffer33(4) = 22
        SerialPort.Write(TXBuffer33, 0, TXBuffer33.Length)

        Dim Buffer67 As Byte() = New Byte(1024) {}
        Try
            While Buffer67(1024) <> -1
                SerialPort.Read(Buffer67, 0, Buffer67.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText28 = New Byte(4) {}
        dText28(0) = &H10
        dText28(1) = &H7A
        dText28(2) = &H1
        dText28(3) = &H7B
        dText28(4) = &H16
        SerialPort.Write(dText28, 0, dText28.Length)

        Dim Buffer68 As Byte() = New Byte(1024) {}
        Try
            While Buffer68(1024) <> -1
                SerialPort.Read(Buffer68, 0, Buffer68.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer34 As Byte() = New Byte(4) {}
        TXBuffer34(0) = 16
        TXBuffer34(1) = 90
        TXBuffer34(2) = 1
        TXBuffer34(3) = 91
        TXBuffer34(4) = 22
        SerialPort.Write(TXBuffer34, 0, TXBuffer34.Length)

        Dim Buffer69 As Byte() = New Byte(1024) {}
        Try
            While Buffer69(1024) <> -1
                SerialPort.Read(Buffer69, 0, Buffer69.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 17.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText29 = New Byte(4) {}
        dText29(0) = &H10
        dText29(1) = &H7A
        dText29(2) = &H1
        dText29(3) = &H7B
        dText29(4) = &H16
        SerialPort.Write(dText29, 0, dText29.Length)

        Dim Buffer70 As Byte() = New Byte(1024) {}
        Try
            While Buffer70(1024) <> -1
                SerialPort.Read(Buffer70, 0, Buffer70.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer35 As Byte() = New Byte(4) {}
        TXBuffer35(0) = 16
        TXBuffer35(1) = 90
        TXBuffer35(2) = 1
        TXBuffer35(3) = 91
        TXBuffer35(4) = 22
        SerialPort.Write(TXBuffer35, 0, TXBuffer35.Length)

        Dim Buffer71 As Byte() = New Byte(1024) {}
        Try
            While Buffer71(1024) <> -1
                SerialPort.Read(Buffer71, 0, Buffer71.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText30 = New Byte(4) {}
        dText30(0) = &H10
        dText30(1) = &H7A
        dText30(2) = &H1
        dText30(3) = &H7B
        dText30(4) = &H16
        SerialPort.Write(dText30, 0, dText30.Length)

        Dim Buffer72 As Byte() = New Byte(1024) {}
        Try
            While Buffer72(1024) <> -1
                SerialPort.Read(Buffer72, 0, Buffer72.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer36 As Byte() = New Byte(4) {}
        TXBuffer36(0) = 16
        TXBuffer36(1) = 90
        TXBuffer36(2) = 1
        TXBuffer36(3) = 91
        TXBuffer36(4) = 22
        SerialPort.Write(TXBuffer36, 0, TXBuffer36.Length)

        Dim Buffer73 As Byte() = New Byte(1024) {}
        Try
            While Buffer73(1024) <> -1
                SerialPort.Read(Buffer73, 0, Buffer73.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 18.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText31 = New Byte(4) {}
        dText31(0) = &H10
        dText31(1) = &H7A
        dText31(2) = &H1
        dText31(3) = &H7B
        dText31(4) = &H16
        SerialPort.Write(dText31, 0, dText31.Length)

        Dim Buffer74 As Byte() = New Byte(1024) {}
        Try
            While Buffer74(1024) <> -1
                SerialPort.Read(Buffer74, 0, Buffer74.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer37 As Byte() = New Byte(4) {}
        TXBuffer37(0) = 16
        TXBuffer37(1) = 90
        TXBuffer37(2) = 1
        TXBuffer37(3) = 91
        TXBuffer37(4) = 22
        SerialPort.Write(TXBuffer37, 0, TXBuffer37.Length)

        Dim Buffer75 As Byte() = New Byte(1024) {}
        Try
            While Buffer75(1024) <> -1
                SerialPort.Read(Buffer75, 0, Buffer75.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText32 = New Byte(4) {}
        dText32(0) = &H10
        dText32(1) = &H7A
        dText32(2) = &H1
        dText32(3) = &H7B
        dText32(4) = &H16
        SerialPort.Write(dText32, 0, dText32.Length)

        Dim Buffer76 As Byte() = New Byte(1024) {}
        Try
            While Buffer76(1024) <> -1
                SerialPort.Read(Buffer76, 0, Buffer76.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer38 As Byte() = New Byte(4) {}
        TXBuffer38(0) = 16
        TXBuffer38(1) = 90
        TXBuffer38(2) = 1
        TXBuffer38(3) = 91
        TXBuffer38(4) = 22
        SerialPort.Write(TXBuffer38, 0, TXBuffer38.Length)

        Dim Buffer77 As Byte() = New Byte(1024) {}
        Try
            While Buffer77(1024) <> -1
                SerialPort.Read(Buffer77, 0, Buffer77.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText33 = New Byte(4) {}
        dText33(0) = &H10
        dText33(1) = &H7A
        dText33(2) = &H1
        dText33(3) = &H7B
        dText33(4) = &H16
        SerialPort.Write(dText33, 0, dText33.Length)

        Dim Buffer78 As Byte() = New Byte(1024) {}
        Try
            While Buffer78(1024) <> -1
                SerialPort.Read(Buffer78, 0, Buffer78.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 19. As in the first exchange, this step falls between a 0x7A frame and the
        ' 0x5A frame after it.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim TXBuffer39 As Byte() = New Byte(4) {}
        TXBuffer39(0) = 16
        TXBuffer39(1) = 90
        TXBuffer39(2) = 1
        TXBuffer39(3) = 91
        TXBuffer39(4) = 22
        SerialPort.Write(TXBuffer39, 0, TXBuffer39.Length)

        Dim Buffer79 As Byte() = New Byte(1024) {}
        Try
            While Buffer79(1024) <> -1
                SerialPort.Read(Buffer79, 0, Buffer79.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText34 = New Byte(4) {}
        dText34(0) = &H10
        dText34(1) = &H7A
        dText34(2) = &H1
        dText34(3) = &H7B
        dText34(4) = &H16
        SerialPort.Write(dText34, 0, dText34.Length)

        Dim Buffer80 As Byte() = New Byte(1024) {}
        Try
            While Buffer80(1024) <> -1
                SerialPort.Read(Buffer80, 0, Buffer80.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer40 As Byte() = New Byte(4) {}
        TXBuffer40(0) = 16
        TXBuffer40(1) = 90
        TXBuffer40(2) = 1
        TXBuffer40(3) = 91
        TXBuffer40(4) = 22
        SerialPort.Write(TXBuffer40, 0, TXBuffer40.Length)

        Dim Buffer81 As Byte() = New Byte(1024) {}
        Try
            While Buffer81(1024) <> -1
                SerialPort.Read(Buffer81, 0, Buffer81.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText35 = New Byte(4) {}
        dText35(0) = &H10
        dText35(1) = &H7A
        dText35(2) = &H1
        dText35(3) = &H7B
        dText35(4) = &H16
        SerialPort.Write(dText35, 0, dText35.Length)

        Dim Buffer82 As Byte() = New Byte(1024) {}
        Try
            While Buffer82(1024) <> -1
                SerialPort.Read(Buffer82, 0, Buffer82.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer41 As Byte() = New Byte(4) {}
        TXBuffer41(0) = 16
        TXBuffer41(1) = 90
        TXBuffer41(2) = 1
        TXBuffer41(3) = 91
        TXBuffer41(4) = 22
        SerialPort.Write(TXBuffer41, 0, TXBuffer41.Length)

        Dim Buffer83 As Byte() = New Byte(1024) {}
        Try
            While Buffer83(1024) <> -1
                SerialPort.Read(Buffer83, 0, Buffer83.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 20.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim dText36 = New Byte(4) {}
        dText36(0) = &H10
        dText36(1) = &H7A
        dText36(2) = &H1
        dText36(3) = &H7B
        dText36(4) = &H16
        SerialPort.Write(dText36, 0, dText36.Length)

        Dim Buffer84 As Byte() = New Byte(1024) {}
        Try
            While Buffer84(1024) <> -1
                SerialPort.Read(Buffer84, 0, Buffer84.Length)
            End While
        Catch ex As Exception
        End Try

        Dim TXBuffer42 As Byte() = New Byte(4) {}
        TXBuffer42(0) = 16
        TXBuffer42(1) = 90
        TXBuffer42(2) = 1
        TXBuffer42(3) = 91
        TXBuffer42(4) = 22
        SerialPort.Write(TXBuffer42, 0, TXBuffer42.Length)

        Dim Buffer85 As Byte() = New Byte(1024) {}
        Try
            While Buffer85(1024) <> -1
                SerialPort.Read(Buffer85, 0, Buffer85.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText37 = New Byte(4) {}
        dText37(0) = &H10
        dText37(1) = &H7A
        dText37(2) = &H1
        dText37(3) = &H7B
        dText37(4) = &H16
        SerialPort.Write(dText37, 0, dText37.Length)

        Dim Buffer86 As Byte() = New Byte(1024) {}
        Try
            While Buffer86(1024) <> -1
                SerialPort.Read(Buffer86, 0, Buffer86.Length)
            End While
        Catch ex As Exception
        End Try
        ' Progress step 21, the last one inside the second exchange.
        ProgressBar5.Value = ProgressBar5.Value + 1
        Dim TXBuffer43 As Byte() = New Byte(4) {}
        TXBuffer43(0) = 16
        TXBuffer43(1) = 90
        TXBuffer43(2) = 1
        TXBuffer43(3) = 91
        TXBuffer43(4) = 22
        SerialPort.Write(TXBuffer43, 0, TXBuffer43.Length)

        Dim Buffer87 As Byte() = New Byte(1024) {}
        Try
            While Buffer87(1024) <> -1
                SerialPort.Read(Buffer87, 0, Buffer87.Length)
            End While
        Catch ex As Exception
        End Try

        Dim dText38 = New Byte(4) {}
        dText38(0) = &H10
        dText38(1) = &H7A
        dText38(2) = &H1
        dText38(3) = &H7B
        dText38(4) = &H16
        SerialPort.Write(dText38, 0, dText38.Length)

        ' Last drain before the second telegram's fields are read. This exchange also has 44
        ' frames and 44 drains.
        Dim Buffer88 As Byte() = New Byte(1024) {}
        Try
            While Buffer88(1024) <> -1
                SerialPort.Read(Buffer88, 0, Buffer88.Length)
            End While
        Catch ex As Exception
        End Try

        ' Start of the fields for the second telegram. byt1 is reset to 0 and adds up every form
        ' value sent in it. Several sayi locals declared for the first telegram are reused from
        ' here on.
        If RadioButton32.Checked Then RadioButton32Deger = "&H1" Else RadioButton32Deger = "&H2"
        Dim sayi33 As Integer = 0
        byt1 = 0
        ' The second telegram's fields use toplam9 as scratch instead of toplam7, with the same
        ' "&H" removal before each addition.
        toplam9.Text = RadioButton32Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        sayi33 = toplam9.Text : byt1 = byt1 + sayi33

        ' Record 0x64, index 36, unscaled, 0 to 255.
        atemp.Text = NumericUpDown45.Value
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown45Deger = atemp2.Text
        Dim sayi32 As Integer = atemp.Text : byt1 = byt1 + sayi32

        ' Record 0x65, index 43, scaled by 100, 0 to 2.55.
        atemp.Text = NumericUpDown44.Value
        atemp1.Text = 100 * NumericUpDown44.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown44Deger = atemp3.Text
        Dim sayi31 As Integer = atemp1.Text : byt1 = byt1 + sayi31
        ' Record 0x66, index 50. The same TopIndex rule applies: rows 0 to 5 map to 1 to 6, and
        ' any other row makes the Remove below throw.
        If ListBox14.TopIndex = 0 Then ListBox14Deger = "&H1"
        If ListBox14.TopIndex = 1 Then ListBox14Deger = "&H2"
        If ListBox14.TopIndex = 2 Then ListBox14Deger = "&H3"
        If ListBox14.TopIndex = 3 Then ListBox14Deger = "&H4"
        If ListBox14.TopIndex = 4 Then ListBox14Deger = "&H5"
        If ListBox14.TopIndex = 5 Then ListBox14Deger = "&H6"
        toplam9.Text = ListBox14Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        Dim sayi30 As Integer = toplam9.Text : byt1 = byt1 + sayi30

        ' Record 0x67 takes this value times 100 split across indexes 57 and 58.
        atemp.Text = NumericUpDown43.Value : atemp.Text = 100 * atemp.Text
        ' Example for the short branch: 0.50 gives 50, which is "32", so the low byte is "&H32"
        ' and the high byte "&H0".
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown43Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown43Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown43Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown43Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown43Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown43Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown43Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown43Alt = atemp5.Text
        End If
        Dim sayi29 As Integer = atemp.Text : byt1 = byt1 + sayi29

        ' Record 0x68, index 64.
        If RadioButton34.Checked Then RadioButton34Deger = "&H1" Else RadioButton34Deger = "&H2"
        toplam9.Text = RadioButton34Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        Dim sayi28 As Integer = toplam9.Text : byt1 = byt1 + sayi28

        ' Record 0x69, index 71, unscaled.
        atemp.Text = NumericUpDown48.Value
        atemp1.Text = Hex(atemp.Text)
        atemp2.Text = "&H" & atemp1.Text
        NumericUpDown48Deger = atemp2.Text
        Dim sayi27 As Integer = atemp.Text : byt1 = byt1 + sayi27

        ' Record 0x6A, index 78, scaled by 100.
        atemp.Text = NumericUpDown47.Value
        atemp1.Text = 100 * NumericUpDown47.Value
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown47Deger = atemp3.Text
        Dim sayi26 As Integer = atemp1.Text : byt1 = byt1 + sayi26
        ' Record 0x6B, index 85.
        If ListBox15.TopIndex = 0 Then ListBox15Deger = "&H1"
        If ListBox15.TopIndex = 1 Then ListBox15Deger = "&H2"
        If ListBox15.TopIndex = 2 Then ListBox15Deger = "&H3"
        If ListBox15.TopIndex = 3 Then ListBox15Deger = "&H4"
        If ListBox15.TopIndex = 4 Then ListBox15Deger = "&H5"
        If ListBox15.TopIndex = 5 Then ListBox15Deger = "&H6"
        toplam9.Text = ListBox15Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        ' sayi25 last held the first telegram's NumericUpDown41 value. It is overwritten before
        ' the addition, so byt1 gets only this list-row value.
        sayi25 = toplam9.Text : byt1 = byt1 + sayi25

        ' Record 0x6C takes this value times 100 split across indexes 92 and 93.
        atemp.Text = NumericUpDown46.Value : atemp.Text = 100 * atemp.Text
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown46Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown46Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown46Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown46Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown46Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown46Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown46Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown46Alt = atemp5.Text
        End If
        sayi24 = atemp.Text : byt1 = byt1 + sayi24

        ' Record 0x6D, index 99.
        If RadioButton36.Checked Then RadioButton36Deger = "&H1" Else RadioButton36Deger = "&H2"
        toplam9.Text = RadioButton36Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        sayi23 = toplam9.Text : byt1 = byt1 + sayi23

        ' Record 0x6E, indexes 106 and 107. The value is split without scaling, up to 0xFFF.
        atemp.Text = NumericUpDown50.Value
        ' Example: 4095 is "FFF", the largest value these two branches cover. It gives high byte
        ' "&HF" and low byte "&HFF".
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown50Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown50Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown50Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown50Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown50Alt = atemp5.Text
        End If
        sayi22 = atemp.Text : byt1 = byt1 + sayi22

        ' Record 0x6F, index 113, scaled by 100 into one byte.
        atemp.Text = NumericUpDown49.Value
        atemp1.Text = 100 * atemp.Text
        atemp2.Text = Hex(atemp1.Text)
        atemp3.Text = "&H" & atemp2.Text
        NumericUpDown49Deger = atemp3.Text
        sayi21 = atemp1.Text : byt1 = byt1 + sayi21
        ' Record 0x7A, index 127.
        If RadioButton5.Checked Then RadioButton5Deger = "&H1" Else RadioButton5Deger = "&H2"
        toplam9.Text = RadioButton5Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        ' sayi21 was added to byt1 on the line before, so reusing it for the radio value does not
        ' change the earlier addition.
        sayi21 = toplam9.Text : byt1 = byt1 + sayi21
        ' Record 0x7B, index 134. Values 0 to 4 map straight through. Any other value leaves the
        ' variable as Nothing, and then the Remove below throws.
        If NumericUpDown5.Value = 0 Then NumericUpDown5Deger = "&H0"
        If NumericUpDown5.Value = 1 Then NumericUpDown5Deger = "&H1"
        If NumericUpDown5.Value = 2 Then NumericUpDown5Deger = "&H2"
        If NumericUpDown5.Value = 3 Then NumericUpDown5Deger = "&H3"
        If NumericUpDown5.Value = 4 Then NumericUpDown5Deger = "&H4"
        ' A value of 0 gives "&H0", which leaves "0" after the prefix is removed and adds nothing
        ' to byt1.
        toplam9.Text = NumericUpDown5Deger : toplam9.Text = toplam9.Text.Remove(0, 2)
        sayi20 = toplam9.Text : byt1 = byt1 + sayi20

        ' Record 0x7C takes this value times 100 split across indexes 141 and 142.
        atemp.Text = NumericUpDown6.Value : atemp.Text = 100 * atemp.Text
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown6Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown6Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown6Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown6Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown6Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown6Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown6Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown6Alt = atemp5.Text
        End If
        sayi18 = atemp.Text : byt1 = byt1 + sayi18

        ' Record 0x7D takes this value times 100 split across indexes 148 and 149.
        atemp.Text = NumericUpDown10.Value : atemp.Text = 100 * atemp.Text
        ' Example: 2.55 gives 255, which is "FF", so the low byte is "&HFF" and the high byte
        ' "&H0". At 2.56, "100" moves to the three-digit branch.
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown10Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown10Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown10Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown10Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown10Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown10Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown10Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown10Alt = atemp5.Text
        End If
        sayi17 = atemp.Text : byt1 = byt1 + sayi17

        ' Record 0x7E takes this value times 100 split across indexes 155 and 156.
        atemp.Text = NumericUpDown9.Value : atemp.Text = 100 * atemp.Text
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown9Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown9Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown9Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown9Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown9Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown9Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown9Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown9Alt = atemp5.Text
        End If
        sayi16 = atemp.Text : byt1 = byt1 + sayi16

        ' Record 0x7F takes this value times 100 split across indexes 162 and 163.
        atemp.Text = NumericUpDown8.Value : atemp.Text = 100 * atemp.Text
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown8Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown8Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown8Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown8Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown8Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown8Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown8Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown8Alt = atemp5.Text
        End If
        sayi15 = atemp.Text : byt1 = byt1 + sayi15

        ' Record 0x80 at indexes 169 and 170 is scaled by 10, not 100. For example 12.5 becomes
        ' 125, so the low byte is 0x7D and the high byte 0.
        atemp.Text = NumericUpDown7.Value : atemp.Text = 10 * atemp.Text
        atemp1.Text = Hex(atemp.Text)
        If atemp1.Text.Length <= 2 Then
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown7Alt = atemp2.Text
            atemp3.Text = "&H0"
            NumericUpDown7Ust = "&H0"
        End If

        If atemp1.Text.Length = 3 Then
            atemp2.Text = atemp1.Text.Substring(0, 1)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown7Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(1, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown7Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown7Alt = atemp5.Text
        End If

        If atemp1.Text.Length = 4 Then
            atemp2.Text = atemp1.Text.Substring(0, 2)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown7Ust = atemp3.Text

            atemp4.Text = atemp1.Text.Substring(2, 2)
            If atemp4.Text.Substring(0, 1) = "0" Then
                atemp4.Text = atemp4.Text.Remove(0, 1)
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown7Alt = atemp5.Text
            End If
            atemp5.Text = "&H" & atemp4.Text
            NumericUpDown7Alt = atemp5.Text
        End If
        ' Last field of the second telegram. byt1 now holds 20 additions, one for each record
        ' except 0x71.
        sayi14 = atemp.Text : byt1 = byt1 + sayi14

        ' Same reduction as for the first telegram, but with a limit of 333 and an offset of 78.
        ' Example: a byt1 of 800 becomes 545, then 290, and 290 - 78 gives 212 for byt2.
        toplam10.Text = byt1
        ' toplam10 keeps the decimal sum and toplam9 its hex form. The reduction works on the copy
        ' in toplam10a, so the other two keep the unreduced sum.
        toplam9.Text = Hex(toplam10.Text) : toplam9.Text = "&H" & toplam9.Text
        toplam10a.Text = toplam10.Text
        While toplam10a.Text > 333
            toplam10a.Text = toplam10a.Text - 255
        End While
        Dim sonuc2 As Integer = toplam10a.Text - 78
        ' Any byt1 above 333 leaves the loop between 79 and 333, so byt2 ends up between 1 and
        ' 255. It is never above 255, and it is 0 or less only when the sum is 78 or less.
        toplam10aaa.Text = sonuc2

        byt2 = sonuc2
        ' Copies only; the search uses byt2.
        toplam10aa.Text = Hex(byt2)
        ' Stores byt2+5; the first candidate sent is byt2+4.
        toplam10aa1 = byt2 + 4 : toplam10aa1 = toplam10aa1 + 1

        ' Counts the passes of the second telegram's downward search.
        hh = 0
        ' Buffer244 starts zeroed and is separate from Buffer106. The search for the second
        ' telegram therefore always runs its first pass, whatever the first search ended on.
        Dim Buffer244 As Byte() = New Byte(1024) {}
        ' Progress step 22, the last step. The bar stays there through both searches for the
        ' second telegram until it is hidden.
        ProgressBar5.Value = ProgressBar5.Value + 1
        ' Same stop rule as the first search: a 0x10 reply or 136 passes. The candidates run from
        ' byt2+4 down to byt2-131, each kept to its low byte so it lies within 0 to 255.
        While Hex(Buffer244(0)) <> "10" And hh < 136
            ' Going below 0 wraps in the same way, so 0 - 1 gives -1, and -1 And &HFF gives 255
            ' ("&HFF").
            hh = hh + 1 : toplam10aa1 = toplam10aa1 - 1 : toplam10aa1 = Hex(toplam10aa1 And &HFF)
            toplam10aa1 = "&H" & toplam10aa1
            ' Second telegram: the length is 0xA9 = 169, the body is indexes 4 to 172, the
            ' checksum is at 173 and the array has 175 bytes. From index 26 on there are 21
            ' seven-byte records.
            Dim yText5 = New Byte(174) {}
            yText5(0) = &H68 'START
            yText5(1) = &HA9 'LENGHT
            yText5(2) = &HA9 'LENGHT
            yText5(3) = &H68 'START
            yText5(4) = &H53
            yText5(5) = &H1
            yText5(6) = &HFF
            yText5(7) = &H4D 'M
            yText5(8) = &H53 'S
            yText5(9) = &H45 'E
            yText5(10) = &H54 'T
            yText5(11) = &H54 'T
            yText5(12) = &H49 'I
            yText5(13) = &H4E 'N
            yText5(14) = &H47 'G
            yText5(15) = &H53 'S
            yText5(16) = &HD
            yText5(17) = &HA
            yText5(18) = &H56
            yText5(19) = &H30
            yText5(20) = &H32
            yText5(21) = &H2E
            yText5(22) = &H31
            yText5(23) = &H35
            yText5(24) = &HD
            yText5(25) = &HA
            ' The codes here are 0x63 to 0x6F, then 0x71, then 0x7A to 0x80, at the same 26 + 7k
            ' positions as in the first telegram.
            yText5(26) = &H63
            yText5(27) = &H0
            yText5(28) = &H1
            yText5(29) = RadioButton32Deger
            yText5(30) = &H0
            yText5(31) = &HD
            yText5(32) = &HA
            yText5(33) = &H64
            yText5(34) = &H0
            yText5(35) = &H1
            yText5(36) = NumericUpDown45Deger
            yText5(37) = &H0
            yText5(38) = &HD
            yText5(39) = &HA
            yText5(40) = &H65
            yText5(41) = &H0
            yText5(42) = &H1
            yText5(43) = NumericUpDown44Deger
            yText5(44) = &H0
            yText5(45) = &HD
            yText5(46) = &HA
            yText5(47) = &H66
            yText5(48) = &H0
            yText5(49) = &H1
            yText5(50) = ListBox14Deger
            yText5(51) = &H0
            yText5(52) = &HD
            yText5(53) = &HA
            yText5(54) = &H67
            yText5(55) = &H0
            yText5(56) = &H1
            yText5(57) = NumericUpDown43Alt
            yText5(58) = NumericUpDown43Ust
            yText5(59) = &HD
            yText5(60) = &HA
            yText5(61) = &H68
            yText5(62) = &H0
            yText5(63) = &H1
            yText5(64) = RadioButton34Deger
            yText5(65) = &H0
            yText5(66) = &HD
            yText5(67) = &HA
            yText5(68) = &H69
            yText5(69) = &H0
            yText5(70) = &H1
            yText5(71) = NumericUpDown48Deger
            yText5(72) = &H0
            yText5(73) = &HD
            yText5(74) = &HA
            yText5(75) = &H6A
            yText5(76) = &H0
            yText5(77) = &H1
            yText5(78) = NumericUpDown47Deger
            yText5(79) = &H0
            yText5(80) = &HD
            yText5(81) = &HA
            yText5(82) = &H6B
            yText5(83) = &H0
            yText5(84) = &H1
            yText5(85) = ListBox15Deger
            yText5(86) = &H0
            yText5(87) = &HD
            yText5(88) = &HA
            yText5(89) = &H6C
            yText5(90) = &H0
            yText5(91) = &H1
            yText5(92) = NumericUpDown46Alt
            yText5(93) = NumericUpDown46Ust
            yText5(94) = &HD
            yText5(95) = &HA
            yText5(96) = &H6D
            yText5(97) = &H0
            yText5(98) = &H1
            yText5(99) = RadioButton36Deger
            yText5(100) = &H0
            yText5(101) = &HD
            yText5(102) = &HA
            yText5(103) = &H6E
            yText5(104) = &H0
            yText5(105) = &H1
            yText5(106) = NumericUpDown50Alt
            yText5(107) = NumericUpDown50Ust
            yText5(108) = &HD
            yText5(109) = &HA
            yText5(110) = &H6F
            yText5(111) = &H0
            yText5(112) = &H1
            yText5(113) = NumericUpDown49Deger
            yText5(114) = &H0
            yText5(115) = &HD
            yText5(116) = &HA
            yText5(117) = &H71
            yText5(118) = &H0
            yText5(119) = &H1
            ' Record 0x71 always sends 0x02; it comes from no control and is not part of byt1.
            yText5(120) = &H2
            yText5(121) = &H0
            yText5(122) = &HD
            yText5(123) = &HA
            yText5(124) = &H7A
            yText5(125) = &H0
            yText5(126) = &H1
            yText5(127) = RadioButton5Deger
            yText5(128) = &H0
            yText5(129) = &HD
            yText5(130) = &HA
            yText5(131) = &H7B
            yText5(132) = &H0
            yText5(133) = &H1
            yText5(134) = NumericUpDown5Deger
            yText5(135) = &H0
            yText5(136) = &HD
            yText5(137) = &HA
            yText5(138) = &H7C
            yText5(139) = &H0
            yText5(140) = &H1
            yText5(141) = NumericUpDown6Alt
            yText5(142) = NumericUpDown6Ust
            yText5(143) = &HD
            yText5(144) = &HA
            yText5(145) = &H7D
            yText5(146) = &H0
            yText5(147) = &H1
            yText5(148) = NumericUpDown10Alt
            yText5(149) = NumericUpDown10Ust
            yText5(150) = &HD
            yText5(151) = &HA
            yText5(152) = &H7E
            yText5(153) = &H0
            yText5(154) = &H1
            yText5(155) = NumericUpDown9Alt
            yText5(156) = NumericUpDown9Ust
            yText5(157) = &HD
            yText5(158) = &HA
            yText5(159) = &H7F
            yText5(160) = &H0
            yText5(161) = &H1
            yText5(162) = NumericUpDown8Alt
            yText5(163) = NumericUpDown8Ust
            yText5(164) = &HD
            yText5(165) = &HA
            yText5(166) = &H80
            yText5(167) = &H0
            yText5(168) = &H1
            ' Split of NumericUpDown7 scaled by 10. For 12.5 this writes 0x7D and then 0x00.
            yText5(169) = NumericUpDown7Alt
            yText5(170) = NumericUpDown7Ust
            yText5(171) = &HD
            yText5(172) = &HA
            ' The candidate checksum string converts to a byte here. It is always within 0 to
            ' 255.
            yText5(173) = toplam10aa1
            yText5(174) = &H16 'END
            ' All 175 bytes go out on each pass.
            SerialPort.Write(yText5, 0, yText5.Length)
            System.Threading.Thread.Sleep(200)
            ' The loop condition reads byte 0 of Buffer244 after this call.
            ReadReply(Buffer244)
        End While
        ' Upward half of the second search: byt2+5 up to byt2+140.
        hh = 0
        ' As for the first telegram, no extra 1 is added here, so the first upward candidate sent
        ' is byt2+5.
        toplam10aa1 = byt2 + 4

        ' Buffer244 is shared with the loop above, so a 0x10 reply there means this loop runs no
        ' passes.
        While Hex(Buffer244(0)) <> "10" And hh < 136

            ' Above 255 the And wraps to 0, as in the first telegram's upward loop.
            hh = hh + 1 : toplam10aa1 = toplam10aa1 + 1 : toplam10aa1 = Hex(toplam10aa1 And &HFF)
            toplam10aa1 = "&H" & toplam10aa1
            ' Same bytes as the downward builder of the second telegram apart from the checksum at
            ' 173. Keep both builders identical.
            Dim yText5 = New Byte(174) {}
            yText5(0) = &H68 'START
            yText5(1) = &HA9 'LENGHT
            yText5(2) = &HA9 'LENGHT
            yText5(3) = &H68 'START
            yText5(4) = &H53
            yText5(5) = &H1
            yText5(6) = &HFF
            yText5(7) = &H4D 'M
            yText5(8) = &H53 'S
            yText5(9) = &H45 'E
            yText5(10) = &H54 'T
            yText5(11) = &H54 'T
            yText5(12) = &H49 'I
            yText5(13) = &H4E 'N
            yText5(14) = &H47 'G
            yText5(15) = &H53 'S
            yText5(16) = &HD
            yText5(17) = &HA
            yText5(18) = &H56
            yText5(19) = &H30
            yText5(20) = &H32
            yText5(21) = &H2E
            yText5(22) = &H31
            yText5(23) = &H35
            yText5(24) = &HD
            yText5(25) = &HA
            yText5(26) = &H63
            yText5(27) = &H0
            yText5(28) = &H1
            yText5(29) = RadioButton32Deger
            yText5(30) = &H0
            yText5(31) = &HD
            yText5(32) = &HA
            yText5(33) = &H64
            yText5(34) = &H0
            yText5(35) = &H1
            yText5(36) = NumericUpDown45Deger
            yText5(37) = &H0
            yText5(38) = &HD
            yText5(39) = &HA
            yText5(40) = &H65
            yText5(41) = &H0
            yText5(42) = &H1
            yText5(43) = NumericUpDown44Deger
            yText5(44) = &H0
            yText5(45) = &HD
            yText5(46) = &HA
            yText5(47) = &H66
            yText5(48) = &H0
            yText5(49) = &H1
            yText5(50) = ListBox14Deger
            yText5(51) = &H0
            yText5(52) = &HD
            yText5(53) = &HA
            yText5(54) = &H67
            yText5(55) = &H0
            yText5(56) = &H1
            yText5(57) = NumericUpDown43Alt
            yText5(58) = NumericUpDown43Ust
            yText5(59) = &HD
            yText5(60) = &HA
            yText5(61) = &H68
            yText5(62) = &H0
            yText5(63) = &H1
            yText5(64) = RadioButton34Deger
            yText5(65) = &H0
            yText5(66) = &HD
            yText5(67) = &HA
            yText5(68) = &H69
            yText5(69) = &H0
            yText5(70) = &H1
            yText5(71) = NumericUpDown48Deger
            yText5(72) = &H0
            yText5(73) = &HD
            yText5(74) = &HA
            yText5(75) = &H6A
            yText5(76) = &H0
            yText5(77) = &H1
            yText5(78) = NumericUpDown47Deger
            yText5(79) = &H0
            yText5(80) = &HD
            yText5(81) = &HA
            yText5(82) = &H6B
            yText5(83) = &H0
            yText5(84) = &H1
            yText5(85) = ListBox15Deger
            yText5(86) = &H0
            yText5(87) = &HD
            yText5(88) = &HA
            yText5(89) = &H6C
            yText5(90) = &H0
            yText5(91) = &H1
            yText5(92) = NumericUpDown46Alt
            yText5(93) = NumericUpDown46Ust
            yText5(94) = &HD
            yText5(95) = &HA
            yText5(96) = &H6D
            yText5(97) = &H0
            yText5(98) = &H1
            yText5(99) = RadioButton36Deger
            yText5(100) = &H0
            yText5(101) = &HD
            yText5(102) = &HA
            yText5(103) = &H6E
            yText5(104) = &H0
            yText5(105) = &H1
            yText5(106) = NumericUpDown50Alt
            yText5(107) = NumericUpDown50Ust
            yText5(108) = &HD
            yText5(109) = &HA
            yText5(110) = &H6F
            yText5(111) = &H0
            yText5(112) = &H1
            yText5(113) = NumericUpDown49Deger
            yText5(114) = &H0
            yText5(115) = &HD
            yText5(116) = &HA
            yText5(117) = &H71
            yText5(118) = &H0
            yText5(119) = &H1
            yText5(120) = &H2
            yText5(121) = &H0
            yText5(122) = &HD
            yText5(123) = &HA
            yText5(124) = &H7A
            yText5(125) = &H0
            yText5(126) = &H1
            yText5(127) = RadioButton5Deger
            yText5(128) = &H0
            yText5(129) = &HD
            yText5(130) = &HA
            yText5(131) = &H7B
            yText5(132) = &H0
            yText5(133) = &H1
            yText5(134) = NumericUpDown5Deger
            yText5(135) = &H0
            yText5(136) = &HD
            yText5(137) = &HA
            yText5(138) = &H7C
            yText5(139) = &H0
            yText5(140) = &H1
            yText5(141) = NumericUpDown6Alt
            yText5(142) = NumericUpDown6Ust
            yText5(143) = &HD
            yText5(144) = &HA
            yText5(145) = &H7D
            yText5(146) = &H0
            yText5(147) = &H1
            yText5(148) = NumericUpDown10Alt
            yText5(149) = NumericUpDown10Ust
            yText5(150) = &HD
            yText5(151) = &HA
            yText5(152) = &H7E
            yText5(153) = &H0
            yText5(154) = &H1
            yText5(155) = NumericUpDown9Alt
            yText5(156) = NumericUpDown9Ust
            yText5(157) = &HD
            yText5(158) = &HA
            yText5(159) = &H7F
            yText5(160) = &H0
            yText5(161) = &H1
            yText5(162) = NumericUpDown8Alt
            yText5(163) = NumericUpDown8Ust
            yText5(164) = &HD
            yText5(165) = &HA
            yText5(166) = &H80
            yText5(167) = &H0
            yText5(168) = &H1
            yText5(169) = NumericUpDown7Alt
            yText5(170) = NumericUpDown7Ust
            yText5(171) = &HD
            yText5(172) = &HA
            yText5(173) = toplam10aa1
            yText5(174) = &H16 'END
            SerialPort.Write(yText5, 0, yText5.Length)
            System.Threading.Thread.Sleep(200)
            ReadReply(Buffer244)
        End While
        ' Both searches end either on a 0x10 reply or after 136 passes, and this path runs in both
        ' cases.
        ProgressBar5.Visible = False
        ProgressBar5.Value = 0
        ' The port is closed only on this normal path. The handler at the end deals with it
        ' through its own call.
        SerialPort.Close()
        Timer1.Enabled = True
        Button6.Enabled = True
        Button9.Enabled = False
        ' If byte 0 is not 0x10 here, both halves of that search ran their full 136 passes,
        ' because byte 0 cannot leave 0x10 without another pass. A failed search for either
        ' telegram is enough for the message.
        If Hex(Buffer106(0)) <> "10" Or Hex(Buffer244(0)) <> "10" Then
            MsgBox("Röle ayarları onaylamadı. Ayarlar gönderilemedi.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
        End If
    Catch ex As Exception
        ' Reached from any exception after the port opened, such as a failed Write, an "&H" string
        ' too large for its byte, or Remove on an empty Text. Timeouts inside the drain loops are
        ' caught there and never reach this handler.
        ClosePortAfterFailure()
        ProgressBar5.Visible = False
        ProgressBar5.Value = 0
        Button9.Enabled = False
        ' Button8 is disabled here, but the normal end does not touch it.
        Button8.Enabled = False
        ' The label shows that the connection was lost.
        Label196.Text = "Bağlantı Koptu."
        MsgBox("Ayarlar röleye gönderilirken bağlantı koptu. Ayarlar gönderilemedi." & vbLf & vbLf & "Yazılımın kapatılıp yeniden açılması gerekiyor;" & vbLf & "Ayarlar kaydedilmediyse, kapatılmadan önce kaydedilebilinir.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
        ' Within this method, GroupBox47 is made visible only here.
        GroupBox47.Visible = True
    End Try
    End Sub
End Class
