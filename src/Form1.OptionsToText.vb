Imports System.IO.Ports
Imports System.IO.File
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every setting on the form into the settings text held in ekran. It finds fixed record
    ''' labels in the text and rewrites the characters after them. Each statement reassigns
    ''' ekran.Text, so every later search runs on the already edited text. Labels must match the
    ''' file letter for letter, including spaces and case, because IndexOf(String) is case-sensitive
    ''' and Replace matches literally. On success saving is enabled; on any exception the text is
    ''' restored from ekranyedek.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Edits go straight into ekran.Text, one statement at a time, so a failure part way
        ' through leaves the text partly changed until the Catch block restores it.
        Try
            ' Every label that the edits below look for must be in the text. For a missing one
            ' IndexOf gives -1, and its value would be written near the start of the text
            ' instead, so the file is reported as damaged before anything is changed.
            For Each etiket As String In {"23;IP>Egri;", "28;IP>>Egri;", "37;IE>Egri;",
                                          "42;IE>>Egri;", "51;3Io>Egri;", "56;3Io>>Egri;",
                                          "74;IP>Egri;", "79;IP>>Egri;", "88;IE>Egri;",
                                          "93;IE>>Egri;", "102;3Io>Egri;", "107;3Io>>Egri;",
                                          "A.Tr.Primeri;", "Kes.Hat.zmn;", "OTK Sayisi;",
                                          "RESET Zamani;", "OTK zamani1;", "OTK zamani2;",
                                          "OTK zamani3;", "OTK zamani4;", "1;2;21;IP>;",
                                          "22;IP>TZC;", "24;IP>E6 S.zmn;", "26;IP>>;",
                                          "27;IP>>TZC;", "29;IP>>E6 S.zmn;", "31;IP>>>;",
                                          "32;IP>>>E6 S.zmn;", "15;35;IE>;", "36;IE>TZC;",
                                          "38;IE>E6 S.Zmn;", "20;40;IE>>;", "41;IE>>TZC;",
                                          "43;IE>>E6 S.zmn;", "25;45;IE>>>;",
                                          "26;46;IE>>>E6 S.zmn;", "28;49;3Io>;", "50;3Io>TZC;",
                                          "52;3Io>E6 S.Zmn;", "33;54;3Io>>;", "34;55;3Io>>TZC;",
                                          "36;57;3Io>>E6 S.zmn;", "38;59;3Io>>>;",
                                          "39;60;3Io>>>E6 S.zmn;", "72;IP>;", "73;IP>TZC;",
                                          "75;IP>E6 S.zmn;", "77;IP>>;", "78;IP>>TZC;",
                                          "80;IP>>E6 S.zmn;", "82;IP>>>;", "83;IP>>>E6 S.zmn;",
                                          "86;IE>;", "87;IE>TZC;", "89;IE>E6 S.Zmn;", "91;IE>>;",
                                          "92;IE>>TZC;", "94;IE>>E6 S.zmn;", "96;IE>>>;",
                                          "97;IE>>>E6 S.zmn;", "100;3Io>;", "101;3Io>TZC;",
                                          "103;3Io>E6 S.Zmn;", "105;3Io>>;", "106;3Io>>TZC;",
                                          "108;3Io>>E6 S.zmn;", "110;3Io>>>;",
                                          "111;3Io>>>E6 S.zmn;", "Prg.S5;", "Prg.S4;", "Prg.S3;",
                                          "Prg.S2;", "Prg.S1;", "L7 Kirmizi A;", "L7 Kirmizi B;",
                                          "L7 Yesil A;", "L7 Yesil B;", "L6 Kirmizi A;",
                                          "L6 Kirmizi B;", "L6 Yesil A;", "L6 Yesil B;",
                                          "L5 Kirmizi A;", "L5 Kirmizi B;", "Prg.Kon5  A;",
                                          "Prg.Kon5. B;", "Prg.Kon4  A;", "Prg.Kon4. B;",
                                          "Prg.Kon3  A;", "Prg.Kon3. B;", "Prg.Kon2  A;",
                                          "Prg.Kon2. B;", "Prg.Kon1  A;", "Prg.Kon1. B;",
                                          "S;Aralik   1.0-200.0S"}
                ' Throwing here sends control straight to the Catch block before any edit, so the
                ' damaged-file message appears and ekranyedek is copied back over text that has
                ' not changed yet. Only the labels in this list are checked. End markers such as
                ' "1;3;22;" or "0;33;151" are looked up later without this test.
                If ekran.Text.IndexOf(etiket) < 0 Then Throw New Exception()
            Next

            ' Enable flags are stored as label;1 for on and label;2 for off. Replace changes every
            ' occurrence of the pattern in the text, not only the first. It does nothing if
            ' neither ;1 nor ;2 follows the label, so a missing flag is not reported.
            If RadioButton1.Checked = True Then ekran.Text = ekran.Text.Replace("Kes.Hat.Aktif;2", "Kes.Hat.Aktif;1") Else ekran.Text = ekran.Text.Replace("Kes.Hat.Aktif;1", "Kes.Hat.Aktif;2")

            ' RadioButton3 writes setting group 1, and any other choice writes group 2.
            If RadioButton3.Checked = True Then ekran.Text = ekran.Text.Replace("Aktif Ayar Grubu;2", "Aktif Ayar Grubu;1") Else ekran.Text = ekran.Text.Replace("Aktif Ayar Grubu;1", "Aktif Ayar Grubu;2")

            ' Example: with RadioButton5 checked, "OTK Aktif;2" becomes "OTK Aktif;1". With it
            ' clear, ";1" becomes ";2". If the text already holds the wanted digit, Replace finds
            ' nothing and the text stays as it is.
            If RadioButton5.Checked = True Then ekran.Text = ekran.Text.Replace("OTK Aktif;2", "OTK Aktif;1") Else ekran.Text = ekran.Text.Replace("OTK Aktif;1", "OTK Aktif;2")

            ' The G1 and G2 flags differ only in their suffix and in the run of spaces before it.
            ' The spaces in these literals must match the file exactly for each group to be found
            ' on its own.
            If RadioButton7.Checked = True Then ekran.Text = ekran.Text.Replace("IP>Aktif        -G1;2", "IP>Aktif        -G1;1") Else ekran.Text = ekran.Text.Replace("IP>Aktif        -G1;1", "IP>Aktif        -G1;2")
            ' The leading record number, 25 here and 76 for the second group, keeps the two IP>>
            ' flags apart. Without it one Replace would switch both groups at once.
            If RadioButton10.Checked = True Then ekran.Text = ekran.Text.Replace("25;IP>>Aktif;2", "25;IP>>Aktif;1") Else ekran.Text = ekran.Text.Replace("25;IP>>Aktif;1", "25;IP>>Aktif;2")
            ' This label has a space between "IP>>>" and "Aktif", unlike "25;IP>>Aktif" above.
            ' Each literal has to copy the file's own spacing or Replace matches nothing.
            If RadioButton12.Checked = True Then ekran.Text = ekran.Text.Replace("30;IP>>> Aktif;2", "30;IP>>> Aktif;1") Else ekran.Text = ekran.Text.Replace("30;IP>>> Aktif;1", "30;IP>>> Aktif;2")

            ' Unlike the IP> pair, the IE> G1 and G2 flags use the same spacing, two spaces after
            ' IE> and five before the dash, and differ only in the group digit.
            If RadioButton18.Checked = True Then ekran.Text = ekran.Text.Replace("IE>  Aktif     -G1;2", "IE>  Aktif     -G1;1") Else ekran.Text = ekran.Text.Replace("IE>  Aktif     -G1;1", "IE>  Aktif     -G1;2")
            ' Records 39 and 44 hold the first-group IE>> and IE>>> enable flags. Records 90 and
            ' 95 further down are the second-group flags with the same text after the number.
            If RadioButton16.Checked = True Then ekran.Text = ekran.Text.Replace("39;IE>> Aktif;2", "39;IE>> Aktif;1") Else ekran.Text = ekran.Text.Replace("39;IE>> Aktif;1", "39;IE>> Aktif;2")
            If RadioButton14.Checked = True Then ekran.Text = ekran.Text.Replace("44;IE>>>Aktif;2", "44;IE>>>Aktif;1") Else ekran.Text = ekran.Text.Replace("44;IE>>>Aktif;1", "44;IE>>>Aktif;2")

            ' The 3Io> G1 and G2 flags also share their spacing, six spaces before the dash, so
            ' only the suffix keeps them apart.
            If RadioButton20.Checked = True Then ekran.Text = ekran.Text.Replace("3Io>Aktif      -G1;2", "3Io>Aktif      -G1;1") Else ekran.Text = ekran.Text.Replace("3Io>Aktif      -G1;1", "3Io>Aktif      -G1;2")
            If RadioButton22.Checked = True Then ekran.Text = ekran.Text.Replace("53;3Io>>Aktif;2", "53;3Io>>Aktif;1") Else ekran.Text = ekran.Text.Replace("53;3Io>>Aktif;1", "53;3Io>>Aktif;2")
            ' RadioButton24 decides the first-group 3Io>>> flag at record 58. After this line
            ' every first-group enable flag has been set.
            If RadioButton24.Checked = True Then ekran.Text = ekran.Text.Replace("58;3Io>>>Aktif;2", "58;3Io>>>Aktif;1") Else ekran.Text = ekran.Text.Replace("58;3Io>>>Aktif;1", "58;3Io>>>Aktif;2")

            ' The G2 IP> label has seven spaces before -G2, one fewer than the eight before -G1 in
            ' the G1 label. Each literal matches only its own group's line.
            If RadioButton42.Checked = True Then ekran.Text = ekran.Text.Replace("IP>Aktif       -G2;2", "IP>Aktif       -G2;1") Else ekran.Text = ekran.Text.Replace("IP>Aktif       -G2;1", "IP>Aktif       -G2;2")
            ' RadioButton40 writes the second-group IP>> flag at record 76. The second group's IP
            ' buttons run downward, 42, 40, 38, as the stages rise.
            If RadioButton40.Checked = True Then ekran.Text = ekran.Text.Replace("76;IP>>Aktif;2", "76;IP>>Aktif;1") Else ekran.Text = ekran.Text.Replace("76;IP>>Aktif;1", "76;IP>>Aktif;2")
            If RadioButton38.Checked = True Then ekran.Text = ekran.Text.Replace("81;IP>>> Aktif;2", "81;IP>>> Aktif;1") Else ekran.Text = ekran.Text.Replace("81;IP>>> Aktif;1", "81;IP>>> Aktif;2")

            ' RadioButton26, 28 and 30 drive the second-group IE> flags. These are the -G2 line
            ' and records 90 and 95.
            If RadioButton26.Checked = True Then ekran.Text = ekran.Text.Replace("IE>  Aktif     -G2;2", "IE>  Aktif     -G2;1") Else ekran.Text = ekran.Text.Replace("IE>  Aktif     -G2;1", "IE>  Aktif     -G2;2")
            If RadioButton28.Checked = True Then ekran.Text = ekran.Text.Replace("90;IE>> Aktif;2", "90;IE>> Aktif;1") Else ekran.Text = ekran.Text.Replace("90;IE>> Aktif;1", "90;IE>> Aktif;2")
            If RadioButton30.Checked = True Then ekran.Text = ekran.Text.Replace("95;IE>>>Aktif;2", "95;IE>>>Aktif;1") Else ekran.Text = ekran.Text.Replace("95;IE>>>Aktif;1", "95;IE>>>Aktif;2")

            ' RadioButton32, 34 and 36 drive the second-group 3Io> flags. Each pattern includes
            ' -G2 or its record number, so the first-group 3Io> flags written above are left
            ' alone.
            If RadioButton32.Checked = True Then ekran.Text = ekran.Text.Replace("3Io>Aktif      -G2;2", "3Io>Aktif      -G2;1") Else ekran.Text = ekran.Text.Replace("3Io>Aktif      -G2;1", "3Io>Aktif      -G2;2")
            If RadioButton34.Checked = True Then ekran.Text = ekran.Text.Replace("104;3Io>>Aktif;2", "104;3Io>>Aktif;1") Else ekran.Text = ekran.Text.Replace("104;3Io>>Aktif;1", "104;3Io>>Aktif;2")
            If RadioButton36.Checked = True Then ekran.Text = ekran.Text.Replace("109;3Io>>>Aktif;2", "109;3Io>>>Aktif;1") Else ekran.Text = ekran.Text.Replace("109;3Io>>>Aktif;1", "109;3Io>>>Aktif;2")

            ' These choices come from ListBox.TopIndex, the index of the first visible item. Index
            ' 0 writes 1 and any other index writes 2.
            If ListBox1.TopIndex = 0 Then ekran.Text = ekran.Text.Replace("Kes.Hat.Reset;2", "Kes.Hat.Reset;1") Else ekran.Text = ekran.Text.Replace("Kes.Hat.Reset;1", "Kes.Hat.Reset;2")
            ' ListBox3 sets Acma Denetle with the same rule: a list scrolled to its first item
            ' writes ;1 and any other top item writes ;2. TopIndex shows which item is scrolled to
            ' the top, whatever the SelectedIndex.
            If ListBox3.TopIndex = 0 Then ekran.Text = ekran.Text.Replace("Acma Denetle;2", "Acma Denetle;1") Else ekran.Text = ekran.Text.Replace("Acma Denetle;1", "Acma Denetle;2")
            ' ListBox5 sets Acma K.Reset in the same direction as Kes.Hat.Reset and Acma Denetle.
            If ListBox5.TopIndex = 0 Then ekran.Text = ekran.Text.Replace("Acma K.Reset;2", "Acma K.Reset;1") Else ekran.Text = ekran.Text.Replace("Acma K.Reset;1", "Acma K.Reset;2")

            ' This flag is reversed compared with its neighbours. TopIndex 0 writes Lokal
            ' Kontrol;2 and any other index writes ;1.
            If ListBox4.TopIndex = 0 Then ekran.Text = ekran.Text.Replace("Lokal Kontrol;1", "Lokal Kontrol;2") Else ekran.Text = ekran.Text.Replace("Lokal Kontrol;2", "Lokal Kontrol;1")
            ' Soguk Yuk Sez goes back to the usual direction: TopIndex 0 writes ;1 and any other
            ' value writes ;2.
            If ListBox2.TopIndex = 0 Then ekran.Text = ekran.Text.Replace("Soguk Yuk Sez;2", "Soguk Yuk Sez;1") Else ekran.Text = ekran.Text.Replace("Soguk Yuk Sez;1", "Soguk Yuk Sez;2")


            ' Curve choice for the first IP> stage. TopIndex 0 to 4 writes the digits 1 to 5, and
            ' any other index writes 6. Only one character is replaced, so the stored curve must
            ' be a single digit.
            Select Case ListBox6.TopIndex
                Case 0
                    ' The new digit is inserted directly after the label, which shifts the old
                    ' digit one place to the right.
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "1")
                    ' The offset is the label plus one placeholder character, H, so Remove skips
                    ' the digit just inserted and deletes the old digit now next to it. Example:
                    ' "23;IP>Egri;3" becomes "23;IP>Egri;53" after Insert and "23;IP>Egri;5" after
                    ' Remove. IndexOf is run again because the Insert changed the text.
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
                ' TopIndex 1 writes 2. Example: "23;IP>Egri;6" becomes "23;IP>Egri;26" after
                ' Insert and "23;IP>Egri;2" after Remove.
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
                ' Case Else covers every TopIndex from 5 upward, so a list scrolled to index 7
                ' still writes 6.
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("23;IP>Egri;") + "23;IP>Egri;H".Length, 1)
            End Select

            ' ListBox7 feeds the first-group IP>> curve at record 28, with the same
            ' TopIndex-to-digit mapping as ListBox6.
            Select Case ListBox7.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "1")
                    ' Only the length of this literal matters. "28;IP>>EgriH;" has the same 13
                    ' characters as "28;IP>>Egri;H", so the removed character is again the old
                    ' digit right after the new one.
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "3")
                    ' The string "1" is converted to the count 1, so this Remove deletes one
                    ' character, as in the other cases.
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;IP>>Egri;") + "28;IP>>EgriH;".Length, 1)
            End Select

            ' ListBox9 feeds the first-group IE> curve at record 37, and ListBox8 below feeds IE>>
            ' at record 42. The list box numbers do not follow record order.
            Select Case ListBox9.TopIndex
                Case 0
                    ' Example: TopIndex 0 with "37;IE>Egri;4" gives "37;IE>Egri;14" after Insert
                    ' and "37;IE>Egri;1" after Remove.
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("37;IE>Egri;") + "37;IE>Egri;H".Length, 1)
            End Select

            ' Only the label differs from the block above. The Remove offset again uses the label
            ' plus one placeholder character, so the removed character is the old digit.
            Select Case ListBox8.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("42;IE>>Egri;") + "42;IE>>Egri;H".Length, 1)
            End Select

            ' ListBox10 sets the first-group 3Io> curve at record 51.
            Select Case ListBox10.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("51;3Io>Egri;") + "51;3Io>Egri;H".Length, 1)
            End Select

            ' ListBox11 sets the first-group 3Io>> curve at record 56, the last curve of group 1.
            Select Case ListBox11.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("56;3Io>>Egri;") + "56;3Io>>Egri;H".Length, 1)
            End Select

            ' The second group uses record numbers 74, 79, 88, 93, 102 and 107 for the same curve
            ' labels, so each block edits only its own group.
            Select Case ListBox17.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("74;IP>Egri;") + "74;IP>Egri;H".Length, 1)
            End Select

            ' ListBox16 feeds record 79, the second-group IP>> curve.
            Select Case ListBox16.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("79;IP>>Egri;") + "79;IP>>Egri;H".Length, 1)
            End Select

            ' ListBox12 feeds record 88, the second-group IE> curve.
            Select Case ListBox12.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("88;IE>Egri;") + "88;IE>Egri;H".Length, 1)
            End Select

            ' ListBox13 feeds record 93, the second-group IE>> curve.
            Select Case ListBox13.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("93;IE>>Egri;") + "93;IE>>Egri;H".Length, 1)
            End Select

            ' ListBox14 feeds record 102, the second-group 3Io> curve. The label is one character
            ' longer than the two-digit ones, and the Remove offset grows with it because the
            ' offset literal is the same label plus H.
            Select Case ListBox14.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("102;3Io>Egri;") + "102;3Io>Egri;H".Length, 1)
            End Select

            ' ListBox15 feeds record 107, the second-group 3Io>> curve. After this block all
            ' twelve curve fields hold one digit from 1 to 6.
            Select Case ListBox15.TopIndex
                Case 0
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "1")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, 1)
                Case 1
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "2")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, 1)
                Case 2
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "3")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, "1")
                Case 3
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "4")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, 1)
                Case 4
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "5")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, 1)
                Case Else
                    ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;".Length, "6")
                    ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("107;3Io>>Egri;") + "107;3Io>>Egri;H".Length, 1)
            End Select

            ' Value is a Decimal. Only exactly 1 writes ;1, and any other value, such as 5, writes
            ' ;2.
            If NumericUpDown59.Value = 1 Then ekran.Text = ekran.Text.Replace("A.Tr.Sekonderi;2", "A.Tr.Sekonderi;1") Else ekran.Text = ekran.Text.Replace("A.Tr.Sekonderi;1", "A.Tr.Sekonderi;2")
            ' This runs after the line above on the same label, so the flag left in the text is
            ' the one chosen by NumericUpDown2.
            If NumericUpDown2.Value = 1 Then ekran.Text = ekran.Text.Replace("A.Tr.Sekonderi;2", "A.Tr.Sekonderi;1") Else ekran.Text = ekran.Text.Replace("A.Tr.Sekonderi;1", "A.Tr.Sekonderi;2")

            ' Example: with NumericUpDown59 at 1 and NumericUpDown1 at 5, this line turns
            ' "Top.Akim Tr.Sec;2" into ";1", and the next line turns it back to ";2".
            If NumericUpDown59.Value = 1 Then ekran.Text = ekran.Text.Replace("Top.Akim Tr.Sec;2", "Top.Akim Tr.Sec;1") Else ekran.Text = ekran.Text.Replace("Top.Akim Tr.Sec;1", "Top.Akim Tr.Sec;2")
            ' As with A.Tr.Sekonderi, this runs last on the same label, so NumericUpDown1 decides
            ' what stays in the text.
            If NumericUpDown1.Value = 1 Then ekran.Text = ekran.Text.Replace("Top.Akim Tr.Sec;2", "Top.Akim Tr.Sec;1") Else ekran.Text = ekran.Text.Replace("Top.Akim Tr.Sec;1", "Top.Akim Tr.Sec;2")

            ' The old value is whatever lies between the label and the first ";;{10-2000};" in the
            ' whole text. The unit and range text after it are kept, and only the value is
            ' replaced.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length, ekran.Text.IndexOf(";;{10-2000};") - (ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length))
            ' The Decimal is converted to text with the current culture. A fractional value may
            ' therefore be written with a comma, which is what the clean-up at the end expects.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length, NumericUpDown3.Value)

            ' Only the characters between the label and ";mSec;{200-1000};" are replaced, and the
            ' unit and range stay.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Kes.Hat.zmn;") + "Kes.Hat.zmn;".Length, ekran.Text.IndexOf(";mSec;{200-1000};") - (ekran.Text.IndexOf("Kes.Hat.zmn;") + "Kes.Hat.zmn;".Length))
            ' Example: "Kes.Hat.zmn;300;mSec;{200-1000};" with a NumericUpDown4 value that
            ' converts to "450" becomes "Kes.Hat.zmn;450;mSec;{200-1000};". The Remove above took
            ' out only the old digits.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Kes.Hat.zmn;") + "Kes.Hat.zmn;".Length, NumericUpDown4.Value)

            ' The end marker includes the start of the range text, so only the count between "OTK
            ' Sayisi;" and ";;{0-4}; Aralik" is replaced.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("OTK Sayisi;") + "OTK Sayisi;".Length, ekran.Text.IndexOf(";;{0-4}; Aralik") - (ekran.Text.IndexOf("OTK Sayisi;") + "OTK Sayisi;".Length))
            ' Example: "OTK Sayisi;2;;{0-4}; Aralik" with a NumericUpDown5 value that converts to
            ' "3" becomes "OTK Sayisi;3;;{0-4}; Aralik".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("OTK Sayisi;") + "OTK Sayisi;".Length, NumericUpDown5.Value)

            ' This end marker is the start of the range text that the final step keeps as the last
            ' line of the text.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("RESET Zamani;") + "RESET Zamani;".Length, ekran.Text.IndexOf(";S;Aralik   1.0-200") - (ekran.Text.IndexOf("RESET Zamani;") + "RESET Zamani;".Length))
            ' RESET Zamani takes NumericUpDown7. The ";S;Aralik   1.0-200" text after it stays in
            ' place, and the final cut near the end of this handler ends the text right after that
            ' range.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("RESET Zamani;") + "RESET Zamani;".Length, NumericUpDown7.Value)

            ' The marker ";S;Aralik 0.10-180.00S" is searched from the start of the text. The
            ' lines for OTK zamani2 to 4 carry the same text, so if one of them came before
            ' zamani1, the first match would lie before the label, the count would be negative and
            ' Remove would throw.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("OTK zamani1;") + "OTK zamani1;".Length, ekran.Text.IndexOf(";S;Aralik 0.10-180.00S") - (ekran.Text.IndexOf("OTK zamani1;") + "OTK zamani1;".Length))
            ' NumericUpDown6 feeds OTK zamani1. Only the value between the label and the range
            ' text changes; unit, range and line break stay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("OTK zamani1;") + "OTK zamani1;".Length, NumericUpDown6.Value)
            ' The end marker here is the start of the next record, "1;99;126;", not the unit text.
            ' The whole tail of the line is deleted: unit, range text and line break.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("OTK zamani2;") + "OTK zamani2;".Length, ekran.Text.IndexOf("1;99;126;") - (ekran.Text.IndexOf("OTK zamani2;") + "OTK zamani2;".Length))
            ' The tail deleted above is written again after the value. Example: a value shown as
            ' 2,50 is written as "2,50;S;Aralik 0.10-180.00S" plus a line break, and the clean-up
            ' at the end turns it into "2,5".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("OTK zamani2;") + "OTK zamani2;".Length, NumericUpDown10.Value & ";S;Aralik 0.10-180.00S" & System.Environment.NewLine)
            ' As for OTK zamani2, the whole tail of the line up to record "1;100;127;" is deleted
            ' and written again below.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("OTK zamani3;") + "OTK zamani3;".Length, ekran.Text.IndexOf("1;100;127;") - (ekran.Text.IndexOf("OTK zamani3;") + "OTK zamani3;".Length))
            ' OTK zamani3 takes NumericUpDown9 and zamani4 takes NumericUpDown8. The spinner
            ' numbers fall as the record numbers rise.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("OTK zamani3;") + "OTK zamani3;".Length, NumericUpDown9.Value & ";S;Aralik 0.10-180.00S" & System.Environment.NewLine)
            ' Record "1;101;128;" comes after OTK zamani4, so the removed span ends there and
            ' includes that line's old unit, range and line break.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("OTK zamani4;") + "OTK zamani4;".Length, ekran.Text.IndexOf("1;101;128;") - (ekran.Text.IndexOf("OTK zamani4;") + "OTK zamani4;".Length))
            ' Example: a NumericUpDown8 value that converts to "180,00" is written as
            ' "180,00;S;Aralik 0.10-180.00S" plus a line break. The ",00" clean-up later leaves
            ' "180". The range literal uses periods, so the clean-up does not touch it.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("OTK zamani4;") + "OTK zamani4;".Length, NumericUpDown8.Value & ";S;Aralik 0.10-180.00S" & System.Environment.NewLine)


            ' From here on each stage value is rewritten as a whole line. Everything from the
            ' label to the opening fields of the next record is removed, then the value, its unit
            ' and range text and a line break are inserted. The range text is always this literal,
            ' whatever the file held before. Each end marker is searched from the start of the
            ' text, so its first occurrence must be the record that follows the label. If it is
            ' missing or lies before the label, the count is negative and Remove throws.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("1;2;21;IP>;") + "1;2;21;IP>;".Length, ekran.Text.IndexOf("1;3;22;") - (ekran.Text.IndexOf("1;2;21;IP>;") + "1;2;21;IP>;".Length))
            ' Example: a value of 120 writes "1;2;21;IP>;120;%;{10-200}; Aralik    10%-200%"
            ' followed by a line break.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("1;2;21;IP>;") + "1;2;21;IP>;".Length, NumericUpDown11.Value & ";%;{10-200}; Aralik    10%-200%" & System.Environment.NewLine)
            ' The marker "1;4;23" has no trailing semicolon, so it matches any text that begins
            ' with those characters. Only its first occurrence in the whole text is used.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("22;IP>TZC;") + "22;IP>TZC;".Length, ekran.Text.IndexOf("1;4;23") - (ekran.Text.IndexOf("22;IP>TZC;") + "22;IP>TZC;".Length))
            ' The range text written is x0.02 to x1.00. A value written as 0,10 ends up as 0,1
            ' after the clean-up at the end.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("22;IP>TZC;") + "22;IP>TZC;".Length, NumericUpDown12.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' Record 25, the IP>> enable flag, starts at "1;6;25". The removal ends just before
            ' it, so the flag digit set earlier by Replace is kept.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("24;IP>E6 S.zmn;") + "24;IP>E6 S.zmn;".Length, ekran.Text.IndexOf("1;6;25") - (ekran.Text.IndexOf("24;IP>E6 S.zmn;") + "24;IP>E6 S.zmn;".Length))
            ' Example: a NumericUpDown13 value that converts to "1,50" writes "1,50;S;Aralik
            ' 0-99.90S". The clean-up at the end turns it into "1,5;S;Aralik    0-99.90S".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("24;IP>E6 S.zmn;") + "24;IP>E6 S.zmn;".Length, NumericUpDown13.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The first-group IP>> pickup line ends at "1;8;27", the start of the IP>> TZC record.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("26;IP>>;") + "26;IP>>;".Length, ekran.Text.IndexOf("1;8;27") - (ekran.Text.IndexOf("26;IP>>;") + "26;IP>>;".Length))
            ' NumericUpDown16 supplies the IP>> pickup. Example: a value converting to "80" gives
            ' "26;IP>>;80;%;{10-200}; Aralik    10%-200%".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("26;IP>>;") + "26;IP>>;".Length, NumericUpDown16.Value & ";%;{10-200}; Aralik    10%-200%" & System.Environment.NewLine)
            ' The IP>> TZC span ends at "1;9;28", so the IP>> curve at record 28, written by the
            ' ListBox7 block, stays intact.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("27;IP>>TZC;") + "27;IP>>TZC;".Length, ekran.Text.IndexOf("1;9;28") - (ekran.Text.IndexOf("27;IP>>TZC;") + "27;IP>>TZC;".Length))
            ' NumericUpDown15 feeds the IP>> time multiplier, written with the x0.02-x1.00 range
            ' text.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("27;IP>>TZC;") + "27;IP>>TZC;".Length, NumericUpDown15.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The IP>> delay span ends at record 30, the IP>>> enable flag, so the Replace done on
            ' that flag earlier is kept.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("29;IP>>E6 S.zmn;") + "29;IP>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;11;30") - (ekran.Text.IndexOf("29;IP>>E6 S.zmn;") + "29;IP>>E6 S.zmn;".Length))
            ' NumericUpDown21 supplies the IP>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("29;IP>>E6 S.zmn;") + "29;IP>>E6 S.zmn;".Length, NumericUpDown21.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("31;IP>>>;") + "31;IP>>>;".Length, ekran.Text.IndexOf("1;13;32") - (ekran.Text.IndexOf("31;IP>>>;") + "31;IP>>>;".Length))
            ' The >>> stage pickups use the wider range text {50-2000} instead of the 10-200 of
            ' the lower stages.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("31;IP>>>;") + "31;IP>>>;".Length, NumericUpDown19.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ' The end marker skips to record 34 ("1;14;34"), so whatever lies between this label
            ' and that record is replaced by the one line written below.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("32;IP>>>E6 S.zmn;") + "32;IP>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;14;34") - (ekran.Text.IndexOf("32;IP>>>E6 S.zmn;") + "32;IP>>>E6 S.zmn;".Length))
            ' Delay range text for the >>> stages is 0-2.00S rather than 0-99.90S.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("32;IP>>>E6 S.zmn;") + "32;IP>>>E6 S.zmn;".Length, NumericUpDown17.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)

            ' The first-group IE> label includes the field before the record number, "15;35;".
            ' That field has to match the file as written.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("15;35;IE>;") + "15;35;IE>;".Length, ekran.Text.IndexOf("1;16;36") - (ekran.Text.IndexOf("15;35;IE>;") + "15;35;IE>;".Length))
            ' NumericUpDown26 supplies the IE> pickup. IE range text has three spaces after
            ' Aralik, one fewer than the IP lines, and exactly this literal is written.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("15;35;IE>;") + "15;35;IE>;".Length, NumericUpDown26.Value & ";%;{10-200}; Aralik   10%-200%" & System.Environment.NewLine)
            ' The IE> TZC span ends at record 37, so the IE> curve written by the ListBox9 block
            ' is kept.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("36;IE>TZC;") + "36;IE>TZC;".Length, ekran.Text.IndexOf("1;17;37") - (ekran.Text.IndexOf("36;IE>TZC;") + "36;IE>TZC;".Length))
            ' NumericUpDown25 feeds the IE> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("36;IE>TZC;") + "36;IE>TZC;".Length, NumericUpDown25.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' "S.Zmn" with a capital Z must match the file exactly, since IndexOf is
            ' case-sensitive; neighbouring labels use "S.zmn".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("38;IE>E6 S.Zmn;") + "38;IE>E6 S.Zmn;".Length, ekran.Text.IndexOf("1;19;39") - (ekran.Text.IndexOf("38;IE>E6 S.Zmn;") + "38;IE>E6 S.Zmn;".Length))
            ' NumericUpDown14 supplies the IE> delay. The span above ended at record 39, the IE>>
            ' enable flag, which is kept.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("38;IE>E6 S.Zmn;") + "38;IE>E6 S.Zmn;".Length, NumericUpDown14.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The IE>> pickup label, "20;40;IE>>;", also carries a leading field. Its span ends at
            ' record 41, the IE>> TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("20;40;IE>>;") + "20;40;IE>>;".Length, ekran.Text.IndexOf("1;21;41") - (ekran.Text.IndexOf("20;40;IE>>;") + "20;40;IE>>;".Length))
            ' NumericUpDown23 supplies the IE>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("20;40;IE>>;") + "20;40;IE>>;".Length, NumericUpDown23.Value & ";%;{10-200}; Aralik   10%-200%" & System.Environment.NewLine)
            ' The IE>> TZC span ends at record 42, the IE>> curve set by ListBox8.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("41;IE>>TZC;") + "41;IE>>TZC;".Length, ekran.Text.IndexOf("1;22;42") - (ekran.Text.IndexOf("41;IE>>TZC;") + "41;IE>>TZC;".Length))
            ' NumericUpDown22 feeds the IE>> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("41;IE>>TZC;") + "41;IE>>TZC;".Length, NumericUpDown22.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The IE>> delay span ends at record 44, the IE>>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("43;IE>>E6 S.zmn;") + "43;IE>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;24;44") - (ekran.Text.IndexOf("43;IE>>E6 S.zmn;") + "43;IE>>E6 S.zmn;".Length))
            ' NumericUpDown24 supplies the IE>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("43;IE>>E6 S.zmn;") + "43;IE>>E6 S.zmn;".Length, NumericUpDown24.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The IE>>> pickup span ends at record 46, its delay.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("25;45;IE>>>;") + "25;45;IE>>>;".Length, ekran.Text.IndexOf("1;26;46") - (ekran.Text.IndexOf("25;45;IE>>>;") + "25;45;IE>>>;".Length))
            ' NumericUpDown20 supplies the IE>>> pickup with the 50%-2000% range text.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("25;45;IE>>>;") + "25;45;IE>>>;".Length, NumericUpDown20.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ' The end marker jumps to record 48, so the line written below replaces everything up
            ' to that record.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("26;46;IE>>>E6 S.zmn;") + "26;46;IE>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;27;48") - (ekran.Text.IndexOf("26;46;IE>>>E6 S.zmn;") + "26;46;IE>>>E6 S.zmn;".Length))
            ' NumericUpDown18 supplies the IE>>> delay, written with the 0-2.00S range text.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("26;46;IE>>>E6 S.zmn;") + "26;46;IE>>>E6 S.zmn;".Length, NumericUpDown18.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)

            ' The first-group 3Io> pickup span ends at record 50, the 3Io> TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("28;49;3Io>;") + "28;49;3Io>;".Length, ekran.Text.IndexOf("1;29;50") - (ekran.Text.IndexOf("28;49;3Io>;") + "28;49;3Io>;".Length))
            ' NumericUpDown29 supplies the 3Io> pickup. The 3Io range text has five spaces after
            ' Aralik, unlike the IP and IE lines.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("28;49;3Io>;") + "28;49;3Io>;".Length, NumericUpDown29.Value & ";%;{10-200}; Aralik     10%-200%" & System.Environment.NewLine)
            ' The 3Io> TZC span ends at record 51, the curve set by ListBox10.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length, ekran.Text.IndexOf("1;30;51") - (ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length))
            ' 3Io TZC lines have a single space after Aralik, where the IP and IE TZC lines have
            ' two.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length, NumericUpDown28.Value & ";;Aralik x0.02-x1.00" & System.Environment.NewLine)
            ' The capital Z in "52;3Io>E6 S.Zmn;" must match the file. The span ends at record 53,
            ' the 3Io>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length, ekran.Text.IndexOf("1;32;53") - (ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length))
            ' NumericUpDown27 supplies the 3Io> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length, NumericUpDown27.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The 3Io>> pickup span ends at record 55, its TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length, ekran.Text.IndexOf("1;34;55") - (ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length))
            ' NumericUpDown32 supplies the 3Io>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length, NumericUpDown32.Value & ";%;{10-200}; Aralik     10%-200%" & System.Environment.NewLine)
            ' The 3Io>> TZC span ends at record 56, the curve set by ListBox11.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length, ekran.Text.IndexOf("1;35;56") - (ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length))
            ' NumericUpDown31 feeds the 3Io>> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length, NumericUpDown31.Value & ";;Aralik x0.02-x1.00" & System.Environment.NewLine)
            ' The 3Io>> delay span ends at record 58, the 3Io>>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;37;58") - (ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length))
            ' NumericUpDown30 supplies the 3Io>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length, NumericUpDown30.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The end marker is "1;40;62", not 61. Each marker must name the record that actually
            ' follows the label in the file.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length, ekran.Text.IndexOf("1;39;60") - (ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length))
            ' NumericUpDown34 supplies the 3Io>>> pickup with the 50%-2000% range.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length, NumericUpDown34.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;40;62") - (ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length))
            ' NumericUpDown33 supplies the last first-group stage value.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length, NumericUpDown33.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)


            ' The second group follows the same layout as the first. Labels carry record numbers
            ' 72 to 111, and the end markers run from "1;50;73" to "1;87;113".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length, ekran.Text.IndexOf("1;50;73") - (ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length))
            ' NumericUpDown58 supplies the second-group IP> pickup. The second group's spinners
            ' count down from 58 for the IP stages.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length, NumericUpDown58.Value & ";%;{10-200}; Aralik    10%-200%" & System.Environment.NewLine)
            ' Record 74, the second-group IP> curve set by ListBox17, starts at "1;51;74", so the
            ' removal stops before the curve digit.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length, ekran.Text.IndexOf("1;51;74") - (ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length))
            ' NumericUpDown57 feeds the second-group IP> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length, NumericUpDown57.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The span ends at record 76, the second-group IP>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length, ekran.Text.IndexOf("1;53;76") - (ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length))
            ' NumericUpDown56 supplies the second-group IP> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length, NumericUpDown56.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The second-group IP>> pickup span ends at record 78, its TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length, ekran.Text.IndexOf("1;55;78") - (ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length))
            ' NumericUpDown55 supplies the second-group IP>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length, NumericUpDown55.Value & ";%;{10-200}; Aralik    10%-200%" & System.Environment.NewLine)
            ' The TZC span ends at record 79, the curve set by ListBox16.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length, ekran.Text.IndexOf("1;56;79") - (ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length))
            ' NumericUpDown54 feeds the second-group IP>> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length, NumericUpDown54.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The delay span ends at record 81, the second-group IP>>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;58;81") - (ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length))
            ' NumericUpDown53 supplies the second-group IP>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length, NumericUpDown53.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The second-group IP>>> pickup span ends at record 83, its delay.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length, ekran.Text.IndexOf("1;60;83") - (ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length))
            ' NumericUpDown52 supplies the second-group IP>>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length, NumericUpDown52.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ' The end marker jumps to record 85, so everything between this label and that record
            ' is replaced by one line.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;61;85") - (ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length))
            ' NumericUpDown51 supplies the second-group IP>>> delay with the 0-2.00S range.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length, NumericUpDown51.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)

            ' The second-group IE> label is "86;IE>;" with no leading field, unlike the first
            ' group's "15;35;IE>;". Its span ends at record 87.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length, ekran.Text.IndexOf("1;63;87") - (ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length))
            ' NumericUpDown37 supplies the second-group IE> pickup. The second-group IE spinners
            ' run from 35 to 42.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length, NumericUpDown37.Value & ";%;{10-200}; Aralik   10%-200%" & System.Environment.NewLine)
            ' The TZC span ends at record 88, the curve set by ListBox12.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length, ekran.Text.IndexOf("1;64;88") - (ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length))
            ' NumericUpDown36 feeds the second-group IE> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length, NumericUpDown36.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The delay label uses the capital Z spelling. Its span ends at record 90, the
            ' second-group IE>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length, ekran.Text.IndexOf("1;66;90") - (ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length))
            ' NumericUpDown35 supplies the second-group IE> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length, NumericUpDown35.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The second-group IE>> pickup span ends at record 92, its TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length, ekran.Text.IndexOf("1;68;92") - (ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length))
            ' NumericUpDown40 supplies the second-group IE>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length, NumericUpDown40.Value & ";%;{10-200}; Aralik   10%-200%" & System.Environment.NewLine)
            ' The TZC span ends at record 93, the curve set by ListBox13.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length, ekran.Text.IndexOf("1;69;93") - (ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length))
            ' NumericUpDown39 feeds the second-group IE>> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length, NumericUpDown39.Value & ";;Aralik  x0.02-x1.00" & System.Environment.NewLine)
            ' The delay span ends at record 95, the second-group IE>>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;71;95") - (ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length))
            ' NumericUpDown38 supplies the second-group IE>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length, NumericUpDown38.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The second-group IE>>> pickup span ends at record 97, its delay.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length, ekran.Text.IndexOf("1;73;97") - (ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length))
            ' NumericUpDown42 supplies the second-group IE>>> pickup with the 50%-2000% range.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length, NumericUpDown42.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ' The end marker jumps to record 99, so the span removed runs past record 98 if the
            ' file has one.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;74;99") - (ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length))
            ' NumericUpDown41 supplies the second-group IE>>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length, NumericUpDown41.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)

            ' The second-group 3Io> pickup span ends at record 101, its TZC. The three-digit
            ' record numbers lengthen the markers but not the method.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length, ekran.Text.IndexOf("1;76;101") - (ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length))
            ' NumericUpDown45 supplies the second-group 3Io> pickup. The second-group 3Io spinners
            ' run from 43 to 50.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length, NumericUpDown45.Value & ";%;{10-200}; Aralik     10%-200%" & System.Environment.NewLine)
            ' The TZC span ends at record 102, the curve set by ListBox14.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length, ekran.Text.IndexOf("1;77;102") - (ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length))
            ' NumericUpDown44 feeds the second-group 3Io> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length, NumericUpDown44.Value & ";;Aralik x0.02-x1.00" & System.Environment.NewLine)
            ' The delay span ends at record 104, the second-group 3Io>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length, ekran.Text.IndexOf("1;79;104") - (ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length))
            ' NumericUpDown43 supplies the second-group 3Io> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length, NumericUpDown43.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)

            ' The second-group 3Io>> pickup span ends at record 106, its TZC.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length, ekran.Text.IndexOf("1;81;106") - (ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length))
            ' NumericUpDown48 supplies the second-group 3Io>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length, NumericUpDown48.Value & ";%;{10-200}; Aralik     10%-200%" & System.Environment.NewLine)
            ' The TZC span ends at record 107, the curve set by ListBox15.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length, ekran.Text.IndexOf("1;82;107") - (ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length))
            ' NumericUpDown47 feeds the second-group 3Io>> time multiplier.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length, NumericUpDown47.Value & ";;Aralik x0.02-x1.00" & System.Environment.NewLine)
            ' The delay span ends at record 109, the second-group 3Io>>> enable flag.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;84;109") - (ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length))
            ' NumericUpDown46 supplies the second-group 3Io>> delay.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length, NumericUpDown46.Value & ";S;Aralik    0-99.90S" & System.Environment.NewLine)
            ' The 3Io>>> pickup span ends at record 111, its delay.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length, ekran.Text.IndexOf("1;86;111") - (ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length))
            ' NumericUpDown50 supplies the second-group 3Io>>> pickup.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length, NumericUpDown50.Value & ";%;{50-2000}; Aralik    50%-2000%" & System.Environment.NewLine)
            ' The end marker jumps to record 113, so the span removed runs to that record.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length, ekran.Text.IndexOf("1;87;113") - (ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length))
            ' NumericUpDown49 supplies the last stage value. After this line every numeric field
            ' has been rewritten, and only the single-digit program fields and the bit words
            ' remain.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length, NumericUpDown49.Value & ";S;Aralik      0-2.00S" & System.Environment.NewLine)

            ' Prg.S5 holds one digit. Each checked box overwrites it in turn with 1, 2 or 4, so
            ' when several are checked the later one stands: 4 over 2 over 1. The values are not
            ' added. With none checked the digit becomes 0.
            If CheckBox189.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;".Length, "1")
            ' This uses the same placeholder offset as the curve blocks. The extra H skips the new
            ' digit so that the old one is removed.
            If CheckBox189.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;H".Length, 1)
            ' Example: with "Prg.S5;0" in the text and only CheckBox188 checked, Insert gives
            ' "Prg.S5;20". Remove deletes the character after the new 2, leaving "Prg.S5;2".
            If CheckBox188.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;".Length, "2")
            If CheckBox188.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;H".Length, 1)
            ' CheckBox187 stands for 4. Because the CheckBox187 to 189 handlers keep at most one
            ' of them checked, only one of these three pairs runs.
            If CheckBox187.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;".Length, "4")
            If CheckBox187.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;H".Length, 1)
            ' The all-clear test reads the same three boxes. With at most one checked, exactly one
            ' Insert/Remove pair runs for Prg.S5, and the field ends with a single digit.
            If CheckBox189.Checked = False And CheckBox188.Checked = False And CheckBox187.Checked = False Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;".Length, "0")
            If CheckBox189.Checked = False And CheckBox188.Checked = False And CheckBox187.Checked = False Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S5;") + "Prg.S5;H".Length, 1)

            ' Prg.S4 to Prg.S1 follow the same rule as Prg.S5. The later checked box wins, and
            ' with none checked the digit becomes 0.
            If CheckBox351.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;".Length, "1")
            ' Example: with CheckBox351 checked and "Prg.S4;4" in the text, Insert gives
            ' "Prg.S4;14" and Remove gives "Prg.S4;1".
            If CheckBox351.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;H".Length, 1)
            ' CheckBox350 stands for 2, and CheckBox349 below stands for 4.
            If CheckBox350.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;".Length, "2")
            If CheckBox350.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;H".Length, 1)
            If CheckBox349.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;".Length, "4")
            If CheckBox349.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;H".Length, 1)
            ' With none of 349 to 351 checked, Prg.S4 becomes 0.
            If CheckBox349.Checked = False And CheckBox351.Checked = False And CheckBox350.Checked = False Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;".Length, "0")
            If CheckBox349.Checked = False And CheckBox351.Checked = False And CheckBox350.Checked = False Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S4;") + "Prg.S4;H".Length, 1)

            ' Prg.S3 reads CheckBox378 as 1, CheckBox377 as 2 and CheckBox376 as 4.
            If CheckBox378.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;".Length, "1")
            If CheckBox378.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;H".Length, 1)
            If CheckBox377.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;".Length, "2")
            If CheckBox377.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;H".Length, 1)
            If CheckBox376.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;".Length, "4")
            If CheckBox376.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;H".Length, 1)
            ' With none of 376 to 378 checked, Prg.S3 becomes 0.
            If CheckBox378.Checked = False And CheckBox377.Checked = False And CheckBox376.Checked = False Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;".Length, "0")
            If CheckBox378.Checked = False And CheckBox377.Checked = False And CheckBox376.Checked = False Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S3;") + "Prg.S3;H".Length, 1)


            ' Prg.S2 reads CheckBox405 as 1, CheckBox404 as 2 and CheckBox403 as 4.
            If CheckBox405.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;".Length, "1")
            If CheckBox405.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;H".Length, 1)
            If CheckBox404.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;".Length, "2")
            If CheckBox404.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;H".Length, 1)
            If CheckBox403.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;".Length, "4")
            If CheckBox403.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;H".Length, 1)
            ' With none of 403 to 405 checked, Prg.S2 becomes 0.
            If CheckBox405.Checked = False And CheckBox404.Checked = False And CheckBox403.Checked = False Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;".Length, "0")
            If CheckBox405.Checked = False And CheckBox404.Checked = False And CheckBox403.Checked = False Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S2;") + "Prg.S2;H".Length, 1)

            ' Prg.S1 reads CheckBox432 as 1, CheckBox431 as 2 and CheckBox430 as 4.
            If CheckBox432.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;".Length, "1")
            If CheckBox432.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;H".Length, 1)
            If CheckBox431.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;".Length, "2")
            If CheckBox431.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;H".Length, 1)
            If CheckBox430.Checked = True Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;".Length, "4")
            If CheckBox430.Checked = True Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;H".Length, 1)
            ' Prg.S1 is the last single-digit field rewritten. The 16-bit words follow.
            If CheckBox432.Checked = False And CheckBox431.Checked = False And CheckBox430.Checked = False Then ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;".Length, "0")
            If CheckBox432.Checked = False And CheckBox431.Checked = False And CheckBox430.Checked = False Then ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.S1;") + "Prg.S1;H".Length, 1)

            'L7 Kırmızı 15-0
            l7ka.Text = CInt((CInt(CheckBox148.Checked) * -32768) + (CInt(CheckBox151.Checked) * -16384) + (CInt(CheckBox308.Checked) * -8192) + (CInt(CheckBox309.Checked) * -4096) + (CInt(CheckBox307.Checked) * -2048) + (CInt(CheckBox149.Checked) * -512) + (CInt(CheckBox152.Checked) * -256) + (CInt(CheckBox305.Checked) * -128) + (CInt(CheckBox306.Checked) * -64) + (CInt(CheckBox304.Checked) * -32) + (CInt(CheckBox150.Checked) * -16) + (CInt(CheckBox153.Checked) * -8) + (CInt(CheckBox8.Checked) * -4) + (CInt(CheckBox7.Checked) * -2) + (CInt(CheckBox6.Checked) * -1))
            ' The mask in l7ka was summed from its checkboxes just above. CInt(True) is -1, so a
            ' checked box times -32768 adds 32768 and an unchecked box adds 0. No box carries
            ' 1024, so bit 10 is always 0 and the largest value is 64511. Example: only
            ' CheckBox148 and CheckBox6 checked gives 32768 + 1 = 32769. Remove deletes from the
            ' label up to the next record, "0;33;151", so the line is rebuilt in full below.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L7 Kirmizi A;") + "L7 Kirmizi A;".Length, ekran.Text.IndexOf("0;33;151") - (ekran.Text.IndexOf("L7 Kirmizi A;") + "L7 Kirmizi A;".Length))
            ' Example: l7ka holding 32769 writes "L7 Kirmizi A;32769;;{0-65535}" plus a line
            ' break, replacing everything up to "0;33;151". The label's Text is the sum as text,
            ' read back here right after it is set.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L7 Kirmizi A;") + "L7 Kirmizi A;".Length, l7ka.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L7 Kırmızı 7-0
            l7kb.Text = CInt((CInt(CheckBox147.Checked) * -32768) + (CInt(CheckBox145.Checked) * -8192) + (CInt(CheckBox146.Checked) * -4096) + (CInt(CheckBox136.Checked) * -2048) + (CInt(CheckBox137.Checked) * -1024) + (CInt(CheckBox139.Checked) * -512) + (CInt(CheckBox138.Checked) * -256) + (CInt(CheckBox140.Checked) * -128) + (CInt(CheckBox141.Checked) * -64) + (CInt(CheckBox142.Checked) * -32) + (CInt(CheckBox144.Checked) * -16) + (CInt(CheckBox143.Checked) * -8))
            ' The B word has boxes only for bit 15 and bits 13 down to 3. Bits 14, 2, 1 and 0 are
            ' always 0, so its largest value is 49144. Example: CheckBox147 and CheckBox143
            ' checked gives 32768 + 8 = 32776.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L7 Kirmizi B;") + "L7 Kirmizi B;".Length, ekran.Text.IndexOf("0;34;152") - (ekran.Text.IndexOf("L7 Kirmizi B;") + "L7 Kirmizi B;".Length))
            ' The range text {0-65535} is written after the number. The value always fits because
            ' the largest B word is 49144.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L7 Kirmizi B;") + "L7 Kirmizi B;".Length, l7kb.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L7 Yeşil 15-0
            l7ya.Text = CInt((CInt(CheckBox113.Checked) * -32768) + (CInt(CheckBox9.Checked) * -16384) + (CInt(CheckBox3.Checked) * -8192) + (CInt(CheckBox4.Checked) * -4096) + (CInt(CheckBox2.Checked) * -2048) + (CInt(CheckBox114.Checked) * -512) + (CInt(CheckBox10.Checked) * -256) + (CInt(CheckBox12.Checked) * -128) + (CInt(CheckBox13.Checked) * -64) + (CInt(CheckBox5.Checked) * -32) + (CInt(CheckBox115.Checked) * -16) + (CInt(CheckBox11.Checked) * -8) + (CInt(CheckBox15.Checked) * -4) + (CInt(CheckBox16.Checked) * -2) + (CInt(CheckBox14.Checked) * -1))
            ' The green words are built like the red ones, from their own boxes. Each word is
            ' found by its own label and end marker, not by its position in the text.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L7 Yesil A;") + "L7 Yesil A;".Length, ekran.Text.IndexOf("0;31;149") - (ekran.Text.IndexOf("L7 Yesil A;") + "L7 Yesil A;".Length))
            ' Example: CheckBox113 and CheckBox14 checked with no other L7 Yesil A box gives 32768
            ' + 1 = 32769. CheckBox14, 15 and 16 are the bits that CheckBox119 sets and clears as
            ' a set.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L7 Yesil A;") + "L7 Yesil A;".Length, l7ya.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L7 Yeşil 7-0
            l7yb.Text = CInt((CInt(CheckBox112.Checked) * -32768) + (CInt(CheckBox110.Checked) * -8192) + (CInt(CheckBox111.Checked) * -4096) + (CInt(CheckBox20.Checked) * -2048) + (CInt(CheckBox21.Checked) * -1024) + (CInt(CheckBox24.Checked) * -512) + (CInt(CheckBox23.Checked) * -256) + (CInt(CheckBox25.Checked) * -128) + (CInt(CheckBox26.Checked) * -64) + (CInt(CheckBox27.Checked) * -32) + (CInt(CheckBox109.Checked) * -16) + (CInt(CheckBox28.Checked) * -8))
            ' L7 Yesil B ends at "0;32;150". It has the same bit layout as L7 Kirmizi B, so its
            ' largest value is also 49144.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L7 Yesil B;") + "L7 Yesil B;".Length, ekran.Text.IndexOf("0;32;150") - (ekran.Text.IndexOf("L7 Yesil B;") + "L7 Yesil B;".Length))
            ' The B words are written with the same {0-65535} range text as the A words.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L7 Yesil B;") + "L7 Yesil B;".Length, l7yb.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L6 Kırmızı 15-0
            l6ka.Text = CInt((CInt(CheckBox105.Checked) * -32768) + (CInt(CheckBox82.Checked) * -16384) + (CInt(CheckBox18.Checked) * -8192) + (CInt(CheckBox85.Checked) * -4096) + (CInt(CheckBox17.Checked) * -2048) + (CInt(CheckBox106.Checked) * -512) + (CInt(CheckBox83.Checked) * -256) + (CInt(CheckBox87.Checked) * -128) + (CInt(CheckBox88.Checked) * -64) + (CInt(CheckBox86.Checked) * -32) + (CInt(CheckBox107.Checked) * -16) + (CInt(CheckBox84.Checked) * -8) + (CInt(CheckBox90.Checked) * -4) + (CInt(CheckBox91.Checked) * -2) + (CInt(CheckBox89.Checked) * -1))
            ' L6 Kirmizi A ends at "0;29;147". Its low three bits come from CheckBox89, 90 and 91,
            ' the boxes that CheckBox122 switches.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L6 Kirmizi A;") + "L6 Kirmizi A;".Length, ekran.Text.IndexOf("0;29;147") - (ekran.Text.IndexOf("L6 Kirmizi A;") + "L6 Kirmizi A;".Length))
            ' With every box of this word checked the value is 64511, because bit 10 has no box.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L6 Kirmizi A;") + "L6 Kirmizi A;".Length, l6ka.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L6 Kırmızı 7-0
            l6kb.Text = CInt((CInt(CheckBox104.Checked) * -32768) + (CInt(CheckBox102.Checked) * -8192) + (CInt(CheckBox103.Checked) * -4096) + (CInt(CheckBox93.Checked) * -2048) + (CInt(CheckBox94.Checked) * -1024) + (CInt(CheckBox96.Checked) * -512) + (CInt(CheckBox95.Checked) * -256) + (CInt(CheckBox97.Checked) * -128) + (CInt(CheckBox98.Checked) * -64) + (CInt(CheckBox99.Checked) * -32) + (CInt(CheckBox101.Checked) * -16) + (CInt(CheckBox100.Checked) * -8))
            ' L6 Kirmizi B ends at "0;30;148" and uses the B layout, bit 15 and bits 13 to 3.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L6 Kirmizi B;") + "L6 Kirmizi B;".Length, ekran.Text.IndexOf("0;30;148") - (ekran.Text.IndexOf("L6 Kirmizi B;") + "L6 Kirmizi B;".Length))
            ' Example: CheckBox104 and CheckBox100 checked alone gives 32768 + 8 = 32776.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L6 Kirmizi B;") + "L6 Kirmizi B;".Length, l6kb.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L6 Yeşil 15-0
            l6ya.Text = CInt((CInt(CheckBox78.Checked) * -32768) + (CInt(CheckBox55.Checked) * -16384) + (CInt(CheckBox59.Checked) * -8192) + (CInt(CheckBox60.Checked) * -4096) + (CInt(CheckBox58.Checked) * -2048) + (CInt(CheckBox79.Checked) * -512) + (CInt(CheckBox56.Checked) * -256) + (CInt(CheckBox62.Checked) * -128) + (CInt(CheckBox63.Checked) * -64) + (CInt(CheckBox61.Checked) * -32) + (CInt(CheckBox80.Checked) * -16) + (CInt(CheckBox57.Checked) * -8) + (CInt(CheckBox81.Checked) * -4) + (CInt(CheckBox108.Checked) * -2) + (CInt(CheckBox64.Checked) * -1))
            ' L6 Yesil A ends at "0;27;145". CheckBox64, 108 and 81 supply bits 0, 1 and 2 and
            ' follow CheckBox125.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L6 Yesil A;") + "L6 Yesil A;".Length, ekran.Text.IndexOf("0;27;145") - (ekran.Text.IndexOf("L6 Yesil A;") + "L6 Yesil A;".Length))
            ' Example: CheckBox65 on and nothing else checked gives 8192 + 4096 + 2048 = 14336.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L6 Yesil A;") + "L6 Yesil A;".Length, l6ya.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L6 Yeşil 7-0
            l6yb.Text = CInt((CInt(CheckBox77.Checked) * -32768) + (CInt(CheckBox75.Checked) * -8192) + (CInt(CheckBox76.Checked) * -4096) + (CInt(CheckBox66.Checked) * -2048) + (CInt(CheckBox67.Checked) * -1024) + (CInt(CheckBox69.Checked) * -512) + (CInt(CheckBox68.Checked) * -256) + (CInt(CheckBox70.Checked) * -128) + (CInt(CheckBox71.Checked) * -64) + (CInt(CheckBox72.Checked) * -32) + (CInt(CheckBox74.Checked) * -16) + (CInt(CheckBox73.Checked) * -8))
            ' L6 Yesil B ends at "0;28;146".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L6 Yesil B;") + "L6 Yesil B;".Length, ekran.Text.IndexOf("0;28;146") - (ekran.Text.IndexOf("L6 Yesil B;") + "L6 Yesil B;".Length))
            ' The L6 Yesil B value is written followed by the {0-65535} range text and a line
            ' break.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L6 Yesil B;") + "L6 Yesil B;".Length, l6yb.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L5 Kırmızı 15-0
            l5ka.Text = CInt((CInt(CheckBox51.Checked) * -32768) + (CInt(CheckBox22.Checked) * -16384) + (CInt(CheckBox32.Checked) * -8192) + (CInt(CheckBox33.Checked) * -4096) + (CInt(CheckBox31.Checked) * -2048) + (CInt(CheckBox52.Checked) * -512) + (CInt(CheckBox29.Checked) * -256) + (CInt(CheckBox35.Checked) * -128) + (CInt(CheckBox36.Checked) * -64) + (CInt(CheckBox34.Checked) * -32) + (CInt(CheckBox53.Checked) * -16) + (CInt(CheckBox30.Checked) * -8) + (CInt(CheckBox54.Checked) * -4) + (CInt(CheckBox116.Checked) * -2) + (CInt(CheckBox37.Checked) * -1))
            ' L5 Kirmizi A ends at "0;25;143". Its low three bits come from CheckBox37, 116 and
            ' 54, switched by CheckBox128.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L5 Kirmizi A;") + "L5 Kirmizi A;".Length, ekran.Text.IndexOf("0;25;143") - (ekran.Text.IndexOf("L5 Kirmizi A;") + "L5 Kirmizi A;".Length))
            ' Example: CheckBox127 on alone gives 128 + 64 + 32 = 224.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L5 Kirmizi A;") + "L5 Kirmizi A;".Length, l5ka.Text & ";;{0-65535}" & System.Environment.NewLine)

            'L5 Kırmızı 7-0
            l5kb.Text = CInt((CInt(CheckBox50.Checked) * -32768) + (CInt(CheckBox48.Checked) * -8192) + (CInt(CheckBox49.Checked) * -4096) + (CInt(CheckBox39.Checked) * -2048) + (CInt(CheckBox40.Checked) * -1024) + (CInt(CheckBox42.Checked) * -512) + (CInt(CheckBox41.Checked) * -256) + (CInt(CheckBox43.Checked) * -128) + (CInt(CheckBox44.Checked) * -64) + (CInt(CheckBox45.Checked) * -32) + (CInt(CheckBox47.Checked) * -16) + (CInt(CheckBox46.Checked) * -8))
            ' L5 Kirmizi B ends at "0;26;144". This is the last LED word written.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("L5 Kirmizi B;") + "L5 Kirmizi B;".Length, ekran.Text.IndexOf("0;26;144") - (ekran.Text.IndexOf("L5 Kirmizi B;") + "L5 Kirmizi B;".Length))
            ' The L5 Kirmizi B value is written with the same range text and line break as the
            ' other words.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("L5 Kirmizi B;") + "L5 Kirmizi B;".Length, l5kb.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 5a
            'Çıkış 5 Prg Koşul-1a
            cikis5a.Text = CInt((CInt(CheckBox174.Checked) * -32768) + (CInt(CheckBox129.Checked) * -16384) + (CInt(CheckBox120.Checked) * -8192) + (CInt(CheckBox123.Checked) * -4096) + (CInt(CheckBox117.Checked) * -2048) + (CInt(CheckBox175.Checked) * -512) + (CInt(CheckBox130.Checked) * -256) + (CInt(CheckBox132.Checked) * -128) + (CInt(CheckBox133.Checked) * -64) + (CInt(CheckBox126.Checked) * -32) + (CInt(CheckBox176.Checked) * -16) + (CInt(CheckBox131.Checked) * -8) + (CInt(CheckBox135.Checked) * -4) + (CInt(CheckBox154.Checked) * -2) + (CInt(CheckBox134.Checked) * -1))
            ' The output condition words use the same layout as the LED words. A uses every bit
            ' except 1024, and B uses bit 15 and bits 13 to 3. Example: CheckBox174 alone gives
            ' 32768.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon5  A;") + "Prg.Kon5  A;".Length, ekran.Text.IndexOf("0;21;139") - (ekran.Text.IndexOf("Prg.Kon5  A;") + "Prg.Kon5  A;".Length))
            ' Example: CheckBox155 on, with 117, 120 and 123 checked and nothing else, gives
            ' 14336, written as "Prg.Kon5  A;14336;;{0-65535}".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon5  A;") + "Prg.Kon5  A;".Length, cikis5a.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 5b
            'Çıkış 5 Prg Koşul-1b
            cikis5b.Text = CInt((CInt(CheckBox173.Checked) * -32768) + (CInt(CheckBox171.Checked) * -8192) + (CInt(CheckBox172.Checked) * -4096) + (CInt(CheckBox161.Checked) * -2048) + (CInt(CheckBox163.Checked) * -1024) + (CInt(CheckBox165.Checked) * -512) + (CInt(CheckBox164.Checked) * -256) + (CInt(CheckBox166.Checked) * -128) + (CInt(CheckBox167.Checked) * -64) + (CInt(CheckBox168.Checked) * -32) + (CInt(CheckBox170.Checked) * -16) + (CInt(CheckBox169.Checked) * -8))
            ' "Prg.Kon5. B" has a period, while the A label has two spaces instead. Both must
            ' match the file exactly.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon5. B;") + "Prg.Kon5. B;".Length, ekran.Text.IndexOf("0;22;140") - (ekran.Text.IndexOf("Prg.Kon5. B;") + "Prg.Kon5. B;".Length))
            ' Prg.Kon5 B ends at "0;22;140", just after the A word's record "0;21;139".
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon5. B;") + "Prg.Kon5. B;".Length, cikis5b.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 4a
            'Çıkış 4 Prg Koşul-1a
            cikis4a.Text = CInt((CInt(CheckBox207.Checked) * -32768) + (CInt(CheckBox181.Checked) * -16384) + (CInt(CheckBox159.Checked) * -8192) + (CInt(CheckBox177.Checked) * -4096) + (CInt(CheckBox158.Checked) * -2048) + (CInt(CheckBox208.Checked) * -512) + (CInt(CheckBox182.Checked) * -256) + (CInt(CheckBox179.Checked) * -128) + (CInt(CheckBox180.Checked) * -64) + (CInt(CheckBox178.Checked) * -32) + (CInt(CheckBox209.Checked) * -16) + (CInt(CheckBox183.Checked) * -8) + (CInt(CheckBox185.Checked) * -4) + (CInt(CheckBox186.Checked) * -2) + (CInt(CheckBox184.Checked) * -1))
            ' Prg.Kon4 A ends at "0;19;137". Its panel-driven bits come from CheckBox190, 191 and
            ' 192.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon4  A;") + "Prg.Kon4  A;".Length, ekran.Text.IndexOf("0;19;137") - (ekran.Text.IndexOf("Prg.Kon4  A;") + "Prg.Kon4  A;".Length))
            ' Example: CheckBox192 on alone gives 4 + 2 + 1 = 7.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon4  A;") + "Prg.Kon4  A;".Length, cikis4a.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 4b
            'Çıkış 4 Prg Koşul-1b
            cikis4b.Text = CInt((CInt(CheckBox206.Checked) * -32768) + (CInt(CheckBox204.Checked) * -8192) + (CInt(CheckBox205.Checked) * -4096) + (CInt(CheckBox195.Checked) * -2048) + (CInt(CheckBox196.Checked) * -1024) + (CInt(CheckBox198.Checked) * -512) + (CInt(CheckBox197.Checked) * -256) + (CInt(CheckBox199.Checked) * -128) + (CInt(CheckBox200.Checked) * -64) + (CInt(CheckBox201.Checked) * -32) + (CInt(CheckBox203.Checked) * -16) + (CInt(CheckBox202.Checked) * -8))
            ' Prg.Kon4 B ends at "0;20;138".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon4. B;") + "Prg.Kon4. B;".Length, ekran.Text.IndexOf("0;20;138") - (ekran.Text.IndexOf("Prg.Kon4. B;") + "Prg.Kon4. B;".Length))
            ' The Prg.Kon4 B value is written with its range text and a line break.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon4. B;") + "Prg.Kon4. B;".Length, cikis4b.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 3a
            'Çıkış 3 Prg Koşul-1a
            cikis3a.Text = CInt((CInt(CheckBox237.Checked) * -32768) + (CInt(CheckBox214.Checked) * -16384) + (CInt(CheckBox194.Checked) * -8192) + (CInt(CheckBox210.Checked) * -4096) + (CInt(CheckBox193.Checked) * -2048) + (CInt(CheckBox238.Checked) * -512) + (CInt(CheckBox215.Checked) * -256) + (CInt(CheckBox212.Checked) * -128) + (CInt(CheckBox213.Checked) * -64) + (CInt(CheckBox211.Checked) * -32) + (CInt(CheckBox239.Checked) * -16) + (CInt(CheckBox216.Checked) * -8) + (CInt(CheckBox218.Checked) * -4) + (CInt(CheckBox219.Checked) * -2) + (CInt(CheckBox217.Checked) * -1))
            ' Prg.Kon3 A ends at "0;17;135". Its panel-driven bits come from CheckBox220, 221 and
            ' 222.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon3  A;") + "Prg.Kon3  A;".Length, ekran.Text.IndexOf("0;17;135") - (ekran.Text.IndexOf("Prg.Kon3  A;") + "Prg.Kon3  A;".Length))
            ' Example: CheckBox237 and CheckBox217 checked alone gives 32768 + 1 = 32769.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon3  A;") + "Prg.Kon3  A;".Length, cikis3a.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 3b
            'Çıkış 3 Prg Koşul-1b
            cikis3b.Text = CInt((CInt(CheckBox236.Checked) * -32768) + (CInt(CheckBox234.Checked) * -8192) + (CInt(CheckBox235.Checked) * -4096) + (CInt(CheckBox225.Checked) * -2048) + (CInt(CheckBox226.Checked) * -1024) + (CInt(CheckBox228.Checked) * -512) + (CInt(CheckBox227.Checked) * -256) + (CInt(CheckBox229.Checked) * -128) + (CInt(CheckBox230.Checked) * -64) + (CInt(CheckBox231.Checked) * -32) + (CInt(CheckBox233.Checked) * -16) + (CInt(CheckBox232.Checked) * -8))
            ' Prg.Kon3 B ends at "0;18;136".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon3. B;") + "Prg.Kon3. B;".Length, ekran.Text.IndexOf("0;18;136") - (ekran.Text.IndexOf("Prg.Kon3. B;") + "Prg.Kon3. B;".Length))
            ' The Prg.Kon3 B value is written with its range text and a line break.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon3. B;") + "Prg.Kon3. B;".Length, cikis3b.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 2a
            'Çıkış 2 Prg Koşul-1a
            cikis2a.Text = CInt((CInt(CheckBox267.Checked) * -32768) + (CInt(CheckBox244.Checked) * -16384) + (CInt(CheckBox224.Checked) * -8192) + (CInt(CheckBox240.Checked) * -4096) + (CInt(CheckBox223.Checked) * -2048) + (CInt(CheckBox268.Checked) * -512) + (CInt(CheckBox245.Checked) * -256) + (CInt(CheckBox242.Checked) * -128) + (CInt(CheckBox243.Checked) * -64) + (CInt(CheckBox241.Checked) * -32) + (CInt(CheckBox269.Checked) * -16) + (CInt(CheckBox246.Checked) * -8) + (CInt(CheckBox248.Checked) * -4) + (CInt(CheckBox249.Checked) * -2) + (CInt(CheckBox247.Checked) * -1))
            ' Prg.Kon2 A ends at "0;15;133". Its panel-driven bits come from CheckBox250, 251 and
            ' 252.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon2  A;") + "Prg.Kon2  A;".Length, ekran.Text.IndexOf("0;15;133") - (ekran.Text.IndexOf("Prg.Kon2  A;") + "Prg.Kon2  A;".Length))
            ' Example: CheckBox251 on alone gives 224.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon2  A;") + "Prg.Kon2  A;".Length, cikis2a.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 2b
            'Çıkış 2 Prg Koşul-1b
            cikis2b.Text = CInt((CInt(CheckBox266.Checked) * -32768) + (CInt(CheckBox264.Checked) * -8192) + (CInt(CheckBox265.Checked) * -4096) + (CInt(CheckBox255.Checked) * -2048) + (CInt(CheckBox256.Checked) * -1024) + (CInt(CheckBox258.Checked) * -512) + (CInt(CheckBox257.Checked) * -256) + (CInt(CheckBox259.Checked) * -128) + (CInt(CheckBox260.Checked) * -64) + (CInt(CheckBox261.Checked) * -32) + (CInt(CheckBox263.Checked) * -16) + (CInt(CheckBox262.Checked) * -8))
            ' Prg.Kon2 B ends at "0;16;134".
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon2. B;") + "Prg.Kon2. B;".Length, ekran.Text.IndexOf("0;16;134") - (ekran.Text.IndexOf("Prg.Kon2. B;") + "Prg.Kon2. B;".Length))
            ' The Prg.Kon2 B value is written with its range text and a line break.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon2. B;") + "Prg.Kon2. B;".Length, cikis2b.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 1a
            'Çıkış 1 Prg Koşul-1a
            cikis1a.Text = CInt((CInt(CheckBox297.Checked) * -32768) + (CInt(CheckBox274.Checked) * -16384) + (CInt(CheckBox254.Checked) * -8192) + (CInt(CheckBox270.Checked) * -4096) + (CInt(CheckBox253.Checked) * -2048) + (CInt(CheckBox298.Checked) * -512) + (CInt(CheckBox275.Checked) * -256) + (CInt(CheckBox272.Checked) * -128) + (CInt(CheckBox273.Checked) * -64) + (CInt(CheckBox271.Checked) * -32) + (CInt(CheckBox299.Checked) * -16) + (CInt(CheckBox276.Checked) * -8) + (CInt(CheckBox278.Checked) * -4) + (CInt(CheckBox279.Checked) * -2) + (CInt(CheckBox277.Checked) * -1))
            ' Prg.Kon1 A ends at "0;13;131". Its panel-driven bits come from CheckBox280, 281 and
            ' 282.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon1  A;") + "Prg.Kon1  A;".Length, ekran.Text.IndexOf("0;13;131") - (ekran.Text.IndexOf("Prg.Kon1  A;") + "Prg.Kon1  A;".Length))
            ' Example: CheckBox280 on alone gives 14336.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon1  A;") + "Prg.Kon1  A;".Length, cikis1a.Text & ";;{0-65535}" & System.Environment.NewLine)

            'Cikis 1b
            'Çıkış 1 Prg Koşul-1b
            cikis1b.Text = CInt((CInt(CheckBox296.Checked) * -32768) + (CInt(CheckBox294.Checked) * -8192) + (CInt(CheckBox295.Checked) * -4096) + (CInt(CheckBox285.Checked) * -2048) + (CInt(CheckBox286.Checked) * -1024) + (CInt(CheckBox288.Checked) * -512) + (CInt(CheckBox287.Checked) * -256) + (CInt(CheckBox289.Checked) * -128) + (CInt(CheckBox290.Checked) * -64) + (CInt(CheckBox291.Checked) * -32) + (CInt(CheckBox293.Checked) * -16) + (CInt(CheckBox292.Checked) * -8))
            ' Prg.Kon1 B ends at "0;14;132". It is the last word written before the decimal
            ' clean-up.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("Prg.Kon1. B;") + "Prg.Kon1. B;".Length, ekran.Text.IndexOf("0;14;132") - (ekran.Text.IndexOf("Prg.Kon1. B;") + "Prg.Kon1. B;".Length))
            ' After this line every field has been rewritten. The steps that follow only trim
            ' decimal text and end the text after the RESET Zamani record.
            ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("Prg.Kon1. B;") + "Prg.Kon1. B;".Length, cikis1b.Text & ";;{0-65535}" & System.Environment.NewLine)


            ' This clean-up relies on the values above having been written with a comma as decimal
            ' separator; with a period none of these replacements match. Replace works on the
            ' whole text, so every ",00" anywhere is removed, not only in the fields written
            ' above. Example: "5,00;S" becomes "5;S".
            ekran.Text = ekran.Text.Replace(",00", "")
            ' The range literals written above, such as "0.10-180.00S" and "0-99.90S", use
            ' periods, so none of the comma patterns in this clean-up touch them.
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")
            ekran.Text = ekran.Text.Replace(",00", "")

            ' This removes a single zero decimal before a field separator: "1,0;" becomes "1;". It
            ' runs after the ",00" step, so two zero decimals are already gone.
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ' Example: a value written as "2,0" followed by ";S" becomes "2;S". A value such as
            ' "2,5;" does not match this pattern.
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")
            ekran.Text = ekran.Text.Replace(",0;", ";")

            ' This drops a zero second decimal: "0,30" becomes "0,3". The match is on the comma
            ' and two digits only, wherever they occur in the text.
            ekran.Text = ekran.Text.Replace(",10", ",1")
            ' These steps run after the ",0;" step. Example: "0,10;" is not matched by ",0;", and
            ' here it becomes "0,1;".
            ekran.Text = ekran.Text.Replace(",10", ",1")
            ekran.Text = ekran.Text.Replace(",10", ",1")
            ekran.Text = ekran.Text.Replace(",10", ",1")
            ekran.Text = ekran.Text.Replace(",10", ",1")
            ' Example: "0,20;;Aralik  x0.02-x1.00" becomes "0,2;;Aralik  x0.02-x1.00".
            ekran.Text = ekran.Text.Replace(",20", ",2")
            ekran.Text = ekran.Text.Replace(",20", ",2")
            ekran.Text = ekran.Text.Replace(",20", ",2")
            ekran.Text = ekran.Text.Replace(",20", ",2")
            ekran.Text = ekran.Text.Replace(",20", ",2")
            ekran.Text = ekran.Text.Replace(",30", ",3")
            ekran.Text = ekran.Text.Replace(",30", ",3")
            ekran.Text = ekran.Text.Replace(",30", ",3")
            ekran.Text = ekran.Text.Replace(",30", ",3")
            ekran.Text = ekran.Text.Replace(",30", ",3")
            ekran.Text = ekran.Text.Replace(",40", ",4")
            ekran.Text = ekran.Text.Replace(",40", ",4")
            ekran.Text = ekran.Text.Replace(",40", ",4")
            ekran.Text = ekran.Text.Replace(",40", ",4")
            ekran.Text = ekran.Text.Replace(",40", ",4")
            ekran.Text = ekran.Text.Replace(",50", ",5")
            ekran.Text = ekran.Text.Replace(",50", ",5")
            ekran.Text = ekran.Text.Replace(",50", ",5")
            ekran.Text = ekran.Text.Replace(",50", ",5")
            ekran.Text = ekran.Text.Replace(",50", ",5")
            ekran.Text = ekran.Text.Replace(",60", ",6")
            ekran.Text = ekran.Text.Replace(",60", ",6")
            ekran.Text = ekran.Text.Replace(",60", ",6")
            ekran.Text = ekran.Text.Replace(",60", ",6")
            ekran.Text = ekran.Text.Replace(",60", ",6")
            ekran.Text = ekran.Text.Replace(",70", ",7")
            ekran.Text = ekran.Text.Replace(",70", ",7")
            ekran.Text = ekran.Text.Replace(",70", ",7")
            ekran.Text = ekran.Text.Replace(",70", ",7")
            ekran.Text = ekran.Text.Replace(",70", ",7")
            ' Example: "0,80" becomes "0,8". A value with a non-zero second decimal, such as
            ' "0,85", matches none of these patterns and keeps both decimals.
            ekran.Text = ekran.Text.Replace(",80", ",8")
            ekran.Text = ekran.Text.Replace(",80", ",8")
            ekran.Text = ekran.Text.Replace(",80", ",8")
            ekran.Text = ekran.Text.Replace(",80", ",8")
            ekran.Text = ekran.Text.Replace(",80", ",8")
            ekran.Text = ekran.Text.Replace(",90", ",9")
            ekran.Text = ekran.Text.Replace(",90", ",9")
            ekran.Text = ekran.Text.Replace(",90", ",9")
            ekran.Text = ekran.Text.Replace(",90", ",9")
            ekran.Text = ekran.Text.Replace(",90", ",9")

            ' Remove with a single argument cuts the text at that point. Everything after the
            ' first "S;Aralik   1.0-200.0S" is deleted and one line break is appended, so the text
            ' always ends with the RESET Zamani record. Any record that followed it in the loaded
            ' file is dropped. That marker must be present exactly as written, with three spaces
            ' after Aralik.
            ekran.Text = ekran.Text.Remove(ekran.Text.IndexOf("S;Aralik   1.0-200.0S") + "S;Aralik   1.0-200.0S".Length) : ekran.Text = ekran.Text.Insert(ekran.Text.IndexOf("S;Aralik   1.0-200.0S") + "S;Aralik   1.0-200.0S".Length, System.Environment.NewLine)

            ' Saving is enabled only here, after every edit above has run without an exception.
            Button2.Enabled = False
            ' After a successful pass, Button2 is left disabled and btnSaveTextFile enabled.
            ' Nothing else in this handler enables btnSaveTextFile.
            btnSaveTextFile.Enabled = True

        Catch ex As Exception
            ' Any exception from the steps above lands here, whichever edit failed.
            Call MsgBox("Seçilen ayar dosyası bozulmuş.", MsgBoxStyle.OkOnly, "SYBERA Enerji")

            ' Earlier steps have already changed ekran.Text before the failing one, so the saved
            ' copy in ekranyedek replaces the whole text.
            ekran.Text = ekranyedek.Text
            ' After a failure, Button3 is disabled. btnSaveTextFile is not set in this block, so
            ' it keeps whatever state it had before the click.
            Button3.Enabled = False
        End Try
    End Sub

End Class
