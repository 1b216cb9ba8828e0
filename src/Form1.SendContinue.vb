' Builds two device settings frames from the form's controls and sends them over SerialPort, with
' a fixed series of short command frames between them. Each checkbox mask, option and number is
' turned into "&H" hex text that CByte parses into frame bytes, and its decimal value is added to
' a running sum. That sum is reduced to a starting checksum byte. The frame is then resent with
' one candidate byte after another until a reply's first byte is &H10 or the tries run out. Text
' controls such as atemp, atemp1 to atemp5 and toplam3 to toplam6 serve as scratch storage and
' show the intermediate values. Timer1, Button7 and ProgressBar4 are switched for the duration of
' the send, and every exception after the port opens goes to one outer Catch.
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs entirely on the UI thread, so the form does not respond until it returns. Each checksum
    ''' try sleeps 200 ms, which adds up to about 50 seconds for the 252 possible tries on the first
    ''' frame and 54 seconds for the 272 on the second, before any read time. The order matters. The
    ''' first frame's fields are encoded and summed, and that frame's checksum is searched. Then the
    ''' short commands are sent, and only after that are the second frame's fields read from the
    ''' controls and summed from zero.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim CrcDeger1 As String
        Dim CrcTaban1 As Integer
        Dim CrcDeger2 As String
        ' CrcTaban1 and CrcTaban2 keep each frame's reduced sum for both of its scans, Sayac
        ' counts the tries in the current scan, and Sayi holds the decimal value of the field just
        ' encoded.
        Dim CrcTaban2, CrcFark1, CrcFark2, Sayac, Sayi As Integer
        ' Each Blok pair holds one sixteen-bit checkbox mask as hex literal text: the Alt string
        ' gets the last two hex digits and the Ust string the leading ones, so CByte can read each
        ' as one byte.
        Dim Blok1Alt, Blok1Ust, Blok2Alt, Blok2Ust, Blok3Alt, Blok3Ust, Blok4Alt, Blok4Ust As String
        Dim Blok5Alt, Blok5Ust, Blok6Alt, Blok6Ust, Blok7Alt, Blok7Ust, Blok8Alt, Blok8Ust As String
        Dim Blok9Alt, Blok9Ust, Blok10Alt, Blok10Ust, Blok11Alt, Blok11Ust As String
        ' Each Secim string ends up as "&H0", "&H1", "&H2" or "&H4", chosen from one group of
        ' three checkboxes.
        Dim Secim1, Secim2, Secim3, Secim4, Secim5 As String
        ' Deger strings carry one byte as "&H" text, and Alt/Ust pairs split a value of up to four
        ' hex digits the same way the Blok pairs do.
        Dim RadioButton7Deger, NumericUpDown11Deger, NumericUpDown12Deger, ListBox6Deger As String
        Dim NumericUpDown13Alt, NumericUpDown13Ust, RadioButton10Deger, NumericUpDown16Deger, NumericUpDown15Deger As String
        Dim ListBox7Deger, NumericUpDown21Alt, NumericUpDown21Ust As String
        Dim RadioButton12Deger, NumericUpDown19Alt, NumericUpDown19Ust, NumericUpDown17Deger, RadioButton18Deger As String
        Dim NumericUpDown26Deger, NumericUpDown25Deger, ListBox9Deger, NumericUpDown14Alt, NumericUpDown14Ust As String
        Dim RadioButton16Deger, NumericUpDown23Deger, NumericUpDown22Deger, ListBox8Deger, NumericUpDown24Alt, NumericUpDown24Ust As String
        Dim RadioButton14Deger, NumericUpDown20Alt, NumericUpDown20Ust, NumericUpDown18Deger, RadioButton20Deger As String
        Dim NumericUpDown29Deger, NumericUpDown28Deger, ListBox10Deger, NumericUpDown27Alt, NumericUpDown27Ust As String
        Dim RadioButton22Deger, NumericUpDown32Deger, NumericUpDown31Deger, ListBox11Deger, NumericUpDown30Alt, NumericUpDown30Ust As String
        Dim RadioButton24Deger, NumericUpDown34Alt, NumericUpDown34Ust, NumericUpDown33Deger As String
        ' ToplamSayi starts at 0 by default and collects the decimal value of every first-frame
        ' field. It is set back to 0 before the second frame's fields are added.
        Dim ToplamSayi As Integer

        Try
            Try
                ' Timer1 stays off for the whole send. It is turned back on if opening fails, and
                ' again after the port closes at the normal end.
                Timer1.Enabled = False
                ' Open throws when the port cannot be opened, for example if it is in use or
                ' absent. That leads to the inner Catch before any control is read.
                SerialPort.Open()
                Button7.Enabled = False
                ProgressBar4.Visible = True
                ' This is the first of thirteen single steps on ProgressBar4. Each of the three
                ' exits below sets Value back to 0, so the next run starts from 0.
                ProgressBar4.Value = ProgressBar4.Value + 1
            Catch ex As Exception
                ' A failed open restores the timer and progress bar, enables Button6 and keeps
                ' Button7 disabled. It then shows a message and leaves before any frame is built.
                Timer1.Enabled = True
                ProgressBar4.Visible = False
                ProgressBar4.Value = 0
                Button7.Enabled = False
                Button6.Enabled = True
                MsgBox("Röle, bilgisayara bağlı değil.", , "Örnek Teknik")
                Exit Sub
            End Try

            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox173.Checked) * -32768) + (CInt(CheckBox171.Checked) * -8192) + (CInt(CheckBox172.Checked) * -4096) + (CInt(CheckBox161.Checked) * -2048) + (CInt(CheckBox163.Checked) * -1024) + (CInt(CheckBox165.Checked) * -512) + (CInt(CheckBox164.Checked) * -256) + (CInt(CheckBox166.Checked) * -128) + (CInt(CheckBox167.Checked) * -64) + (CInt(CheckBox168.Checked) * -32) + (CInt(CheckBox170.Checked) * -16) + (CInt(CheckBox169.Checked) * -8))
            ' The mask above comes from checkboxes. CInt(True) is -1 in Visual Basic, so a checked
            ' box times a negative weight adds that weight, and an unchecked box adds 0. This
            ' layout has no 16384 and nothing below 8, so its largest value is 49144. Hex takes
            ' the decimal text, converts it to a number and returns uppercase hex without leading
            ' zeros: 49144 gives "BFF8".
            atemp1.Text = Hex(atemp.Text)
            ' One or two hex digits fit in the low byte alone, and the high byte is then "&H0".
            ' For example, 200 gives "C8", so the low string is "&HC8".
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok1Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok1Ust = "&H" & "0"
            End If
            ' With three digits, the first is the high byte and the last two are the low byte. For
            ' 2056, Hex gives "808", so the high string is "&H8". The low pair "08" loses its
            ' leading zero and becomes "&H8", and CByte reads either form as 8.
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok1Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok1Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok1Alt = atemp5.Text
            End If
            ' Four digits split evenly: 49144 gives "BFF8", high "&HBF" (191) and low "&HF8"
            ' (248). No mask here reaches five digits, because every weight sum stays below 65536.
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok1Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok1Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok1Alt = atemp5.Text
            End If
            ' Sayi is the whole sixteen-bit value read back as decimal. So 2056 adds 2056 to the
            ' running sum, not the two byte values 8 and 8.
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' For now toplam4 shows only this first mask. It is overwritten with the full sum once
            ' every first-frame field has been added.
            toplam4.Text = CStr(ToplamSayi)
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox51.Checked) * -32768) + (CInt(CheckBox22.Checked) * -16384) + (CInt(CheckBox32.Checked) * -8192) + (CInt(CheckBox33.Checked) * -4096) + (CInt(CheckBox31.Checked) * -2048) + (CInt(CheckBox52.Checked) * -512) + (CInt(CheckBox29.Checked) * -256) + (CInt(CheckBox35.Checked) * -128) + (CInt(CheckBox36.Checked) * -64) + (CInt(CheckBox34.Checked) * -32) + (CInt(CheckBox53.Checked) * -16) + (CInt(CheckBox30.Checked) * -8) + (CInt(CheckBox54.Checked) * -4) + (CInt(CheckBox116.Checked) * -2) + (CInt(CheckBox37.Checked) * -1))
            ' This mask uses weights 16384, 4, 2 and 1 but not 1024, so it ranges from 0 to 64511,
            ' which Hex gives as "FBFF". The even-numbered blocks share this layout, and the
            ' odd-numbered blocks share the first block's layout.
            atemp1.Text = Hex(atemp.Text)
            ' With only CheckBox37 checked the value is 1, Hex gives "1", and this short case sets
            ' the low string to "&H1" and the high string to "&H0".
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok2Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok2Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok2Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok2Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok2Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok2Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok2Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok2Alt = atemp5.Text
            End If
            ' Every mask feeds the same running sum. The eleven masks go into the first frame in
            ' this order, as records &H8B and &H8E through &H97.
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox50.Checked) * -32768) + (CInt(CheckBox48.Checked) * -8192) + (CInt(CheckBox49.Checked) * -4096) + (CInt(CheckBox39.Checked) * -2048) + (CInt(CheckBox40.Checked) * -1024) + (CInt(CheckBox42.Checked) * -512) + (CInt(CheckBox41.Checked) * -256) + (CInt(CheckBox43.Checked) * -128) + (CInt(CheckBox44.Checked) * -64) + (CInt(CheckBox45.Checked) * -32) + (CInt(CheckBox47.Checked) * -16) + (CInt(CheckBox46.Checked) * -8))
            ' Third mask, first-block layout. With only CheckBox50 checked the value is 32768 and
            ' Hex gives "8000". The high string becomes "&H80", and the low pair "00" is trimmed
            ' to "0", giving "&H0".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok3Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok3Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok3Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok3Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok3Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok3Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok3Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok3Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox78.Checked) * -32768) + (CInt(CheckBox55.Checked) * -16384) + (CInt(CheckBox59.Checked) * -8192) + (CInt(CheckBox60.Checked) * -4096) + (CInt(CheckBox58.Checked) * -2048) + (CInt(CheckBox79.Checked) * -512) + (CInt(CheckBox56.Checked) * -256) + (CInt(CheckBox62.Checked) * -128) + (CInt(CheckBox63.Checked) * -64) + (CInt(CheckBox61.Checked) * -32) + (CInt(CheckBox80.Checked) * -16) + (CInt(CheckBox57.Checked) * -8) + (CInt(CheckBox81.Checked) * -4) + (CInt(CheckBox108.Checked) * -2) + (CInt(CheckBox64.Checked) * -1))
            ' Fourth mask, second-block layout. CheckBox55 plus CheckBox64 give 16384 + 1 = 16385,
            ' Hex "4001", so the high string is "&H40" and the low string "&H1".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok4Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok4Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok4Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok4Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok4Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok4Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok4Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok4Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox77.Checked) * -32768) + (CInt(CheckBox75.Checked) * -8192) + (CInt(CheckBox76.Checked) * -4096) + (CInt(CheckBox66.Checked) * -2048) + (CInt(CheckBox67.Checked) * -1024) + (CInt(CheckBox69.Checked) * -512) + (CInt(CheckBox68.Checked) * -256) + (CInt(CheckBox70.Checked) * -128) + (CInt(CheckBox71.Checked) * -64) + (CInt(CheckBox72.Checked) * -32) + (CInt(CheckBox74.Checked) * -16) + (CInt(CheckBox73.Checked) * -8))
            ' Fifth mask. CheckBox66 and CheckBox73 give 2048 + 8 = 2056, which takes the
            ' three-digit path: high "&H8", low "&H8".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok5Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok5Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok5Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok5Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok5Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok5Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok5Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok5Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox105.Checked) * -32768) + (CInt(CheckBox82.Checked) * -16384) + (CInt(CheckBox18.Checked) * -8192) + (CInt(CheckBox85.Checked) * -4096) + (CInt(CheckBox17.Checked) * -2048) + (CInt(CheckBox106.Checked) * -512) + (CInt(CheckBox83.Checked) * -256) + (CInt(CheckBox87.Checked) * -128) + (CInt(CheckBox88.Checked) * -64) + (CInt(CheckBox86.Checked) * -32) + (CInt(CheckBox107.Checked) * -16) + (CInt(CheckBox84.Checked) * -8) + (CInt(CheckBox90.Checked) * -4) + (CInt(CheckBox91.Checked) * -2) + (CInt(CheckBox89.Checked) * -1))
            ' Sixth mask. All fifteen boxes checked give 64511, "FBFF", so the high byte is 251
            ' and the low byte 255.
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok6Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok6Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok6Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok6Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok6Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok6Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok6Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok6Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox104.Checked) * -32768) + (CInt(CheckBox102.Checked) * -8192) + (CInt(CheckBox103.Checked) * -4096) + (CInt(CheckBox93.Checked) * -2048) + (CInt(CheckBox94.Checked) * -1024) + (CInt(CheckBox96.Checked) * -512) + (CInt(CheckBox95.Checked) * -256) + (CInt(CheckBox97.Checked) * -128) + (CInt(CheckBox98.Checked) * -64) + (CInt(CheckBox99.Checked) * -32) + (CInt(CheckBox101.Checked) * -16) + (CInt(CheckBox100.Checked) * -8))
            ' Seventh mask. With no box checked the value is 0 and Hex gives "0". Both strings
            ' become "&H0", and the sum does not grow.
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok7Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok7Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok7Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok7Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok7Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok7Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok7Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok7Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox113.Checked) * -32768) + (CInt(CheckBox9.Checked) * -16384) + (CInt(CheckBox3.Checked) * -8192) + (CInt(CheckBox4.Checked) * -4096) + (CInt(CheckBox2.Checked) * -2048) + (CInt(CheckBox114.Checked) * -512) + (CInt(CheckBox10.Checked) * -256) + (CInt(CheckBox12.Checked) * -128) + (CInt(CheckBox13.Checked) * -64) + (CInt(CheckBox5.Checked) * -32) + (CInt(CheckBox115.Checked) * -16) + (CInt(CheckBox11.Checked) * -8) + (CInt(CheckBox15.Checked) * -4) + (CInt(CheckBox16.Checked) * -2) + (CInt(CheckBox14.Checked) * -1))
            ' Eighth mask. CheckBox2 and CheckBox14 give 2048 + 1 = 2049, Hex "801", so the high
            ' string is "&H8" and the low pair "01" is trimmed to "&H1".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok8Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok8Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok8Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok8Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok8Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok8Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok8Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok8Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox112.Checked) * -32768) + (CInt(CheckBox110.Checked) * -8192) + (CInt(CheckBox111.Checked) * -4096) + (CInt(CheckBox20.Checked) * -2048) + (CInt(CheckBox21.Checked) * -1024) + (CInt(CheckBox24.Checked) * -512) + (CInt(CheckBox23.Checked) * -256) + (CInt(CheckBox25.Checked) * -128) + (CInt(CheckBox26.Checked) * -64) + (CInt(CheckBox27.Checked) * -32) + (CInt(CheckBox109.Checked) * -16) + (CInt(CheckBox28.Checked) * -8))
            ' Ninth mask. CheckBox25 and CheckBox28 give 128 + 8 = 136, Hex "88". Only the low
            ' byte is set, to "&H88", and the high byte is "&H0".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok9Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok9Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok9Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok9Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok9Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok9Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok9Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok9Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox148.Checked) * -32768) + (CInt(CheckBox151.Checked) * -16384) + (CInt(CheckBox308.Checked) * -8192) + (CInt(CheckBox309.Checked) * -4096) + (CInt(CheckBox307.Checked) * -2048) + (CInt(CheckBox149.Checked) * -512) + (CInt(CheckBox152.Checked) * -256) + (CInt(CheckBox305.Checked) * -128) + (CInt(CheckBox306.Checked) * -64) + (CInt(CheckBox304.Checked) * -32) + (CInt(CheckBox150.Checked) * -16) + (CInt(CheckBox153.Checked) * -8) + (CInt(CheckBox8.Checked) * -4) + (CInt(CheckBox7.Checked) * -2) + (CInt(CheckBox6.Checked) * -1))
            ' Tenth mask. CheckBox307 and CheckBox304 give 2048 + 32 = 2080, Hex "820", so the
            ' high string is "&H8" and the low string "&H20".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok10Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok10Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok10Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok10Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok10Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok10Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok10Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok10Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr((CInt(CheckBox147.Checked) * -32768) + (CInt(CheckBox145.Checked) * -8192) + (CInt(CheckBox146.Checked) * -4096) + (CInt(CheckBox136.Checked) * -2048) + (CInt(CheckBox137.Checked) * -1024) + (CInt(CheckBox139.Checked) * -512) + (CInt(CheckBox138.Checked) * -256) + (CInt(CheckBox140.Checked) * -128) + (CInt(CheckBox141.Checked) * -64) + (CInt(CheckBox142.Checked) * -32) + (CInt(CheckBox144.Checked) * -16) + (CInt(CheckBox143.Checked) * -8))
            ' Eleventh and last mask, using the first-block layout.
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                Blok11Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                Blok11Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                Blok11Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok11Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok11Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                Blok11Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    Blok11Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                Blok11Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ' The sum now holds all eleven mask values. Each option below adds only a small number
            ' from 0 to 6.
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If CheckBox432.Checked = True Then
                Secim1 = "&H" & "1"
            End If
            ' The three Ifs run in order, and each later match overwrites the earlier one. So when
            ' several boxes are checked, the last checked box in the order 432, 431, 430 decides:
            ' CheckBox432 and CheckBox430 together give "&H4".
            If CheckBox431.Checked = True Then
                Secim1 = "&H" & "2"
            End If
            If CheckBox430.Checked = True Then
                Secim1 = "&H" & "4"
            End If
            ' When none of the three is checked the value is "&H0". Together with the Ifs above,
            ' this means Secim1 is set on every path before it is used.
            If CheckBox432.Checked = False And CheckBox431.Checked = False And CheckBox430.Checked = False Then
                Secim1 = "&H" & "0"
            End If
            toplam3.Text = Secim1
            ' Remove(0, 2) drops the "&H" prefix and CInt reads what is left as decimal. That
            ' matches the hex value only because every option value here is a single digit from 0
            ' to 6. The same step is used for every option and list value that follows.
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If CheckBox405.Checked = True Then
                Secim2 = "&H" & "1"
            End If
            If CheckBox404.Checked = True Then
                Secim2 = "&H" & "2"
            End If
            If CheckBox403.Checked = True Then
                Secim2 = "&H" & "4"
            End If
            ' Second option group, same rule: the last checked of CheckBox405, CheckBox404 and
            ' CheckBox403 wins, and none checked gives 0. Its byte goes into record &H99.
            If CheckBox405.Checked = False And CheckBox404.Checked = False And CheckBox403.Checked = False Then
                Secim2 = "&H" & "0"
            End If
            toplam3.Text = Secim2
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi

            ' Third option group, record &H9A, decided by CheckBox378, CheckBox377 and CheckBox376
            ' in that order.
            If CheckBox378.Checked = True Then
                Secim3 = "&H" & "1"
            End If
            If CheckBox377.Checked = True Then
                Secim3 = "&H" & "2"
            End If
            If CheckBox376.Checked = True Then
                Secim3 = "&H" & "4"
            End If
            If CheckBox378.Checked = False And CheckBox377.Checked = False And CheckBox376.Checked = False Then
                Secim3 = "&H" & "0"
            End If
            toplam3.Text = Secim3
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi

            If CheckBox351.Checked = True Then
                Secim4 = "&H" & "1"
            End If
            If CheckBox350.Checked = True Then
                Secim4 = "&H" & "2"
            End If
            If CheckBox349.Checked = True Then
                Secim4 = "&H" & "4"
            End If
            ' The none-checked test names the three boxes in a different order here, which does
            ' not change its result. The byte goes into record &H9B.
            If CheckBox349.Checked = False And CheckBox351.Checked = False And CheckBox350.Checked = False Then
                Secim4 = "&H" & "0"
            End If
            toplam3.Text = Secim4
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi

            ' Fifth option group, record &H9C, the last of the option records before the numeric
            ' settings.
            If CheckBox189.Checked = True Then
                Secim5 = "&H" & "1"
            End If
            If CheckBox188.Checked = True Then
                Secim5 = "&H" & "2"
            End If
            If CheckBox187.Checked = True Then
                Secim5 = "&H" & "4"
            End If
            If CheckBox189.Checked = False And CheckBox188.Checked = False And CheckBox187.Checked = False Then
                Secim5 = "&H" & "0"
            End If
            toplam3.Text = Secim5
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' The radio button gives 1 when checked and 2 otherwise, so unlike the checkbox groups
            ' it never gives 0. The value goes into record &H14.
            If RadioButton7.Checked = True Then
                RadioButton7Deger = "&H" & "1"
            Else
                RadioButton7Deger = "&H" & "2"
            End If
            toplam3.Text = RadioButton7Deger
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi

            '######################################################################################
            atemp.Text = CStr(NumericUpDown11.Value)
            ' NumericUpDown11 is sent unscaled as one byte in record &H15, so it must lie between
            ' 0 and 255. A larger value gives hex text of three or more digits, and CByte then
            ' overflows when the frame is built, which ends in the outer Catch.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown11Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown12.Value)
            ' NumericUpDown12 is scaled by 100 before encoding: 1.5 becomes 150, "&H96". Because
            ' it goes into a single byte in record &H16, only values up to 2.55 fit. The scaled
            ' value, not the shown one, is added to the sum.
            atemp1.Text = CStr(100 * NumericUpDown12.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown12Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If ListBox6.TopIndex = 0 Then
                ' TopIndex is the index of the first item shown in the list. Values 0 to 5 map
                ' onto 1 to 6, and the result goes into record &H17.
                ListBox6Deger = "&H" & "1"
            End If
            If ListBox6.TopIndex = 1 Then
                ListBox6Deger = "&H" & "2"
            End If
            If ListBox6.TopIndex = 2 Then
                ListBox6Deger = "&H" & "3"
            End If
            If ListBox6.TopIndex = 3 Then
                ListBox6Deger = "&H" & "4"
            End If
            If ListBox6.TopIndex = 4 Then
                ListBox6Deger = "&H" & "5"
            End If
            If ListBox6.TopIndex = 5 Then
                ListBox6Deger = "&H" & "6"
            End If
            ' Any other TopIndex leaves ListBox6Deger unassigned, and the prefix removal on the
            ' next lines then throws, sending control to the outer Catch.
            toplam3.Text = ListBox6Deger
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' NumericUpDown13 is scaled by 100 and split over two bytes in record &H18, so it may
            ' go up to 655.35. For 12.5 the scaled value is 1250, Hex "4E2", giving high "&H4" and
            ' low "&HE2".
            atemp.Text = CStr(NumericUpDown13.Value)
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            '######################################################################################
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown13Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown13Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown13Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown13Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown13Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown13Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown13Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown13Alt = atemp5.Text
            End If
            ' Sayi takes the scaled value, 1250 in that example, so the sum follows what was
            ' encoded rather than what the control shows.
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If RadioButton10.Checked = True Then
                ' Same one-or-two rule as RadioButton7, for record &H19.
                RadioButton10Deger = "&H" & "1"
            Else
                RadioButton10Deger = "&H" & "2"
            End If
            toplam3.Text = RadioButton10Deger
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown16.Value)
            ' NumericUpDown16 goes unscaled into one byte in record &H1A, so its range is 0 to
            ' 255.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown16Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown15.Value)
            ' NumericUpDown15 is scaled by 100 into one byte in record &H1B, so at most 2.55 fits.
            ' For 0.75 the scaled value is 75, "&H4B", and 75 is added to the sum.
            atemp1.Text = CStr(100 * NumericUpDown15.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown15Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If ListBox7.TopIndex = 0 Then
                ' Same TopIndex mapping as ListBox6, feeding record &H1C.
                ListBox7Deger = "&H" & "1"
            End If
            If ListBox7.TopIndex = 1 Then
                ListBox7Deger = "&H" & "2"
            End If
            If ListBox7.TopIndex = 2 Then
                ListBox7Deger = "&H" & "3"
            End If
            If ListBox7.TopIndex = 3 Then
                ListBox7Deger = "&H" & "4"
            End If
            If ListBox7.TopIndex = 4 Then
                ListBox7Deger = "&H" & "5"
            End If
            If ListBox7.TopIndex = 5 Then
                ListBox7Deger = "&H" & "6"
            End If
            toplam3.Text = ListBox7Deger
            toplam3.Text = toplam3.Text.Remove(0, 2)
            Sayi = CInt(toplam3.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' NumericUpDown21 is scaled and split like NumericUpDown13, for record &H1D. A value
            ' of 3 becomes 300, Hex "12C", giving high "&H1" and low "&H2C".
            atemp.Text = CStr(NumericUpDown21.Value)
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            '######################################################################################
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown21Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown21Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown21Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown21Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown21Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown21Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown21Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown21Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' ToplamSayi now holds every field of the first frame. toplam4 shows it in decimal and
            ' toplam3 in hex with the "&H" prefix, while toplam4a gets a copy that the loop below
            ' reduces.
            toplam4.Text = CStr(ToplamSayi)
            toplam3.Text = Hex(toplam4.Text)
            toplam3.Text = "&H" & toplam3.Text
            toplam4a.Text = toplam4.Text

            ' Subtracting 255 at a time until the value is 221 or less leaves a number from -33 to
            ' 221 for any sum above 221. A sum of 1000 steps through 745, 490 and 235 and stops at
            ' -20. A sum already at or below 221 is left unchanged.
            While CDbl(toplam4a.Text) > 221
                toplam4a.Text = CStr(CDbl(toplam4a.Text) - 255)
            End While

            ' Subtracting -34 adds 34, so -20 becomes 14, and the reduced range -33 to 221 maps
            ' onto 1 to 255. toplam4aaa shows this base, and CrcTaban1 keeps it for both scans.
            CrcFark1 = CInt(CDbl(toplam4a.Text) - -34)
            toplam4aaa.Text = CStr(CrcFark1)
            CrcTaban1 = CrcFark1
            ' The start is CrcTaban1 + 5 because the loop subtracts one before building the
            ' first frame, so the first try is CrcTaban1 + 4. Every try is kept to its low byte,
            ' so a value above 255 or below 0 wraps round within 0 to 255.
            CrcDeger1 = CStr(CrcTaban1 + 4)
            CrcDeger1 = CStr(CDbl(CrcDeger1) + 1)
            Sayac = 0
            ' The reply buffer starts as 1025 zero bytes. Hex(0) is "0", so the first scan always
            ' sends at least one frame. Both scans test and pass this same buffer, so once a reply
            ' starting with &H10 has been seen, neither scan sends again.
            Dim AyarCevap1 As Byte() = New Byte(1024) {}

            ' A scan ends when the first reply byte is &H10 or after 126 tries. This downward scan
            ' covers CrcTaban1 + 4 down to CrcTaban1 - 121; for a base of 14 that is 18, 17 and so
            ' on to 0, then 255, 254 and onward.
            Do While Hex(AyarCevap1(0)) <> "10" And Sayac < 126
                Sayac = Sayac + 1
                CrcDeger1 = CStr(CDbl(CrcDeger1) - 1)
                ' CDbl reads the previous "&H.." text back as a number, and And &HFF keeps its low
                ' eight bits. So 0 - 1 = -1 becomes 255 and the text "&HFF", ready for CByte.
                CrcDeger1 = Hex(CrcDeger1 And &HFF)
                CrcDeger1 = "&H" & CrcDeger1

                ' The frame is rebuilt on every try, but only its next-to-last byte, the
                ' candidate, changes. After the opening four bytes come 22 fixed bytes, then 26
                ' records of seven bytes each. Each record holds an identifier, two fixed bytes,
                ' the low byte, the high byte or &H0, then &HD and &HA. The repeated &HCC is 204,
                ' which equals 22 + 26 × 7, the count of bytes between the second &H68 and the
                ' candidate.
                Dim Ayarlar As Byte() = {&H68, &HCC, &HCC, &H68, &H53, &H1, &HFF, &H4D,
                    &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, &HD, &HA,
                    &H56, &H30, &H32, &H2E, &H31, &H35, &HD, &HA,
                    &H8B, &H0, &H0, CByte(Blok1Alt), CByte(Blok1Ust), &HD, &HA,
                    &H8E, &H0, &H0, CByte(Blok2Alt), CByte(Blok2Ust), &HD, &HA,
                    &H8F, &H0, &H0, CByte(Blok3Alt), CByte(Blok3Ust), &HD, &HA,
                    &H90, &H0, &H0, CByte(Blok4Alt), CByte(Blok4Ust), &HD, &HA,
                    &H91, &H0, &H0, CByte(Blok5Alt), CByte(Blok5Ust), &HD, &HA,
                    &H92, &H0, &H0, CByte(Blok6Alt), CByte(Blok6Ust), &HD, &HA,
                    &H93, &H0, &H0, CByte(Blok7Alt), CByte(Blok7Ust), &HD, &HA,
                    &H94, &H0, &H0, CByte(Blok8Alt), CByte(Blok8Ust), &HD, &HA,
                    &H95, &H0, &H0, CByte(Blok9Alt), CByte(Blok9Ust), &HD, &HA,
                    &H96, &H0, &H0, CByte(Blok10Alt), CByte(Blok10Ust), &HD, &HA,
                    &H97, &H0, &H0, CByte(Blok11Alt), CByte(Blok11Ust), &HD, &HA,
                    &H98, &H0, &H0, CByte(Secim1), &H0, &HD, &HA,
                    &H99, &H0, &H0, CByte(Secim2), &H0, &HD, &HA,
                    &H9A, &H0, &H0, CByte(Secim3), &H0, &HD, &HA,
                    &H9B, &H0, &H0, CByte(Secim4), &H0, &HD, &HA,
                    &H9C, &H0, &H0, CByte(Secim5), &H0, &HD, &HA,
                    &H14, &H0, &H1, CByte(RadioButton7Deger), &H0, &HD, &HA,
                    &H15, &H0, &H1, CByte(NumericUpDown11Deger), &H0, &HD, &HA,
                    &H16, &H0, &H1, CByte(NumericUpDown12Deger), &H0, &HD, &HA,
                    &H17, &H0, &H1, CByte(ListBox6Deger), &H0, &HD, &HA,
                    &H18, &H0, &H1, CByte(NumericUpDown13Alt), CByte(NumericUpDown13Ust), &HD, &HA,
                    &H19, &H0, &H1, CByte(RadioButton10Deger), &H0, &HD, &HA,
                    &H1A, &H0, &H1, CByte(NumericUpDown16Deger), &H0, &HD, &HA,
                    &H1B, &H0, &H1, CByte(NumericUpDown15Deger), &H0, &HD, &HA,
                    &H1C, &H0, &H1, CByte(ListBox7Deger), &H0, &HD, &HA,
                    &H1D, &H0, &H1, CByte(NumericUpDown21Alt), CByte(NumericUpDown21Ust), &HD, &HA,
                    CByte(CrcDeger1), &H16}
                ' Write sends the whole frame, and the 200 ms pause gives the device time to
                ' answer before ReadReply is handed AyarCevap1. The loop condition then tests that
                ' buffer's first byte.
                SerialPort.Write(Ayarlar, 0, Ayarlar.Length)
                Thread.Sleep(200)
                ReadReply(AyarCevap1)
            Loop
            ' This step is taken whether or not the downward scan was answered.
            ProgressBar4.Value = ProgressBar4.Value + 1

            ' The upward scan restarts from CrcTaban1 + 4 and adds one before sending, so it
            ' begins at CrcTaban1 + 5 and reaches CrcTaban1 + 130 after 126 tries. If the downward
            ' scan was already answered, its condition is false at once and nothing is sent.
            Sayac = 0
            CrcDeger1 = CStr(CrcTaban1 + 4)
            Do While Hex(AyarCevap1(0)) <> "10" And Sayac < 126
                Sayac = Sayac + 1
                CrcDeger1 = CStr(CDbl(CrcDeger1) + 1)
                ' Counting up, 255 + 1 = 256 wraps to 0 through the same low-byte mask.
                CrcDeger1 = Hex(CrcDeger1 And &HFF)
                CrcDeger1 = "&H" & CrcDeger1

                ' This literal must stay byte for byte the same as the one in the downward scan,
                ' or the two scans would be testing candidates for different frames.
                Dim Ayarlar As Byte() = {&H68, &HCC, &HCC, &H68, &H53, &H1, &HFF, &H4D,
                    &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, &HD, &HA,
                    &H56, &H30, &H32, &H2E, &H31, &H35, &HD, &HA,
                    &H8B, &H0, &H0, CByte(Blok1Alt), CByte(Blok1Ust), &HD, &HA,
                    &H8E, &H0, &H0, CByte(Blok2Alt), CByte(Blok2Ust), &HD, &HA,
                    &H8F, &H0, &H0, CByte(Blok3Alt), CByte(Blok3Ust), &HD, &HA,
                    &H90, &H0, &H0, CByte(Blok4Alt), CByte(Blok4Ust), &HD, &HA,
                    &H91, &H0, &H0, CByte(Blok5Alt), CByte(Blok5Ust), &HD, &HA,
                    &H92, &H0, &H0, CByte(Blok6Alt), CByte(Blok6Ust), &HD, &HA,
                    &H93, &H0, &H0, CByte(Blok7Alt), CByte(Blok7Ust), &HD, &HA,
                    &H94, &H0, &H0, CByte(Blok8Alt), CByte(Blok8Ust), &HD, &HA,
                    &H95, &H0, &H0, CByte(Blok9Alt), CByte(Blok9Ust), &HD, &HA,
                    &H96, &H0, &H0, CByte(Blok10Alt), CByte(Blok10Ust), &HD, &HA,
                    &H97, &H0, &H0, CByte(Blok11Alt), CByte(Blok11Ust), &HD, &HA,
                    &H98, &H0, &H0, CByte(Secim1), &H0, &HD, &HA,
                    &H99, &H0, &H0, CByte(Secim2), &H0, &HD, &HA,
                    &H9A, &H0, &H0, CByte(Secim3), &H0, &HD, &HA,
                    &H9B, &H0, &H0, CByte(Secim4), &H0, &HD, &HA,
                    &H9C, &H0, &H0, CByte(Secim5), &H0, &HD, &HA,
                    &H14, &H0, &H1, CByte(RadioButton7Deger), &H0, &HD, &HA,
                    &H15, &H0, &H1, CByte(NumericUpDown11Deger), &H0, &HD, &HA,
                    &H16, &H0, &H1, CByte(NumericUpDown12Deger), &H0, &HD, &HA,
                    &H17, &H0, &H1, CByte(ListBox6Deger), &H0, &HD, &HA,
                    &H18, &H0, &H1, CByte(NumericUpDown13Alt), CByte(NumericUpDown13Ust), &HD, &HA,
                    &H19, &H0, &H1, CByte(RadioButton10Deger), &H0, &HD, &HA,
                    &H1A, &H0, &H1, CByte(NumericUpDown16Deger), &H0, &HD, &HA,
                    &H1B, &H0, &H1, CByte(NumericUpDown15Deger), &H0, &HD, &HA,
                    &H1C, &H0, &H1, CByte(ListBox7Deger), &H0, &HD, &HA,
                    &H1D, &H0, &H1, CByte(NumericUpDown21Alt), CByte(NumericUpDown21Ust), &HD, &HA,
                    CByte(CrcDeger1), &H16}
                SerialPort.Write(Ayarlar, 0, Ayarlar.Length)
                Thread.Sleep(200)
                ' After this loop the first frame's outcome survives only in AyarCevap1(0), which
                ' the check at the end reads. The steps below run either way.
                ReadReply(AyarCevap1)
            Loop

            '######################################################################################
            Dim Komut1 As Byte() = {&H10, &H40, &H1, &H41, &H16}
            ' Komut1 is a five-byte frame: &H10, two bytes, their sum, then &H16; here &H40 + &H1
            ' = &H41. Every short command below follows that pattern, so changing either middle
            ' byte means changing the fourth as well. It is sent even when neither scan got a
            ' reply starting with &H10.
            SerialPort.Write(Komut1, 0, Komut1.Length)
            Dim Cevap1 As Byte() = New Byte(1024) {}
            Try
                ' A Byte holds 0 to 255, so it is never -1, and this condition never ends the
                ' loop. Reading repeats until SerialPort.Read throws, for instance a
                ' TimeoutException once nothing arrives within ReadTimeout. The empty Catch
                ' absorbs that, so the next command goes out only after the line has gone quiet.
                Do Until Cevap1(1024) = -1
                    ' Each Read writes from offset 0, so every new chunk overwrites the start of
                    ' the same buffer.
                    SerialPort.Read(Cevap1, 0, Cevap1.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut2 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            ' Komut2 uses &H7A, and &H7A + &H1 = &H7B. From here on the short commands alternate
            ' between this frame and the &H5A one, with three longer fixed frames placed among
            ' them.
            SerialPort.Write(Komut2, 0, Komut2.Length)
            Dim Cevap2 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap2(1024) = -1
                    SerialPort.Read(Cevap2, 0, Cevap2.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut3 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            ' Same pattern with &H5A: &H5A + &H1 = &H5B.
            SerialPort.Write(Komut3, 0, Komut3.Length)
            Dim Cevap3 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap3(1024) = -1
                    SerialPort.Read(Cevap3, 0, Cevap3.Length)
                Loop
            Catch ex As Exception
            End Try
            ' The progress bar advances once after the first three short commands.
            ProgressBar4.Value = ProgressBar4.Value + 1
            '########################################################
            Dim Komut4 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            ' Komut4 to Komut7 repeat the &H7A and &H5A pair twice, each with a fresh buffer and
            ' its own drain loop.
            SerialPort.Write(Komut4, 0, Komut4.Length)
            Dim Cevap4 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap4(1024) = -1
                    SerialPort.Read(Cevap4, 0, Cevap4.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut5 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut5, 0, Komut5.Length)
            Dim Cevap5 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap5(1024) = -1
                    SerialPort.Read(Cevap5, 0, Cevap5.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut6 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut6, 0, Komut6.Length)
            Dim Cevap6 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap6(1024) = -1
                    SerialPort.Read(Cevap6, 0, Cevap6.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut7 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut7, 0, Komut7.Length)
            Dim Cevap7 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap7(1024) = -1
                    SerialPort.Read(Cevap7, 0, Cevap7.Length)
                Loop
            Catch ex As Exception
            End Try
            '####################################################################################################################################################
            Dim Komut8 As Byte() = {&H68, &HF, &HF, &H68, &H73, &H1, &H6, &H81, &H8, &H1, &HFF, &H0, &H70, &H17, &H30, &HF, &H6, &H8, &HB, &HE2, &H16}
            ' Komut8 has the same outer shape as the settings frames but a fixed last-but-one
            ' byte. Its second and third bytes, &HF, equal the fifteen bytes between the second
            ' &H68 and that byte. Those fifteen bytes sum to 738, whose low byte 226 is the &HE2
            ' sent there.
            SerialPort.Write(Komut8, 0, Komut8.Length)
            Dim Cevap8 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap8(1024) = -1
                    SerialPort.Read(Cevap8, 0, Cevap8.Length)
                Loop
            Catch ex As Exception
            End Try
            '########################################################################################################################################
            Dim Komut9 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            ' Komut9 repeats the &H5A short frame straight after the longer frame.
            SerialPort.Write(Komut9, 0, Komut9.Length)
            Dim Cevap9 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap9(1024) = -1
                    SerialPort.Read(Cevap9, 0, Cevap9.Length)
                Loop
            Catch ex As Exception
            End Try
            ProgressBar4.Value = ProgressBar4.Value + 1
            '########################################################################################################################################
            Dim Komut10 As Byte() = {&H68, &HE, &HE, &H68, &H73, &H1, &HFF, &HB4, &H52, &H45, &H41, &H44, &H43, &H4F, &H4E, &H46, &HD, &HA, &H80, &H16}
            ' Komut10 follows the same arithmetic: fourteen bytes, &HE, summing to 1152, whose low
            ' byte 128 is the &H80 before &H16.
            SerialPort.Write(Komut10, 0, Komut10.Length)
            Dim Cevap10 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap10(1024) = -1
                    SerialPort.Read(Cevap10, 0, Cevap10.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut11 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            ' Another &H5A short frame follows the longer one, as after Komut8.
            SerialPort.Write(Komut11, 0, Komut11.Length)
            Dim Cevap11 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap11(1024) = -1
                    SerialPort.Read(Cevap11, 0, Cevap11.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut12 As Byte() = {&H68, &H9, &H9, &H68, &H73, &H1, &H7, &H81, &H9, &H1, &HFF, &H0, &H88, &H8D, &H16}
            ' Komut12: nine bytes, &H9, summing to 653, and 653 - 512 = 141, which is &H8D.
            SerialPort.Write(Komut12, 0, Komut12.Length)
            Dim Cevap12 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap12(1024) = -1
                    SerialPort.Read(Cevap12, 0, Cevap12.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut13 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            ' From Komut13 on the commands only alternate: odd numbers use &H5A and even numbers
            ' &H7A, up to Komut44.
            SerialPort.Write(Komut13, 0, Komut13.Length)
            Dim Cevap13 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap13(1024) = -1
                    SerialPort.Read(Cevap13, 0, Cevap13.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut14 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut14, 0, Komut14.Length)
            Dim Cevap14 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap14(1024) = -1
                    SerialPort.Read(Cevap14, 0, Cevap14.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut15 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut15, 0, Komut15.Length)
            Dim Cevap15 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap15(1024) = -1
                    SerialPort.Read(Cevap15, 0, Cevap15.Length)
                Loop
            Catch ex As Exception
            End Try
            ' The progress bar advances again after Komut15.
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut16 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut16, 0, Komut16.Length)
            Dim Cevap16 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap16(1024) = -1
                    SerialPort.Read(Cevap16, 0, Cevap16.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut17 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut17, 0, Komut17.Length)
            Dim Cevap17 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap17(1024) = -1
                    SerialPort.Read(Cevap17, 0, Cevap17.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut18 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut18, 0, Komut18.Length)
            Dim Cevap18 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap18(1024) = -1
                    SerialPort.Read(Cevap18, 0, Cevap18.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut19 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut19, 0, Komut19.Length)
            Dim Cevap19 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap19(1024) = -1
                    SerialPort.Read(Cevap19, 0, Cevap19.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Because only an exception ends each drain loop, every command waits at least one
            ' ReadTimeout of silence when ReadTimeout is finite. With a 500 ms timeout, the
            ' forty-four commands add at least 22 seconds, during which the form does not respond.
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut20 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut20, 0, Komut20.Length)
            Dim Cevap20 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap20(1024) = -1
                    SerialPort.Read(Cevap20, 0, Cevap20.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut21 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut21, 0, Komut21.Length)
            Dim Cevap21 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap21(1024) = -1
                    SerialPort.Read(Cevap21, 0, Cevap21.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut22 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut22, 0, Komut22.Length)
            Dim Cevap22 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap22(1024) = -1
                    SerialPort.Read(Cevap22, 0, Cevap22.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut23 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut23, 0, Komut23.Length)
            Dim Cevap23 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap23(1024) = -1
                    SerialPort.Read(Cevap23, 0, Cevap23.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut24 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut24, 0, Komut24.Length)
            Dim Cevap24 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap24(1024) = -1
                    SerialPort.Read(Cevap24, 0, Cevap24.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut25 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut25, 0, Komut25.Length)
            Dim Cevap25 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap25(1024) = -1
                    SerialPort.Read(Cevap25, 0, Cevap25.Length)
                Loop
            Catch ex As Exception
            End Try
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut26 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut26, 0, Komut26.Length)
            Dim Cevap26 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap26(1024) = -1
                    SerialPort.Read(Cevap26, 0, Cevap26.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut27 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut27, 0, Komut27.Length)
            Dim Cevap27 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap27(1024) = -1
                    SerialPort.Read(Cevap27, 0, Cevap27.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut28 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut28, 0, Komut28.Length)
            Dim Cevap28 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap28(1024) = -1
                    SerialPort.Read(Cevap28, 0, Cevap28.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut29 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut29, 0, Komut29.Length)
            Dim Cevap29 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap29(1024) = -1
                    SerialPort.Read(Cevap29, 0, Cevap29.Length)
                Loop
            Catch ex As Exception
            End Try
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut30 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut30, 0, Komut30.Length)
            Dim Cevap30 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap30(1024) = -1
                    SerialPort.Read(Cevap30, 0, Cevap30.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut31 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut31, 0, Komut31.Length)
            Dim Cevap31 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap31(1024) = -1
                    SerialPort.Read(Cevap31, 0, Cevap31.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut32 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut32, 0, Komut32.Length)
            Dim Cevap32 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap32(1024) = -1
                    SerialPort.Read(Cevap32, 0, Cevap32.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut33 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut33, 0, Komut33.Length)
            Dim Cevap33 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap33(1024) = -1
                    SerialPort.Read(Cevap33, 0, Cevap33.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut34 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut34, 0, Komut34.Length)
            Dim Cevap34 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap34(1024) = -1
                    SerialPort.Read(Cevap34, 0, Cevap34.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Another progress step after Komut34. The steps come every two to five commands
            ' rather than at a fixed spacing.
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut35 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut35, 0, Komut35.Length)
            Dim Cevap35 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap35(1024) = -1
                    SerialPort.Read(Cevap35, 0, Cevap35.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut36 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut36, 0, Komut36.Length)
            Dim Cevap36 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap36(1024) = -1
                    SerialPort.Read(Cevap36, 0, Cevap36.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut37 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut37, 0, Komut37.Length)
            Dim Cevap37 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap37(1024) = -1
                    SerialPort.Read(Cevap37, 0, Cevap37.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut38 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut38, 0, Komut38.Length)
            Dim Cevap38 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap38(1024) = -1
                    SerialPort.Read(Cevap38, 0, Cevap38.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut39 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut39, 0, Komut39.Length)
            Dim Cevap39 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap39(1024) = -1
                    SerialPort.Read(Cevap39, 0, Cevap39.Length)
                Loop
            Catch ex As Exception
            End Try
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut40 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut40, 0, Komut40.Length)
            Dim Cevap40 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap40(1024) = -1
                    SerialPort.Read(Cevap40, 0, Cevap40.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut41 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut41, 0, Komut41.Length)
            Dim Cevap41 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap41(1024) = -1
                    SerialPort.Read(Cevap41, 0, Cevap41.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut42 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            SerialPort.Write(Komut42, 0, Komut42.Length)
            Dim Cevap42 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap42(1024) = -1
                    SerialPort.Read(Cevap42, 0, Cevap42.Length)
                Loop
            Catch ex As Exception
            End Try
            ProgressBar4.Value = ProgressBar4.Value + 1

            Dim Komut43 As Byte() = {&H10, &H5A, &H1, &H5B, &H16}
            SerialPort.Write(Komut43, 0, Komut43.Length)
            Dim Cevap43 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap43(1024) = -1
                    SerialPort.Read(Cevap43, 0, Cevap43.Length)
                Loop
            Catch ex As Exception
            End Try

            Dim Komut44 As Byte() = {&H10, &H7A, &H1, &H7B, &H16}
            ' Komut44, a &H7A frame, is the last command. The second frame's settings are read
            ' from the controls only after it.
            SerialPort.Write(Komut44, 0, Komut44.Length)
            Dim Cevap44 As Byte() = New Byte(1024) {}
            Try
                Do Until Cevap44(1024) = -1
                    SerialPort.Read(Cevap44, 0, Cevap44.Length)
                Loop
            Catch ex As Exception
            End Try

            '##################################################################################
            If RadioButton12.Checked = True Then
                RadioButton12Deger = "&H" & "1"
            Else
                RadioButton12Deger = "&H" & "2"
            End If

            ' Sayi and ToplamSayi go back to 0 so the second sum counts only the second frame's
            ' fields. The first frame needs nothing more from them.
            Sayi = 0
            ToplamSayi = 0
            ' toplam5 now does the prefix stripping that toplam3 did for the first frame. The
            ' radio value goes into record &H1E.
            toplam5.Text = RadioButton12Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown19.Value)
            ' NumericUpDown19 is not scaled and is split over two bytes in record &H1F. Only the
            ' short and three-digit cases are handled, so the value has to stay at or below 4095
            ' (&HFFF) for both strings to be set. For 300, Hex gives "12C", high "&H1" and low
            ' "&H2C".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown19Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown19Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown19Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown19Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown19Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi

            atemp.Text = CStr(NumericUpDown17.Value)
            ' NumericUpDown17 is scaled by 100 into one byte in record &H20, so it can be at most
            ' 2.55, and the scaled value enters the sum.
            atemp1.Text = CStr(100 * CDbl(atemp.Text))
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown17Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi

            '######################################################################################
            If RadioButton18.Checked = True Then
                ' One-or-two radio value for record &H22; no record &H21 is built.
                RadioButton18Deger = "&H" & "1"
            Else
                RadioButton18Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton18Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown26.Value)
            ' NumericUpDown26 is unscaled, one byte, 0 to 255, record &H23.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown26Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown25.Value)
            ' NumericUpDown25 is scaled by 100 into one byte in record &H24: 2.55 gives 255,
            ' "&HFF", the largest that fits.
            atemp1.Text = CStr(100 * NumericUpDown25.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown25Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi

            '######################################################################################
            If ListBox9.TopIndex = 0 Then
                ' TopIndex 0 to 5 gives 1 to 6 for record &H25; any other value ends in the outer
                ' Catch, as with ListBox6.
                ListBox9Deger = "&H" & "1"
            End If
            If ListBox9.TopIndex = 1 Then
                ListBox9Deger = "&H" & "2"
            End If
            If ListBox9.TopIndex = 2 Then
                ListBox9Deger = "&H" & "3"
            End If
            If ListBox9.TopIndex = 3 Then
                ListBox9Deger = "&H" & "4"
            End If
            If ListBox9.TopIndex = 4 Then
                ListBox9Deger = "&H" & "5"
            End If
            If ListBox9.TopIndex = 5 Then
                ListBox9Deger = "&H" & "6"
            End If
            toplam5.Text = ListBox9Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown14.Value)
            ' NumericUpDown14 is scaled by 100 into two bytes in record &H26, up to 655.35. For
            ' 0.5 the scaled value is 50, Hex "32", which takes the short case: low "&H32", high
            ' "&H0".
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown14Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown14Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown14Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown14Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown14Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown14Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown14Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown14Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi

            '######################################################################################
            If RadioButton16.Checked = True Then
                ' One-or-two radio value for record &H27.
                RadioButton16Deger = "&H" & "1"
            Else
                RadioButton16Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton16Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown23.Value)
            ' NumericUpDown23 is unscaled, one byte, record &H28.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown23Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown22.Value)
            ' NumericUpDown22 is scaled by 100, one byte, record &H29, so at most 2.55.
            atemp1.Text = CStr(100 * NumericUpDown22.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown22Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################

            If ListBox8.TopIndex = 0 Then
                ' TopIndex mapping for record &H2A.
                ListBox8Deger = "&H" & "1"
            End If
            If ListBox8.TopIndex = 1 Then
                ListBox8Deger = "&H" & "2"
            End If
            If ListBox8.TopIndex = 2 Then
                ListBox8Deger = "&H" & "3"
            End If
            If ListBox8.TopIndex = 3 Then
                ListBox8Deger = "&H" & "4"
            End If
            If ListBox8.TopIndex = 4 Then
                ListBox8Deger = "&H" & "5"
            End If
            If ListBox8.TopIndex = 5 Then
                ListBox8Deger = "&H" & "6"
            End If
            toplam5.Text = ListBox8Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown24.Value)
            ' NumericUpDown24 is scaled and split for record &H2B. A value of 2.56 becomes 256,
            ' Hex "100", so the high string is "&H1" and the low pair "00" is trimmed to "&H0".
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            '######################################################################################
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown24Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown24Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown24Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown24Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown24Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown24Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown24Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown24Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################

            If RadioButton14.Checked = True Then
                ' One-or-two radio value for record &H2C.
                RadioButton14Deger = "&H" & "1"
            Else
                RadioButton14Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton14Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi

            '######################################################################################
            atemp.Text = CStr(NumericUpDown20.Value)
            ' NumericUpDown20 is handled like NumericUpDown19: unscaled, two bytes, up to 4095,
            ' record &H2D. For 4095, Hex "FFF" gives high "&HF" and low "&HFF".
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown20Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown20Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown20Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown20Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown20Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown18.Value)
            ' NumericUpDown18 is scaled by 100 into one byte in record &H2E.
            atemp1.Text = CStr(100 * CDbl(atemp.Text))
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown18Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If RadioButton20.Checked = True Then
                ' One-or-two radio value for record &H30; no record &H2F is built.
                RadioButton20Deger = "&H" & "1"
            Else
                RadioButton20Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton20Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown29.Value)
            ' NumericUpDown29 is unscaled, one byte, record &H31.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown29Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown28.Value)
            ' NumericUpDown28 is scaled by 100, one byte, record &H32.
            atemp1.Text = CStr(100 * NumericUpDown28.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown28Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If ListBox10.TopIndex = 0 Then
                ' TopIndex mapping for record &H33.
                ListBox10Deger = "&H" & "1"
            End If
            If ListBox10.TopIndex = 1 Then
                ListBox10Deger = "&H" & "2"
            End If
            If ListBox10.TopIndex = 2 Then
                ListBox10Deger = "&H" & "3"
            End If
            If ListBox10.TopIndex = 3 Then
                ListBox10Deger = "&H" & "4"
            End If
            If ListBox10.TopIndex = 4 Then
                ListBox10Deger = "&H" & "5"
            End If
            If ListBox10.TopIndex = 5 Then
                ListBox10Deger = "&H" & "6"
            End If
            toplam5.Text = ListBox10Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown27.Value)
            ' NumericUpDown27 is scaled and split over two bytes, record &H34, up to 655.35.
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            '######################################################################################
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown27Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown27Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown27Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown27Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown27Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown27Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown27Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown27Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If RadioButton22.Checked = True Then
                ' One-or-two radio value for record &H35.
                RadioButton22Deger = "&H" & "1"
            Else
                RadioButton22Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton22Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown32.Value)
            ' NumericUpDown32 is unscaled, one byte, record &H36.
            atemp1.Text = Hex(atemp.Text)
            atemp2.Text = "&H" & atemp1.Text
            NumericUpDown32Deger = atemp2.Text
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown31.Value)
            ' NumericUpDown31 is scaled by 100, one byte, record &H37.
            atemp1.Text = CStr(100 * NumericUpDown31.Value)
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown31Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If ListBox11.TopIndex = 0 Then
                ' TopIndex mapping for record &H38.
                ListBox11Deger = "&H" & "1"
            End If
            If ListBox11.TopIndex = 1 Then
                ListBox11Deger = "&H" & "2"
            End If
            If ListBox11.TopIndex = 2 Then
                ListBox11Deger = "&H" & "3"
            End If
            If ListBox11.TopIndex = 3 Then
                ListBox11Deger = "&H" & "4"
            End If
            If ListBox11.TopIndex = 4 Then
                ListBox11Deger = "&H" & "5"
            End If
            If ListBox11.TopIndex = 5 Then
                ListBox11Deger = "&H" & "6"
            End If
            toplam5.Text = ListBox11Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            atemp.Text = CStr(NumericUpDown30.Value)
            ' NumericUpDown30 is scaled and split over two bytes, record &H39.
            atemp.Text = CStr(100 * CDbl(atemp.Text))
            '######################################################################################
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown30Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown30Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown30Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown30Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown30Alt = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown30Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown30Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown30Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            If RadioButton24.Checked = True Then
                ' One-or-two radio value for record &H3A.
                RadioButton24Deger = "&H" & "1"
            Else
                RadioButton24Deger = "&H" & "2"
            End If
            toplam5.Text = RadioButton24Deger
            toplam5.Text = toplam5.Text.Remove(0, 2)
            Sayi = CInt(toplam5.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################
            atemp.Text = CStr(NumericUpDown34.Value)
            ' NumericUpDown34 is handled like NumericUpDown19 and NumericUpDown20, unscaled with
            ' at most three hex digits, for record &H3B.
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                NumericUpDown34Alt = atemp2.Text
                atemp3.Text = "&H" & "0"
                NumericUpDown34Ust = "&H" & "0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                NumericUpDown34Ust = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    NumericUpDown34Alt = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                NumericUpDown34Alt = atemp5.Text
            End If
            Sayi = CInt(atemp.Text)
            ToplamSayi = ToplamSayi + Sayi
            ' The twelfth progress step comes here, before the last field is encoded.
            ProgressBar4.Value = ProgressBar4.Value + 1
            '######################################################################################

            atemp.Text = CStr(NumericUpDown33.Value)
            ' NumericUpDown33 is scaled by 100 into one byte in record &H3C. It is the last value
            ' added to the second sum.
            atemp1.Text = CStr(100 * CDbl(atemp.Text))
            atemp2.Text = Hex(atemp1.Text)
            atemp3.Text = "&H" & atemp2.Text
            NumericUpDown33Deger = atemp3.Text
            Sayi = CInt(atemp1.Text)
            ToplamSayi = ToplamSayi + Sayi
            '######################################################################################

            toplam6.Text = CStr(ToplamSayi)
            ' toplam6 shows the second sum in decimal and toplam5 in "&H" hex, and toplam6a
            ' receives the copy that is reduced below.
            toplam5.Text = Hex(toplam6.Text)
            toplam5.Text = "&H" & toplam5.Text
            toplam6a.Text = toplam6.Text

            ' Subtracting 255 until the value is at most 450 leaves any sum above 450 between 196
            ' and 450. A sum of 1000 steps through 745 and 490 and stops at 235; a smaller sum is
            ' left unchanged.
            While CDbl(toplam6a.Text) > 450
                toplam6a.Text = CStr(CDbl(toplam6a.Text) - 255)
            End While
            ' Here 235 - 195 = 40, so any sum above 450 gives a base from 1 to 255. A sum of 195
            ' or less gives 0 or a negative base, which the low-byte mask in the scans still turns
            ' into a byte.
            CrcFark2 = CInt(CDbl(toplam6a.Text) - 195)
            toplam6aaa.Text = CStr(CrcFark2)
            CrcTaban2 = CrcFark2
            ' Hex of a negative Integer gives eight digits, so -5 shows as "FFFFFFFB"; this
            ' affects only the display.
            toplam6aa.Text = Hex(CrcTaban2)
            CrcDeger2 = CStr(CrcTaban2 + 4)
            CrcDeger2 = CStr(CDbl(CrcDeger2) + 1)
            Sayac = 0

            '#####################################################################################################################
            ProgressBar4.Value = ProgressBar4.Value + 1
            ' A separate buffer keeps the first frame's answer from ending this search early. It
            ' too starts as zeros, so the downward scan sends at least once.
            Dim AyarCevap2 As Byte() = New Byte(1024) {}

            ' The search is the same two-scan search as for the first frame, but with 136
            ' tries per scan. It runs down from CrcTaban2 + 4 to CrcTaban2 - 131, then up from
            ' CrcTaban2 + 5 to CrcTaban2 + 140. Each candidate is kept to its low byte, so it
            ' always fits a byte.
            Do While Hex(AyarCevap2(0)) <> "10" And Sayac < 136
                Sayac = Sayac + 1
                CrcDeger2 = CStr(CDbl(CrcDeger2) - 1)
                CrcDeger2 = Hex(CrcDeger2 And &HFF)
                CrcDeger2 = "&H" & CrcDeger2

                '###################################################################################################################################################################################

                Dim Ayarlar1 As Byte() = {&H68, &HE8, &HE8, &H68, &H53, &H1, &HFF, &HD0,
                    &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, &HD, &HA,
                    &H56, &H30, &H32, &H2E, &H31, &H35, &HD, &HA,
                    &H1E, &H0, &H1, CByte(RadioButton12Deger), &H0, &HD, &HA,
                    &H1F, &H0, &H1, CByte(NumericUpDown19Alt), CByte(NumericUpDown19Ust), &HD, &HA,
                    &H20, &H0, &H1, CByte(NumericUpDown17Deger), &H0, &HD, &HA,
                    &H22, &H0, &H1, CByte(RadioButton18Deger), &H0, &HD, &HA,
                    &H23, &H0, &H1, CByte(NumericUpDown26Deger), &H0, &HD, &HA,
                    &H24, &H0, &H1, CByte(NumericUpDown25Deger), &H0, &HD, &HA,
                    &H25, &H0, &H1, CByte(ListBox9Deger), &H0, &HD, &HA,
                    &H26, &H0, &H1, CByte(NumericUpDown14Alt), CByte(NumericUpDown14Ust), &HD, &HA,
                    &H27, &H0, &H1, CByte(RadioButton16Deger), &H0, &HD, &HA,
                    &H28, &H0, &H1, CByte(NumericUpDown23Deger), &H0, &HD, &HA,
                    &H29, &H0, &H1, CByte(NumericUpDown22Deger), &H0, &HD, &HA,
                    &H2A, &H0, &H1, CByte(ListBox8Deger), &H0, &HD, &HA,
                    &H2B, &H0, &H1, CByte(NumericUpDown24Alt), CByte(NumericUpDown24Ust), &HD, &HA,
                    &H2C, &H0, &H1, CByte(RadioButton14Deger), &H0, &HD, &HA,
                    &H2D, &H0, &H1, CByte(NumericUpDown20Alt), CByte(NumericUpDown20Ust), &HD, &HA,
                    &H2E, &H0, &H1, CByte(NumericUpDown18Deger), &H0, &HD, &HA,
                    &H30, &H0, &H1, CByte(RadioButton20Deger), &H0, &HD, &HA,
                    &H31, &H0, &H1, CByte(NumericUpDown29Deger), &H0, &HD, &HA,
                    &H32, &H0, &H1, CByte(NumericUpDown28Deger), &H0, &HD, &HA,
                    &H33, &H0, &H1, CByte(ListBox10Deger), &H0, &HD, &HA,
                    &H34, &H0, &H1, CByte(NumericUpDown27Alt), CByte(NumericUpDown27Ust), &HD, &HA,
                    &H35, &H0, &H1, CByte(RadioButton22Deger), &H0, &HD, &HA,
                    &H36, &H0, &H1, CByte(NumericUpDown32Deger), &H0, &HD, &HA,
                    &H37, &H0, &H1, CByte(NumericUpDown31Deger), &H0, &HD, &HA,
                    &H38, &H0, &H1, CByte(ListBox11Deger), &H0, &HD, &HA,
                    &H39, &H0, &H1, CByte(NumericUpDown30Alt), CByte(NumericUpDown30Ust), &HD, &HA,
                    &H3A, &H0, &H1, CByte(RadioButton24Deger), &H0, &HD, &HA,
                    &H3B, &H0, &H1, CByte(NumericUpDown34Alt), CByte(NumericUpDown34Ust), &HD, &HA,
                    &H3C, &H0, &H1, CByte(NumericUpDown33Deger), &H0, &HD, &HA,
                    &H3E, &H0, &H1, &H2, &H0, &HD, &HA,
                    CByte(CrcDeger2), &H16}
                ' This frame uses the same layout as the first, with 30 records. &HE8 is 232,
                ' which equals 22 + 30 × 7, the count of bytes between the second &H68 and the
                ' candidate. The identifiers run from &H1E to &H3E without &H21, &H2F and &H3D.
                ' The final &H3E record sends a fixed 2 that no control sets and the sum does not
                ' include.
                SerialPort.Write(Ayarlar1, 0, Ayarlar1.Length)

                ' Same 200 ms wait as for the first frame before AyarCevap2 is handed to ReadReply
                ' and tested by the loop condition.
                Thread.Sleep(200)
                ReadReply(AyarCevap2)
            Loop

            ' If the downward scan was answered, AyarCevap2(0) already reads &H10 and the upward
            ' loop sends nothing.
            Sayac = 0
            CrcDeger2 = CStr(CrcTaban2 + 4)

            Do While Hex(AyarCevap2(0)) <> "10" And Sayac < 136
                Sayac = Sayac + 1
                CrcDeger2 = CStr(CDbl(CrcDeger2) + 1)
                CrcDeger2 = Hex(CrcDeger2 And &HFF)
                CrcDeger2 = "&H" & CrcDeger2

                '###################################################################################################################################################################################

                Dim Ayarlar1 As Byte() = {&H68, &HE8, &HE8, &H68, &H53, &H1, &HFF, &HD0,
                    &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, &HD, &HA,
                    &H56, &H30, &H32, &H2E, &H31, &H35, &HD, &HA,
                    &H1E, &H0, &H1, CByte(RadioButton12Deger), &H0, &HD, &HA,
                    &H1F, &H0, &H1, CByte(NumericUpDown19Alt), CByte(NumericUpDown19Ust), &HD, &HA,
                    &H20, &H0, &H1, CByte(NumericUpDown17Deger), &H0, &HD, &HA,
                    &H22, &H0, &H1, CByte(RadioButton18Deger), &H0, &HD, &HA,
                    &H23, &H0, &H1, CByte(NumericUpDown26Deger), &H0, &HD, &HA,
                    &H24, &H0, &H1, CByte(NumericUpDown25Deger), &H0, &HD, &HA,
                    &H25, &H0, &H1, CByte(ListBox9Deger), &H0, &HD, &HA,
                    &H26, &H0, &H1, CByte(NumericUpDown14Alt), CByte(NumericUpDown14Ust), &HD, &HA,
                    &H27, &H0, &H1, CByte(RadioButton16Deger), &H0, &HD, &HA,
                    &H28, &H0, &H1, CByte(NumericUpDown23Deger), &H0, &HD, &HA,
                    &H29, &H0, &H1, CByte(NumericUpDown22Deger), &H0, &HD, &HA,
                    &H2A, &H0, &H1, CByte(ListBox8Deger), &H0, &HD, &HA,
                    &H2B, &H0, &H1, CByte(NumericUpDown24Alt), CByte(NumericUpDown24Ust), &HD, &HA,
                    &H2C, &H0, &H1, CByte(RadioButton14Deger), &H0, &HD, &HA,
                    &H2D, &H0, &H1, CByte(NumericUpDown20Alt), CByte(NumericUpDown20Ust), &HD, &HA,
                    &H2E, &H0, &H1, CByte(NumericUpDown18Deger), &H0, &HD, &HA,
                    &H30, &H0, &H1, CByte(RadioButton20Deger), &H0, &HD, &HA,
                    &H31, &H0, &H1, CByte(NumericUpDown29Deger), &H0, &HD, &HA,
                    &H32, &H0, &H1, CByte(NumericUpDown28Deger), &H0, &HD, &HA,
                    &H33, &H0, &H1, CByte(ListBox10Deger), &H0, &HD, &HA,
                    &H34, &H0, &H1, CByte(NumericUpDown27Alt), CByte(NumericUpDown27Ust), &HD, &HA,
                    &H35, &H0, &H1, CByte(RadioButton22Deger), &H0, &HD, &HA,
                    &H36, &H0, &H1, CByte(NumericUpDown32Deger), &H0, &HD, &HA,
                    &H37, &H0, &H1, CByte(NumericUpDown31Deger), &H0, &HD, &HA,
                    &H38, &H0, &H1, CByte(ListBox11Deger), &H0, &HD, &HA,
                    &H39, &H0, &H1, CByte(NumericUpDown30Alt), CByte(NumericUpDown30Ust), &HD, &HA,
                    &H3A, &H0, &H1, CByte(RadioButton24Deger), &H0, &HD, &HA,
                    &H3B, &H0, &H1, CByte(NumericUpDown34Alt), CByte(NumericUpDown34Ust), &HD, &HA,
                    &H3C, &H0, &H1, CByte(NumericUpDown33Deger), &H0, &HD, &HA,
                    &H3E, &H0, &H1, &H2, &H0, &HD, &HA,
                    CByte(CrcDeger2), &H16}
                ' This second copy of the frame must match the downward scan's copy byte for byte,
                ' or the two scans would try candidates for different frames.
                SerialPort.Write(Ayarlar1, 0, Ayarlar1.Length)

                Thread.Sleep(200)
                ReadReply(AyarCevap2)
            Loop
            ' Normal end: the progress bar is reset and the port closed before the controls are
            ' re-enabled.
            ProgressBar4.Visible = False
            ProgressBar4.Value = 0
            SerialPort.Close()


            Timer1.Enabled = True
            ' After any completed send Button9 becomes available and Button7 stays disabled,
            ' whether or not the device accepted the frames.
            Button9.Enabled = True
            Button7.Enabled = False
            ' Both frames are always sent. This check reports failure when either frame's two
            ' scans used all their tries without a reply whose first byte was &H10.
            If Hex(AyarCevap1(0)) <> "10" Or Hex(AyarCevap2(0)) <> "10" Then
                MsgBox("Röle ayarları onaylamadı. Ayarlar gönderilemedi.", , "Örnek Teknik")
            End If

        Catch ex As Exception
            ' Any exception after the port opened lands here. That includes CByte overflows
            ' and Remove errors caused by out-of-range settings, not only a lost link. Unlike
            ' the normal end, this path does not re-enable Timer1.
            ClosePortAfterFailure()
            ProgressBar4.Visible = False
            ProgressBar4.Value = 0
            Button7.Enabled = False
            ' Unlike a failed open, this path also disables Button8, marks the link as lost in
            ' Label196 and shows GroupBox47. The message tells the user to restart the program and
            ' to save the settings first.
            Button8.Enabled = False
            Label196.Text = "Bağlantı Koptu."
            MsgBox("Ayarlar röleye gönderilirken bağlantı koptu. Ayarlar hazırlanamadı." & vbLf & vbLf & "Yazılımın kapatılıp yeniden açılması gerekiyor;" & vbLf & "Ayarlar kaydedilmediyse, kapatılmadan önce kaydedilebilinir.", , "Örnek Teknik")
            GroupBox47.Visible = True

        End Try
    End Sub

    ' Ayarların verildiği program bloğudur. Roleye gönderilecek veriler arasında dönüşümler yapılarak roleye gönderme işlemi halledilir.

End Class
