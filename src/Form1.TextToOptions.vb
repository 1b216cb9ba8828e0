Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from the settings text held in ekran. Every setting is found by a literal
    ''' substring search, so the labels, inner spaces, numeric prefixes and range texts below must
    ''' match the file character for character. Any exception ends the load in the Catch. Causes
    ''' include an absent key, a negative Substring length, text that is not a number, or a number
    ''' outside a control's Minimum..Maximum. Controls filled before the failure keep their new
    ''' values; only ekran.Text is put back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' One bad entry anywhere aborts the rest of the load. The Catch leaves with Exit Sub, so
        ' the steps after End Try run only when every entry was read.
        Try


            ' Each of these twenty strings serves one section further down and is overwritten
            ' three times there. First it holds the text after its label up to that section's end
            ' marker, then the number cut before ";;{0-65535}", and last whatever ToBinary returns
            ' for that number. The section then copies that last value into its binary control,
            ' and only the copy is consumed by the Remove calls. The variable itself therefore
            ' keeps the complete text until the method returns.
            Dim degerl7ka As String
            Dim degerl7kb As String
            Dim degerl7ya As String
            Dim degerl7yb As String
            Dim degerl6ka As String
            Dim degerl6kb As String
            Dim degerl6ya As String
            Dim degerl6yb As String
            Dim degerl5ka As String
            Dim degerl5kb As String
            Dim degercikis5a As String
            Dim degercikis5b As String
            Dim degercikis4a As String
            Dim degercikis4b As String
            Dim degercikis3a As String
            Dim degercikis3b As String
            Dim degercikis2a As String
            Dim degercikis2b As String
            Dim degercikis1a As String
            Dim degercikis1b As String

            ' Only a match after position 0 counts. An absent key gives -1 and selects the second
            ' button of the pair. Both branches set a button, so every flag pair gets a definite
            ' state on each load, whatever it showed before.
            If ekran.Text.IndexOf("Kes.Hat.Aktif;1") > 0 Then RadioButton1.Checked = True Else RadioButton2.Checked = True
            ' This follows the same one-of-two rule as the line above: a file holding "Aktif Ayar
            ' Grubu;2" finds no ";1" key, so RadioButton4 is checked. Each test is a substring
            ' search, so a stored value that merely begins with the digit 1, such as 10, also
            ' matches, here and in every other ";1" test of this method.
            If ekran.Text.IndexOf("Aktif Ayar Grubu;1") > 0 Then RadioButton3.Checked = True Else RadioButton4.Checked = True
            ' RadioButton5 or RadioButton6 is decided by this key alone. The OTK count and the
            ' four OTK times read further down are loaded whatever this flag holds, so those
            ' numeric controls can carry values while RadioButton6 is checked.
            If ekran.Text.IndexOf("OTK Aktif;1") > 0 Then RadioButton5.Checked = True Else RadioButton6.Checked = True
            ' The spaces inside "IP>Aktif        -G1;1" are part of the key. The same applies to
            ' the padded IE> and 3Io> keys below, so these keys must be copied exactly as they
            ' appear in the file.
            If ekran.Text.IndexOf("IP>Aktif        -G1;1") > 0 Then RadioButton7.Checked = True Else RadioButton8.Checked = True
            ' The leading "25;" is all that separates this group-1 entry from the group-2 entry
            ' with the same label, searched as "76;IP>>Aktif;1" below. Without the prefix, both
            ' tests would be true whenever either group had the stage switched on.
            If ekran.Text.IndexOf("25;IP>>Aktif;1") > 0 Then RadioButton10.Checked = True Else RadioButton9.Checked = True
            ' The third-stage key has a space between ">>>" and "Aktif", unlike the second-stage
            ' key above. A file that spells it without the space gives IndexOf -1, and the load
            ' then checks RadioButton11 without reporting anything, because only exceptions reach
            ' the Catch.
            If ekran.Text.IndexOf("30;IP>>> Aktif;1") > 0 Then RadioButton12.Checked = True Else RadioButton11.Checked = True
            ' A found key checks RadioButton18; otherwise RadioButton17 is checked. The two spaces
            ' after "IE>" and the five before "-G1" must match the file exactly. The group-2 IE>
            ' key further down uses the same padding and differs only in "G2".
            If ekran.Text.IndexOf("IE>  Aktif     -G1;1") > 0 Then RadioButton18.Checked = True Else RadioButton17.Checked = True
            ' Likewise, "39;" here and "90;" in group 2 keep the two IE>> flags apart. The same
            ' pairing holds for "44;"/"95;", "53;"/"104;" and "58;"/"109;".
            If ekran.Text.IndexOf("39;IE>> Aktif;1") > 0 Then RadioButton16.Checked = True Else RadioButton15.Checked = True
            ' The third-stage IE key has no space before "Aktif", whereas "30;IP>>> Aktif;1" has
            ' one. Neither spelling can be made from the other by changing only the letters.
            If ekran.Text.IndexOf("44;IE>>>Aktif;1") > 0 Then RadioButton14.Checked = True Else RadioButton13.Checked = True
            ' This sets RadioButton20 or RadioButton19. The padding after "Aktif" is the same as
            ' in the group-2 3Io> key, so the final "G1" or "G2" is all that keeps the two flags
            ' apart.
            If ekran.Text.IndexOf("3Io>Aktif      -G1;1") > 0 Then RadioButton20.Checked = True Else RadioButton19.Checked = True
            ' The "53;" prefix pairs with group 2's "104;3Io>>Aktif;1". Without it, a single
            ' stored "3Io>>Aktif;1" entry would check both RadioButton22 and RadioButton34.
            If ekran.Text.IndexOf("53;3Io>>Aktif;1") > 0 Then RadioButton22.Checked = True Else RadioButton21.Checked = True
            ' As above, "58;" pairs with "109;" in group 2. A found key checks RadioButton24;
            ' otherwise RadioButton23 is checked.
            If ekran.Text.IndexOf("58;3Io>>>Aktif;1") > 0 Then RadioButton24.Checked = True Else RadioButton23.Checked = True
            'grup2
            If ekran.Text.IndexOf("IP>Aktif       -G2;1") > 0 Then RadioButton42.Checked = True Else RadioButton41.Checked = True
            ' This is the group-2 counterpart of "25;IP>>Aktif;1". The numeric prefix is the only
            ' difference between the two keys.
            If ekran.Text.IndexOf("76;IP>>Aktif;1") > 0 Then RadioButton40.Checked = True Else RadioButton39.Checked = True
            ' This is the group-2 counterpart of "30;IP>>> Aktif;1" and keeps its space before
            ' "Aktif". The result goes to RadioButton38 or RadioButton37.
            If ekran.Text.IndexOf("81;IP>>> Aktif;1") > 0 Then RadioButton38.Checked = True Else RadioButton37.Checked = True
            ' The group-2 IE> key reuses the group-1 spacing, but the two IP> keys are padded
            ' differently from each other. A group-2 key therefore cannot in general be made from
            ' a group-1 key by changing only "G1" to "G2".
            If ekran.Text.IndexOf("IE>  Aktif     -G2;1") > 0 Then RadioButton26.Checked = True Else RadioButton25.Checked = True
            ' "90;IE>> Aktif;1" keeps the space after "IE>>" that its group-1 twin "39;IE>>
            ' Aktif;1" has. The result goes to RadioButton28 or RadioButton27.
            If ekran.Text.IndexOf("90;IE>> Aktif;1") > 0 Then RadioButton28.Checked = True Else RadioButton27.Checked = True
            ' This is the group-2 third IE stage, again with no space before "Aktif". It checks
            ' RadioButton30 when found and RadioButton29 otherwise.
            If ekran.Text.IndexOf("95;IE>>>Aktif;1") > 0 Then RadioButton30.Checked = True Else RadioButton29.Checked = True
            ' This is the group-2 3Io> flag, spaced like its group-1 twin. RadioButton32 is
            ' checked when "G2;1" is found; otherwise RadioButton31 is.
            If ekran.Text.IndexOf("3Io>Aktif      -G2;1") > 0 Then RadioButton32.Checked = True Else RadioButton31.Checked = True
            ' The whole key, including its "104;" prefix, must be found for RadioButton34 to be
            ' checked. Any other case, including a stored value of 0, checks RadioButton33.
            If ekran.Text.IndexOf("104;3Io>>Aktif;1") > 0 Then RadioButton34.Checked = True Else RadioButton33.Checked = True
            ' This is the last flag pair. When none of these keys is present, each pair ends on
            ' the button named after Else, so a text with no flags at all puts every pair on that
            ' side instead of keeping what the form showed.
            If ekran.Text.IndexOf("109;3Io>>>Aktif;1") > 0 Then RadioButton36.Checked = True Else RadioButton35.Checked = True

            ' These options are shown through ListBox.TopIndex, which scrolls the list so that the
            ' given item sits at the top. SelectedIndex is left as it was, so the choice is
            ' carried by the scroll position, not by the selection. A found key puts item 0 on
            ' top; otherwise item 1 is.
            If ekran.Text.IndexOf("Kes.Hat.Reset;1") > 0 Then ListBox1.TopIndex = 0 Else ListBox1.TopIndex = 1
            ' ListBox3 follows the same 0-or-1 rule as ListBox1: "Acma Denetle;1" puts item 0 at
            ' the top, and any other value or a missing key puts item 1 there.
            If ekran.Text.IndexOf("Acma Denetle;1") > 0 Then ListBox3.TopIndex = 0 Else ListBox3.TopIndex = 1
            ' ListBox5 is set from "Acma K.Reset;1". As with the radio pairs, a stored 0 and a
            ' missing key cannot be told apart afterwards, because both give TopIndex 1.
            If ekran.Text.IndexOf("Acma K.Reset;1") > 0 Then ListBox5.TopIndex = 0 Else ListBox5.TopIndex = 1

            ' This key tests for ";2", unlike its neighbours that test for ";1". A value of 2 puts
            ' item 0 on top; any other value, or an absent key, puts item 1 on top.
            If ekran.Text.IndexOf("Lokal Kontrol;2") > 0 Then ListBox4.TopIndex = 0 Else ListBox4.TopIndex = 1
            ' ListBox2 goes back to the ";1" test. Only the Lokal Kontrol line above tests for a
            ' different digit.
            If ekran.Text.IndexOf("Soguk Yuk Sez;1") > 0 Then ListBox2.TopIndex = 0 Else ListBox2.TopIndex = 1

            'grup1
            If ekran.Text.IndexOf("23;IP>Egri;1") > 0 Then ListBox6.TopIndex = 0
            ' Together with the test above, the six tests map file value n to TopIndex n-1; for
            ' example, "23;IP>Egri;4" gives TopIndex 3. There is no Else. When none of 1 to 6 is
            ' found, the list keeps its TopIndex from before this load, and if several keys match,
            ' the last test wins.
            If ekran.Text.IndexOf("23;IP>Egri;2") > 0 Then ListBox6.TopIndex = 1
            ' "23;IP>Egri;3" sets TopIndex 2. The six tests are separate If statements, not an
            ' ElseIf chain, so every one of them runs on each load and a later match overwrites an
            ' earlier one.
            If ekran.Text.IndexOf("23;IP>Egri;3") > 0 Then ListBox6.TopIndex = 2
            If ekran.Text.IndexOf("23;IP>Egri;4") > 0 Then ListBox6.TopIndex = 3
            If ekran.Text.IndexOf("23;IP>Egri;5") > 0 Then ListBox6.TopIndex = 4
            ' Value 6 gives TopIndex 5, the highest this mapping produces. A stored 0 or 7 matches
            ' none of the six keys, so ListBox6 stays at whatever position it had.
            If ekran.Text.IndexOf("23;IP>Egri;6") > 0 Then ListBox6.TopIndex = 5

            ' This is the same 1..6 to 0..5 mapping for ListBox7. The "28;" prefix keeps this key
            ' apart from the group-2 "79;IP>>Egri" key.
            If ekran.Text.IndexOf("28;IP>>Egri;1") > 0 Then ListBox7.TopIndex = 0
            ' "28;IP>>Egri;2" gives TopIndex 1 in ListBox7. The six keys differ only in their
            ' final digit.
            If ekran.Text.IndexOf("28;IP>>Egri;2") > 0 Then ListBox7.TopIndex = 1
            If ekran.Text.IndexOf("28;IP>>Egri;3") > 0 Then ListBox7.TopIndex = 2
            If ekran.Text.IndexOf("28;IP>>Egri;4") > 0 Then ListBox7.TopIndex = 3
            If ekran.Text.IndexOf("28;IP>>Egri;5") > 0 Then ListBox7.TopIndex = 4
            ' Nothing resets ListBox7 before these tests. After a file without this key, the list
            ' keeps the position left by the previous load or by the user.
            If ekran.Text.IndexOf("28;IP>>Egri;6") > 0 Then ListBox7.TopIndex = 5

            ' Same mapping for ListBox9. The "37;" prefix separates it from group 2's
            ' "88;IE>Egri".
            If ekran.Text.IndexOf("37;IE>Egri;1") > 0 Then ListBox9.TopIndex = 0
            ' ListBox9 follows the same mapping, so "37;IE>Egri;2" gives TopIndex 1.
            If ekran.Text.IndexOf("37;IE>Egri;2") > 0 Then ListBox9.TopIndex = 1
            If ekran.Text.IndexOf("37;IE>Egri;3") > 0 Then ListBox9.TopIndex = 2
            If ekran.Text.IndexOf("37;IE>Egri;4") > 0 Then ListBox9.TopIndex = 3
            If ekran.Text.IndexOf("37;IE>Egri;5") > 0 Then ListBox9.TopIndex = 4
            If ekran.Text.IndexOf("37;IE>Egri;6") > 0 Then ListBox9.TopIndex = 5

            ' Same mapping for ListBox8. The "42;" prefix separates it from group 2's
            ' "93;IE>>Egri".
            If ekran.Text.IndexOf("42;IE>>Egri;1") > 0 Then ListBox8.TopIndex = 0
            If ekran.Text.IndexOf("42;IE>>Egri;2") > 0 Then ListBox8.TopIndex = 1
            If ekran.Text.IndexOf("42;IE>>Egri;3") > 0 Then ListBox8.TopIndex = 2
            ' Value 4 maps to TopIndex 3 in ListBox8, as it does for the IP curves above.
            If ekran.Text.IndexOf("42;IE>>Egri;4") > 0 Then ListBox8.TopIndex = 3
            If ekran.Text.IndexOf("42;IE>>Egri;5") > 0 Then ListBox8.TopIndex = 4
            If ekran.Text.IndexOf("42;IE>>Egri;6") > 0 Then ListBox8.TopIndex = 5

            ' Same mapping for ListBox10. The "51;" prefix separates it from group 2's
            ' "102;3Io>Egri".
            If ekran.Text.IndexOf("51;3Io>Egri;1") > 0 Then ListBox10.TopIndex = 0
            ' For ListBox10, "51;3Io>Egri;2" gives TopIndex 1.
            If ekran.Text.IndexOf("51;3Io>Egri;2") > 0 Then ListBox10.TopIndex = 1
            If ekran.Text.IndexOf("51;3Io>Egri;3") > 0 Then ListBox10.TopIndex = 2
            If ekran.Text.IndexOf("51;3Io>Egri;4") > 0 Then ListBox10.TopIndex = 3
            If ekran.Text.IndexOf("51;3Io>Egri;5") > 0 Then ListBox10.TopIndex = 4
            If ekran.Text.IndexOf("51;3Io>Egri;6") > 0 Then ListBox10.TopIndex = 5

            ' Same mapping for ListBox11. The "56;" prefix separates it from group 2's
            ' "107;3Io>>Egri".
            If ekran.Text.IndexOf("56;3Io>>Egri;1") > 0 Then ListBox11.TopIndex = 0
            ' ListBox11 is set from the "56;3Io>>Egri" key. Value 2 gives TopIndex 1 and value 6
            ' gives TopIndex 5.
            If ekran.Text.IndexOf("56;3Io>>Egri;2") > 0 Then ListBox11.TopIndex = 1
            If ekran.Text.IndexOf("56;3Io>>Egri;3") > 0 Then ListBox11.TopIndex = 2
            If ekran.Text.IndexOf("56;3Io>>Egri;4") > 0 Then ListBox11.TopIndex = 3
            If ekran.Text.IndexOf("56;3Io>>Egri;5") > 0 Then ListBox11.TopIndex = 4
            If ekran.Text.IndexOf("56;3Io>>Egri;6") > 0 Then ListBox11.TopIndex = 5

            'grup2
            If ekran.Text.IndexOf("74;IP>Egri;1") > 0 Then ListBox17.TopIndex = 0
            ' Group-2 counterpart of the "23;" tests, feeding ListBox17. An unmatched value leaves
            ' the list where it was.
            If ekran.Text.IndexOf("74;IP>Egri;2") > 0 Then ListBox17.TopIndex = 1
            ' "74;IP>Egri;3" gives TopIndex 2 in ListBox17.
            If ekran.Text.IndexOf("74;IP>Egri;3") > 0 Then ListBox17.TopIndex = 2
            If ekran.Text.IndexOf("74;IP>Egri;4") > 0 Then ListBox17.TopIndex = 3
            If ekran.Text.IndexOf("74;IP>Egri;5") > 0 Then ListBox17.TopIndex = 4
            If ekran.Text.IndexOf("74;IP>Egri;6") > 0 Then ListBox17.TopIndex = 5

            ' Group-2 counterpart of the "28;" tests, feeding ListBox16.
            If ekran.Text.IndexOf("79;IP>>Egri;1") > 0 Then ListBox16.TopIndex = 0
            ' "79;IP>>Egri;2" gives TopIndex 1 in ListBox16. The group-2 list numbers do not
            ' follow the group-1 order, so each list's pairing is fixed only by these keys.
            If ekran.Text.IndexOf("79;IP>>Egri;2") > 0 Then ListBox16.TopIndex = 1
            If ekran.Text.IndexOf("79;IP>>Egri;3") > 0 Then ListBox16.TopIndex = 2
            If ekran.Text.IndexOf("79;IP>>Egri;4") > 0 Then ListBox16.TopIndex = 3
            If ekran.Text.IndexOf("79;IP>>Egri;5") > 0 Then ListBox16.TopIndex = 4
            If ekran.Text.IndexOf("79;IP>>Egri;6") > 0 Then ListBox16.TopIndex = 5

            ' Group-2 counterpart of the "37;" tests, feeding ListBox12.
            If ekran.Text.IndexOf("88;IE>Egri;1") > 0 Then ListBox12.TopIndex = 0
            ' For ListBox12, "88;IE>Egri;2" gives TopIndex 1.
            If ekran.Text.IndexOf("88;IE>Egri;2") > 0 Then ListBox12.TopIndex = 1
            If ekran.Text.IndexOf("88;IE>Egri;3") > 0 Then ListBox12.TopIndex = 2
            If ekran.Text.IndexOf("88;IE>Egri;4") > 0 Then ListBox12.TopIndex = 3
            If ekran.Text.IndexOf("88;IE>Egri;5") > 0 Then ListBox12.TopIndex = 4
            If ekran.Text.IndexOf("88;IE>Egri;6") > 0 Then ListBox12.TopIndex = 5

            ' Group-2 counterpart of the "42;" tests, feeding ListBox13.
            If ekran.Text.IndexOf("93;IE>>Egri;1") > 0 Then ListBox13.TopIndex = 0
            ' For ListBox13, "93;IE>>Egri;2" gives TopIndex 1.
            If ekran.Text.IndexOf("93;IE>>Egri;2") > 0 Then ListBox13.TopIndex = 1
            If ekran.Text.IndexOf("93;IE>>Egri;3") > 0 Then ListBox13.TopIndex = 2
            If ekran.Text.IndexOf("93;IE>>Egri;4") > 0 Then ListBox13.TopIndex = 3
            If ekran.Text.IndexOf("93;IE>>Egri;5") > 0 Then ListBox13.TopIndex = 4
            If ekran.Text.IndexOf("93;IE>>Egri;6") > 0 Then ListBox13.TopIndex = 5

            ' Group-2 counterpart of the "51;" tests, feeding ListBox14.
            If ekran.Text.IndexOf("102;3Io>Egri;1") > 0 Then ListBox14.TopIndex = 0
            ' For ListBox14, "102;3Io>Egri;2" gives TopIndex 1. The three-digit prefix is part of
            ' the key and must match the file.
            If ekran.Text.IndexOf("102;3Io>Egri;2") > 0 Then ListBox14.TopIndex = 1
            If ekran.Text.IndexOf("102;3Io>Egri;3") > 0 Then ListBox14.TopIndex = 2
            If ekran.Text.IndexOf("102;3Io>Egri;4") > 0 Then ListBox14.TopIndex = 3
            If ekran.Text.IndexOf("102;3Io>Egri;5") > 0 Then ListBox14.TopIndex = 4
            If ekran.Text.IndexOf("102;3Io>Egri;6") > 0 Then ListBox14.TopIndex = 5

            ' Group-2 counterpart of the "56;" tests, feeding ListBox15.
            If ekran.Text.IndexOf("107;3Io>>Egri;1") > 0 Then ListBox15.TopIndex = 0
            ' For ListBox15, "107;3Io>>Egri;2" gives TopIndex 1. This is the last list; as with
            ' the others, an unmatched value leaves it unchanged.
            If ekran.Text.IndexOf("107;3Io>>Egri;2") > 0 Then ListBox15.TopIndex = 1
            If ekran.Text.IndexOf("107;3Io>>Egri;3") > 0 Then ListBox15.TopIndex = 2
            If ekran.Text.IndexOf("107;3Io>>Egri;4") > 0 Then ListBox15.TopIndex = 3
            If ekran.Text.IndexOf("107;3Io>>Egri;5") > 0 Then ListBox15.TopIndex = 4
            If ekran.Text.IndexOf("107;3Io>>Egri;6") > 0 Then ListBox15.TopIndex = 5

            ' This is the default layout. The single control NumericUpDown59 and its two labels
            ' are shown, and the separate pair (NumericUpDown2, NumericUpDown1 and their labels)
            ' is hidden. The test further down switches to the pair only when the two values
            ' differ.
            NumericUpDown59.Visible = True
            Label193.Visible = True
            Label194.Visible = True
            NumericUpDown2.Visible = False
            Label2.Visible = False
            Label22.Visible = False
            NumericUpDown1.Visible = False
            Label3.Visible = False
            Label127.Visible = False


            ' These two lines write NumericUpDown59 in turn, so it ends up with the value taken
            ' from "A.Tr.Sekonderi", which is written last. Only ";1" gives 1; any other value, or
            ' an absent key, gives 5.
            If ekran.Text.IndexOf("Top.Akim Tr.Sec;1") > 0 Then NumericUpDown59.Value = 1 Else NumericUpDown59.Value = 5
            ' Because it runs after the Top.Akim line, this line sets NumericUpDown59's final
            ' value. "Top.Akim Tr.Sec;1" together with "A.Tr.Sekonderi;5" leaves it at 5, and the
            ' Top.Akim result is lost.
            If ekran.Text.IndexOf("A.Tr.Sekonderi;1") > 0 Then NumericUpDown59.Value = 1 Else NumericUpDown59.Value = 5

            ' Each of the two keys is read into its own control so the two can be compared. For
            ' example, "A.Tr.Sekonderi;1" together with "Top.Akim Tr.Sec;5" gives 1 and 5.
            If ekran.Text.IndexOf("A.Tr.Sekonderi;1") > 0 Then NumericUpDown2.Value = 1 Else NumericUpDown2.Value = 5
            ' Both values go through the same 1-or-5 mapping as NumericUpDown59, so after a load
            ' neither control holds anything but 1 or 5. The comparison below therefore has only
            ' two outcomes: the same value twice, or one of each.
            If ekran.Text.IndexOf("Top.Akim Tr.Sec;1") > 0 Then NumericUpDown1.Value = 1 Else NumericUpDown1.Value = 5

            ' When the two values differ, the combined control and its labels are hidden and the
            ' separate ones are shown. Each branch therefore leaves exactly one of the two layouts
            ' visible.
            If NumericUpDown2.Value <> NumericUpDown1.Value Then

                NumericUpDown59.Visible = False
                Label193.Visible = False
                Label194.Visible = False
                ' In the example with 1 and 5, NumericUpDown2 shows 1 and NumericUpDown1 shows 5.
                ' The hidden NumericUpDown59 still holds 1, which is the A.Tr.Sekonderi value.
                NumericUpDown2.Visible = True
                Label2.Visible = True
                Label22.Visible = True
                NumericUpDown1.Visible = True
                Label3.Visible = True
                Label127.Visible = True

            End If

            ' This is the value pattern. The value is the text between the end of the label and
            ' the first occurrence of the range text anywhere in ekran. For example,
            ' "A.Tr.Primeri;200;;{10-2000};" gives "200". The range text must first occur after
            ' this label. If it first appears earlier, the length goes negative and Substring
            ' throws into the Catch.
            NumericUpDown3.Value = ekran.Text.Substring(ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length, (ekran.Text.IndexOf(";;{10-2000};") - (ekran.Text.IndexOf("A.Tr.Primeri;") + "A.Tr.Primeri;".Length)))
            ' The String is converted to Decimal implicitly on assignment. Text that is not a
            ' number, or a number outside the control's Minimum..Maximum, throws and ends the
            ' load.
            NumericUpDown4.Value = ekran.Text.Substring(ekran.Text.IndexOf("Kes.Hat.zmn;") + "Kes.Hat.zmn;".Length, (ekran.Text.IndexOf(";mSec;{200-1000};") - (ekran.Text.IndexOf("Kes.Hat.zmn;") + "Kes.Hat.zmn;".Length)))
            ' The braces and the "Aralik" text only mark where the number ends. Nothing here
            ' checks the number against them, so the only limit applied is the control's own
            ' Minimum..Maximum.
            NumericUpDown5.Value = ekran.Text.Substring(ekran.Text.IndexOf("OTK Sayisi;") + "OTK Sayisi;".Length, (ekran.Text.IndexOf(";;{0-4}; Aralik") - (ekran.Text.IndexOf("OTK Sayisi;") + "OTK Sayisi;".Length)))
            ' This is a one-step cut like NumericUpDown3. For "RESET Zamani;20.0;S;Aralik
            ' 1.0-200", the start is just after the label and the end is the first ";S;Aralik
            ' 1.0-200" in ekran, so "20.0" is assigned. The three spaces after "Aralik" are part
            ' of the marker.
            NumericUpDown7.Value = ekran.Text.Substring(ekran.Text.IndexOf("RESET Zamani;") + "RESET Zamani;".Length, (ekran.Text.IndexOf(";S;Aralik   1.0-200") - (ekran.Text.IndexOf("RESET Zamani;") + "RESET Zamani;".Length)))
            ' This one-step cut works for OTK zamani1 only because its range text is the first
            ' ";S;Aralik 0.10-180.00S" anywhere in the text. zamani2 to zamani4 carry the same
            ' range text, which is why they use the two-step cut below.
            NumericUpDown6.Value = ekran.Text.Substring(ekran.Text.IndexOf("OTK zamani1;") + "OTK zamani1;".Length, (ekran.Text.IndexOf(";S;Aralik 0.10-180.00S") - (ekran.Text.IndexOf("OTK zamani1;") + "OTK zamani1;".Length)))
            ' Two-step cut. First everything from the label up to the first "1;99;126;" is taken,
            ' and then the range text is searched inside that slice only. Searching the whole text
            ' would find zamani1's identical range text first, giving a negative or wrong length.
            Dim NumericUpDown10Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("OTK zamani2;") + "OTK zamani2;".Length, (ekran.Text.IndexOf("1;99;126;") - (ekran.Text.IndexOf("OTK zamani2;") + "OTK zamani2;".Length)))
            ' IndexOf here counts from the start of the slice, so Substring(0, …) keeps just the
            ' number. For example, "2.50;S;Aralik 0.10-180.00S;…" gives "2.50". The String is then
            ' converted to Decimal by VB's implicit conversion, which follows the current
            ' culture's number format.
            NumericUpDown10.Value = NumericUpDown10Kaydi.Substring(0, (NumericUpDown10Kaydi.IndexOf(";S;Aralik 0.10-180.00S")))

            ' This is the same two-step cut for zamani3, ending the slice at "1;100;127;". The
            ' range text is identical to zamani1's, so it must be searched inside the slice.
            Dim NumericUpDown9Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("OTK zamani3;") + "OTK zamani3;".Length, (ekran.Text.IndexOf("1;100;127;") - (ekran.Text.IndexOf("OTK zamani3;") + "OTK zamani3;".Length)))
            ' NumericUpDown9 gets the zamani3 number from a slice that starts right after "OTK
            ' zamani3;". For "0.50;S;Aralik 0.10-180.00S;…", the inner cut returns "0.50".
            NumericUpDown9.Value = NumericUpDown9Kaydi.Substring(0, (NumericUpDown9Kaydi.IndexOf(";S;Aralik 0.10-180.00S")))
            ' The same applies for zamani4, with the slice ending at "1;101;128;".
            Dim NumericUpDown8Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("OTK zamani4;") + "OTK zamani4;".Length, (ekran.Text.IndexOf("1;101;128;") - (ekran.Text.IndexOf("OTK zamani4;") + "OTK zamani4;".Length)))
            ' If "1;101;128;" first occurs before the zamani4 label, the outer length is negative.
            ' If the range text is missing inside the slice, IndexOf gives -1. Either way
            ' Substring throws, and the Catch stops the load with NumericUpDown9 and every control
            ' before it already filled.
            NumericUpDown8.Value = NumericUpDown8Kaydi.Substring(0, (NumericUpDown8Kaydi.IndexOf(";S;Aralik 0.10-180.00S")))

            ' The same two-step cut is used for the group-1 IP> threshold. The slice runs from
            ' "1;2;21;IP>;" to "1;3;22;", and the number is then cut before the percent range
            ' text. That range text repeats for every stage, so the slice is what makes the search
            ' land on this stage.
            Dim NumericUpDown11Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("1;2;21;IP>;") + "1;2;21;IP>;".Length, (ekran.Text.IndexOf("1;3;22;") - (ekran.Text.IndexOf("1;2;21;IP>;") + "1;2;21;IP>;".Length)))
            ' The padding between "Aralik" and the range differs between the IP, IE and 3Io keys.
            ' Each must stay as written to be found inside its slice, and a mismatch makes IndexOf
            ' return -1 so Substring(0, -1) throws.
            NumericUpDown11.Value = NumericUpDown11Kaydi.Substring(0, (NumericUpDown11Kaydi.IndexOf(";%;{10-200}; Aralik    10%-200%")))
            ' The IP>TZC slice runs from "22;IP>TZC;" to the first "1;4;23" anywhere in ekran.
            ' That marker has no trailing semicolon, so it would also be found at the start of any
            ' longer field beginning with those characters.
            Dim NumericUpDown12Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("22;IP>TZC;") + "22;IP>TZC;".Length, (ekran.Text.IndexOf("1;4;23") - (ekran.Text.IndexOf("22;IP>TZC;") + "22;IP>TZC;".Length)))
            ' The TZC range text is padded differently here than in the 3Io TZC keys further down,
            ' so the two cannot be swapped.
            NumericUpDown12.Value = NumericUpDown12Kaydi.Substring(0, (NumericUpDown12Kaydi.IndexOf(";;Aralik  x0.02-x1.00")))
            ' The E6 time slice ends at "1;6;25". For "0.30;S;Aralik    0-99.90S…", the inner cut
            ' gives "0.30" for NumericUpDown13.
            Dim NumericUpDown13Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("24;IP>E6 S.zmn;") + "24;IP>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;6;25") - (ekran.Text.IndexOf("24;IP>E6 S.zmn;") + "24;IP>E6 S.zmn;".Length)))
            ' The E6 time fields of the first and second stages end at ";S;Aralik    0-99.90S",
            ' while the third stages use ";S;Aralik      0-2.00S". Using the wrong one returns -1
            ' and throws.
            NumericUpDown13.Value = NumericUpDown13Kaydi.Substring(0, (NumericUpDown13Kaydi.IndexOf(";S;Aralik    0-99.90S")))
            ' This is the second-stage threshold, sliced from "26;IP>>;" to "1;8;27". The label
            ' ends with ";" right after ">>", so it cannot match the IP>>TZC or IP>>E6 labels,
            ' whose text continues after ">>".
            Dim NumericUpDown16Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("26;IP>>;") + "26;IP>>;".Length, (ekran.Text.IndexOf("1;8;27") - (ekran.Text.IndexOf("26;IP>>;") + "26;IP>>;".Length)))
            NumericUpDown16.Value = NumericUpDown16Kaydi.Substring(0, (NumericUpDown16Kaydi.IndexOf(";%;{10-200}; Aralik    10%-200%")))
            ' NumericUpDown15 takes the IP>>TZC value from the slice ending at "1;9;28". The
            ' number is cut before the same two-space TZC range text used for IP>TZC.
            Dim NumericUpDown15Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("27;IP>>TZC;") + "27;IP>>TZC;".Length, (ekran.Text.IndexOf("1;9;28") - (ekran.Text.IndexOf("27;IP>>TZC;") + "27;IP>>TZC;".Length)))
            NumericUpDown15.Value = NumericUpDown15Kaydi.Substring(0, (NumericUpDown15Kaydi.IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown21 reads the second-stage E6 time from the slice that runs from
            ' "29;IP>>E6 S.zmn;" to "1;11;30".
            Dim NumericUpDown21Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("29;IP>>E6 S.zmn;") + "29;IP>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;11;30") - (ekran.Text.IndexOf("29;IP>>E6 S.zmn;") + "29;IP>>E6 S.zmn;".Length)))
            NumericUpDown21.Value = NumericUpDown21Kaydi.Substring(0, (NumericUpDown21Kaydi.IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown19 reads the third-stage threshold from the slice "31;IP>>>;" to
            ' "1;13;32".
            Dim NumericUpDown19Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("31;IP>>>;") + "31;IP>>>;".Length, (ekran.Text.IndexOf("1;13;32") - (ekran.Text.IndexOf("31;IP>>>;") + "31;IP>>>;".Length)))
            ' Third-stage thresholds use the {50-2000} range text, so the {10-200} text used for
            ' the other stages would not be found inside this slice.
            NumericUpDown19.Value = NumericUpDown19Kaydi.Substring(0, (NumericUpDown19Kaydi.IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown17 reads the third-stage E6 time. Its slice ends at "1;14;34", and the
            ' number is cut before the 0-2.00S range text.
            Dim NumericUpDown17Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("32;IP>>>E6 S.zmn;") + "32;IP>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;14;34") - (ekran.Text.IndexOf("32;IP>>>E6 S.zmn;") + "32;IP>>>E6 S.zmn;".Length)))
            NumericUpDown17.Value = NumericUpDown17Kaydi.Substring(0, (NumericUpDown17Kaydi.IndexOf(";S;Aralik      0-2.00S")))
            ' The IE and 3Io labels carry two numeric fields before the name, for example
            ' "15;35;IE>;". These fields are part of the key and keep it from matching another
            ' stage with the same name.
            Dim NumericUpDown26Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("15;35;IE>;") + "15;35;IE>;".Length, (ekran.Text.IndexOf("1;16;36") - (ekran.Text.IndexOf("15;35;IE>;") + "15;35;IE>;".Length)))
            ' For NumericUpDown26, the IE threshold range text has three spaces after "Aralik",
            ' one fewer than the IP thresholds. The IP form would give -1 here and throw.
            NumericUpDown26.Value = NumericUpDown26Kaydi.Substring(0, (NumericUpDown26Kaydi.IndexOf(";%;{10-200}; Aralik   10%-200%")))
            ' NumericUpDown25 reads IE>TZC. Its label "36;IE>TZC;" carries one number, unlike the
            ' two-number "15;35;IE>;", and its slice ends at "1;17;37".
            Dim NumericUpDown25Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("36;IE>TZC;") + "36;IE>TZC;".Length, (ekran.Text.IndexOf("1;17;37") - (ekran.Text.IndexOf("36;IE>TZC;") + "36;IE>TZC;".Length)))
            NumericUpDown25.Value = NumericUpDown25Kaydi.Substring(0, (NumericUpDown25Kaydi.IndexOf(";;Aralik  x0.02-x1.00")))
            ' This label has "S.Zmn" with a capital Z, while the IP labels use "S.zmn". IndexOf
            ' with a String argument is case-sensitive, so the case must match the file.
            Dim NumericUpDown14Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("38;IE>E6 S.Zmn;") + "38;IE>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;19;39") - (ekran.Text.IndexOf("38;IE>E6 S.Zmn;") + "38;IE>E6 S.Zmn;".Length)))
            NumericUpDown14.Value = NumericUpDown14Kaydi.Substring(0, (NumericUpDown14Kaydi.IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown23 reads the IE>> threshold from the slice "20;40;IE>>;" to "1;21;41",
            ' with the three-space IE range text.
            Dim NumericUpDown23Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("20;40;IE>>;") + "20;40;IE>>;".Length, (ekran.Text.IndexOf("1;21;41") - (ekran.Text.IndexOf("20;40;IE>>;") + "20;40;IE>>;".Length)))
            NumericUpDown23.Value = NumericUpDown23Kaydi.Substring(0, (NumericUpDown23Kaydi.IndexOf(";%;{10-200}; Aralik   10%-200%")))
            ' NumericUpDown22 reads IE>>TZC from the slice "41;IE>>TZC;" to "1;22;42".
            Dim NumericUpDown22Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("41;IE>>TZC;") + "41;IE>>TZC;".Length, (ekran.Text.IndexOf("1;22;42") - (ekran.Text.IndexOf("41;IE>>TZC;") + "41;IE>>TZC;".Length)))
            NumericUpDown22.Value = NumericUpDown22Kaydi.Substring(0, (NumericUpDown22Kaydi.IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown24 reads the IE>> E6 time. This label is back to lowercase "S.zmn",
            ' unlike the first IE stage two lines earlier.
            Dim NumericUpDown24Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("43;IE>>E6 S.zmn;") + "43;IE>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;24;44") - (ekran.Text.IndexOf("43;IE>>E6 S.zmn;") + "43;IE>>E6 S.zmn;".Length)))
            NumericUpDown24.Value = NumericUpDown24Kaydi.Substring(0, (NumericUpDown24Kaydi.IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown20 reads the third-stage IE threshold from "25;45;IE>>>;" to "1;26;46".
            ' Its {50-2000} text has four spaces after "Aralik", the same as the IP third stage.
            Dim NumericUpDown20Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("25;45;IE>>>;") + "25;45;IE>>>;".Length, (ekran.Text.IndexOf("1;26;46") - (ekran.Text.IndexOf("25;45;IE>>>;") + "25;45;IE>>>;".Length)))
            NumericUpDown20.Value = NumericUpDown20Kaydi.Substring(0, (NumericUpDown20Kaydi.IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown18 reads the third-stage IE E6 time. Its slice ends at "1;27;48", and
            ' the number is cut before the 0-2.00S range text.
            Dim NumericUpDown18Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("26;46;IE>>>E6 S.zmn;") + "26;46;IE>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;27;48") - (ekran.Text.IndexOf("26;46;IE>>>E6 S.zmn;") + "26;46;IE>>>E6 S.zmn;".Length)))
            NumericUpDown18.Value = NumericUpDown18Kaydi.Substring(0, (NumericUpDown18Kaydi.IndexOf(";S;Aralik      0-2.00S")))
            ' NumericUpDown29 reads the first 3Io threshold from the slice "28;49;3Io>;" to
            ' "1;29;50".
            Dim NumericUpDown29Kaydi As String = ekran.Text.Substring(ekran.Text.IndexOf("28;49;3Io>;") + "28;49;3Io>;".Length, (ekran.Text.IndexOf("1;29;50") - (ekran.Text.IndexOf("28;49;3Io>;") + "28;49;3Io>;".Length)))
            ' The 3Io range text has five spaces after "Aralik", so this line cannot share the IP
            ' form (four spaces) or the IE form (three).
            NumericUpDown29.Value = NumericUpDown29Kaydi.Substring(0, (NumericUpDown29Kaydi.IndexOf(";%;{10-200}; Aralik     10%-200%")))
            ' This is the same two-step cut as the ...Kaydi lines above, written inline. The
            ' outer slice is spelled out twice, once for the value and once inside the IndexOf. A
            ' changed label or end marker must therefore be changed in both copies, or the two
            ' slices will disagree.
            NumericUpDown28.Value = ekran.Text.Substring(ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length, (ekran.Text.IndexOf("1;30;51") - (ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length, (ekran.Text.IndexOf("1;30;51") - (ekran.Text.IndexOf("50;3Io>TZC;") + "50;3Io>TZC;".Length))).IndexOf(";;Aralik x0.02-x1.00")))
            ' NumericUpDown27 reads the 3Io> E6 time, with the capital "S.Zmn" seen in the first
            ' IE stage. Its slice ends at "1;32;53".
            NumericUpDown27.Value = ekran.Text.Substring(ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;32;53") - (ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;32;53") - (ekran.Text.IndexOf("52;3Io>E6 S.Zmn;") + "52;3Io>E6 S.Zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown32 reads the 3Io>> threshold from "33;54;3Io>>;" to "1;34;55". The
            ' number is cut before the five-space 3Io range text.
            NumericUpDown32.Value = ekran.Text.Substring(ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length, (ekran.Text.IndexOf("1;34;55") - (ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length, (ekran.Text.IndexOf("1;34;55") - (ekran.Text.IndexOf("33;54;3Io>>;") + "33;54;3Io>>;".Length))).IndexOf(";%;{10-200}; Aralik     10%-200%")))
            ' For NumericUpDown31, the 3Io TZC range text has one space before "x0.02", whereas
            ' the IP and IE TZC lines have two.
            NumericUpDown31.Value = ekran.Text.Substring(ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length, (ekran.Text.IndexOf("1;35;56") - (ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length, (ekran.Text.IndexOf("1;35;56") - (ekran.Text.IndexOf("34;55;3Io>>TZC;") + "34;55;3Io>>TZC;".Length))).IndexOf(";;Aralik x0.02-x1.00")))
            ' NumericUpDown30 reads the 3Io>> E6 time from the slice "36;57;3Io>>E6 S.zmn;" to
            ' "1;37;58".
            NumericUpDown30.Value = ekran.Text.Substring(ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;37;58") - (ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;37;58") - (ekran.Text.IndexOf("36;57;3Io>>E6 S.zmn;") + "36;57;3Io>>E6 S.zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown34 reads the 3Io>>> threshold. Its {50-2000} text uses four spaces
            ' after "Aralik", unlike the five-space {10-200} text of the lower 3Io stages.
            NumericUpDown34.Value = ekran.Text.Substring(ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length, (ekran.Text.IndexOf("1;39;60") - (ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length, (ekran.Text.IndexOf("1;39;60") - (ekran.Text.IndexOf("38;59;3Io>>>;") + "38;59;3Io>>>;".Length))).IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown33 is the last group-1 value, and its slice ends at "1;40;62". A
            ' failure from here on leaves every earlier group-1 value loaded and no group-2 value.
            NumericUpDown33.Value = ekran.Text.Substring(ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;40;62") - (ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;40;62") - (ekran.Text.IndexOf("39;60;3Io>>>E6 S.zmn;") + "39;60;3Io>>>E6 S.zmn;".Length))).IndexOf(";S;Aralik      0-2.00S")))

            'grup2
            NumericUpDown58.Value = ekran.Text.Substring(ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length, (ekran.Text.IndexOf("1;50;73") - (ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length, (ekran.Text.IndexOf("1;50;73") - (ekran.Text.IndexOf("72;IP>;") + "72;IP>;".Length))).IndexOf(";%;{10-200}; Aralik    10%-200%")))
            ' Group-2 stages use the same inline cut with their own label numbers and end markers.
            ' Nothing else distinguishes them from group 1, so a wrong number here reads the other
            ' group's value.
            NumericUpDown57.Value = ekran.Text.Substring(ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length, (ekran.Text.IndexOf("1;51;74") - (ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length, (ekran.Text.IndexOf("1;51;74") - (ekran.Text.IndexOf("73;IP>TZC;") + "73;IP>TZC;".Length))).IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown56 reads the group-2 IP>E6 time from the slice "75;IP>E6 S.zmn;" to
            ' "1;53;76".
            NumericUpDown56.Value = ekran.Text.Substring(ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;53;76") - (ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;53;76") - (ekran.Text.IndexOf("75;IP>E6 S.zmn;") + "75;IP>E6 S.zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown55 reads the group-2 IP>> threshold from the slice "77;IP>>;" to
            ' "1;55;78", with the four-space IP range text.
            NumericUpDown55.Value = ekran.Text.Substring(ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length, (ekran.Text.IndexOf("1;55;78") - (ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length, (ekran.Text.IndexOf("1;55;78") - (ekran.Text.IndexOf("77;IP>>;") + "77;IP>>;".Length))).IndexOf(";%;{10-200}; Aralik    10%-200%")))
            ' NumericUpDown54 reads the group-2 IP>>TZC value. Its slice ends at "1;56;79", and
            ' the number is cut before the two-space TZC text.
            NumericUpDown54.Value = ekran.Text.Substring(ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length, (ekran.Text.IndexOf("1;56;79") - (ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length, (ekran.Text.IndexOf("1;56;79") - (ekran.Text.IndexOf("78;IP>>TZC;") + "78;IP>>TZC;".Length))).IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown53 reads the group-2 IP>> E6 time, with its slice ending at "1;58;81".
            NumericUpDown53.Value = ekran.Text.Substring(ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;58;81") - (ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;58;81") - (ekran.Text.IndexOf("80;IP>>E6 S.zmn;") + "80;IP>>E6 S.zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown52 reads the group-2 IP>>> threshold. The number is cut before the
            ' {50-2000} text, not the {10-200} text of the lower stages.
            NumericUpDown52.Value = ekran.Text.Substring(ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length, (ekran.Text.IndexOf("1;60;83") - (ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length, (ekran.Text.IndexOf("1;60;83") - (ekran.Text.IndexOf("82;IP>>>;") + "82;IP>>>;".Length))).IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown51 reads the group-2 IP>>> E6 time. Its slice ends at "1;61;85", and
            ' the number is cut before the 0-2.00S text.
            NumericUpDown51.Value = ekran.Text.Substring(ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;61;85") - (ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;61;85") - (ekran.Text.IndexOf("83;IP>>>E6 S.zmn;") + "83;IP>>>E6 S.zmn;".Length))).IndexOf(";S;Aralik      0-2.00S")))
            ' NumericUpDown37 reads the group-2 IE> threshold. Group-2 IE labels carry a single
            ' number ("86;IE>;") where group 1 has two, and the three-space IE range text still
            ' applies.
            NumericUpDown37.Value = ekran.Text.Substring(ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length, (ekran.Text.IndexOf("1;63;87") - (ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length, (ekran.Text.IndexOf("1;63;87") - (ekran.Text.IndexOf("86;IE>;") + "86;IE>;".Length))).IndexOf(";%;{10-200}; Aralik   10%-200%")))
            ' NumericUpDown36 reads the group-2 IE>TZC value, with its slice ending at "1;64;88".
            NumericUpDown36.Value = ekran.Text.Substring(ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length, (ekran.Text.IndexOf("1;64;88") - (ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length, (ekran.Text.IndexOf("1;64;88") - (ekran.Text.IndexOf("87;IE>TZC;") + "87;IE>TZC;".Length))).IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown35 reads the group-2 IE> E6 time. Like its group-1 twin, the label uses
            ' a capital "S.Zmn".
            NumericUpDown35.Value = ekran.Text.Substring(ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;66;90") - (ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;66;90") - (ekran.Text.IndexOf("89;IE>E6 S.Zmn;") + "89;IE>E6 S.Zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown40 reads the group-2 IE>> threshold from the slice "91;IE>>;" to
            ' "1;68;92".
            NumericUpDown40.Value = ekran.Text.Substring(ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length, (ekran.Text.IndexOf("1;68;92") - (ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length, (ekran.Text.IndexOf("1;68;92") - (ekran.Text.IndexOf("91;IE>>;") + "91;IE>>;".Length))).IndexOf(";%;{10-200}; Aralik   10%-200%")))
            ' NumericUpDown39 reads the group-2 IE>>TZC value, with its slice ending at "1;69;93".
            NumericUpDown39.Value = ekran.Text.Substring(ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length, (ekran.Text.IndexOf("1;69;93") - (ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length, (ekran.Text.IndexOf("1;69;93") - (ekran.Text.IndexOf("92;IE>>TZC;") + "92;IE>>TZC;".Length))).IndexOf(";;Aralik  x0.02-x1.00")))
            ' NumericUpDown38 reads the group-2 IE>> E6 time; this label uses lowercase "S.zmn".
            NumericUpDown38.Value = ekran.Text.Substring(ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;71;95") - (ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;71;95") - (ekran.Text.IndexOf("94;IE>>E6 S.zmn;") + "94;IE>>E6 S.zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown42 reads the group-2 IE>>> threshold. Its slice ends at "1;73;97", and
            ' the number is cut before the four-space {50-2000} text.
            NumericUpDown42.Value = ekran.Text.Substring(ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length, (ekran.Text.IndexOf("1;73;97") - (ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length, (ekran.Text.IndexOf("1;73;97") - (ekran.Text.IndexOf("96;IE>>>;") + "96;IE>>>;".Length))).IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown41 reads the group-2 IE>>> E6 time, with its slice ending at "1;74;99".
            NumericUpDown41.Value = ekran.Text.Substring(ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;74;99") - (ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;74;99") - (ekran.Text.IndexOf("97;IE>>>E6 S.zmn;") + "97;IE>>>E6 S.zmn;".Length))).IndexOf(";S;Aralik      0-2.00S")))
            ' NumericUpDown45 reads the group-2 3Io> threshold, using the three-digit label
            ' "100;3Io>;" and the five-space 3Io range text.
            NumericUpDown45.Value = ekran.Text.Substring(ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length, (ekran.Text.IndexOf("1;76;101") - (ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length, (ekran.Text.IndexOf("1;76;101") - (ekran.Text.IndexOf("100;3Io>;") + "100;3Io>;".Length))).IndexOf(";%;{10-200}; Aralik     10%-200%")))
            ' NumericUpDown44 reads the group-2 3Io>TZC value, with the single-space TZC range
            ' text of the 3Io stages.
            NumericUpDown44.Value = ekran.Text.Substring(ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length, (ekran.Text.IndexOf("1;77;102") - (ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length, (ekran.Text.IndexOf("1;77;102") - (ekran.Text.IndexOf("101;3Io>TZC;") + "101;3Io>TZC;".Length))).IndexOf(";;Aralik x0.02-x1.00")))
            ' NumericUpDown43 reads the group-2 3Io> E6 time; its label uses a capital "S.Zmn".
            NumericUpDown43.Value = ekran.Text.Substring(ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;79;104") - (ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length, (ekran.Text.IndexOf("1;79;104") - (ekran.Text.IndexOf("103;3Io>E6 S.Zmn;") + "103;3Io>E6 S.Zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown48 reads the group-2 3Io>> threshold from the slice "105;3Io>>;" to
            ' "1;81;106".
            NumericUpDown48.Value = ekran.Text.Substring(ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length, (ekran.Text.IndexOf("1;81;106") - (ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length, (ekran.Text.IndexOf("1;81;106") - (ekran.Text.IndexOf("105;3Io>>;") + "105;3Io>>;".Length))).IndexOf(";%;{10-200}; Aralik     10%-200%")))
            ' NumericUpDown47 reads the group-2 3Io>>TZC value, with its slice ending at
            ' "1;82;107".
            NumericUpDown47.Value = ekran.Text.Substring(ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length, (ekran.Text.IndexOf("1;82;107") - (ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length, (ekran.Text.IndexOf("1;82;107") - (ekran.Text.IndexOf("106;3Io>>TZC;") + "106;3Io>>TZC;".Length))).IndexOf(";;Aralik x0.02-x1.00")))
            ' NumericUpDown46 reads the group-2 3Io>> E6 time, with its slice ending at
            ' "1;84;109".
            NumericUpDown46.Value = ekran.Text.Substring(ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;84;109") - (ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;84;109") - (ekran.Text.IndexOf("108;3Io>>E6 S.zmn;") + "108;3Io>>E6 S.zmn;".Length))).IndexOf(";S;Aralik    0-99.90S")))
            ' NumericUpDown50 reads the group-2 3Io>>> threshold, cut before the four-space
            ' {50-2000} text.
            NumericUpDown50.Value = ekran.Text.Substring(ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length, (ekran.Text.IndexOf("1;86;111") - (ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length, (ekran.Text.IndexOf("1;86;111") - (ekran.Text.IndexOf("110;3Io>>>;") + "110;3Io>>>;".Length))).IndexOf(";%;{50-2000}; Aralik    50%-2000%")))
            ' NumericUpDown49 is the last numeric value. The Prg.S checkboxes and the output words
            ' are read only after it succeeds.
            NumericUpDown49.Value = ekran.Text.Substring(ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;87;113") - (ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length))).Substring(0, (ekran.Text.Substring(ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length, (ekran.Text.IndexOf("1;87;113") - (ekran.Text.IndexOf("111;3Io>>>E6 S.zmn;") + "111;3Io>>>E6 S.zmn;".Length))).IndexOf(";S;Aralik      0-2.00S")))

            ' Each Prg.S value is matched as a literal digit. A value of 1, 2 or 4 checks one box
            ' and does not clear the other two. A value of 0 clears all three. A value that
            ' matches none of these keys, such as 3, leaves the three boxes as they were before
            ' the load.
            If ekran.Text.IndexOf("Prg.S5;1") > 0 Then CheckBox189.Checked = True
            ' "Prg.S5;2" checks CheckBox188, and on the next line "Prg.S5;4" checks CheckBox187.
            ' Each box reacts only to its own exact digit, so a stored 6 checks neither.
            If ekran.Text.IndexOf("Prg.S5;2") > 0 Then CheckBox188.Checked = True
            If ekran.Text.IndexOf("Prg.S5;4") > 0 Then CheckBox187.Checked = True
            ' The clearing tests come after the setting tests, so a value of 0 always ends with
            ' all three boxes unchecked.
            If ekran.Text.IndexOf("Prg.S5;0") > 0 Then CheckBox189.Checked = False
            ' When "Prg.S5;0" is found, CheckBox189, CheckBox188 and CheckBox187 all end
            ' unchecked. This holds even if the text also has a "Prg.S5;1" entry that checked
            ' CheckBox189 above.
            If ekran.Text.IndexOf("Prg.S5;0") > 0 Then CheckBox188.Checked = False
            If ekran.Text.IndexOf("Prg.S5;0") > 0 Then CheckBox187.Checked = False
            ' Prg.S4 uses CheckBox351 for 1, CheckBox350 for 2 and CheckBox349 for 4. "Prg.S4;4"
            ' checks CheckBox349 and leaves the other two as they were.
            If ekran.Text.IndexOf("Prg.S4;1") > 0 Then CheckBox351.Checked = True
            If ekran.Text.IndexOf("Prg.S4;2") > 0 Then CheckBox350.Checked = True
            If ekran.Text.IndexOf("Prg.S4;4") > 0 Then CheckBox349.Checked = True
            If ekran.Text.IndexOf("Prg.S4;0") > 0 Then CheckBox351.Checked = False
            If ekran.Text.IndexOf("Prg.S4;0") > 0 Then CheckBox350.Checked = False
            If ekran.Text.IndexOf("Prg.S4;0") > 0 Then CheckBox349.Checked = False
            ' Prg.S3 works the same way with CheckBox378, CheckBox377 and CheckBox376. A value of
            ' 0 clears all three through the three lines after them.
            If ekran.Text.IndexOf("Prg.S3;1") > 0 Then CheckBox378.Checked = True
            If ekran.Text.IndexOf("Prg.S3;2") > 0 Then CheckBox377.Checked = True
            If ekran.Text.IndexOf("Prg.S3;4") > 0 Then CheckBox376.Checked = True
            If ekran.Text.IndexOf("Prg.S3;0") > 0 Then CheckBox378.Checked = False
            If ekran.Text.IndexOf("Prg.S3;0") > 0 Then CheckBox377.Checked = False
            If ekran.Text.IndexOf("Prg.S3;0") > 0 Then CheckBox376.Checked = False
            ' Prg.S2 maps to CheckBox405, CheckBox404 and CheckBox403, in the same order and with
            ' the same clearing on 0.
            If ekran.Text.IndexOf("Prg.S2;1") > 0 Then CheckBox405.Checked = True
            If ekran.Text.IndexOf("Prg.S2;2") > 0 Then CheckBox404.Checked = True
            If ekran.Text.IndexOf("Prg.S2;4") > 0 Then CheckBox403.Checked = True
            If ekran.Text.IndexOf("Prg.S2;0") > 0 Then CheckBox405.Checked = False
            If ekran.Text.IndexOf("Prg.S2;0") > 0 Then CheckBox404.Checked = False
            If ekran.Text.IndexOf("Prg.S2;0") > 0 Then CheckBox403.Checked = False
            ' Prg.S1 maps to CheckBox432, CheckBox431 and CheckBox430. The digit must directly
            ' follow "Prg.S1;"; with any other character there, none of these keys matches and the
            ' boxes keep their earlier state.
            If ekran.Text.IndexOf("Prg.S1;1") > 0 Then CheckBox432.Checked = True
            If ekran.Text.IndexOf("Prg.S1;2") > 0 Then CheckBox431.Checked = True
            If ekran.Text.IndexOf("Prg.S1;4") > 0 Then CheckBox430.Checked = True
            If ekran.Text.IndexOf("Prg.S1;0") > 0 Then CheckBox432.Checked = False
            If ekran.Text.IndexOf("Prg.S1;0") > 0 Then CheckBox431.Checked = False
            If ekran.Text.IndexOf("Prg.S1;0") > 0 Then CheckBox430.Checked = False

            'devre cıkıs 7, 6 , 5

            '''''devre cikis kontrol 7 A

            degerl7ka = ekran.Text.Substring(ekran.Text.IndexOf("L7 Kirmizi A;") + "L7 Kirmizi A;".Length, (ekran.Text.IndexOf("0;33;151") - (ekran.Text.IndexOf("L7 Kirmizi A;") + "L7 Kirmizi A;".Length)))
            ' The output word is cut in two steps. The slice ends at the first "0;33;151", and
            ' ";;{0-65535}" is then searched inside it. Every output word carries the same range
            ' text, so a whole-text search would find the first word's terminator.
            degerl7ka = degerl7ka.Substring(0, degerl7ka.IndexOf(";;{0-65535}"))
            ' From here the string returned by ToBinary is read one character at a time from its
            ' right end. Position 0 is the last character, position 1 the one before it, and so on
            ' up to position 15. A position counts as set only when its character is "1". For
            ' example, with "1000100000000101": position 0 is "1" (CheckBox6), position 1 is "0"
            ' (CheckBox7), position 2 is "1" (CheckBox8), position 11 is "1" (CheckBox307, which
            ' also shows Panel4), and position 15, the first character, is "1" (CheckBox148).
            degerl7ka = ToBinary(degerl7ka) 'pla0
            ' binaryl7ka.Text serves as the working copy and is consumed by the Remove calls
            ' below. After this section it no longer holds the full string.
            binaryl7ka.Text = degerl7ka
            ' The header box of each group of positions is set Checked on every load, whatever the
            ' positions hold.
            CheckBox162.CheckState = CheckState.Checked
            ' Panel1 is hidden first and then shown if any of positions 0, 1 or 2 is "1", so its
            ' visibility is worked out afresh on each load.
            Panel1.Visible = False
            ' EndsWith(1) passes the Integer 1, which VB converts to the String "1", so the test
            ' is for the character "1".
            If binaryl7ka.Text.EndsWith(1) Then Panel1.Visible = True

            ' Position 0 is read from the untouched string, with no length guard. EndsWith on an
            ' empty string is False, so an empty ToBinary result leaves CheckBox6 unchecked and
            ' Panel1 hidden.
            If binaryl7ka.Text.EndsWith(1) Then CheckBox6.Checked = True Else CheckBox6.Checked = False

            ' Each block clears its box, removes the last character, and then reads the new last
            ' character, so this block reads position 1. The blocks must stay in this order.
            ' Moving, adding or dropping a Remove shifts every later box onto a different
            ' position.
            CheckBox7.Checked = False
            ' When the string has already run out, the Else leaves the box unchecked. A short
            ' string therefore reads as "0" in all of its higher positions, and the guard keeps
            ' Remove from being called on an empty string.
            If binaryl7ka.Text.Length > 0 Then
                ' Remove(Length - 1, 1) drops exactly the last character. "101" becomes "10",
                ' whose last character, position 1, is "0", so CheckBox7 stays cleared.
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                ' Panel1 is set True here and in the next block but is never set back to False
                ' within this group. One "1" anywhere in positions 0 to 2 is enough to keep it
                ' shown.
                If binaryl7ka.Text.EndsWith(1) Then Panel1.Visible = True

                If binaryl7ka.Text.EndsWith(1) Then CheckBox7.Checked = True

            Else : CheckBox7.Checked = False
            End If

            ' This block reads position 2. For a two-character string the guard still passes, the
            ' Remove empties the string, and EndsWith on "" leaves CheckBox8 unchecked. That is
            ' how a missing position reads as "0".
            CheckBox8.Checked = False
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel1.Visible = True

                If binaryl7ka.Text.EndsWith(1) Then CheckBox8.Checked = True

            Else : CheckBox8.Checked = False
            End If

            ' Positions 3 and 4 (CheckBox153, CheckBox150) set only their own boxes and do not
            ' touch Panel1.
            CheckBox153.Checked = False
            ' This reads position 3 into CheckBox153. In the "1000100000000101" example this
            ' position is "0", so the box stays cleared.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox153.Checked = True

            Else : CheckBox153.Checked = False
            End If

            CheckBox150.Checked = False
            ' This reads position 4, the last box of the first group. CheckBox162, the group's
            ' header, was already set Checked whatever positions 0 to 4 hold.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox150.Checked = True

            Else : CheckBox150.Checked = False
            End If

            ' This is the second group. Positions 5, 6 and 7 (CheckBox304, CheckBox306,
            ' CheckBox305) drive Panel3, and positions 8 and 9 go to CheckBox152 and CheckBox149.
            CheckBox160.CheckState = CheckState.Checked

            ' Panel3 is hidden before this group. A "1" in positions 5 to 7 turns it on, and
            ' the Else of the CheckBox306 block also hides it when the string ends before
            ' position 6.
            Panel3.Visible = False
            CheckBox304.Checked = False
            ' This reads position 5. In the example string, positions 5, 6 and 7 are all "0", so
            ' Panel3 stays hidden while Panel1 is shown.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel3.Visible = True


                If binaryl7ka.Text.EndsWith(1) Then CheckBox304.Checked = True

            Else : CheckBox304.Checked = False
            End If

            CheckBox306.Checked = False
            ' This reads position 6. The Else runs only when the string has five characters or
            ' fewer. In that case position 5 was missing too and Panel3 was never shown, so hiding
            ' it there changes nothing.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel3.Visible = True


                If binaryl7ka.Text.EndsWith(1) Then CheckBox306.Checked = True

            Else : CheckBox306.Checked = False : Panel3.Visible = False
            End If

            CheckBox305.Checked = False
            ' This reads position 7, the last of Panel3's positions. A "1" here is enough on its
            ' own to show the panel.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel3.Visible = True


                If binaryl7ka.Text.EndsWith(1) Then CheckBox305.Checked = True

            Else : CheckBox305.Checked = False
            End If

            ' This reads position 8. Positions 8 and 9 fill CheckBox152 and CheckBox149 but never
            ' touch Panel3, so a "1" only in those positions leaves the panel hidden.
            CheckBox152.Checked = False
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox152.Checked = True

            Else : CheckBox152.Checked = False
            End If

            CheckBox149.Checked = False
            ' This reads position 9. After this block the string still ends with position 9. The
            ' unread step below removes it, and the Remove inside the CheckBox307 block then takes
            ' off position 10.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox149.Checked = True

            Else : CheckBox149.Checked = False
            End If

            ' Position 10 is removed without being read, so CheckBox307 below reads position 11.
            ' Deleting this step would move CheckBox307 and every box after it down by one
            ' position.
            If binaryl7ka.Text.Length > 0 Then
                ' For a string shorter than ten characters, the guard is false and nothing is
                ' removed. This does no harm, because every later block then finds the string
                ' already empty and takes its Else path.
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

            End If


            ' This is the third group. Positions 11, 12 and 13 (CheckBox307, CheckBox309,
            ' CheckBox308) drive Panel4 in the same way as Panel3, and positions 14 and 15 go to
            ' CheckBox151 and CheckBox148.
            CheckBox1.CheckState = CheckState.Checked
            ' Panel4 starts hidden. In the example string position 11 is "1", so Panel4 ends
            ' shown, while Panel1 is shown and Panel3 hidden; each panel follows only its own
            ' three positions.
            Panel4.Visible = False

            CheckBox307.Checked = False
            ' This reads position 11 into CheckBox307. The string needs at least twelve characters
            ' for this position to exist.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel4.Visible = True

                If binaryl7ka.Text.EndsWith(1) Then CheckBox307.Checked = True

            Else : CheckBox307.Checked = False
            End If

            CheckBox309.Checked = False
            ' This reads position 12. As with CheckBox306, the Else also hides Panel4, but it runs
            ' only for strings of eleven characters or fewer. In that case position 11 was missing
            ' and could not have shown Panel4.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel4.Visible = True

                If binaryl7ka.Text.EndsWith(1) Then CheckBox309.Checked = True

            Else : CheckBox309.Checked = False : Panel4.Visible = False
            End If

            CheckBox308.Checked = False
            ' This reads position 13, the last position that can show Panel4; its Else leaves
            ' Panel4 as the two blocks above set it.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)
                If binaryl7ka.Text.EndsWith(1) Then Panel4.Visible = True

                If binaryl7ka.Text.EndsWith(1) Then CheckBox308.Checked = True

            Else : CheckBox308.Checked = False
            End If

            CheckBox151.Checked = False
            ' This reads position 14 into CheckBox151. In the example it is "0", so the box stays
            ' cleared.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox151.Checked = True

            Else : CheckBox151.Checked = False
            End If

            CheckBox148.Checked = False
            ' This reads position 15, the last position handled. Characters further left than the
            ' sixteenth from the end are never examined, because no block follows in this section.
            If binaryl7ka.Text.Length > 0 Then
                binaryl7ka.Text = binaryl7ka.Text.Remove(binaryl7ka.Text.Length - 1, 1)

                If binaryl7ka.Text.EndsWith(1) Then CheckBox148.Checked = True

            Else : CheckBox148.Checked = False
            End If

            ''''devre cikis kontrol 7 B

            degerl7kb = ekran.Text.Substring(ekran.Text.IndexOf("L7 Kirmizi B;") + "L7 Kirmizi B;".Length, (ekran.Text.IndexOf("0;34;152") - (ekran.Text.IndexOf("L7 Kirmizi B;") + "L7 Kirmizi B;".Length)))
            ' The red B word of output 7 is cut in the same way, with the slice ending at
            ' "0;34;152".
            degerl7kb = degerl7kb.Substring(0, degerl7kb.IndexOf(";;{0-65535}"))
            degerl7kb = ToBinary(degerl7kb) 'plb0
            ' The B section sets no header checkbox and no panel. It only fills its own boxes from
            ' binaryl7kb.Text.
            binaryl7kb.Text = degerl7kb
            ' The B words have no read before their first block, so these two removals and the
            ' removal at the start of the next block drop positions 0, 1 and 2 unread. CheckBox143
            ' therefore reads position 3, not position 2.
            If binaryl7kb.Text.Length > 0 Then
                ' A string of three characters or fewer is used up by these two steps and the
                ' first block's Remove. Every B-word box below then ends unchecked.
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
            End If
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox143, 144, 142, 141, 140, 138, 139,
            ' 137, 136, 146 and 145. None of these B-word positions changes a panel.
            CheckBox143.Checked = False
            ' This Remove discards position 2, the third unread position, and EndsWith then sees
            ' position 3.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox143.Checked = True
            Else : CheckBox143.Checked = False
            End If

            CheckBox144.Checked = False
            ' This reads position 4. CheckBox144 can be checked only if the string has at least
            ' five characters.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox144.Checked = True
            Else : CheckBox144.Checked = False
            End If

            CheckBox142.Checked = False
            ' This reads position 5. The box numbers run out of order (143, 144, 142, 141, ...),
            ' so the link between a box and a position comes only from the order of these blocks.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox142.Checked = True
            Else : CheckBox142.Checked = False
            End If

            CheckBox141.Checked = False
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox141.Checked = True
            Else : CheckBox141.Checked = False
            End If

            CheckBox140.Checked = False
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox140.Checked = True
            Else : CheckBox140.Checked = False
            End If


            CheckBox138.Checked = False
            ' This reads position 8 into CheckBox138, which comes before CheckBox139. Swapping the
            ' two blocks would swap the boxes that show positions 8 and 9.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox138.Checked = True
            Else : CheckBox138.Checked = False
            End If

            CheckBox139.Checked = False
            ' This reads position 9. For the ten-character "1000000000", this is the only "1", so
            ' CheckBox139 is the only box checked in this section.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox139.Checked = True
            Else : CheckBox139.Checked = False
            End If

            CheckBox137.Checked = False
            ' This reads position 10 into CheckBox137. The A words skip position 10, but the B
            ' words read it; here the unread positions are 0 to 2 and 14.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox137.Checked = True
            Else : CheckBox137.Checked = False
            End If

            CheckBox136.Checked = False
            ' This reads position 11 into CheckBox136. The string needs at least twelve characters
            ' for the box to be checked.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox136.Checked = True
            Else : CheckBox136.Checked = False
            End If

            CheckBox146.Checked = False
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox146.Checked = True
            Else : CheckBox146.Checked = False
            End If


            CheckBox145.Checked = False
            ' This reads position 13 into CheckBox145, the last box before the skipped position
            ' 14.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox145.Checked = True
            Else : CheckBox145.Checked = False
            End If

            ' This removal and the one at the start of the next block together drop position 14
            ' unread, so CheckBox147 reads position 15.
            If binaryl7kb.Text.Length > 0 Then
                ' At this point the last character is position 13, just read by CheckBox145. This
                ' step removes it, and the Remove in the next block drops position 14.
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)

            End If


            CheckBox147.Checked = False
            ' This reads position 15. On a fifteen-character string, this block's Remove empties
            ' the text and CheckBox147 stays unchecked.
            If binaryl7kb.Text.Length > 0 Then
                binaryl7kb.Text = binaryl7kb.Text.Remove(binaryl7kb.Text.Length - 1, 1)
                If binaryl7kb.Text.EndsWith(1) Then CheckBox147.Checked = True
            Else : CheckBox147.Checked = False
            End If


            '''devre cikis kontrol 7 yesil A

            degerl7ya = ekran.Text.Substring(ekran.Text.IndexOf("L7 Yesil A;") + "L7 Yesil A;".Length, (ekran.Text.IndexOf("0;31;149") - (ekran.Text.IndexOf("L7 Yesil A;") + "L7 Yesil A;".Length)))
            ' This is the green A word of output 7, with the slice ending at "0;31;149". Its
            ' layout follows the red A word: positions 0–2 drive Panel6, 5–7 drive Panel5, 11–13
            ' drive Panel2, and position 10 is skipped.
            degerl7ya = degerl7ya.Substring(0, degerl7ya.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox14, 1 to CheckBox16, 2 to CheckBox15, 3 to CheckBox11 and
            ' 4 to CheckBox115.
            degerl7ya = ToBinary(degerl7ya) 'pla0
            ' binaryl7ya.Text is consumed the same way as binaryl7ka.Text, one character from the
            ' right per block.
            binaryl7ya.Text = degerl7ya
            ' CheckBox119 heads the first green group and is forced Checked, as CheckBox162 is for
            ' the red word.
            CheckBox119.CheckState = CheckState.Checked
            ' Panel6 is recomputed on each load from positions 0 to 2.
            Panel6.Visible = False
            ' Position 0 drives both Panel6 here and CheckBox14 on the next line, so the box and
            ' the panel agree for that position.
            If binaryl7ya.Text.EndsWith(1) Then Panel6.Visible = True

            If binaryl7ya.Text.EndsWith(1) Then CheckBox14.Checked = True Else CheckBox14.Checked = False

            CheckBox16.Checked = False
            If binaryl7ya.Text.Length > 0 Then
                ' This reads position 1 into CheckBox16. A "1" here also shows Panel6.
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel6.Visible = True

                If binaryl7ya.Text.EndsWith(1) Then CheckBox16.Checked = True

            Else : CheckBox16.Checked = False
            End If

            CheckBox15.Checked = False
            ' This reads position 2. With "110" as the whole string, positions 0 to 2 read "0",
            ' "1", "1". CheckBox14 stays unchecked, CheckBox16 and CheckBox15 are checked, and
            ' Panel6 is shown.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel6.Visible = True

                If binaryl7ya.Text.EndsWith(1) Then CheckBox15.Checked = True

            Else : CheckBox15.Checked = False
            End If

            CheckBox11.Checked = False
            ' This reads position 3. The block has no Panel6 line, so Panel6 depends only on
            ' positions 0 to 2.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox11.Checked = True

            Else : CheckBox11.Checked = False
            End If

            CheckBox115.Checked = False
            ' This reads position 4 into CheckBox115. For "110" the string is already empty by
            ' this block, so the Else runs.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox115.Checked = True

            Else : CheckBox115.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox5, CheckBox13 and CheckBox12, and positions 8 and
            ' 9 to CheckBox10 and CheckBox114. Panel5 is hidden beforehand and recomputed from
            ' positions 5 to 7.
            CheckBox118.CheckState = CheckState.Checked
            ' Panel5 is hidden before positions 5 to 7 are read, so it never keeps its state from
            ' an earlier load.
            Panel5.Visible = False
            CheckBox5.Checked = False
            ' This reads position 5 into CheckBox5. The string needs at least six characters for
            ' this position to exist.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel5.Visible = True


                If binaryl7ya.Text.EndsWith(1) Then CheckBox5.Checked = True

            Else : CheckBox5.Checked = False
            End If
            CheckBox13.Checked = False
            ' This reads position 6. A "1" here shows Panel5 and checks CheckBox13.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel5.Visible = True


                If binaryl7ya.Text.EndsWith(1) Then CheckBox13.Checked = True

            Else : CheckBox12.Checked = False : Panel5.Visible = False
            End If

            CheckBox12.Checked = False
            ' This reads position 7 into CheckBox12, the last of Panel5's positions.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel5.Visible = True


                If binaryl7ya.Text.EndsWith(1) Then CheckBox12.Checked = True

            Else : CheckBox12.Checked = False
            End If

            CheckBox10.Checked = False
            ' This reads position 8 into CheckBox10. Positions 8 and 9 have no panel of their own.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox10.Checked = True

            Else : CheckBox10.Checked = False
            End If

            CheckBox114.Checked = False
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox114.Checked = True

            Else : CheckBox114.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox2 below reads position 11.
            If binaryl7ya.Text.Length > 0 Then
                ' On a string of exactly ten characters, this unread step empties it. CheckBox2
                ' and every box after it then take their Else path and stay unchecked.
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

            End If

            ' Positions 11, 12 and 13 go to CheckBox2, CheckBox4 and CheckBox3 and drive Panel2.
            ' Positions 14 and 15 go to CheckBox9 and CheckBox113.
            CheckBox19.CheckState = CheckState.Checked
            ' Panel2 is cleared here so that only positions 11 to 13 of this load decide it.
            Panel2.Visible = False

            CheckBox2.Checked = False
            ' This reads position 11 into CheckBox2. A "1" here is the earliest position that can
            ' show Panel2.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel2.Visible = True

                If binaryl7ya.Text.EndsWith(1) Then CheckBox2.Checked = True

            Else : CheckBox2.Checked = False
            End If

            CheckBox4.Checked = False
            ' This reads position 12 into CheckBox4. The Else that also hides Panel2 runs only for
            ' strings of eleven characters or fewer, when position 11 could not have shown it.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel2.Visible = True

                If binaryl7ya.Text.EndsWith(1) Then CheckBox4.Checked = True

            Else : CheckBox4.Checked = False : Panel2.Visible = False
            End If

            CheckBox3.Checked = False
            ' This reads position 13 into CheckBox3, the last position that can show Panel2.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)
                If binaryl7ya.Text.EndsWith(1) Then Panel2.Visible = True

                If binaryl7ya.Text.EndsWith(1) Then CheckBox3.Checked = True

            Else : CheckBox3.Checked = False
            End If

            CheckBox9.Checked = False
            ' This reads position 14 into CheckBox9. The string needs fifteen characters for this
            ' position to exist.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox9.Checked = True

            Else : CheckBox9.Checked = False
            End If

            CheckBox113.Checked = False
            ' This reads position 15 into CheckBox113. After this block, binaryl7ya.Text still
            ' holds position 15 and anything to its left.
            If binaryl7ya.Text.Length > 0 Then
                binaryl7ya.Text = binaryl7ya.Text.Remove(binaryl7ya.Text.Length - 1, 1)

                If binaryl7ya.Text.EndsWith(1) Then CheckBox113.Checked = True

            Else : CheckBox113.Checked = False
            End If

            ''''devre cikis kontrol 7 yesil b
            degerl7yb = ekran.Text.Substring(ekran.Text.IndexOf("L7 Yesil B;") + "L7 Yesil B;".Length, (ekran.Text.IndexOf("0;32;150") - (ekran.Text.IndexOf("L7 Yesil B;") + "L7 Yesil B;".Length)))
            ' This is the green B word of output 7, with the slice ending at "0;32;150".
            degerl7yb = degerl7yb.Substring(0, degerl7yb.IndexOf(";;{0-65535}"))
            degerl7yb = ToBinary(degerl7yb) 'plb0
            binaryl7yb.Text = degerl7yb
            ' As in the red B word, these two removals and the next block's removal drop positions
            ' 0 to 2, so CheckBox28 reads position 3.
            If binaryl7yb.Text.Length > 0 Then
                ' This is the first unread removal, dropping position 0. Like the red B word, the
                ' green B word never shows positions 0, 1, 2 or 14.
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
            End If
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox28, 109, 27, 26, 25, 23, 24, 21, 20,
            ' 111 and 110.
            CheckBox28.Checked = False
            ' This reads position 3 into CheckBox28, after this block's Remove has taken away
            ' position 2.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox28.Checked = True
            Else : CheckBox28.Checked = False
            End If

            CheckBox109.Checked = False
            ' This reads position 4 into CheckBox109. The box numbers jump between the 20s and the
            ' 100s, so the list above is the only guide.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox109.Checked = True
            Else : CheckBox109.Checked = False
            End If

            CheckBox27.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox27.Checked = True
            Else : CheckBox27.Checked = False
            End If

            CheckBox26.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox26.Checked = True
            Else : CheckBox26.Checked = False
            End If

            CheckBox25.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox25.Checked = True
            Else : CheckBox25.Checked = False
            End If

            CheckBox23.Checked = False
            ' This reads position 8 into CheckBox23. As in the red B word, the lower-numbered box
            ' of this pair comes first.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox23.Checked = True
            Else : CheckBox23.Checked = False
            End If


            CheckBox24.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox24.Checked = True
            Else : CheckBox24.Checked = False
            End If

            CheckBox21.Checked = False
            ' This reads position 10 into CheckBox21. The string needs at least eleven characters
            ' for the box to be checked.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox21.Checked = True
            Else : CheckBox21.Checked = False
            End If

            CheckBox20.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox20.Checked = True
            Else : CheckBox20.Checked = False
            End If

            CheckBox111.Checked = False
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox111.Checked = True
            Else : CheckBox111.Checked = False
            End If


            CheckBox110.Checked = False
            ' This reads position 13 into CheckBox110, the last box before the skipped position.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox110.Checked = True
            Else : CheckBox110.Checked = False
            End If

            ' Position 14 is dropped unread, so CheckBox112 reads position 15.
            If binaryl7yb.Text.Length > 0 Then
                ' This removes position 13, already read by CheckBox110. The next block's Remove
                ' then drops position 14.
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)

            End If

            CheckBox112.Checked = False
            ' This reads position 15. For "1000000000000000", this is the only "1", so CheckBox112
            ' is the only green B box checked.
            If binaryl7yb.Text.Length > 0 Then
                binaryl7yb.Text = binaryl7yb.Text.Remove(binaryl7yb.Text.Length - 1, 1)
                If binaryl7yb.Text.EndsWith(1) Then CheckBox112.Checked = True
            Else : CheckBox112.Checked = False
            End If
            'cikis 6 kontrol a
            degerl6ka = ekran.Text.Substring(ekran.Text.IndexOf("L6 Kirmizi A;") + "L6 Kirmizi A;".Length, (ekran.Text.IndexOf("0;29;147") - (ekran.Text.IndexOf("L6 Kirmizi A;") + "L6 Kirmizi A;".Length)))
            ' This is the red A word of output 6, with the slice ending at "0;29;147".
            degerl6ka = degerl6ka.Substring(0, degerl6ka.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox89, 1 to CheckBox91, 2 to CheckBox90, 3 to CheckBox84 and
            ' 4 to CheckBox107. Positions 0 to 2 drive Panel9.
            degerl6ka = ToBinary(degerl6ka) 'pla0
            ' As for output 7, binaryl6ka.Text is the working copy that the blocks below consume.
            binaryl6ka.Text = degerl6ka
            ' CheckBox122 heads positions 0 to 4 and is forced Checked on every load.
            CheckBox122.CheckState = CheckState.Checked
            Panel9.Visible = False
            ' Panel9 follows positions 0 to 2. It was hidden on the line above and is shown here
            ' if position 0 is "1".
            If binaryl6ka.Text.EndsWith(1) Then Panel9.Visible = True

            ' Position 0 also sets CheckBox89. The explicit Else is there because no clearing line
            ' comes before this first read.
            If binaryl6ka.Text.EndsWith(1) Then CheckBox89.Checked = True Else CheckBox89.Checked = False

            CheckBox91.Checked = False
            ' This reads position 1 into CheckBox91, and a "1" here can show Panel9.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel9.Visible = True

                If binaryl6ka.Text.EndsWith(1) Then CheckBox91.Checked = True

            Else : CheckBox91.Checked = False
            End If

            CheckBox90.Checked = False
            ' This reads position 2. If ToBinary returned "0000000000000100", positions 0 to 2 are
            ' "0", "0", "1", so only CheckBox90 is checked and Panel9 is shown.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel9.Visible = True

                If binaryl6ka.Text.EndsWith(1) Then CheckBox90.Checked = True

            Else : CheckBox90.Checked = False
            End If

            CheckBox84.Checked = False
            ' This reads position 3 into CheckBox84. In that example it is "0", and no panel
            ' depends on it.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox84.Checked = True

            Else : CheckBox84.Checked = False
            End If

            CheckBox107.Checked = False
            ' This reads position 4 into CheckBox107, the last box under CheckBox122.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox107.Checked = True

            Else : CheckBox107.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox86, CheckBox88 and CheckBox87 and drive Panel8.
            ' Positions 8 and 9 go to CheckBox83 and CheckBox106. Panel8 is hidden first and
            ' recomputed from positions 5 to 7.
            CheckBox121.CheckState = CheckState.Checked
            ' Panel8 is hidden before positions 5 to 7 are read, so a previous file's state cannot
            ' remain.
            Panel8.Visible = False
            CheckBox86.Checked = False
            ' This reads position 5 into CheckBox86. The string needs at least six characters for
            ' the box to be checked.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel8.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox86.Checked = True

            Else : CheckBox86.Checked = False
            End If
            CheckBox88.Checked = False
            ' This reads position 6 into CheckBox88. Its Else hides Panel8, but it is reached only
            ' for strings of five characters or fewer.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel8.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox88.Checked = True

            Else : CheckBox88.Checked = False : Panel8.Visible = False
            End If

            CheckBox87.Checked = False
            ' This reads position 7 into CheckBox87, the last position that can show Panel8.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel8.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox87.Checked = True

            Else : CheckBox87.Checked = False
            End If

            CheckBox83.Checked = False
            ' This reads position 8 into CheckBox83. Positions 8 and 9 do not affect Panel8.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox83.Checked = True

            Else : CheckBox83.Checked = False
            End If

            CheckBox106.Checked = False
            ' This reads position 9 into CheckBox106.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox106.Checked = True

            Else : CheckBox106.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox17 reads position 11.
            If binaryl6ka.Text.Length > 0 Then
                ' This removes position 9, already read. The Remove in the CheckBox17 block then
                ' drops position 10, which no A-word box shows.
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox17, CheckBox85 and CheckBox18 and drive
            ' Panel7. Positions 14 and 15 go to CheckBox82 and CheckBox105.
            CheckBox92.CheckState = CheckState.Checked
            ' CheckBox92 was forced Checked above. Panel7 is hidden here and then worked out from
            ' positions 11 to 13.
            Panel7.Visible = False

            CheckBox17.Checked = False
            ' This reads position 11 into CheckBox17. The string needs at least twelve characters
            ' for the box to be checked.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel7.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox17.Checked = True

            Else : CheckBox17.Checked = False
            End If

            CheckBox85.Checked = False
            ' This reads position 12 into CheckBox85. Its Else also hides Panel7, but that is
            ' reached only when position 11 was missing.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel7.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox85.Checked = True

            Else : CheckBox85.Checked = False : Panel7.Visible = False
            End If

            CheckBox18.Checked = False
            ' This reads position 13 into CheckBox18, the last position that can show Panel7.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)
                If binaryl6ka.Text.EndsWith(1) Then Panel7.Visible = True


                If binaryl6ka.Text.EndsWith(1) Then CheckBox18.Checked = True

            Else : CheckBox18.Checked = False
            End If

            CheckBox82.Checked = False
            ' This reads position 14 into CheckBox82.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox82.Checked = True

            Else : CheckBox82.Checked = False
            End If

            CheckBox105.Checked = False
            ' This reads position 15 into CheckBox105, the last box of the output-6 red A word.
            If binaryl6ka.Text.Length > 0 Then
                binaryl6ka.Text = binaryl6ka.Text.Remove(binaryl6ka.Text.Length - 1, 1)

                If binaryl6ka.Text.EndsWith(1) Then CheckBox105.Checked = True

            Else : CheckBox105.Checked = False
            End If


            ''''devre cikis kontrol 6 B

            degerl6kb = ekran.Text.Substring(ekran.Text.IndexOf("L6 Kirmizi B;") + "L6 Kirmizi B;".Length, (ekran.Text.IndexOf("0;30;148") - (ekran.Text.IndexOf("L6 Kirmizi B;") + "L6 Kirmizi B;".Length)))
            ' This is the red B word of output 6, with the slice ending at "0;30;148".
            degerl6kb = degerl6kb.Substring(0, degerl6kb.IndexOf(";;{0-65535}"))
            degerl6kb = ToBinary(degerl6kb) 'plb0
            ' binaryl6kb.Text receives the text and is consumed below. Like the other B words,
            ' this section has no header box or panel.
            binaryl6kb.Text = degerl6kb
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox100
            ' reads position 3.
            If binaryl6kb.Text.Length > 0 Then
                ' If ToBinary returned "1000", these two steps leave "10". The CheckBox100 block
                ' then removes the "0" and reads the "1", so CheckBox100 is checked and every
                ' later box stays unchecked.
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
            End If
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox100, 101, 99, 98, 97, 95, 96, 94,
            ' 93, 103 and 102.
            CheckBox100.Checked = False
            ' This reads position 3 into CheckBox100. The string needs at least four characters
            ' for the box to be checked.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox100.Checked = True
            Else : CheckBox100.Checked = False
            End If

            CheckBox101.Checked = False
            ' This reads position 4 into CheckBox101. In the "1000" example, this block's Remove
            ' empties the string.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox101.Checked = True
            Else : CheckBox101.Checked = False
            End If

            CheckBox99.Checked = False
            ' This reads position 5 into CheckBox99. In the "1000" example the string is already
            ' empty here, so the Else runs.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox99.Checked = True
            Else : CheckBox99.Checked = False
            End If

            CheckBox98.Checked = False
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox98.Checked = True
            Else : CheckBox98.Checked = False
            End If

            CheckBox97.Checked = False
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox97.Checked = True
            Else : CheckBox97.Checked = False
            End If

            CheckBox95.Checked = False
            ' This reads position 8 into CheckBox95, which comes before CheckBox96 as in the other
            ' B words.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox95.Checked = True
            Else : CheckBox95.Checked = False
            End If

            CheckBox96.Checked = False
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox96.Checked = True
            Else : CheckBox96.Checked = False
            End If

            CheckBox94.Checked = False
            ' This reads position 10 into CheckBox94. B words read position 10, unlike the A
            ' words.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox94.Checked = True
            Else : CheckBox94.Checked = False
            End If

            CheckBox93.Checked = False
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox93.Checked = True
            Else : CheckBox93.Checked = False
            End If

            CheckBox103.Checked = False
            ' This reads position 12 into CheckBox103. The string needs at least thirteen
            ' characters for the box to be checked.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox103.Checked = True
            Else : CheckBox103.Checked = False
            End If


            CheckBox102.Checked = False
            ' This reads position 13 into CheckBox102.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox102.Checked = True
            Else : CheckBox102.Checked = False
            End If
            ' Position 14 is dropped unread, so CheckBox104 reads position 15.
            If binaryl6kb.Text.Length > 0 Then
                ' This removes position 13, just read. The next Remove then drops position 14, so
                ' CheckBox104 sees position 15.
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)

            End If


            CheckBox104.Checked = False
            ' This reads position 15 into CheckBox104. A fifteen-character string is emptied by
            ' this Remove and leaves the box unchecked.
            If binaryl6kb.Text.Length > 0 Then
                binaryl6kb.Text = binaryl6kb.Text.Remove(binaryl6kb.Text.Length - 1, 1)
                If binaryl6kb.Text.EndsWith(1) Then CheckBox104.Checked = True
            Else : CheckBox104.Checked = False
            End If

            '''devre cikis kontrol 6 yesil A

            degerl6ya = ekran.Text.Substring(ekran.Text.IndexOf("L6 Yesil A;") + "L6 Yesil A;".Length, (ekran.Text.IndexOf("0;27;145") - (ekran.Text.IndexOf("L6 Yesil A;") + "L6 Yesil A;".Length)))
            ' This is the green A word of output 6, with the slice ending at "0;27;145".
            degerl6ya = degerl6ya.Substring(0, degerl6ya.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox64, 1 to CheckBox108, 2 to CheckBox81, 3 to CheckBox57
            ' and 4 to CheckBox80. Positions 0 to 2 drive Panel12.
            degerl6ya = ToBinary(degerl6ya) 'pla0
            ' binaryl6ya.Text is the working copy for the output-6 green A word.
            binaryl6ya.Text = degerl6ya
            ' CheckBox125 heads positions 0 to 4 and is forced Checked.
            CheckBox125.CheckState = CheckState.Checked
            Panel12.Visible = False
            ' Panel12 was hidden on the line above, and here position 0 alone can show it.
            If binaryl6ya.Text.EndsWith(1) Then Panel12.Visible = True

            ' Position 0 sets or clears CheckBox64 in one line, because no clearing line comes
            ' before this first read.
            If binaryl6ya.Text.EndsWith(1) Then CheckBox64.Checked = True Else CheckBox64.Checked = False

            CheckBox108.Checked = False
            ' This reads position 1 into CheckBox108, and a "1" here can show Panel12.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel12.Visible = True

                If binaryl6ya.Text.EndsWith(1) Then CheckBox108.Checked = True

            Else : CheckBox108.Checked = False
            End If

            CheckBox81.Checked = False
            ' This reads position 2 into CheckBox81, the last position that can show Panel12.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel12.Visible = True

                If binaryl6ya.Text.EndsWith(1) Then CheckBox81.Checked = True

            Else : CheckBox81.Checked = False
            End If

            CheckBox57.Checked = False
            ' This reads position 3 into CheckBox57; no panel depends on it.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox57.Checked = True

            Else : CheckBox57.Checked = False
            End If

            CheckBox80.Checked = False
            ' This reads position 4 into CheckBox80. The string needs five characters for this
            ' position to exist.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox80.Checked = True

            Else : CheckBox80.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox61, CheckBox63 and CheckBox62 and drive Panel11.
            ' Positions 8 and 9 go to CheckBox56 and CheckBox79.
            CheckBox124.CheckState = CheckState.Checked
            ' Panel11 is cleared before positions 5 to 7 are read.
            Panel11.Visible = False
            CheckBox61.Checked = False
            ' This reads position 5. If ToBinary returned "100000", this is the only "1":
            ' CheckBox61 is checked, Panel11 is shown, and the Remove here leaves just that one
            ' character.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel11.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox61.Checked = True

            Else : CheckBox61.Checked = False
            End If
            CheckBox63.Checked = False
            ' This reads position 6 into CheckBox63. In the "100000" example the guard passes with
            ' one character left and the Remove empties it. The box stays unchecked without
            ' reaching the Else, so Panel11 stays shown.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel11.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox63.Checked = True

            Else : CheckBox63.Checked = False : Panel11.Visible = False
            End If


            CheckBox62.Checked = False
            ' This reads position 7. In that example the string is empty here, so the Else runs
            ' and CheckBox62 stays cleared.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel11.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox62.Checked = True

            Else : CheckBox62.Checked = False
            End If

            CheckBox56.Checked = False
            ' This reads position 8 into CheckBox56; no panel depends on it.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox56.Checked = True

            Else : CheckBox56.Checked = False
            End If


            CheckBox79.Checked = False
            ' This reads position 9 into CheckBox79.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox79.Checked = True

            Else : CheckBox79.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox58 reads position 11.
            If binaryl6ya.Text.Length > 0 Then
                ' This removes position 9, already read. The CheckBox58 block's Remove then drops
                ' position 10.
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox58, CheckBox60 and CheckBox59 and drive
            ' Panel10. Positions 14 and 15 go to CheckBox55 and CheckBox78.
            CheckBox65.CheckState = CheckState.Checked
            ' CheckBox65 was forced Checked above. Panel10 is hidden here and then worked out from
            ' positions 11 to 13.
            Panel10.Visible = False


            CheckBox58.Checked = False
            ' This reads position 11 into CheckBox58. The string needs at least twelve characters
            ' for the box to be checked.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel10.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox58.Checked = True

            Else : CheckBox58.Checked = False
            End If
            CheckBox60.Checked = False
            ' This reads position 12 into CheckBox60. The Panel10 Else runs only for strings of
            ' eleven characters or fewer.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel10.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox60.Checked = True

            Else : CheckBox60.Checked = False : Panel10.Visible = False
            End If

            CheckBox59.Checked = False
            ' This reads position 13 into CheckBox59, the last position that can show Panel10.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)
                If binaryl6ya.Text.EndsWith(1) Then Panel10.Visible = True


                If binaryl6ya.Text.EndsWith(1) Then CheckBox59.Checked = True

            Else : CheckBox59.Checked = False
            End If

            CheckBox55.Checked = False
            ' This reads position 14 into CheckBox55.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox55.Checked = True

            Else : CheckBox55.Checked = False
            End If

            CheckBox78.Checked = False
            ' This reads position 15 into CheckBox78, the last box of this word.
            If binaryl6ya.Text.Length > 0 Then
                binaryl6ya.Text = binaryl6ya.Text.Remove(binaryl6ya.Text.Length - 1, 1)

                If binaryl6ya.Text.EndsWith(1) Then CheckBox78.Checked = True

            Else : CheckBox78.Checked = False
            End If


            '''devre cikis kontrol 6 yesil B

            degerl6yb = ekran.Text.Substring(ekran.Text.IndexOf("L6 Yesil B;") + "L6 Yesil B;".Length, (ekran.Text.IndexOf("0;28;146") - (ekran.Text.IndexOf("L6 Yesil B;") + "L6 Yesil B;".Length)))
            ' This is the green B word of output 6, with the slice ending at "0;28;146".
            degerl6yb = degerl6yb.Substring(0, degerl6yb.IndexOf(";;{0-65535}"))
            degerl6yb = ToBinary(degerl6yb) 'plb0
            ' binaryl6yb.Text is consumed from the right, and no header box or panel is set for
            ' this word.
            binaryl6yb.Text = degerl6yb
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox73
            ' reads position 3.
            If binaryl6yb.Text.Length > 0 Then
                ' If ToBinary returned "111", these two steps and the first block's Remove use up
                ' all three characters. Every box in this section then stays unchecked even though
                ' the string is all ones.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
            End If
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox73, 74, 72, 71, 70, 68, 69, 67, 66,
            ' 76 and 75.
            CheckBox73.Checked = False
            ' This reads position 3 into CheckBox73. The string needs at least four characters for
            ' the box to be checked.
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox73.Checked = True
            Else : CheckBox73.Checked = False
            End If
            CheckBox74.Checked = False
            ' This reads position 4 into CheckBox74.
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox74.Checked = True
            Else : CheckBox74.Checked = False
            End If

            CheckBox72.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox72.Checked = True
            Else : CheckBox72.Checked = False
            End If

            CheckBox71.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox71.Checked = True
            Else : CheckBox71.Checked = False
            End If

            CheckBox70.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 7 into CheckBox70.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox70.Checked = True
            Else : CheckBox70.Checked = False
            End If

            CheckBox68.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 8 into CheckBox68, before CheckBox69 reads position 9.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox68.Checked = True
            Else : CheckBox68.Checked = False
            End If

            CheckBox69.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox69.Checked = True
            Else : CheckBox69.Checked = False
            End If


            CheckBox67.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 10 into CheckBox67. Unlike the A words, the B words read
                ' position 10.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox67.Checked = True
            Else : CheckBox67.Checked = False
            End If

            CheckBox66.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox66.Checked = True
            Else : CheckBox66.Checked = False
            End If

            CheckBox76.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 12 into CheckBox76.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox76.Checked = True
            Else : CheckBox76.Checked = False
            End If

            CheckBox75.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 13 into CheckBox75.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox75.Checked = True
            Else : CheckBox75.Checked = False
            End If
            ' Position 14 is dropped unread, so CheckBox77 reads position 15.
            If binaryl6yb.Text.Length > 0 Then
                ' This removes position 13, already read. The next block's Remove then drops
                ' position 14 unread.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)

            End If

            CheckBox77.Checked = False
            If binaryl6yb.Text.Length > 0 Then
                ' This reads position 15 into CheckBox77. A string of fifteen characters or fewer
                ' leaves the box unchecked.
                binaryl6yb.Text = binaryl6yb.Text.Remove(binaryl6yb.Text.Length - 1, 1)
                If binaryl6yb.Text.EndsWith(1) Then CheckBox77.Checked = True
            Else : CheckBox77.Checked = False
            End If
            ''devre cikis 5
            'ka
            degerl5ka = ekran.Text.Substring(ekran.Text.IndexOf("L5 Kirmizi A;") + "L5 Kirmizi A;".Length, (ekran.Text.IndexOf("0;25;143") - (ekran.Text.IndexOf("L5 Kirmizi A;") + "L5 Kirmizi A;".Length)))
            ' This is the red A word of output 5, with the slice ending at "0;25;143".
            degerl5ka = degerl5ka.Substring(0, degerl5ka.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox37, 1 to CheckBox116, 2 to CheckBox54, 3 to CheckBox30
            ' and 4 to CheckBox53. Positions 0 to 2 drive Panel15.
            degerl5ka = ToBinary(degerl5ka) 'pla0
            ' binaryl5ka.Text is the working copy for output 5's red A word.
            binaryl5ka.Text = degerl5ka
            ' CheckBox128 heads positions 0 to 4 and is forced Checked.
            CheckBox128.CheckState = CheckState.Checked
            Panel15.Visible = False
            ' Panel15 can be shown by position 0 here or by positions 1 and 2 in the next two
            ' blocks.
            If binaryl5ka.Text.EndsWith(1) Then Panel15.Visible = True

            ' The explicit Else writes CheckBox37 in both cases, since no clearing line comes
            ' before this first read.
            If binaryl5ka.Text.EndsWith(1) Then CheckBox37.Checked = True Else CheckBox37.Checked = False

            CheckBox116.Checked = False
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                ' This reads position 1 into CheckBox116, and a "1" here can show Panel15.
                If binaryl5ka.Text.EndsWith(1) Then Panel15.Visible = True

                If binaryl5ka.Text.EndsWith(1) Then CheckBox116.Checked = True

            Else : CheckBox116.Checked = False
            End If

            CheckBox54.Checked = False
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel15.Visible = True

                If binaryl5ka.Text.EndsWith(1) Then CheckBox54.Checked = True

            Else : CheckBox54.Checked = False
            End If

            CheckBox30.Checked = False
            ' This reads position 3 into CheckBox30; no panel depends on it.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox30.Checked = True

            Else : CheckBox30.Checked = False
            End If

            CheckBox53.Checked = False
            ' This reads position 4 into CheckBox53, the last box under CheckBox128.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox53.Checked = True

            Else : CheckBox53.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox34, CheckBox36 and CheckBox35 and drive Panel14.
            ' Positions 8 and 9 go to CheckBox29 and CheckBox52.
            CheckBox127.CheckState = CheckState.Checked
            ' Panel14 is hidden before positions 5 to 7 are read.
            Panel14.Visible = False
            CheckBox34.Checked = False
            ' This reads position 5 into CheckBox34. The string needs at least six characters for
            ' the box to be checked.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel14.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox34.Checked = True

            Else : CheckBox34.Checked = False
            End If
            CheckBox36.Checked = False
            ' This reads position 6 into CheckBox36. Its Else hides Panel14 only for strings of
            ' five characters or fewer, when Panel14 could not have been shown.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel14.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox36.Checked = True

            Else : CheckBox36.Checked = False : Panel14.Visible = False
            End If

            CheckBox35.Checked = False
            ' This reads position 7 into CheckBox35, the last position that can show Panel14.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel14.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox35.Checked = True

            Else : CheckBox35.Checked = False
            End If

            CheckBox29.Checked = False
            ' This reads position 8 into CheckBox29.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox29.Checked = True

            Else : CheckBox29.Checked = False
            End If

            CheckBox52.Checked = False
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox52.Checked = True

            Else : CheckBox52.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox31 reads position 11.
            If binaryl5ka.Text.Length > 0 Then
                ' With "100000000000" (twelve characters), three characters are left before this
                ' step and "10" after it. The CheckBox31 block then removes the "0" at position 10
                ' and reads the "1" at position 11.
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox31, CheckBox33 and CheckBox32 and drive
            ' Panel13. Positions 14 and 15 go to CheckBox22 and CheckBox51.
            CheckBox38.CheckState = CheckState.Checked
            ' CheckBox38 was forced Checked above. Panel13 is hidden here and then worked out from
            ' positions 11 to 13.
            Panel13.Visible = False

            CheckBox31.Checked = False
            ' This reads position 11. In the twelve-character example, CheckBox31 is checked and
            ' Panel13 is shown.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel13.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox31.Checked = True

            Else : CheckBox31.Checked = False
            End If

            CheckBox33.Checked = False
            ' This reads position 12. In that example one character is left, the Remove empties
            ' it, and CheckBox33 stays unchecked without reaching the Else, so Panel13 stays
            ' shown.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel13.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox33.Checked = True

            Else : CheckBox33.Checked = False : Panel13.Visible = False
            End If

            CheckBox32.Checked = False
            ' This reads position 13. In that example the string is already empty, so the Else
            ' leaves CheckBox32 cleared.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)
                If binaryl5ka.Text.EndsWith(1) Then Panel13.Visible = True


                If binaryl5ka.Text.EndsWith(1) Then CheckBox32.Checked = True

            Else : CheckBox32.Checked = False
            End If

            CheckBox22.Checked = False
            ' This reads position 14 into CheckBox22.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox22.Checked = True

            Else : CheckBox22.Checked = False
            End If

            CheckBox51.Checked = False
            ' This reads position 15 into CheckBox51, the last box of this word.
            If binaryl5ka.Text.Length > 0 Then
                binaryl5ka.Text = binaryl5ka.Text.Remove(binaryl5ka.Text.Length - 1, 1)

                If binaryl5ka.Text.EndsWith(1) Then CheckBox51.Checked = True

            Else : CheckBox51.Checked = False
            End If

            ''kb
            degerl5kb = ekran.Text.Substring(ekran.Text.IndexOf("L5 Kirmizi B;") + "L5 Kirmizi B;".Length, (ekran.Text.IndexOf("0;26;144") - (ekran.Text.IndexOf("L5 Kirmizi B;") + "L5 Kirmizi B;".Length)))
            ' This is the red B word of output 5, with the slice ending at "0;26;144".
            degerl5kb = degerl5kb.Substring(0, degerl5kb.IndexOf(";;{0-65535}"))
            degerl5kb = ToBinary(degerl5kb) 'plb0
            ' binaryl5kb.Text is the working copy for output 5's red B word, with no header box or
            ' panel.
            binaryl5kb.Text = degerl5kb
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox46
            ' reads position 3.
            If binaryl5kb.Text.Length > 0 Then
                ' These two unread steps and the first block's Remove drop positions 0 to 2, so a
                ' string of three characters or fewer sets no box here.
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
            End If
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox46, 47, 45, 44, 43, 41, 42, 40, 39,
            ' 49 and 48.
            CheckBox46.Checked = False
            ' This reads position 3 into CheckBox46. The string needs at least four characters for
            ' the box to be checked.
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox46.Checked = True
            Else : CheckBox46.Checked = False
            End If

            CheckBox47.Checked = False
            ' This reads position 4 into CheckBox47.
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox47.Checked = True
            Else : CheckBox47.Checked = False
            End If

            CheckBox45.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox45.Checked = True
            Else : CheckBox45.Checked = False
            End If

            CheckBox44.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                ' This reads position 6 into CheckBox44.
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox44.Checked = True
            Else : CheckBox44.Checked = False
            End If

            CheckBox43.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox43.Checked = True
            Else : CheckBox43.Checked = False
            End If

            CheckBox41.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                ' This reads position 8 into CheckBox41, which comes before CheckBox42.
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox41.Checked = True
            Else : CheckBox41.Checked = False
            End If

            CheckBox42.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox42.Checked = True
            Else : CheckBox42.Checked = False
            End If


            CheckBox40.Checked = False
            ' This reads position 10 into CheckBox40.
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox40.Checked = True
            Else : CheckBox40.Checked = False
            End If

            CheckBox39.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox39.Checked = True
            Else : CheckBox39.Checked = False
            End If

            CheckBox49.Checked = False
            ' This reads position 12 into CheckBox49.
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox49.Checked = True
            Else : CheckBox49.Checked = False
            End If

            CheckBox48.Checked = False
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox48.Checked = True
            Else : CheckBox48.Checked = False
            End If
            ' Position 14 is dropped unread, so CheckBox50 reads position 15.
            If binaryl5kb.Text.Length > 0 Then
                ' This removes position 13, which CheckBox48 has just read. The next block's
                ' Remove drops position 14 unread.
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
            End If

            CheckBox50.Checked = False
            ' This reads position 15. With "0100000000000000", the only "1" is at position 14,
            ' which this block's Remove drops unread, so CheckBox50 and every other box in this
            ' section end unchecked.
            If binaryl5kb.Text.Length > 0 Then
                binaryl5kb.Text = binaryl5kb.Text.Remove(binaryl5kb.Text.Length - 1, 1)
                If binaryl5kb.Text.EndsWith(1) Then CheckBox50.Checked = True
            Else : CheckBox50.Checked = False
            End If

            ' The A label is written "Prg.Kon5  A;" with two spaces, while the B label is
            ' "Prg.Kon5. B;". Both are literal keys and must keep that form. The slice ends at
            ' "0;21;139".
            degercikis5a = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon5  A;") + "Prg.Kon5  A;".Length, (ekran.Text.IndexOf("0;21;139") - (ekran.Text.IndexOf("Prg.Kon5  A;") + "Prg.Kon5  A;".Length)))
            ' Only the text before ";;{0-65535}" survives this cut. For "12;;{0-65535};…", "12" is
            ' what ToBinary receives on the next line.
            degercikis5a = degercikis5a.Substring(0, degercikis5a.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox134, 1 to CheckBox154, 2 to CheckBox135, 3 to CheckBox131
            ' and 4 to CheckBox176. Positions 0 to 2 drive Panel18.
            degercikis5a = ToBinary(degercikis5a) 'pla0
            ' binarycikis5a.Text is the copy the blocks below consume. degercikis5a itself is left
            ' unchanged for Label128.
            binarycikis5a.Text = degercikis5a
            ' Label128 gets the string before any Remove, so it still shows the whole string after
            ' binarycikis5a.Text has been consumed below.
            Label128.Text = degercikis5a
            ' CheckBox157 heads positions 0 to 4 and is forced Checked.
            CheckBox157.CheckState = CheckState.Checked
            Panel18.Visible = False
            ' Panel18 can be shown by position 0 here or by positions 1 and 2 below.
            If binarycikis5a.Text.EndsWith(1) Then Panel18.Visible = True

            ' Position 0 sets or clears CheckBox134; this first read has no length guard.
            If binarycikis5a.Text.EndsWith(1) Then CheckBox134.Checked = True Else CheckBox134.Checked = False

            CheckBox154.Checked = False
            ' This reads position 1 into CheckBox154. A string of one character is emptied here
            ' and the box stays unchecked.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel18.Visible = True

                If binarycikis5a.Text.EndsWith(1) Then CheckBox154.Checked = True

            Else : CheckBox154.Checked = False
            End If

            CheckBox135.Checked = False
            ' This reads position 2 into CheckBox135, the last position that can show Panel18.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel18.Visible = True

                If binarycikis5a.Text.EndsWith(1) Then CheckBox135.Checked = True

            Else : CheckBox135.Checked = False
            End If

            CheckBox131.Checked = False
            ' This reads position 3 into CheckBox131; no panel depends on it.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox131.Checked = True

            Else : CheckBox131.Checked = False
            End If

            CheckBox176.Checked = False
            ' This reads position 4 into CheckBox176.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox176.Checked = True

            Else : CheckBox176.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox126, CheckBox133 and CheckBox132 and drive
            ' Panel17. Positions 8 and 9 go to CheckBox130 and CheckBox175.
            CheckBox156.CheckState = CheckState.Checked
            ' Panel17 is hidden before positions 5 to 7 are read.
            Panel17.Visible = False
            CheckBox126.Checked = False
            ' This reads position 5 into CheckBox126. The string needs at least six characters for
            ' the box to be checked.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel17.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox126.Checked = True

            Else : CheckBox126.Checked = False
            End If

            CheckBox133.Checked = False
            ' This reads position 6 into CheckBox133. Its Else hides Panel17 only when positions 5
            ' and 6 are both missing.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel17.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox133.Checked = True

            Else : CheckBox133.Checked = False : Panel17.Visible = False
            End If

            CheckBox132.Checked = False
            ' This reads position 7 into CheckBox132.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel17.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox132.Checked = True

            Else : CheckBox132.Checked = False
            End If

            CheckBox130.Checked = False
            ' This reads position 8 into CheckBox130; no panel depends on it.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox130.Checked = True

            Else : CheckBox130.Checked = False
            End If

            CheckBox175.Checked = False
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox175.Checked = True

            Else : CheckBox175.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox117 reads position 11.
            If binarycikis5a.Text.Length > 0 Then
                ' This removes position 9, already read. The CheckBox117 block's Remove then drops
                ' position 10.
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox117, CheckBox123 and CheckBox120 and drive
            ' Panel16. Positions 14 and 15 go to CheckBox129 and CheckBox174.
            CheckBox155.CheckState = CheckState.Checked
            ' Panel16 is hidden and then worked out from positions 11 to 13 only.
            Panel16.Visible = False

            CheckBox117.Checked = False
            ' This reads position 11 into CheckBox117. The string needs at least twelve characters
            ' for the box to be checked.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel16.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox117.Checked = True

            Else : CheckBox117.Checked = False
            End If

            CheckBox123.Checked = False
            ' This reads position 12 into CheckBox123, whose Else also hides Panel16.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel16.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox123.Checked = True

            Else : CheckBox123.Checked = False : Panel16.Visible = False
            End If

            CheckBox120.Checked = False
            ' This reads position 13 into CheckBox120, the last position that can show Panel16.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)
                If binarycikis5a.Text.EndsWith(1) Then Panel16.Visible = True


                If binarycikis5a.Text.EndsWith(1) Then CheckBox120.Checked = True

            Else : CheckBox120.Checked = False
            End If


            CheckBox129.Checked = False
            ' This reads position 14 into CheckBox129.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox129.Checked = True

            Else : CheckBox129.Checked = False
            End If

            CheckBox174.Checked = False
            ' After this last block, binarycikis5a.Text keeps position 15 and everything to its
            ' left. For "1000000000000000" it ends as just "1", while Label128 still shows all
            ' sixteen characters.
            If binarycikis5a.Text.Length > 0 Then
                binarycikis5a.Text = binarycikis5a.Text.Remove(binarycikis5a.Text.Length - 1, 1)

                If binarycikis5a.Text.EndsWith(1) Then CheckBox174.Checked = True

            Else : CheckBox174.Checked = False
            End If
            ''''kb
            degercikis5b = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon5. B;") + "Prg.Kon5. B;".Length, (ekran.Text.IndexOf("0;22;140") - (ekran.Text.IndexOf("Prg.Kon5. B;") + "Prg.Kon5. B;".Length)))
            ' The B slice of contact 5 ended at "0;22;140"; the number is cut here before the
            ' range text.
            degercikis5b = degercikis5b.Substring(0, degercikis5b.IndexOf(";;{0-65535}"))
            ' The B number is passed to ToBinary like the A number, but its result is not copied
            ' to any label.
            degercikis5b = ToBinary(degercikis5b) 'plb0
            ' binarycikis5b.Text is consumed below, and no header box or panel is set for this
            ' word.
            binarycikis5b.Text = degercikis5b
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox169
            ' reads position 3.
            If binarycikis5b.Text.Length > 0 Then
                ' This first unread step drops position 0. Positions 0 to 2 and 14 of this word
                ' never reach a box.
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
            End If
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox169, 170, 168, 167, 166, 164, 165,
            ' 163, 161, 172 and 171.
            CheckBox169.Checked = False
            ' This reads position 3 into CheckBox169. The string needs at least four characters
            ' for the box to be checked.
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox169.Checked = True
            Else : CheckBox169.Checked = False
            End If

            CheckBox170.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox170.Checked = True
            Else : CheckBox170.Checked = False
            End If

            CheckBox168.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox168.Checked = True
            Else : CheckBox168.Checked = False
            End If

            CheckBox167.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                ' This reads position 6 into CheckBox167.
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox167.Checked = True
            Else : CheckBox167.Checked = False
            End If

            CheckBox166.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox166.Checked = True
            Else : CheckBox166.Checked = False
            End If

            CheckBox164.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                ' This reads position 8 into CheckBox164, before CheckBox165 reads position 9.
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox164.Checked = True
            Else : CheckBox164.Checked = False
            End If

            CheckBox165.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox165.Checked = True
            Else : CheckBox165.Checked = False
            End If

            CheckBox163.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox163.Checked = True
            Else : CheckBox163.Checked = False
            End If

            CheckBox161.Checked = False
            ' This reads position 11 into CheckBox161.
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox161.Checked = True
            Else : CheckBox161.Checked = False
            End If

            CheckBox172.Checked = False
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox172.Checked = True
            Else : CheckBox172.Checked = False
            End If

            CheckBox171.Checked = False
            ' This reads position 13 into CheckBox171.
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox171.Checked = True
            Else : CheckBox171.Checked = False
            End If
            ' Position 14 is dropped unread, so CheckBox173 reads position 15.
            If binarycikis5b.Text.Length > 0 Then
                ' This removes position 13, already read. The next Remove drops position 14.
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)

            End If

            CheckBox173.Checked = False
            ' This reads position 15, the last position reached. With seventeen characters such as
            ' "10000000000000000", the leading "1" sits at position 16, which no block reaches, so
            ' nothing in this section is checked.
            If binarycikis5b.Text.Length > 0 Then
                binarycikis5b.Text = binarycikis5b.Text.Remove(binarycikis5b.Text.Length - 1, 1)
                If binarycikis5b.Text.EndsWith(1) Then CheckBox173.Checked = True
            Else : CheckBox173.Checked = False
            End If

            ''cıkış4
            'ka
            degercikis4a = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon4  A;") + "Prg.Kon4  A;".Length, (ekran.Text.IndexOf("0;19;137") - (ekran.Text.IndexOf("Prg.Kon4  A;") + "Prg.Kon4  A;".Length)))
            ' The A slice of contact 4 ended at "0;19;137".
            degercikis4a = degercikis4a.Substring(0, degercikis4a.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox184, 1 to CheckBox186, 2 to CheckBox185, 3 to CheckBox183
            ' and 4 to CheckBox209. Positions 0 to 2 drive Panel21.
            degercikis4a = ToBinary(degercikis4a) 'pla0
            ' binarycikis4a.Text is the working copy for the A word of contact 4.
            binarycikis4a.Text = degercikis4a
            ' CheckBox192 heads positions 0 to 4 and is forced Checked.
            CheckBox192.CheckState = CheckState.Checked
            Panel21.Visible = False
            ' Panel21 can be shown by position 0 here or by positions 1 and 2 below.
            If binarycikis4a.Text.EndsWith(1) Then Panel21.Visible = True

            ' Position 0 sets or clears CheckBox184 directly from the untouched string.
            If binarycikis4a.Text.EndsWith(1) Then CheckBox184.Checked = True Else CheckBox184.Checked = False

            CheckBox186.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 1 into CheckBox186, and a "1" here can show Panel21.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel21.Visible = True

                If binarycikis4a.Text.EndsWith(1) Then CheckBox186.Checked = True

            Else : CheckBox186.Checked = False
            End If

            CheckBox185.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 2 into CheckBox185, the last position that can show Panel21.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel21.Visible = True

                If binarycikis4a.Text.EndsWith(1) Then CheckBox185.Checked = True

            Else : CheckBox185.Checked = False
            End If

            CheckBox183.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 3 into CheckBox183; no panel depends on it.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox183.Checked = True

            Else : CheckBox183.Checked = False
            End If

            CheckBox209.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 4 into CheckBox209.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox209.Checked = True

            Else : CheckBox209.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox178, CheckBox180 and CheckBox179 and drive
            ' Panel20. Positions 8 and 9 go to CheckBox182 and CheckBox208.
            CheckBox191.CheckState = CheckState.Checked
            ' Panel20 is hidden before positions 5 to 7 are read.
            Panel20.Visible = False
            CheckBox178.Checked = False
            ' This reads position 5 into CheckBox178. The string needs at least six characters for
            ' the box to be checked.
            If binarycikis4a.Text.Length > 0 Then
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel20.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox178.Checked = True

            Else : CheckBox178.Checked = False
            End If

            CheckBox180.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 6 into CheckBox180, whose Else also hides Panel20.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel20.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox180.Checked = True

            Else : CheckBox180.Checked = False : Panel20.Visible = False
            End If


            CheckBox179.Checked = False
            ' This reads position 7 into CheckBox179.
            If binarycikis4a.Text.Length > 0 Then
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel20.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox179.Checked = True

            Else : CheckBox179.Checked = False
            End If

            CheckBox182.Checked = False
            ' This reads position 8 into CheckBox182.
            If binarycikis4a.Text.Length > 0 Then
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox182.Checked = True

            Else : CheckBox182.Checked = False
            End If

            CheckBox208.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox208.Checked = True

            Else : CheckBox208.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox158 reads position 11.
            If binarycikis4a.Text.Length > 0 Then
                ' With "10000000000" (eleven characters), the only "1" is position 10. The
                ' CheckBox158 block's Remove drops it unread, so no box or panel in the upper
                ' groups shows it.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox158, CheckBox177 and CheckBox159 and drive
            ' Panel19. Positions 14 and 15 go to CheckBox181 and CheckBox207.
            CheckBox190.CheckState = CheckState.Checked
            ' Panel19 is hidden and then worked out from positions 11 to 13.
            Panel19.Visible = False
            CheckBox158.Checked = False
            ' This reads position 11 into CheckBox158. In the eleven-character example the string
            ' is emptied here and the box stays unchecked.
            If binarycikis4a.Text.Length > 0 Then
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel19.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox158.Checked = True

            Else : CheckBox158.Checked = False
            End If

            CheckBox177.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 12 into CheckBox177, whose Else also hides Panel19.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel19.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox177.Checked = True

            Else : CheckBox177.Checked = False : Panel19.Visible = False
            End If

            CheckBox159.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 13 into CheckBox159.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)
                If binarycikis4a.Text.EndsWith(1) Then Panel19.Visible = True


                If binarycikis4a.Text.EndsWith(1) Then CheckBox159.Checked = True

            Else : CheckBox159.Checked = False
            End If

            CheckBox181.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 14 into CheckBox181.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox181.Checked = True

            Else : CheckBox181.Checked = False
            End If

            CheckBox207.Checked = False
            If binarycikis4a.Text.Length > 0 Then
                ' This reads position 15 into CheckBox207, the last box of this word.
                binarycikis4a.Text = binarycikis4a.Text.Remove(binarycikis4a.Text.Length - 1, 1)

                If binarycikis4a.Text.EndsWith(1) Then CheckBox207.Checked = True

            Else : CheckBox207.Checked = False
            End If

            'kb
            degercikis4b = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon4. B;") + "Prg.Kon4. B;".Length, (ekran.Text.IndexOf("0;20;138") - (ekran.Text.IndexOf("Prg.Kon4. B;") + "Prg.Kon4. B;".Length)))
            ' The B slice of contact 4 ended at "0;20;138".
            degercikis4b = degercikis4b.Substring(0, degercikis4b.IndexOf(";;{0-65535}"))
            degercikis4b = ToBinary(degercikis4b) 'plb0
            ' binarycikis4b.Text is consumed below; no header box or panel is set for this word.
            binarycikis4b.Text = degercikis4b
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox202
            ' reads position 3.
            If binarycikis4b.Text.Length > 0 Then
                ' These two steps and the first block's Remove drop positions 0 to 2 unread.
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
            End If
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox202, 203, 201, 200, 199, 197, 198,
            ' 196, 195, 205 and 204.
            CheckBox202.Checked = False
            ' This reads position 3 into CheckBox202. The string needs at least four characters
            ' for the box to be checked.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox202.Checked = True
            Else : CheckBox202.Checked = False
            End If

            CheckBox203.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox203.Checked = True
            Else : CheckBox203.Checked = False
            End If

            CheckBox201.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox201.Checked = True
            Else : CheckBox201.Checked = False
            End If

            CheckBox200.Checked = False
            ' This reads position 6 into CheckBox200.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox200.Checked = True
            Else : CheckBox200.Checked = False
            End If

            CheckBox199.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox199.Checked = True
            Else : CheckBox199.Checked = False
            End If

            CheckBox197.Checked = False
            ' This reads position 8 into CheckBox197, before CheckBox198.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox197.Checked = True
            Else : CheckBox197.Checked = False
            End If

            CheckBox198.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox198.Checked = True
            Else : CheckBox198.Checked = False
            End If

            CheckBox196.Checked = False
            ' This reads position 10 into CheckBox196. The eleven-character "10000000000" that
            ' leaves the contact 4 A word blank checks this box in the B word, because B words
            ' read position 10.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox196.Checked = True
            Else : CheckBox196.Checked = False
            End If

            CheckBox195.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox195.Checked = True
            Else : CheckBox195.Checked = False
            End If

            CheckBox205.Checked = False
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox205.Checked = True
            Else : CheckBox205.Checked = False
            End If


            CheckBox204.Checked = False
            ' This reads position 13 into CheckBox204.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox204.Checked = True
            Else : CheckBox204.Checked = False
            End If
            ' Position 14 is dropped unread, so CheckBox206 reads position 15.
            If binarycikis4b.Text.Length > 0 Then
                ' This removes position 13, already read. The next block's Remove drops position
                ' 14.
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)

            End If


            CheckBox206.Checked = False
            ' This reads position 15 into CheckBox206.
            If binarycikis4b.Text.Length > 0 Then
                binarycikis4b.Text = binarycikis4b.Text.Remove(binarycikis4b.Text.Length - 1, 1)
                If binarycikis4b.Text.EndsWith(1) Then CheckBox206.Checked = True
            Else : CheckBox206.Checked = False
            End If

            '''cıkış3
            'ka
            degercikis3a = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon3  A;") + "Prg.Kon3  A;".Length, (ekran.Text.IndexOf("0;17;135") - (ekran.Text.IndexOf("Prg.Kon3  A;") + "Prg.Kon3  A;".Length)))
            ' The A slice of contact 3 ended at "0;17;135".
            degercikis3a = degercikis3a.Substring(0, degercikis3a.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox217, 1 to CheckBox219, 2 to CheckBox218, 3 to CheckBox216
            ' and 4 to CheckBox239. Positions 0 to 2 drive Panel24.
            degercikis3a = ToBinary(degercikis3a) 'pla0
            ' binarycikis3a.Text is the working copy for the A word of contact 3.
            binarycikis3a.Text = degercikis3a
            ' CheckBox222 heads positions 0 to 4 and is forced Checked.
            CheckBox222.CheckState = CheckState.Checked
            Panel24.Visible = False
            ' Panel24 can be shown by position 0 here or by positions 1 and 2 below.
            If binarycikis3a.Text.EndsWith(1) Then Panel24.Visible = True

            ' Position 0 sets or clears CheckBox217 directly.
            If binarycikis3a.Text.EndsWith(1) Then CheckBox217.Checked = True Else CheckBox217.Checked = False

            CheckBox219.Checked = False
            If binarycikis3a.Text.Length > 0 Then
                ' This reads position 1 into CheckBox219, and a "1" here can show Panel24.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel24.Visible = True

                If binarycikis3a.Text.EndsWith(1) Then CheckBox219.Checked = True

            Else : CheckBox219.Checked = False
            End If

            CheckBox218.Checked = False
            If binarycikis3a.Text.Length > 0 Then
                ' This reads position 2 into CheckBox218.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel24.Visible = True

                If binarycikis3a.Text.EndsWith(1) Then CheckBox218.Checked = True

            Else : CheckBox218.Checked = False
            End If

            CheckBox216.Checked = False
            If binarycikis3a.Text.Length > 0 Then
                ' This reads position 3 into CheckBox216; no panel depends on it.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox216.Checked = True

            Else : CheckBox216.Checked = False
            End If

            CheckBox239.Checked = False
            If binarycikis3a.Text.Length > 0 Then
                ' This reads position 4 into CheckBox239.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox239.Checked = True

            Else : CheckBox239.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox211, CheckBox213 and CheckBox212 and drive
            ' Panel23. Positions 8 and 9 go to CheckBox215 and CheckBox238.
            CheckBox221.CheckState = CheckState.Checked
            ' Panel23 is hidden before positions 5 to 7 are read.
            Panel23.Visible = False
            CheckBox211.Checked = False
            ' This reads position 5. With "11100000" (eight characters), four remain before this
            ' Remove and "111" after it, so CheckBox211 is checked and Panel23 is shown.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel23.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox211.Checked = True

            Else : CheckBox211.Checked = False
            End If

            CheckBox213.Checked = False
            ' This reads position 6. In that example "11" is left, so CheckBox213 is checked as
            ' well.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel23.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox213.Checked = True

            Else : CheckBox213.Checked = False : Panel23.Visible = False
            End If

            CheckBox212.Checked = False
            ' This reads position 7. In that example the Remove leaves the single "1", so
            ' CheckBox212 is checked and all three of Panel23's positions are set.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel23.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox212.Checked = True

            Else : CheckBox212.Checked = False
            End If

            CheckBox215.Checked = False
            ' This reads position 8. In that example this Remove empties the string, so
            ' CheckBox215 stays unchecked and every later block takes its Else.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox215.Checked = True

            Else : CheckBox215.Checked = False
            End If

            CheckBox238.Checked = False
            ' This reads position 9 into CheckBox238.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox238.Checked = True

            Else : CheckBox238.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox193 reads position 11.
            If binarycikis3a.Text.Length > 0 Then
                ' This removes position 9, already read. The CheckBox193 block's Remove then drops
                ' position 10.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox193, CheckBox210 and CheckBox194 and drive
            ' Panel22. Positions 14 and 15 go to CheckBox214 and CheckBox237.
            CheckBox220.CheckState = CheckState.Checked
            ' Panel22 is hidden and then worked out from positions 11 to 13.
            Panel22.Visible = False

            CheckBox193.Checked = False
            ' This reads position 11 into CheckBox193. The string needs at least twelve characters
            ' for the box to be checked.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel22.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox193.Checked = True

            Else : CheckBox193.Checked = False
            End If

            CheckBox210.Checked = False
            ' This reads position 12 into CheckBox210, whose Else also hides Panel22.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel22.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox210.Checked = True

            Else : CheckBox210.Checked = False : Panel22.Visible = False
            End If

            CheckBox194.Checked = False
            ' This reads position 13 into CheckBox194.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)
                If binarycikis3a.Text.EndsWith(1) Then Panel22.Visible = True


                If binarycikis3a.Text.EndsWith(1) Then CheckBox194.Checked = True

            Else : CheckBox194.Checked = False
            End If

            CheckBox214.Checked = False
            ' This reads position 14 into CheckBox214.
            If binarycikis3a.Text.Length > 0 Then
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox214.Checked = True

            Else : CheckBox214.Checked = False
            End If

            CheckBox237.Checked = False
            If binarycikis3a.Text.Length > 0 Then
                ' This reads position 15 into CheckBox237, the last box of this word.
                binarycikis3a.Text = binarycikis3a.Text.Remove(binarycikis3a.Text.Length - 1, 1)

                If binarycikis3a.Text.EndsWith(1) Then CheckBox237.Checked = True

            Else : CheckBox237.Checked = False
            End If

            'kb
            degercikis3b = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon3. B;") + "Prg.Kon3. B;".Length, (ekran.Text.IndexOf("0;18;136") - (ekran.Text.IndexOf("Prg.Kon3. B;") + "Prg.Kon3. B;".Length)))
            ' The B slice of contact 3 ended at "0;18;136".
            degercikis3b = degercikis3b.Substring(0, degercikis3b.IndexOf(";;{0-65535}"))
            degercikis3b = ToBinary(degercikis3b) 'plb0
            ' binarycikis3b.Text is consumed below; no header box or panel is set for this word.
            binarycikis3b.Text = degercikis3b
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox232
            ' reads position 3.
            If binarycikis3b.Text.Length > 0 Then
                ' If ToBinary returned "1", this first step already empties the string. Every
                ' block below then takes its Else, and all B-word boxes of contact 3 end
                ' unchecked.
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
            End If
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox232, 233, 231, 230, 229, 227, 228,
            ' 226, 225, 235 and 234.
            CheckBox232.Checked = False
            ' This reads position 3 into CheckBox232. The string needs at least four characters
            ' for the box to be checked.
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox232.Checked = True
            Else : CheckBox232.Checked = False
            End If

            CheckBox233.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox233.Checked = True
            Else : CheckBox233.Checked = False
            End If

            CheckBox231.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox231.Checked = True
            Else : CheckBox231.Checked = False
            End If

            CheckBox230.Checked = False
            ' This reads position 6 into CheckBox230.
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox230.Checked = True
            Else : CheckBox230.Checked = False
            End If

            CheckBox229.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox229.Checked = True
            Else : CheckBox229.Checked = False
            End If

            CheckBox227.Checked = False
            ' This reads position 8 into CheckBox227, before CheckBox228.
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox227.Checked = True
            Else : CheckBox227.Checked = False
            End If

            CheckBox228.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox228.Checked = True
            Else : CheckBox228.Checked = False
            End If

            CheckBox226.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox226.Checked = True
            Else : CheckBox226.Checked = False
            End If

            CheckBox225.Checked = False
            ' This reads position 11 into CheckBox225.
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox225.Checked = True
            Else : CheckBox225.Checked = False
            End If

            CheckBox235.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox235.Checked = True
            Else : CheckBox235.Checked = False
            End If


            CheckBox234.Checked = False
            If binarycikis3b.Text.Length > 0 Then
                ' This reads position 13 into CheckBox234.
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox234.Checked = True
            Else : CheckBox234.Checked = False
            End If

            ' Position 14 is dropped unread, so CheckBox236 reads position 15.
            If binarycikis3b.Text.Length > 0 Then
                ' This removes position 13, already read. The next block's Remove drops position
                ' 14.
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)

            End If

            CheckBox236.Checked = False
            ' This reads position 15 into CheckBox236.
            If binarycikis3b.Text.Length > 0 Then
                binarycikis3b.Text = binarycikis3b.Text.Remove(binarycikis3b.Text.Length - 1, 1)
                If binarycikis3b.Text.EndsWith(1) Then CheckBox236.Checked = True
            Else : CheckBox236.Checked = False
            End If
            ''cıkış2
            'ka
            degercikis2a = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon2  A;") + "Prg.Kon2  A;".Length, (ekran.Text.IndexOf("0;15;133") - (ekran.Text.IndexOf("Prg.Kon2  A;") + "Prg.Kon2  A;".Length)))
            ' The A slice of contact 2 ended at "0;15;133".
            degercikis2a = degercikis2a.Substring(0, degercikis2a.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox247, 1 to CheckBox249, 2 to CheckBox248, 3 to CheckBox246
            ' and 4 to CheckBox269. Positions 0 to 2 drive Panel27.
            degercikis2a = ToBinary(degercikis2a) 'pla0
            ' binarycikis2a.Text is the working copy for the A word of contact 2.
            binarycikis2a.Text = degercikis2a
            ' CheckBox252 heads positions 0 to 4 and is forced Checked even when the string is
            ' empty.
            CheckBox252.CheckState = CheckState.Checked
            Panel27.Visible = False
            ' If ToBinary returned an empty string, EndsWith is False here and Panel27 stays
            ' hidden. Every guarded block below then takes its Else.
            If binarycikis2a.Text.EndsWith(1) Then Panel27.Visible = True

            ' Position 0 sets or clears CheckBox247; with an empty string it is cleared.
            If binarycikis2a.Text.EndsWith(1) Then CheckBox247.Checked = True Else CheckBox247.Checked = False

            CheckBox249.Checked = False
            ' This reads position 1 into CheckBox249. The guard is what keeps Remove off an empty
            ' string in the empty case.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel27.Visible = True

                If binarycikis2a.Text.EndsWith(1) Then CheckBox249.Checked = True

            Else : CheckBox249.Checked = False
            End If

            CheckBox248.Checked = False
            ' This reads position 2 into CheckBox248, the last position that can show Panel27.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel27.Visible = True

                If binarycikis2a.Text.EndsWith(1) Then CheckBox248.Checked = True

            Else : CheckBox248.Checked = False
            End If

            CheckBox246.Checked = False
            ' This reads position 3 into CheckBox246.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox246.Checked = True

            Else : CheckBox246.Checked = False
            End If

            CheckBox269.Checked = False
            ' This reads position 4 into CheckBox269.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox269.Checked = True

            Else : CheckBox269.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox241, CheckBox243 and CheckBox242 and drive
            ' Panel26. Positions 8 and 9 go to CheckBox245 and CheckBox268.
            CheckBox251.CheckState = CheckState.Checked
            ' Panel26 is hidden before positions 5 to 7 are read.
            Panel26.Visible = False
            CheckBox241.Checked = False
            ' This reads position 5 into CheckBox241. The string needs at least six characters for
            ' the box to be checked.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel26.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox241.Checked = True

            Else : CheckBox241.Checked = False
            End If

            CheckBox243.Checked = False
            ' This reads position 6 into CheckBox243, whose Else also hides Panel26.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel26.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox243.Checked = True

            Else : CheckBox243.Checked = False : Panel26.Visible = False
            End If

            CheckBox242.Checked = False
            ' This reads position 7 into CheckBox242.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel26.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox242.Checked = True

            Else : CheckBox242.Checked = False
            End If

            CheckBox245.Checked = False
            ' This reads position 8 into CheckBox245.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox245.Checked = True

            Else : CheckBox245.Checked = False
            End If

            CheckBox268.Checked = False
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox268.Checked = True

            Else : CheckBox268.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox223 reads position 11.
            If binarycikis2a.Text.Length > 0 Then
                ' This removes position 9, already read. The CheckBox223 block's Remove then drops
                ' position 10.
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox223, CheckBox240 and CheckBox224 and drive
            ' Panel25. Positions 14 and 15 go to CheckBox244 and CheckBox267.
            CheckBox250.CheckState = CheckState.Checked
            ' Panel25 is hidden and then worked out from positions 11 to 13.
            Panel25.Visible = False

            CheckBox223.Checked = False
            ' This reads position 11 into CheckBox223.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel25.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox223.Checked = True

            Else : CheckBox223.Checked = False
            End If

            CheckBox240.Checked = False
            ' This reads position 12 into CheckBox240, whose Else also hides Panel25.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel25.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox240.Checked = True

            Else : CheckBox240.Checked = False : Panel25.Visible = False
            End If

            CheckBox224.Checked = False
            ' This reads position 13 into CheckBox224.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)
                If binarycikis2a.Text.EndsWith(1) Then Panel25.Visible = True


                If binarycikis2a.Text.EndsWith(1) Then CheckBox224.Checked = True

            Else : CheckBox224.Checked = False
            End If

            CheckBox244.Checked = False
            ' This reads position 14 into CheckBox244.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox244.Checked = True

            Else : CheckBox244.Checked = False
            End If

            CheckBox267.Checked = False
            ' This reads position 15 into CheckBox267, the last box of this word.
            If binarycikis2a.Text.Length > 0 Then
                binarycikis2a.Text = binarycikis2a.Text.Remove(binarycikis2a.Text.Length - 1, 1)

                If binarycikis2a.Text.EndsWith(1) Then CheckBox267.Checked = True

            Else : CheckBox267.Checked = False
            End If

            'kb
            degercikis2b = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon2. B;") + "Prg.Kon2. B;".Length, (ekran.Text.IndexOf("0;16;134") - (ekran.Text.IndexOf("Prg.Kon2. B;") + "Prg.Kon2. B;".Length)))
            ' The B slice of contact 2 ended at "0;16;134".
            degercikis2b = degercikis2b.Substring(0, degercikis2b.IndexOf(";;{0-65535}"))
            degercikis2b = ToBinary(degercikis2b) 'plb0
            ' binarycikis2b.Text is consumed below; no header box or panel is set for this word.
            binarycikis2b.Text = degercikis2b
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox262
            ' reads position 3.
            If binarycikis2b.Text.Length > 0 Then
                ' These two steps and the first block's Remove drop positions 0 to 2 unread.
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
            End If
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox262, 263, 261, 260, 259, 257, 258,
            ' 256, 255, 265 and 264.
            CheckBox262.Checked = False
            ' This reads position 3 into CheckBox262. The string needs at least four characters
            ' for the box to be checked.
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox262.Checked = True
            Else : CheckBox262.Checked = False
            End If

            CheckBox263.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox263.Checked = True
            Else : CheckBox263.Checked = False
            End If

            CheckBox261.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox261.Checked = True
            Else : CheckBox261.Checked = False
            End If

            CheckBox260.Checked = False
            ' This reads position 6 into CheckBox260.
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox260.Checked = True
            Else : CheckBox260.Checked = False
            End If

            CheckBox259.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox259.Checked = True
            Else : CheckBox259.Checked = False
            End If

            CheckBox257.Checked = False
            ' This reads position 8 into CheckBox257, before CheckBox258.
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox257.Checked = True
            Else : CheckBox257.Checked = False
            End If

            CheckBox258.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox258.Checked = True
            Else : CheckBox258.Checked = False
            End If

            CheckBox256.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox256.Checked = True
            Else : CheckBox256.Checked = False
            End If

            CheckBox255.Checked = False
            ' This reads position 11 into CheckBox255.
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox255.Checked = True
            Else : CheckBox255.Checked = False
            End If

            CheckBox265.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox265.Checked = True
            Else : CheckBox265.Checked = False
            End If


            CheckBox264.Checked = False
            If binarycikis2b.Text.Length > 0 Then
                ' This reads position 13 into CheckBox264.
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox264.Checked = True
            Else : CheckBox264.Checked = False
            End If


            ' Position 14 is dropped unread, so CheckBox266 reads position 15.
            If binarycikis2b.Text.Length > 0 Then
                ' This removes position 13, already read. The next block's Remove drops position
                ' 14.
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)

            End If

            CheckBox266.Checked = False
            ' This reads position 15. For "1000000000000000", this is the only "1", so CheckBox266
            ' is the only contact 2 B box checked.
            If binarycikis2b.Text.Length > 0 Then
                binarycikis2b.Text = binarycikis2b.Text.Remove(binarycikis2b.Text.Length - 1, 1)
                If binarycikis2b.Text.EndsWith(1) Then CheckBox266.Checked = True
            Else : CheckBox266.Checked = False
            End If

            '''cıkış1
            'ka
            degercikis1a = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon1  A;") + "Prg.Kon1  A;".Length, (ekran.Text.IndexOf("0;13;131") - (ekran.Text.IndexOf("Prg.Kon1  A;") + "Prg.Kon1  A;".Length)))
            ' The A slice of contact 1 ended at "0;13;131".
            degercikis1a = degercikis1a.Substring(0, degercikis1a.IndexOf(";;{0-65535}"))
            ' Position 0 goes to CheckBox277, 1 to CheckBox279, 2 to CheckBox278, 3 to CheckBox276
            ' and 4 to CheckBox299. Positions 0 to 2 drive Panel30.
            degercikis1a = ToBinary(degercikis1a) 'pla0
            ' binarycikis1a.Text is the working copy for the A word of contact 1.
            binarycikis1a.Text = degercikis1a
            ' CheckBox282 heads positions 0 to 4 and is forced Checked.
            CheckBox282.CheckState = CheckState.Checked
            Panel30.Visible = False
            ' Panel30 can be shown by position 0 here or by positions 1 and 2 below.
            If binarycikis1a.Text.EndsWith(1) Then Panel30.Visible = True

            ' Position 0 sets or clears CheckBox277. For "1000000000001" it is "1", so CheckBox277
            ' is checked and Panel30 is shown.
            If binarycikis1a.Text.EndsWith(1) Then CheckBox277.Checked = True Else CheckBox277.Checked = False

            CheckBox279.Checked = False
            If binarycikis1a.Text.Length > 0 Then
                ' This reads position 1 into CheckBox279, and a "1" here can show Panel30.
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel30.Visible = True

                If binarycikis1a.Text.EndsWith(1) Then CheckBox279.Checked = True

            Else : CheckBox279.Checked = False
            End If

            CheckBox278.Checked = False
            If binarycikis1a.Text.Length > 0 Then
                ' This reads position 2 into CheckBox278.
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel30.Visible = True

                If binarycikis1a.Text.EndsWith(1) Then CheckBox278.Checked = True

            Else : CheckBox278.Checked = False
            End If

            CheckBox276.Checked = False
            If binarycikis1a.Text.Length > 0 Then
                ' This reads position 3 into CheckBox276.
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox276.Checked = True

            Else : CheckBox276.Checked = False
            End If

            CheckBox299.Checked = False
            If binarycikis1a.Text.Length > 0 Then
                ' This reads position 4 into CheckBox299.
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox299.Checked = True

            Else : CheckBox299.Checked = False
            End If

            ' Positions 5, 6 and 7 go to CheckBox271, CheckBox273 and CheckBox272 and drive
            ' Panel29. Positions 8 and 9 go to CheckBox275 and CheckBox298.
            CheckBox281.CheckState = CheckState.Checked
            ' Panel29 is hidden before positions 5 to 7 are read.
            Panel29.Visible = False
            CheckBox271.Checked = False
            ' This reads position 5 into CheckBox271. The string needs at least six characters for
            ' the box to be checked.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel29.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox271.Checked = True

            Else : CheckBox271.Checked = False
            End If

            CheckBox273.Checked = False
            ' This reads position 6 into CheckBox273, whose Else also hides Panel29.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel29.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox273.Checked = True

            Else : CheckBox273.Checked = False : Panel29.Visible = False
            End If

            CheckBox272.Checked = False
            ' This reads position 7 into CheckBox272.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel29.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox272.Checked = True

            Else : CheckBox272.Checked = False
            End If

            CheckBox275.Checked = False
            ' This reads position 8 into CheckBox275.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox275.Checked = True

            Else : CheckBox275.Checked = False
            End If

            CheckBox298.Checked = False
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox298.Checked = True

            Else : CheckBox298.Checked = False
            End If

            ' Position 10 is removed unread, so CheckBox253 reads position 11.
            If binarycikis1a.Text.Length > 0 Then
                ' This removes position 9, already read. The CheckBox253 block's Remove then drops
                ' position 10.
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

            End If
            ' Positions 11, 12 and 13 go to CheckBox253, CheckBox270 and CheckBox254 and drive
            ' Panel28. Positions 14 and 15 go to CheckBox274 and CheckBox297.
            CheckBox280.CheckState = CheckState.Checked
            ' Panel28 is hidden and then worked out from positions 11 to 13.
            Panel28.Visible = False
            CheckBox253.Checked = False
            ' This reads position 11 into CheckBox253. The string needs at least twelve characters
            ' for the box to be checked.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel28.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox253.Checked = True

            Else : CheckBox253.Checked = False
            End If

            CheckBox270.Checked = False
            ' This reads position 12. With "1000000000001" (thirteen characters), two remain
            ' before this Remove and "1" after it, so CheckBox270 is checked and Panel28 is shown.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel28.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox270.Checked = True

            Else : CheckBox270.Checked = False : Panel28.Visible = False
            End If

            CheckBox254.Checked = False
            ' This reads position 13. In that example the Remove empties the string without
            ' reaching the Else, so CheckBox254 stays unchecked and Panel28 stays shown.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)
                If binarycikis1a.Text.EndsWith(1) Then Panel28.Visible = True


                If binarycikis1a.Text.EndsWith(1) Then CheckBox254.Checked = True

            Else : CheckBox254.Checked = False
            End If

            CheckBox274.Checked = False
            ' This reads position 14 into CheckBox274.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox274.Checked = True

            Else : CheckBox274.Checked = False
            End If

            CheckBox297.Checked = False
            ' This reads position 15 into CheckBox297, the last box of this word.
            If binarycikis1a.Text.Length > 0 Then
                binarycikis1a.Text = binarycikis1a.Text.Remove(binarycikis1a.Text.Length - 1, 1)

                If binarycikis1a.Text.EndsWith(1) Then CheckBox297.Checked = True

            Else : CheckBox297.Checked = False
            End If

            ''kb
            degercikis1b = ekran.Text.Substring(ekran.Text.IndexOf("Prg.Kon1. B;") + "Prg.Kon1. B;".Length, (ekran.Text.IndexOf("0;14;132") - (ekran.Text.IndexOf("Prg.Kon1. B;") + "Prg.Kon1. B;".Length)))
            ' The B slice of contact 1 ended at "0;14;132".
            degercikis1b = degercikis1b.Substring(0, degercikis1b.IndexOf(";;{0-65535}"))
            degercikis1b = ToBinary(degercikis1b) 'plb0
            ' binarycikis1b.Text is consumed below; no header box or panel is set for this word.
            binarycikis1b.Text = degercikis1b
            ' These removals and the next block's removal drop positions 0 to 2, so CheckBox292
            ' reads position 3.
            If binarycikis1b.Text.Length > 0 Then
                ' These two steps and the first block's Remove drop positions 0 to 2 unread.
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
            End If
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
            End If

            ' Positions 3 to 13 go, in this order, to CheckBox292, 293, 291, 290, 289, 287, 288,
            ' 286, 285, 295 and 294.
            CheckBox292.Checked = False
            ' This reads position 3 into CheckBox292. The string needs at least four characters
            ' for the box to be checked.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox292.Checked = True
            Else : CheckBox292.Checked = False
            End If

            CheckBox293.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox293.Checked = True
            Else : CheckBox293.Checked = False
            End If

            CheckBox291.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox291.Checked = True
            Else : CheckBox291.Checked = False
            End If

            CheckBox290.Checked = False
            ' This reads position 6 into CheckBox290.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox290.Checked = True
            Else : CheckBox290.Checked = False
            End If

            CheckBox289.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox289.Checked = True
            Else : CheckBox289.Checked = False
            End If

            CheckBox287.Checked = False
            ' This reads position 8 into CheckBox287, before CheckBox288.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox287.Checked = True
            Else : CheckBox287.Checked = False
            End If

            CheckBox288.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox288.Checked = True
            Else : CheckBox288.Checked = False
            End If

            CheckBox286.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox286.Checked = True
            Else : CheckBox286.Checked = False
            End If

            CheckBox285.Checked = False
            ' This reads position 11 into CheckBox285.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox285.Checked = True
            Else : CheckBox285.Checked = False
            End If

            CheckBox295.Checked = False
            ' This reads position 12. With "1000000000000" (thirteen characters), two remain
            ' before this Remove and "1" after it, so CheckBox295 is the only box checked in this
            ' section.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox295.Checked = True
            Else : CheckBox295.Checked = False
            End If


            CheckBox294.Checked = False
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox294.Checked = True
            Else : CheckBox294.Checked = False
            End If


            ' Position 14 is dropped unread, so CheckBox296 reads position 15.
            If binarycikis1b.Text.Length > 0 Then
                ' This removes position 13, already read. The next block's Remove drops position
                ' 14.
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)

            End If

            CheckBox296.Checked = False
            ' This reads position 15 into CheckBox296, the last box the load sets.
            If binarycikis1b.Text.Length > 0 Then
                binarycikis1b.Text = binarycikis1b.Text.Remove(binarycikis1b.Text.Length - 1, 1)
                If binarycikis1b.Text.EndsWith(1) Then CheckBox296.Checked = True
            Else : CheckBox296.Checked = False
            End If

        Catch ex As Exception
            ' This message is shown when any step above throws. Whatever was already written to
            ' the controls stays as it is; only ekran.Text is put back from ekranyedek.Text.
            MsgBox("Seçilen ayar dosyasının bir kısmı silinmiş. Ayarlar seçeneklere yerleştirilemedi.", MsgBoxStyle.OkOnly, "SYBERA Enerji")
            ' On both the failure path and the success path, Button3 ends disabled and
            ' openTextFile enabled.
            Button3.Enabled = False
            ' Enabling openTextFile lets the user pick another file. Button3 stays disabled until
            ' other code enables it again, so this load cannot be repeated on the same text
            ' straight away.
            openTextFile.Enabled = True
            ' ekranyedek.Text is copied back into ekran, so after a failure ekran shows whatever
            ' ekranyedek held. This method never writes ekranyedek itself.
            ekran.Text = ekranyedek.Text
            ' Exit Sub skips the Hincekontrol updates below, so those labels change only after a
            ' load that read every entry.
            Exit Sub

        End Try
        ' These two lines run only on the success path. The Catch sets the same two states itself
        ' because its Exit Sub skips these lines.
        Button3.Enabled = False
        openTextFile.Enabled = True

        ' This is reached only when every entry was read without an exception; all five labels get
        ' the same text.
        Hincekontrol.Text = "devrede"
        Hincekontrol1.Text = "devrede"
        Hincekontrol2.Text = "devrede"
        Hincekontrol3.Text = "devrede"
        Hincekontrol4.Text = "devrede"
    End Sub

End Class
