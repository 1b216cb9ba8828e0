Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Click handler that does the whole send on the UI thread. It opens SerialPort and sends a
    ''' fixed run of five-byte and long frames, each followed by a drain read. It then builds one
    ''' settings frame from the form's controls and resends it with changing checksum candidates
    ''' until the reply's first byte is &amp;H10 or the tries run out. Finally it sends a second
    ''' fixed run and closes the port. The port must be closed on entry, because Open is called with
    ''' no check.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The outer Try covers everything after the inner one: every Write, every setting
        ' conversion and every progress step. A throw anywhere past Open skips the normal end, so
        ' the Close near the bottom is not reached and the outer Catch is the only cleanup.
        Try
            ' The inner Try keeps a failed connection apart from a failure in mid-exchange. It
            ' wraps Open, the button and bar changes and the first progress step, and its Catch
            ' returns the form to idle instead of locking it.
            Try
                ' Timer1 stays off for the whole exchange. Only the Open-failure path and the
                ' normal end turn it back on.
                Timer1.Enabled = False
                ' Open throws if the port cannot be opened or is already open, for example after
                ' an earlier send that ended in the outer Catch. In every such case control moves
                ' to the inner Catch before anything is written.
                SerialPort.Open()
                ' Disabled before any byte goes out. On the normal path it stays disabled
                ' afterwards; only the inner Catch turns it back on.
                Button6.Enabled = False
                ProgressBar3.Visible = True
                ' The handler increments ProgressBar3.Value 21 times in total. Starting from
                ' 0, Maximum must be at least 21, or the assignment throws and the send ends
                ' in the outer Catch.
                ProgressBar3.Value += 1

            Catch ex As Exception
                ' Only a failure of Open lands here. The idle state is restored (timer on,
                ' button enabled, bar hidden at 0), and the handler exits before any byte is
                ' sent.
                Timer1.Enabled = True
                ' These lines undo the three visible changes made before Open failed, so a second
                ' click starts from the same state as the first.
                ProgressBar3.Visible = False
                ProgressBar3.Value = 0
                Button6.Enabled = True
                ' The message box is modal and holds the handler until the user dismisses it. Exit
                ' Sub follows, and no Close is needed because the port never opened.
                MsgBox("Röle, bilgisayara bağlı değil.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
                Exit Sub
            End Try
            ' komut is the send buffer for every five-byte frame. Its elements are rewritten one
            ' by one before each Write rather than reallocated. Bytes 0 and 4 are 16 and &H16 in
            ' every short frame, so only bytes 1 and 3 really change between codes 64, 90 and 122.
            Dim komut(4) As Byte 'Cevir
            ' Five-byte frames are 16, a code byte, 1, the sum of the two bytes before it,
            ' then &H16. Here 64 + 1 = 65, and below 90 + 1 = 91 and 122 + 1 = 123. Changing
            ' the code byte means changing byte 3 to match.
            komut(0) = 16
            komut(1) = 64
            komut(2) = 1
            komut(3) = 65
            komut(4) = &H16
            ' Write sends komut.Length bytes from offset 0, so the count follows whatever array
            ' komut points at: 5 here, and 21, 20 or 15 after the long-frame assignments below.
            SerialPort.Write(komut, 0, komut.Length)
            ' A bound of 1024 gives 1025 elements, so index 1024, the one the loop tests, is
            ' the last byte of the buffer.
            Dim bellek(1024) As Byte
            ' Each drain has its own Try. An exception from Read, such as a timeout when
            ' ReadTimeout is set, ends only that drain, and the sequence goes on with the next
            ' Write.
            Try
                ' A Byte is never -1, so this condition is always true, and the loop ends only
                ' when Read throws. How long that takes depends on the port's ReadTimeout:
                ' with none set, Read blocks until bytes arrive. The empty Catch swallows the
                ' exception, whatever it is, so a Read failure here never reaches the outer
                ' handler. The reply is read into a fresh buffer and never inspected. The same
                ' holds for every drain loop in this handler.
                Do While bellek(1024) <> -1
                    ' Each Read starts filling at index 0 and may return fewer bytes than asked
                    ' for. The count it returns is ignored, so later calls overwrite earlier
                    ' bytes. The buffer is declared just before its loop and is not used after it.
                    SerialPort.Read(bellek, 0, bellek.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            ' Second short frame: code 122 with 123 in the checksum position. From here the fixed
            ' sequence alternates this frame with the code 90 frame, each with its own drain loop
            ' and its own fresh 1025-byte buffer.
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek2(1024) As Byte
            Try
                Do While bellek2(1024) <> -1
                    SerialPort.Read(bellek2, 0, bellek2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            ' Code 90 frame, checksum 91. Apart from the buffer name, each later copy of this
            ' block is identical: the same five bytes, the same Write and the same drain.
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek25(1024) As Byte
            Try
                Do While bellek25(1024) <> -1
                    SerialPort.Read(bellek25, 0, bellek25.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 2 of the 21 progress steps. Steps sit between groups of frames, not after each
            ' frame, so the bar does not match the exact count of frames sent.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek52(1024) As Byte
            Try
                Do While bellek52(1024) <> -1
                    SerialPort.Read(bellek52, 0, bellek52.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek4(1024) As Byte
            Try
                Do While bellek4(1024) <> -1
                    SerialPort.Read(bellek4, 0, bellek4.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek6(1024) As Byte
            Try
                Do While bellek6(1024) <> -1
                    SerialPort.Read(bellek6, 0, bellek6.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek5(1024) As Byte
            Try
                Do While bellek5(1024) <> -1
                    SerialPort.Read(bellek5, 0, bellek5.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Long frames repeat the count of bytes between the second &H68 and the checksum
            ' in bytes 1 and 2. Here that count is 15, giving 4 + 15 + 2 = 21 elements. The
            ' second-last byte is the sum of those bytes modulo 256.
            Dim sifirlakomut As Byte() = New Byte(20) {&H68, 15, 15, &H68, &H73, 1, &H6, &H81, &H8, 1, &HFF, 0, &H70, &H17, &H30, &HF, &H6, &H8, &HB, &HE2, &H16}
            ' Arrays are reference types, so komut and sifirlakomut now point at the same
            ' 21-byte array. Writing into komut here would change sifirlakomut too.
            komut = sifirlakomut
            ' Sends all 21 bytes of the long frame through komut. Because komut and sifirlakomut
            ' share one array here, only the ReDim further down separates them again.
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek9(1024) As Byte
            Try
                Do While bellek9(1024) <> -1
                    SerialPort.Read(bellek9, 0, bellek9.Length)
                Loop
            Catch ex As Exception
            End Try
            ' ReDim gives komut a fresh five-element array. Without it, the assignments below
            ' would overwrite the first five bytes of the long frame, and Write would still
            ' send komut.Length = 21 bytes.
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek44(1024) As Byte
            Try
                Do While bellek44(1024) <> -1
                    SerialPort.Read(bellek44, 0, bellek44.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 3 of 21, taken after the 21-byte frame and the code 90 frame that follows it.
            ProgressBar3.Value += 1
            ' Same rule as the other long frames: length byte &HE = 14 gives 4 + 14 + 2 = 20
            ' elements, and the checksum &H80 is the sum of those 14 bytes modulo 256.
            sifirlakomut = {&H68, &HE, &HE, &H68, &H73, 1, &HFF, &HB4, &H52, &H45, &H41, &H44, &H43, &H4F, &H4E, &H46, 13, 10, &H80, &H16}
            ' komut now points at the new 20-byte array, so the Write below sends 20 bytes.
            komut = sifirlakomut
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek47(1024) As Byte
            Try
                Do While bellek47(1024) <> -1
                    SerialPort.Read(bellek47, 0, bellek47.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Needed again because komut still shares the 20-byte array. Without it the next five
            ' assignments would overwrite that array's first bytes, and the Write would send all
            ' 20.
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek1(1024) As Byte
            Try
                Do While bellek1(1024) <> -1
                    SerialPort.Read(bellek1, 0, bellek1.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Checksum check for this frame: &H73 + 1 + 7 + &H81 + 9 + 1 + &HFF + 0 + &H88 =
            ' 653, and 653 mod 256 = 141 = &H8D. The length byte 9 gives 4 + 9 + 2 = 15
            ' elements.
            sifirlakomut = {&H68, 9, 9, &H68, &H73, 1, &H7, &H81, 9, 1, &HFF, 0, &H88, &H8D, &H16}
            komut = sifirlakomut
            ' Sends 15 bytes; the count again follows komut.Length.
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek20(1024) As Byte
            Try
                Do While bellek20(1024) <> -1
                    SerialPort.Read(bellek20, 0, bellek20.Length)
                Loop
            Catch ex As Exception
            End Try
            ' komut is back to five elements, and stays that way through the rest of this sequence
            ' and both checksum scans.
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek17(1024) As Byte
            Try
                Do While bellek17(1024) <> -1
                    SerialPort.Read(bellek17, 0, bellek17.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek23(1024) As Byte
            Try
                Do While bellek23(1024) <> -1
                    SerialPort.Read(bellek23, 0, bellek23.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek16(1024) As Byte
            Try
                Do While bellek16(1024) <> -1
                    SerialPort.Read(bellek16, 0, bellek16.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 4 of 21. The fixed part before the settings holds steps 2 to 10; step 11 comes
            ' only after the checksum estimate.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek22(1024) As Byte
            Try
                Do While bellek22(1024) <> -1
                    SerialPort.Read(bellek22, 0, bellek22.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek24(1024) As Byte
            Try
                Do While bellek24(1024) <> -1
                    SerialPort.Read(bellek24, 0, bellek24.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek26(1024) As Byte
            Try
                Do While bellek26(1024) <> -1
                    SerialPort.Read(bellek26, 0, bellek26.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek27(1024) As Byte
            Try
                Do While bellek27(1024) <> -1
                    SerialPort.Read(bellek27, 0, bellek27.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 5 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek28(1024) As Byte
            Try
                Do While bellek28(1024) <> -1
                    SerialPort.Read(bellek28, 0, bellek28.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek29(1024) As Byte
            Try
                Do While bellek29(1024) <> -1
                    SerialPort.Read(bellek29, 0, bellek29.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek30(1024) As Byte
            Try
                Do While bellek30(1024) <> -1
                    SerialPort.Read(bellek30, 0, bellek30.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek31(1024) As Byte
            Try
                Do While bellek31(1024) <> -1
                    SerialPort.Read(bellek31, 0, bellek31.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek32(1024) As Byte
            Try
                Do While bellek32(1024) <> -1
                    SerialPort.Read(bellek32, 0, bellek32.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek33(1024) As Byte
            Try
                Do While bellek33(1024) <> -1
                    SerialPort.Read(bellek33, 0, bellek33.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 6 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek34(1024) As Byte
            Try
                Do While bellek34(1024) <> -1
                    SerialPort.Read(bellek34, 0, bellek34.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek35(1024) As Byte
            Try
                Do While bellek35(1024) <> -1
                    SerialPort.Read(bellek35, 0, bellek35.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek36(1024) As Byte
            Try
                Do While bellek36(1024) <> -1
                    SerialPort.Read(bellek36, 0, bellek36.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek37(1024) As Byte
            Try
                Do While bellek37(1024) <> -1
                    SerialPort.Read(bellek37, 0, bellek37.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 7 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek38(1024) As Byte
            Try
                Do While bellek38(1024) <> -1
                    SerialPort.Read(bellek38, 0, bellek38.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek39(1024) As Byte
            Try
                Do While bellek39(1024) <> -1
                    SerialPort.Read(bellek39, 0, bellek39.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek40(1024) As Byte
            Try
                Do While bellek40(1024) <> -1
                    SerialPort.Read(bellek40, 0, bellek40.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek54(1024) As Byte
            Try
                Do While bellek54(1024) <> -1
                    SerialPort.Read(bellek54, 0, bellek54.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek55(1024) As Byte
            Try
                Do While bellek55(1024) <> -1
                    SerialPort.Read(bellek55, 0, bellek55.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 8 of 21.
            ProgressBar3.Value += 1
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek56(1024) As Byte
            Try
                Do While bellek56(1024) <> -1
                    SerialPort.Read(bellek56, 0, bellek56.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek57(1024) As Byte
            Try
                Do While bellek57(1024) <> -1
                    SerialPort.Read(bellek57, 0, bellek57.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek58(1024) As Byte
            Try
                Do While bellek58(1024) <> -1
                    SerialPort.Read(bellek58, 0, bellek58.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek59(1024) As Byte
            Try
                Do While bellek59(1024) <> -1
                    SerialPort.Read(bellek59, 0, bellek59.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek60(1024) As Byte
            Try
                Do While bellek60(1024) <> -1
                    SerialPort.Read(bellek60, 0, bellek60.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 9 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek61(1024) As Byte
            Try
                Do While bellek61(1024) <> -1
                    SerialPort.Read(bellek61, 0, bellek61.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek62(1024) As Byte
            Try
                Do While bellek62(1024) <> -1
                    SerialPort.Read(bellek62, 0, bellek62.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek63(1024) As Byte
            Try
                Do While bellek63(1024) <> -1
                    SerialPort.Read(bellek63, 0, bellek63.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 10 of 21, the last step inside the first fixed sequence.
            ProgressBar3.Value += 1
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek64(1024) As Byte
            Try
                Do While bellek64(1024) <> -1
                    SerialPort.Read(bellek64, 0, bellek64.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek65(1024) As Byte
            Try
                Do While bellek65(1024) <> -1
                    ' Last frame of the first fixed sequence. No setting control is read until
                    ' every frame above has been sent and drained.
                    SerialPort.Read(bellek65, 0, bellek65.Length)
                Loop
            Catch ex As Exception
            End Try
            '----------------------------------------------------------------------------
            Dim bsDeger As String
            ' Each setting is kept as text of the form "&H" plus hex digits so that CByte in the
            ' frame can convert it. The Dusuk and Yuksek pairs hold the low and high byte of one
            ' value. None of them is given a starting value here.
            Dim tasimaDusuk As String
            Dim tasimaYuksek As String
            Dim tasimaAralik As String
            Dim rYedekSet As String
            Dim rYedekReset As String
            Dim rezDusuk As String
            Dim rezYuksek As String
            Dim rezGucAcma1 As String
            Dim rezGucAcma2 As String
            Dim rezGucAcma3 As String
            Dim bobinSecim As String
            Dim bt5Secim As String
            Dim set4kDusuk As String, set4kYuksek As String
            Dim set4k2Dusuk As String, set4k2Yuksek As String
            Dim f2rDusuk As String, f2rYuksek As String
            Dim t2rDusuk As String, t2rYuksek As String
            Dim tBirebirDusuk As String, tBirebirYuksek As String
            Dim tRezDusuk As String, tRezYuksek As String
            Dim nBirebirDusuk As String, nBirebirYuksek As String
            Dim nRezDusuk As String, nRezYuksek As String
            Dim rBirebirDusuk As String, rBirebirYuksek As String
            ' Baslat collects the running total from which the first checksum candidate is
            ' derived. stemp holds each amount before it is added.
            Dim Baslat As Integer
            Dim stemp As Integer
            Dim number As Integer
            Dim sonuc As Integer
            ' dummy is a String that carries the current checksum candidate, sometimes as decimal
            ' text and sometimes as "&H" text. VB's implicit conversions let it take part in + and
            ' - in both forms.
            Dim dummy As String
            Dim i As Integer
            'Gercek toplam alma
            If RadioButton1.Checked Then 'Gecici bsDeger degiskenine toplama BS ekleme islemi icin toplama gore degeri veriyoruz.
                ' The settings frame sends this flag after tag 8 as the low byte, with a high byte
                ' of 0.
                bsDeger = "&H1"
            Else
                bsDeger = "&H2"
            End If
            ' toplam serves as scratch text. Each flag is written into it, stripped of its prefix
            ' and read back as a number. Only near the end does it receive the hexadecimal total.
            toplam.Text = bsDeger     'Secili olan BS degerini birebir aliyoruz.
            ' Removing "&H" and reading the rest as decimal works only because the flag is 1
            ' or 2, which is the same digit in both bases. The same holds for every
            ' single-digit flag added below.
            Baslat = CInt(toplam.Text.Remove(0, 2))
            '-------------------------
            '         toplamlari yap
            '-------------------------
            'Tasima oranı (%50,%70,%90)
            atemp.Text = NumericUpDown4.Value
            ' Hex turns the decimal text in atemp back into a number and returns uppercase hex
            ' digits with no leading zeros, so 50 becomes "32" and 300 becomes "12C". The atemp
            ' boxes hold the steps of these string splits.
            atemp1.Text = Hex(atemp.Text)
            ' Only a 2- or 3-digit hex value (16..4095) assigns tasimaDusuk, and only the
            ' 3-digit case assigns tasimaYuksek. Any other value leaves them without a value
            ' when the frame is built.
            If atemp1.Text.Length = 2 Then
                atemp2.Text = "&H" & atemp1.Text
                tasimaDusuk = atemp2.Text
            End If
            If atemp1.Text.Length = 3 Then
                ' For 3 digits, the first is the high byte and the next two are the low byte.
                ' For example, 300 is "12C", giving a high byte of &H1 and a low byte of &H2C.
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                ' This pair goes after tag 9 in the settings frame, low byte first, then high
                ' byte.
                tasimaYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                atemp5.Text = "&H" & atemp4.Text
                tasimaDusuk = atemp5.Text
            End If
            ' NumericUpDown4 adds its whole value to Baslat. Its bytes go separately into
            ' tasimaDusuk and tasimaYuksek.
            stemp = NumericUpDown4.Value
            ' Baslat grows by the whole setting, for example 300, not by its bytes &H1 + &H2C. The
            ' reduction further down explains why both give the same remainder.
            Baslat = Baslat + stemp
            'Tasima 50/200
            If ListBox1.TopIndex = 0 Then
                tasimaAralik = "&H1"
            Else
                tasimaAralik = "&H2"
            End If
            toplam.Text = tasimaAralik
            ' Remove(0, 2) drops the "&H" prefix and leaves "1" or "2". The implicit conversion to
            ' Integer then reads that as 1 or 2.
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            ' toplam2 shows the running total so far. Later totals below overwrite it.
            toplam2.Text = Baslat
            'R yedek set
            If NumericUpDown59.Value = 1 Then
                rYedekSet = "&H1"
            Else
                rYedekSet = "&H2"
            End If
            If NumericUpDown2.Value = 1 Then
                rYedekSet = "&H1"
            Else
                rYedekSet = "&H2"
            End If
            ' Tag 11 carries this flag, with a high byte of 0. Its digit, 1 or 2, is added to
            ' Baslat.
            toplam.Text = rYedekSet
            toplam.Text = toplam.Text.Remove(0, 2)
            stemp = toplam.Text
            Baslat = Baslat + stemp
            '--------------
            'R yedek reset
            If NumericUpDown59.Value = 1 Then
                rYedekReset = "&H1"
            Else
                rYedekReset = "&H2"
            End If
            If NumericUpDown1.Value = 1 Then
                rYedekReset = "&H1"
            Else
                rYedekReset = "&H2"
            End If
            ' Tag 12 carries this flag in the same way, with a high byte of 0.
            toplam.Text = rYedekReset
            toplam.Text = toplam.Text.Remove(0, 2)
            stemp = toplam.Text
            Baslat = Baslat + stemp
            '--------------
            atemp.Text = NumericUpDown3.Value
            atemp1.Text = Hex(atemp.Text)
            ' Under 3 hex digits (below 256), the value goes whole into the low byte and the
            ' high byte is &H0.
            If atemp1.Text.Length < 3 Then
                atemp2.Text = "&H" & atemp1.Text
                rezDusuk = atemp2.Text
                atemp3.Text = "&H0"
                rezYuksek = "&H0"
            End If
            If atemp1.Text.Length >= 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                rezYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                atemp5.Text = "&H" & atemp4.Text
                rezDusuk = atemp5.Text
            End If
            ' NumericUpDown3 adds its whole value, the same way as NumericUpDown4 above.
            stemp = NumericUpDown3.Value
            Baslat = Baslat + stemp
            ' Shows the running total again, now including NumericUpDown3.
            toplam2.Text = Baslat
            'REZ Guc Acma
            If ListBox4.TopIndex = 0 Then
                rezGucAcma1 = "&H2"
            Else
                rezGucAcma1 = "&H1"
            End If
            toplam.Text = rezGucAcma1
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            'REZ Guc Acma
            If ListBox3.TopIndex = 0 Then
                rezGucAcma2 = "&H1"
            Else
                rezGucAcma2 = "&H2"
            End If
            toplam.Text = rezGucAcma2
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            'REZ Guc Acma
            If ListBox5.TopIndex = 0 Then
                rezGucAcma3 = "&H1"
            Else
                rezGucAcma3 = "&H2"
            End If
            toplam.Text = rezGucAcma3
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            '-----
            'K3-K4 Bobin Seçim
            If RadioButton3.Checked Then
                bobinSecim = "&H1"
            Else
                bobinSecim = "&H2"
            End If
            toplam.Text = bobinSecim
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            'BT5
            If ListBox2.TopIndex = 0 Then
                bt5Secim = "&H1"
            Else
                bt5Secim = "&H2"
            End If
            toplam.Text = bt5Secim
            stemp = toplam.Text.Remove(0, 2)
            Baslat = Baslat + stemp
            ' 4K 1. SET 2.set
            atemp.Text = CheckBox297.Checked * -32768 + CheckBox274.Checked * -16384 + CheckBox254.Checked * -8192 + CheckBox270.Checked * -4096 + CheckBox253.Checked * -2048 + CheckBox298.Checked * -512 + CheckBox275.Checked * -256 + CheckBox272.Checked * -128 + CheckBox273.Checked * -64 + CheckBox271.Checked * -32 + CheckBox299.Checked * -16 + CheckBox276.Checked * -8 + CheckBox278.Checked * -4 + CheckBox279.Checked * -2 + CheckBox277.Checked * -1
            atemp1.Text = Hex(atemp.Text)
            ' Hex writes no leading zeros, so the digit count decides the split. Up to 2
            ' digits fit the low byte with a high byte of 0. With 3 digits, the first is the
            ' high byte. With 4, the digits split two and two: 32769 gives "8001", a high byte
            ' of &H80 and a low byte of &H1.
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                set4kDusuk = atemp2.Text
                atemp3.Text = "&H0"
                set4kYuksek = "&H0"
            End If
            ' Example for three digits: only CheckBox253 gives 2048 = "800". The high byte is &H8,
            ' and the low byte comes from "00".
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                set4kYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                ' "&H01" and "&H1" convert to the same byte, so dropping the leading 0 does
                ' not change what is sent.
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    set4kDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                set4kDusuk = atemp5.Text
            End If
            ' Four digits occur for masks of 4096 (&H1000) and above. The first two digits always
            ' form the high byte.
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                set4kYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    set4kDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                set4kDusuk = atemp5.Text
            End If
            ' The full mask value goes into Baslat, for example 32769 rather than &H80 + &H1.
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            ' Same scheme as the mask above, for a second group of boxes. A mask of 255 or
            ' less sends &H0 as its high byte.
            atemp.Text = CheckBox296.Checked * -32768 + CheckBox294.Checked * -8192 + CheckBox295.Checked * -4096 + CheckBox285.Checked * -2048 + CheckBox286.Checked * -1024 + CheckBox288.Checked * -512 + CheckBox287.Checked * -256 + CheckBox289.Checked * -128 + CheckBox290.Checked * -64 + CheckBox291.Checked * -32 + CheckBox293.Checked * -16 + CheckBox292.Checked * -8
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                set4k2Dusuk = atemp2.Text
                atemp3.Text = "&H0"
                set4k2Yuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                set4k2Yuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    set4k2Dusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                set4k2Dusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                set4k2Yuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    set4k2Dusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                set4k2Dusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'F2R 1.set 2.set
            atemp.Text = CheckBox267.Checked * -32768 + CheckBox244.Checked * -16384 + CheckBox224.Checked * -8192 + CheckBox240.Checked * -4096 + CheckBox223.Checked * -2048 + CheckBox268.Checked * -512 + CheckBox245.Checked * -256 + CheckBox242.Checked * -128 + CheckBox243.Checked * -64 + CheckBox241.Checked * -32 + CheckBox269.Checked * -16 + CheckBox246.Checked * -8 + CheckBox248.Checked * -4 + CheckBox249.Checked * -2 + CheckBox247.Checked * -1
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                f2rDusuk = atemp2.Text
                atemp3.Text = "&H0"
                f2rYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                f2rYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    f2rDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                f2rDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                f2rYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    f2rDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                f2rDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'T2R 1.set 2.set
            atemp.Text = CheckBox266.Checked * -32768 + CheckBox264.Checked * -8192 + CheckBox265.Checked * -4096 + CheckBox255.Checked * -2048 + CheckBox256.Checked * -1024 + CheckBox258.Checked * -512 + CheckBox257.Checked * -256 + CheckBox259.Checked * -128 + CheckBox260.Checked * -64 + CheckBox261.Checked * -32 + CheckBox263.Checked * -16 + CheckBox262.Checked * -8
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                t2rDusuk = atemp2.Text
                atemp3.Text = "&H0"
                t2rYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                t2rYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    t2rDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                t2rDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                t2rYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    t2rDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                t2rDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'T BIREBIR SET 1.SET 2.SET
            atemp.Text = CheckBox237.Checked * -32768 + CheckBox214.Checked * -16384 + CheckBox194.Checked * -8192 + CheckBox210.Checked * -4096 + CheckBox193.Checked * -2048 + CheckBox238.Checked * -512 + CheckBox215.Checked * -256 + CheckBox212.Checked * -128 + CheckBox213.Checked * -64 + CheckBox211.Checked * -32 + CheckBox239.Checked * -16 + CheckBox216.Checked * -8 + CheckBox218.Checked * -4 + CheckBox219.Checked * -2 + CheckBox217.Checked * -1
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                tBirebirDusuk = atemp2.Text
                atemp3.Text = "&H0"
                tBirebirYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                tBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    tBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                tBirebirDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                tBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    tBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                tBirebirDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'T REZ 1. SET 2.SET
            atemp.Text = CheckBox236.Checked * -32768 + CheckBox234.Checked * -8192 + CheckBox235.Checked * -4096 + CheckBox225.Checked * -2048 + CheckBox226.Checked * -1024 + CheckBox228.Checked * -512 + CheckBox227.Checked * -256 + CheckBox229.Checked * -128 + CheckBox230.Checked * -64 + CheckBox231.Checked * -32 + CheckBox233.Checked * -16 + CheckBox232.Checked * -8
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                tRezDusuk = atemp2.Text
                atemp3.Text = "&H0"
                tRezYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                tRezYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    tRezDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                tRezDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                tRezYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    tRezDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                tRezDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'N BIREBIR SET 1. SET 2.SET
            atemp.Text = CheckBox207.Checked * -32768 + CheckBox181.Checked * -16384 + CheckBox159.Checked * -8192 + CheckBox177.Checked * -4096 + CheckBox158.Checked * -2048 + CheckBox208.Checked * -512 + CheckBox182.Checked * -256 + CheckBox179.Checked * -128 + CheckBox180.Checked * -64 + CheckBox178.Checked * -32 + CheckBox209.Checked * -16 + CheckBox183.Checked * -8 + CheckBox185.Checked * -4 + CheckBox186.Checked * -2 + CheckBox184.Checked * -1
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                nBirebirDusuk = atemp2.Text
                atemp3.Text = "&H0"
                nBirebirYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                nBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    nBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                nBirebirDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                nBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    nBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                nBirebirDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'N REZ 1. SET 2.SET
            atemp.Text = CheckBox206.Checked * -32768 + CheckBox204.Checked * -8192 + CheckBox205.Checked * -4096 + CheckBox195.Checked * -2048 + CheckBox196.Checked * -1024 + CheckBox198.Checked * -512 + CheckBox197.Checked * -256 + CheckBox199.Checked * -128 + CheckBox200.Checked * -64 + CheckBox201.Checked * -32 + CheckBox203.Checked * -16 + CheckBox202.Checked * -8
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                nRezDusuk = atemp2.Text
                atemp3.Text = "&H0"
                nRezYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                nRezYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    nRezDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                nRezDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                nRezYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    nRezDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                nRezDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            Baslat = Baslat + stemp
            'R BIREBIR SET 1. SET 2.
            atemp.Text = CheckBox174.Checked * -32768 + CheckBox129.Checked * -16384 + CheckBox120.Checked * -8192 + CheckBox123.Checked * -4096 + CheckBox117.Checked * -2048 + CheckBox175.Checked * -512 + CheckBox130.Checked * -256 + CheckBox132.Checked * -128 + CheckBox133.Checked * -64 + CheckBox126.Checked * -32 + CheckBox176.Checked * -16 + CheckBox131.Checked * -8 + CheckBox135.Checked * -4 + CheckBox154.Checked * -2 + CheckBox134.Checked * -1
            atemp1.Text = Hex(atemp.Text)
            If atemp1.Text.Length <= 2 Then
                atemp2.Text = "&H" & atemp1.Text
                rBirebirDusuk = atemp2.Text
                atemp3.Text = "&H0"
                rBirebirYuksek = "&H0"
            End If
            If atemp1.Text.Length = 3 Then
                atemp2.Text = atemp1.Text.Substring(0, 1)
                atemp3.Text = "&H" & atemp2.Text
                rBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(1, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    rBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                rBirebirDusuk = atemp5.Text
            End If
            If atemp1.Text.Length = 4 Then
                atemp2.Text = atemp1.Text.Substring(0, 2)
                atemp3.Text = "&H" & atemp2.Text
                rBirebirYuksek = atemp3.Text
                atemp4.Text = atemp1.Text.Substring(2, 2)
                If atemp4.Text.Substring(0, 1) = "0" Then
                    atemp4.Text = atemp4.Text.Remove(0, 1)
                    atemp5.Text = "&H" & atemp4.Text
                    rBirebirDusuk = atemp5.Text
                End If
                atemp5.Text = "&H" & atemp4.Text
                rBirebirDusuk = atemp5.Text
            End If
            stemp = CInt(atemp.Text)
            ' Last addition. The eight masks alone can add at most 4 × 64511 + 4 × 49144 = 454620,
            ' on top of the two whole values and the flag digits.
            Baslat = Baslat + stemp
            '----------------------------
            toplam2.Text = Baslat
            ' toplam shows the raw total in hex. toplam2a is the working copy reduced below,
            ' and its Text is converted to a number for each comparison and subtraction.
            toplam.Text = Hex(toplam2.Text)
            toplam.Text = "&H" & toplam.Text     'Toplam alma bitisi toplam.text olarak son degeri veriyor.
            ' toplam2a starts with the same decimal text as toplam2. Only this copy is reduced.
            toplam2a.Text = toplam2.Text
            ' Subtracts 255 until the total is 382 or less. Any total above 382 ends in
            ' 128..382, so number lands in 1..255. For example, 600 becomes 345, and 345 - 127
            ' = 218. A total of 127 or less is left as is and gives zero or a negative number.
            Do While toplam2a.Text > 382
                ' Subtracting 255 rather than 256 keeps the total's remainder modulo 255. Since
                ' 256 leaves 1 modulo 255, a two-byte value and the sum of its bytes agree modulo
                ' 255: 300 = &H12C, and &H1 + &H2C = 45 = 300 - 255. With the largest mask total
                ' the loop runs about 1780 times, each pass reading and writing the Text of a
                ' control.
                toplam2a.Text = toplam2a.Text - 255
            Loop
            ' sonuc keeps this reduced total. Both scan passes start their candidates from it
            ' (sonuc + 4 going down, sonuc + 5 going up).
            number = toplam2a.Text - 127
            ' toplam2aaa shows this estimate. toplam shows the raw total in hex and toplam2 shows
            ' it in decimal.
            toplam2aaa.Text = number
            sonuc = number
            ' Step 11 of 21 is taken before the scan, so the bar stays on step 11 while it runs.
            ' The scan takes at least 200 ms, and up to 260 tries of at least 200 ms each, about
            ' 52 seconds.
            ProgressBar3.Value += 1
            'Read komutlari
            dummy = sonuc + 4
            ' A String plus a number is added numerically in VB, so "222" + 1 gives 223. The - 1
            ' at the top of the loop then brings the first candidate back to sonuc + 4.
            dummy = dummy + 1
            ' i counts the tries in this pass and is capped at 130.
            i = 0
            ' A new Byte array starts at all zeros, so Hex(bellek100(0)) is "0" and the first pass
            ' always makes at least one try.
            Dim bellek100(1024) As Byte
            ' Checksum scan, first pass. Each try resends the whole settings frame with the
            ' next lower candidate in the checksum byte. With sonuc = 218 the candidates are
            ' 222, 221, 220 and so on. The loop stops as soon as the first byte read back is
            ' &H10, or after 130 tries. At 200 ms of sleep per try, 130 tries take at least 26
            ' seconds, all on the UI thread.
            Do While Not Hex(bellek100(0)) = "10" And i < 130
                i = i + 1
                ' On the first try dummy holds decimal text. On later tries it holds the "&H" text
                ' from the try before, which VB's string-to-number conversion also reads as
                ' hexadecimal, so the subtraction works on the candidate's real value either way.
                dummy = dummy - 1
                ' CByte(dummy) in the frame below reads this "&H" text as hexadecimal. The
                ' candidate is kept to its low byte first, so counting down 130 times from
                ' sonuc + 4 to sonuc - 125 wraps below 0 round to 255 and stays a byte.
                dummy = Hex(dummy And &HFF)
                ' The prefix is what makes CByte read the digits as hex. Without it "DE" would not
                ' convert at all and would throw, and "12" would become 12 instead of 18.
                dummy = "&H" & dummy
                ' Frame layout: four header bytes, then &HA0 = 160 bytes up to the checksum,
                ' then the checksum and &H16, so 4 + 160 + 2 = 166 elements. The bound 165
                ' must match the element count or this does not compile. Adding a byte means
                ' changing both length bytes and the bound together. Each setting comes after
                ' 13, 10 as a tag byte, two zero bytes, then its low and high byte. One-byte
                ' settings send 0 as the high byte. Only the second-last byte changes from one
                ' try to the next.
                Dim sifirlakomut100 As Byte() = New Byte(165) {&H68, &HA0, &HA0, &H68, &H53, 1, &HFF, &H4D, &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, 13, 10, &H56, &H30, &H32, &H2E, &H31, &H35, 13, 10, 8, 0, 0, CByte(bsDeger), 0, 13, 10, 9, 0, 0, CByte(tasimaDusuk), CByte(tasimaYuksek), 13, 10, 10, 0, 0, CByte(tasimaAralik), 0, 13, 10, 11, 0, 0, CByte(rYedekSet), 0, 13, 10, 12, 0, 0, CByte(rYedekReset), 0, 13, 10, 13, 0, 0, CByte(rezDusuk), CByte(rezYuksek), 13, 10, 14, 0, 0, CByte(rezGucAcma1), 0, 13, 10, 15, 0, 0, CByte(rezGucAcma2), 0, 13, 10, 16, 0, 0, CByte(rezGucAcma3), 0, 13, 10, 17, 0, 0, CByte(bobinSecim), 0, 13, 10, 18, 0, 0, CByte(bt5Secim), 0, 13, 10, &H82, 0, 0, CByte(set4kDusuk), CByte(set4kYuksek), 13, 10, &H83, 0, 0, CByte(set4k2Dusuk), CByte(set4k2Yuksek), 13, 10, &H84, 0, 0, CByte(f2rDusuk), CByte(f2rYuksek), 13, 10, &H85, 0, 0, CByte(t2rDusuk), CByte(t2rYuksek), 13, 10, &H86, 0, 0, CByte(tBirebirDusuk), CByte(tBirebirYuksek), 13, 10, &H87, 0, 0, CByte(tRezDusuk), CByte(tRezYuksek), 13, 10, &H88, 0, 0, CByte(nBirebirDusuk), CByte(nBirebirYuksek), 13, 10, &H89, 0, 0, CByte(nRezDusuk), CByte(nRezYuksek), 13, 10, &H8A, 0, 0, CByte(rBirebirDusuk), CByte(rBirebirYuksek), CByte(dummy), &H16}
                sifirlakomut = sifirlakomut100
                ' A failing Write here leaves the scan at once for the outer Catch, and the
                ' remaining tries are not made.
                SerialPort.Write(sifirlakomut, 0, sifirlakomut.Length)
                ' Pauses 200 ms between sending a try and reading its reply. This blocks the
                ' form, which does not handle input until the scan ends.
                Threading.Thread.Sleep(200)
                ' bellek100 is shared by every try in both passes. Its byte 0, the first byte of
                ' the reply, is what both loop conditions test.
                ReadReply(bellek100)
            Loop
            'READ KOMUTLARI
            i = 0
            ' dummy restarts from sonuc + 4, and the first + 1 makes sonuc + 5 the first
            ' candidate, so no value is sent twice across the two passes.
            dummy = sonuc + 4
            ' Second pass, counting upward from sonuc + 5 (223, 224, ... for sonuc = 218).
            ' bellek100 and its first byte carry over from the first pass. If that pass
            ' already ended on &H10, this loop does not run at all.
            Do While Not Hex(bellek100(0)) = "10" And i < 130
                ' i was reset to 0 above, so this pass allows up to 130 more tries, 260 in all.
                i = i + 1
                ' Together the passes can make 260 tries, more than the 256 byte values, so every
                ' checksum byte is tried once both run out. With sonuc = 218 the first pass covers
                ' 222 down to 93, and this one covers 223 up to 255 and then 0 to 96. For example,
                ' the 34th try here sends 256 And &HFF = 0.
                dummy = dummy + 1
                dummy = Hex(dummy And &HFF)
                dummy = "&H" & dummy
                ' This literal must match the one in the first pass byte for byte. Both are built
                ' from the same setting strings, and only dummy differs.
                Dim sifirlakomut100 As Byte() = New Byte(165) {&H68, &HA0, &HA0, &H68, &H53, 1, &HFF, &H4D, &H53, &H45, &H54, &H54, &H49, &H4E, &H47, &H53, 13, 10, &H56, &H30, &H32, &H2E, &H31, &H35, 13, 10, 8, 0, 0, CByte(bsDeger), 0, 13, 10, 9, 0, 0, CByte(tasimaDusuk), CByte(tasimaYuksek), 13, 10, 10, 0, 0, CByte(tasimaAralik), 0, 13, 10, 11, 0, 0, CByte(rYedekSet), 0, 13, 10, 12, 0, 0, CByte(rYedekReset), 0, 13, 10, 13, 0, 0, CByte(rezDusuk), CByte(rezYuksek), 13, 10, 14, 0, 0, CByte(rezGucAcma1), 0, 13, 10, 15, 0, 0, CByte(rezGucAcma2), 0, 13, 10, 16, 0, 0, CByte(rezGucAcma3), 0, 13, 10, 17, 0, 0, CByte(bobinSecim), 0, 13, 10, 18, 0, 0, CByte(bt5Secim), 0, 13, 10, &H82, 0, 0, CByte(set4kDusuk), CByte(set4kYuksek), 13, 10, &H83, 0, 0, CByte(set4k2Dusuk), CByte(set4k2Yuksek), 13, 10, &H84, 0, 0, CByte(f2rDusuk), CByte(f2rYuksek), 13, 10, &H85, 0, 0, CByte(t2rDusuk), CByte(t2rYuksek), 13, 10, &H86, 0, 0, CByte(tBirebirDusuk), CByte(tBirebirYuksek), 13, 10, &H87, 0, 0, CByte(tRezDusuk), CByte(tRezYuksek), 13, 10, &H88, 0, 0, CByte(nBirebirDusuk), CByte(nBirebirYuksek), 13, 10, &H89, 0, 0, CByte(nRezDusuk), CByte(nRezYuksek), 13, 10, &H8A, 0, 0, CByte(rBirebirDusuk), CByte(rBirebirYuksek), CByte(dummy), &H16}
                sifirlakomut = sifirlakomut100
                SerialPort.Write(sifirlakomut, 0, sifirlakomut.Length)
                Threading.Thread.Sleep(200)
                ReadReply(bellek100)
            Loop
            ' Step 12 of 21, taken whether or not either pass got &H10 back.
            ProgressBar3.Value += 1
            ' komut is still the five-element array from the last ReDim. The two scan loops
            ' only reassign sifirlakomut.
            komut(0) = 16
            ' From here the handler sends the same frames in the same order as the fixed sequence
            ' before the settings. That is code &H40 (64), alternating 122 and 90, the 21-, 20-
            ' and 15-byte frames each followed by a 90 frame, then alternating 90 and 122 to the
            ' end. These frames go out whether or not the scan succeeded.
            komut(1) = &H40
            komut(2) = 1
            komut(3) = &H41
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek158(1024) As Byte
            Try
                Do While bellek158(1024) <> -1
                    SerialPort.Read(bellek158, 0, bellek158.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek47_2(1024) As Byte
            Try
                Do While bellek47_2(1024) <> -1
                    SerialPort.Read(bellek47_2, 0, bellek47_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek40_2(1024) As Byte
            Try
                Do While bellek40_2(1024) <> -1
                    SerialPort.Read(bellek40_2, 0, bellek40_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 13 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek39_2(1024) As Byte
            Try
                Do While bellek39_2(1024) <> -1
                    SerialPort.Read(bellek39_2, 0, bellek39_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek35_2(1024) As Byte
            Try
                Do While bellek35_2(1024) <> -1
                    SerialPort.Read(bellek35_2, 0, bellek35_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek38_2(1024) As Byte
            Try
                Do While bellek38_2(1024) <> -1
                    SerialPort.Read(bellek38_2, 0, bellek38_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek34_2(1024) As Byte
            Try
                Do While bellek34_2(1024) <> -1
                    SerialPort.Read(bellek34_2, 0, bellek34_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' This is the same 21-byte frame as before the settings, with the same checksum
            ' &HE2. A new array is assigned, so the last settings frame is not overwritten.
            sifirlakomut = {&H68, 15, 15, &H68, &H73, 1, &H6, &H81, &H8, 1, &HFF, 0, &H70, &H17, &H30, &HF, &H6, &H8, &HB, &HE2, &H16}
            ' The checksum holds: &H73 + 1 + 6 + &H81 + 8 + 1 + &HFF + 0 + &H70 + &H17 + &H30 +
            ' &HF + 6 + 8 + &HB = 738, and 738 - 512 = 226 = &HE2. komut now shares this 21-byte
            ' array, as in the first sequence.
            komut = sifirlakomut
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek66(1024) As Byte
            Try
                Do While bellek66(1024) <> -1
                    SerialPort.Read(bellek66, 0, bellek66.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Same reason as the earlier ReDim: the five-byte frames below must not be written
            ' into the long array.
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek37_2(1024) As Byte
            Try
                Do While bellek37_2(1024) <> -1
                    SerialPort.Read(bellek37_2, 0, bellek37_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 14 of 21.
            ProgressBar3.Value += 1
            ' Checksum check for this 20-byte frame: the 14 bytes after the second &H68 add up to
            ' 1152, and 1152 mod 256 = 128 = &H80.
            sifirlakomut = {&H68, &HE, &HE, &H68, &H73, 1, &HFF, &HB4, &H52, &H45, &H41, &H44, &H43, &H4F, &H4E, &H46, 13, 10, &H80, &H16}
            ' komut now points at the 20-byte array, so the Write sends 20 bytes, and a ReDim must
            ' follow before the next short frame.
            komut = sifirlakomut
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek19(1024) As Byte
            Try
                Do While bellek19(1024) <> -1
                    SerialPort.Read(bellek19, 0, bellek19.Length)
                Loop
            Catch ex As Exception
            End Try
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek11(1024) As Byte
            Try
                Do While bellek11(1024) <> -1
                    SerialPort.Read(bellek11, 0, bellek11.Length)
                Loop
            Catch ex As Exception
            End Try
            ' The same 15-byte frame, with checksum &H8D, as in the first sequence. Its assignment
            ' to komut again needs the ReDim after it.
            sifirlakomut = {&H68, 9, 9, &H68, &H73, 1, &H7, &H81, 9, 1, &HFF, 0, &H88, &H8D, &H16}
            komut = sifirlakomut
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek10(1024) As Byte
            Try
                Do While bellek10(1024) <> -1
                    SerialPort.Read(bellek10, 0, bellek10.Length)
                Loop
            Catch ex As Exception
            End Try
            ReDim komut(4)
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek7(1024) As Byte
            Try
                Do While bellek7(1024) <> -1
                    SerialPort.Read(bellek7, 0, bellek7.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek12(1024) As Byte
            Try
                Do While bellek12(1024) <> -1
                    SerialPort.Read(bellek12, 0, bellek12.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek8(1024) As Byte
            Try
                Do While bellek8(1024) <> -1
                    SerialPort.Read(bellek8, 0, bellek8.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 15 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek13(1024) As Byte
            Try
                Do While bellek13(1024) <> -1
                    SerialPort.Read(bellek13, 0, bellek13.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek14(1024) As Byte
            Try
                Do While bellek14(1024) <> -1
                    SerialPort.Read(bellek14, 0, bellek14.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek15(1024) As Byte
            Try
                Do While bellek15(1024) <> -1
                    SerialPort.Read(bellek15, 0, bellek15.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek18(1024) As Byte
            Try
                Do While bellek18(1024) <> -1
                    SerialPort.Read(bellek18, 0, bellek18.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 16 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek41(1024) As Byte
            Try
                Do While bellek41(1024) <> -1
                    SerialPort.Read(bellek41, 0, bellek41.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek42(1024) As Byte
            Try
                Do While bellek42(1024) <> -1
                    SerialPort.Read(bellek42, 0, bellek42.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek43(1024) As Byte
            Try
                Do While bellek43(1024) <> -1
                    SerialPort.Read(bellek43, 0, bellek43.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek46(1024) As Byte
            Try
                Do While bellek46(1024) <> -1
                    SerialPort.Read(bellek46, 0, bellek46.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek28_2(1024) As Byte
            Try
                Do While bellek28_2(1024) <> -1
                    SerialPort.Read(bellek28_2, 0, bellek28_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek27_2(1024) As Byte
            Try
                Do While bellek27_2(1024) <> -1
                    SerialPort.Read(bellek27_2, 0, bellek27_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 17 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek29_2(1024) As Byte
            Try
                Do While bellek29_2(1024) <> -1
                    SerialPort.Read(bellek29_2, 0, bellek29_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek21(1024) As Byte
            Try
                Do While bellek21(1024) <> -1
                    SerialPort.Read(bellek21, 0, bellek21.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek22_2(1024) As Byte
            Try
                Do While bellek22_2(1024) <> -1
                    SerialPort.Read(bellek22_2, 0, bellek22_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek30_2(1024) As Byte
            Try
                Do While bellek30_2(1024) <> -1
                    SerialPort.Read(bellek30_2, 0, bellek30_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 18 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek24_2(1024) As Byte
            Try
                Do While bellek24_2(1024) <> -1
                    SerialPort.Read(bellek24_2, 0, bellek24_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek25_2(1024) As Byte
            Try
                Do While bellek25_2(1024) <> -1
                    SerialPort.Read(bellek25_2, 0, bellek25_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek26_2(1024) As Byte
            Try
                Do While bellek26_2(1024) <> -1
                    SerialPort.Read(bellek26_2, 0, bellek26_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek31_2(1024) As Byte
            Try
                Do While bellek31_2(1024) <> -1
                    SerialPort.Read(bellek31_2, 0, bellek31_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek45(1024) As Byte
            Try
                Do While bellek45(1024) <> -1
                    SerialPort.Read(bellek45, 0, bellek45.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 19 of 21.
            ProgressBar3.Value += 1
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek49(1024) As Byte
            Try
                Do While bellek49(1024) <> -1
                    SerialPort.Read(bellek49, 0, bellek49.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek50(1024) As Byte
            Try
                Do While bellek50(1024) <> -1
                    SerialPort.Read(bellek50, 0, bellek50.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek51(1024) As Byte
            Try
                Do While bellek51(1024) <> -1
                    SerialPort.Read(bellek51, 0, bellek51.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek53(1024) As Byte
            Try
                Do While bellek53(1024) <> -1
                    SerialPort.Read(bellek53, 0, bellek53.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek33_2(1024) As Byte
            Try
                Do While bellek33_2(1024) <> -1
                    SerialPort.Read(bellek33_2, 0, bellek33_2.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 20 of 21.
            ProgressBar3.Value += 1
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek36_2(1024) As Byte
            Try
                Do While bellek36_2(1024) <> -1
                    SerialPort.Read(bellek36_2, 0, bellek36_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek32_2(1024) As Byte
            Try
                Do While bellek32_2(1024) <> -1
                    SerialPort.Read(bellek32_2, 0, bellek32_2.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek67(1024) As Byte
            Try
                Do While bellek67(1024) <> -1
                    SerialPort.Read(bellek67, 0, bellek67.Length)
                Loop
            Catch ex As Exception
            End Try
            ' Step 21, the last one. After it only two frames remain before the bar is hidden and
            ' reset.
            ProgressBar3.Value += 1
            'BELLEK1
            komut(0) = 16
            komut(1) = 90
            komut(2) = 1
            komut(3) = 91
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek68(1024) As Byte
            Try
                Do While bellek68(1024) <> -1
                    SerialPort.Read(bellek68, 0, bellek68.Length)
                Loop
            Catch ex As Exception
            End Try
            'BELLEK2
            komut(0) = 16
            komut(1) = 122
            komut(2) = 1
            komut(3) = 123
            komut(4) = &H16
            SerialPort.Write(komut, 0, komut.Length)
            Dim bellek69(1024) As Byte
            Try
                Do While bellek69(1024) <> -1
                    SerialPort.Read(bellek69, 0, bellek69.Length)
                Loop
            Catch ex As Exception
            End Try
            ' After a full send Button6 stays disabled and Button7 becomes available.
            ProgressBar3.Visible = False
            ProgressBar3.Value = 0
            ' Only the normal path calls Close. The outer Catch calls ClosePortAfterFailure
            ' instead.
            SerialPort.Close()
            ' Timer1 goes back on here and in the inner Catch; the outer Catch leaves it off.
            Timer1.Enabled = True
            Button7.Enabled = True
            Button6.Enabled = False
            ' The check reads the last reply byte left by the scan. It runs after the second fixed
            ' sequence has been sent and the port closed, so a rejected settings frame still
            ' leaves the form in its finished state, with Button7 enabled.
            If Hex(bellek100(0)) <> "10" Then
                ' This modal message is shown only when neither scan pass saw &H10 as the reply's
                ' first byte.
                MsgBox("Röle ayarları onaylamadı. Ayarlar gönderilemedi.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            End If

        Catch ex As Exception
            ' Any exception from the outer Try ends here with the same "link dropped" text.
            ' That includes a failing Write, a CByte that is out of range, and
            ' ProgressBar3.Value passing its Maximum. This path leaves Timer1 off and Button6
            ' and Button8 disabled, so the form stays locked until it is restarted, as the
            ' message tells the user.
            ClosePortAfterFailure()
            ProgressBar3.Visible = False
            ProgressBar3.Value = 0
            ' Button6 and Button8 are both disabled here. Button7 is not touched, so it keeps
            ' whatever state it had before the click.
            Button6.Enabled = False
            Button8.Enabled = False
            ' This label text stays until some other code changes it; nothing else in this handler
            ' does.
            Label196.Text = "Bağlantı Koptu."
            MsgBox("Ayarlar röleye gönderilirken bağlantı koptu. Röle hazırlanamadı." & vbLf & vbLf & "Yazılımın kapatılıp yeniden açılması gerekiyor;" & vbLf & "Ayarlar kaydedilmediyse, kapatılmadan önce kaydedilebilinir.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            ' GroupBox47 is shown only on this failure path. Nothing in this handler hides it
            ' again.
            GroupBox47.Visible = True
        End Try
    End Sub

End Class
