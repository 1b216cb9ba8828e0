' Scrolls list boxes on several tab pages so that a chosen entry is the first visible row, based
' on codes found in the text of TextBox1 or ekran. Each tab control's Click handler checks pairs
' of TextBox controls used as flags. When an incekontrol box reads "devrede", the TextBox1 codes
' are applied. When the matching Hincekontrol box reads "devrede", the ekran codes are applied.
' Either block runs only if the right page is selected. Afterwards the handler writes "devrede
' değil" into that flag, so positioning happens once per arming and later clicks leave the user's
' scrolling alone.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' The tab controls and list boxes declared here are the ones the handlers below position, each
	''' through its TopIndex, so that the item matching a found code becomes the first visible row.
	''' </summary>
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
	Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
	Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox16 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox17 As System.Windows.Forms.ListBox
	''' <summary>
	''' These TextBoxes act as one-shot flags rather than input. A block runs only while its flag
	''' reads "devrede" and then overwrites it with "devrede değil". The incekontrol boxes gate the
	''' TextBox1 codes and the Hincekontrol boxes gate the ekran codes. The unnumbered and 1 pairs
	''' belong to TabControl1 pages 1 and 2, pair 2 to TabControl3, pair 3 to TabControl2 and pair 4
	''' to TabControl4.
	''' </summary>
	Friend WithEvents incekontrol As System.Windows.Forms.TextBox
	Friend WithEvents Hincekontrol4 As System.Windows.Forms.TextBox
	Friend WithEvents Hincekontrol3 As System.Windows.Forms.TextBox
	Friend WithEvents Hincekontrol2 As System.Windows.Forms.TextBox
	Friend WithEvents Hincekontrol1 As System.Windows.Forms.TextBox
	Friend WithEvents Hincekontrol As System.Windows.Forms.TextBox
	Friend WithEvents incekontrol4 As System.Windows.Forms.TextBox
	Friend WithEvents incekontrol3 As System.Windows.Forms.TextBox
	Friend WithEvents incekontrol2 As System.Windows.Forms.TextBox
	Friend WithEvents incekontrol1 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Handles clicks on TabControl1 with four independent blocks, two for page 1 and two for page
    ''' 2. A block whose flag is not "devrede", or whose page is not selected, is skipped entirely
    ''' and the list boxes stay where they were.
    ''' </summary>
    Private Sub Tabcontrol1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        ' If both the incekontrol and Hincekontrol flags are armed, this TextBox1 block runs
        ' first. The ekran block further down then sets ListBox1 to ListBox5 again in every case,
        ' so for page 1 ekran has the final word.
        If incekontrol.Text = "devrede" And TabControl1.SelectedIndex = 1 Then
            ' IndexOf returns -1 when the code is absent, and the > 0 test also requires the code
            ' to start after the first character of TextBox1.Text. These two checks have no Else:
            ' with neither code ListBox2 keeps its position, and with both codes the later check
            ' wins and TopIndex ends at 1.
            If TextBox1.Text.IndexOf("A-12-0-0-1") > 0 Then
                ListBox2.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-12-0-0-2") > 0 Then
                ListBox2.TopIndex = 1
            End If


            ' Unlike ListBox2, the boxes set from here on always receive a value: 0 when their
            ' code is present and 1 otherwise, so the second item is brought to the top when the
            ' code is missing.
            If TextBox1.Text.IndexOf("A-A-0-0-1") > 0 Then
                ListBox1.TopIndex = 0
            Else
                ListBox1.TopIndex = 1
            End If

            If TextBox1.Text.IndexOf("A-F-0-0-1") > 0 Then
                ListBox3.TopIndex = 0
            Else
                ListBox3.TopIndex = 1
            End If

            If TextBox1.Text.IndexOf("A-10-0-0-1") > 0 Then
                ListBox5.TopIndex = 0
            Else
                ListBox5.TopIndex = 1
            End If

            If TextBox1.Text.IndexOf("A-E-0-0-2") > 0 Then
                ListBox4.TopIndex = 0
            Else
                ListBox4.TopIndex = 1
            End If
            ' Disarms this block, so later clicks on page 1 no longer reposition these boxes from
            ' TextBox1.
            incekontrol.Text = "devrede değil"
        End If
        ' Page 2 of TabControl1 uses six-way chains in which the digit after the last dash selects
        ' the row, one less than the suffix. For example, "A-17-0-1-4" gives ListBox6 a TopIndex
        ' of 3.
        If incekontrol1.Text = "devrede" And TabControl1.SelectedIndex = 2 Then
            ' The checks run in order without Else, so when several ListBox6 codes occur the
            ' highest suffix found wins, and with none ListBox6 keeps its current position.
            If TextBox1.Text.IndexOf("A-17-0-1-1") > 0 Then
                ListBox6.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-17-0-1-2") > 0 Then
                ListBox6.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-17-0-1-3") > 0 Then
                ListBox6.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-17-0-1-4") > 0 Then
                ListBox6.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-17-0-1-5") > 0 Then
                ListBox6.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-17-0-1-6") > 0 Then
                ListBox6.TopIndex = 5
            End If

            ' Same pattern for ListBox7, driven by the A-1C codes, rows 0 to 5.
            If TextBox1.Text.IndexOf("A-1C-0-1-1") > 0 Then
                ListBox7.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-1C-0-1-2") > 0 Then
                ListBox7.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-1C-0-1-3") > 0 Then
                ListBox7.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-1C-0-1-4") > 0 Then
                ListBox7.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-1C-0-1-5") > 0 Then
                ListBox7.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-1C-0-1-6") > 0 Then
                ListBox7.TopIndex = 5
            End If


            ' The A-25 codes position ListBox9 and the A-2A codes below position ListBox8. The
            ' code groups are tied to boxes by these lines, not by any numeric order.
            If TextBox1.Text.IndexOf("A-25-0-1-1") > 0 Then
                ListBox9.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-25-0-1-2") > 0 Then
                ListBox9.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-25-0-1-3") > 0 Then
                ListBox9.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-25-0-1-4") > 0 Then
                ListBox9.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-25-0-1-5") > 0 Then
                ListBox9.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-25-0-1-6") > 0 Then
                ListBox9.TopIndex = 5
            End If

            ' For example, "A-2A-0-1-6" brings the sixth item of ListBox8 to the top.
            If TextBox1.Text.IndexOf("A-2A-0-1-1") > 0 Then
                ListBox8.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-2A-0-1-2") > 0 Then
                ListBox8.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-2A-0-1-3") > 0 Then
                ListBox8.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-2A-0-1-4") > 0 Then
                ListBox8.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-2A-0-1-5") > 0 Then
                ListBox8.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-2A-0-1-6") > 0 Then
                ListBox8.TopIndex = 5
            End If
            ' Once this is set, the TextBox1 codes are not applied to this tab again until
            ' Button1_Click writes "devrede" back into incekontrol1.
            incekontrol1.Text = "devrede değil"
        End If

        ' The ekran counterpart for page 1 looks for differently worded entries, each ending in a
        ' semicolon and a digit. Like the TextBox1 block it uses If/Else, so every box ends at 0
        ' or 1.
        If Hincekontrol.Text = "devrede" And TabControl1.SelectedIndex = 1 Then
            ' When "Kes.Hat.Reset;1" is present, ListBox1 shows from its first item; when it is
            ' absent, it shows from the second.
            If ekran.Text.IndexOf("Kes.Hat.Reset;1") > 0 Then
                ListBox1.TopIndex = 0
            Else
                ListBox1.TopIndex = 1

            End If

            If ekran.Text.IndexOf("Acma Denetle;1") > 0 Then
                ListBox3.TopIndex = 0
            Else
                ListBox3.TopIndex = 1
            End If
            If ekran.Text.IndexOf("Acma K.Reset;1") > 0 Then
                ListBox5.TopIndex = 0
            Else
                ListBox5.TopIndex = 1
            End If
            ' Here the expected suffix is 2 rather than 1, so an ekran containing only "Lokal
            ' Kontrol;1" does not match, and ListBox4 goes to TopIndex 1.
            If ekran.Text.IndexOf("Lokal Kontrol;2") > 0 Then
                ListBox4.TopIndex = 0
            Else
                ListBox4.TopIndex = 1
            End If
            ' ListBox2 gets a two-way If/Else here, while the TextBox1 block above uses two
            ' independent checks for it.
            If ekran.Text.IndexOf("Soguk Yuk Sez;1") > 0 Then
                ListBox2.TopIndex = 0
            Else
                ListBox2.TopIndex = 1
            End If
            ' Disarms only the ekran block for page 1; incekontrol is a separate flag, so either
            ' block can be re-armed without the other.
            Hincekontrol.Text = "devrede değil"
        End If
        ' On page 2, the number before the first semicolon identifies the group and the final
        ' digit picks the row. For example, "28;IP>>Egri;5" gives ListBox7 a TopIndex of 4.
        If Hincekontrol1.Text = "devrede" And TabControl1.SelectedIndex = 2 Then
            ' Each box's six checks run in sequence, so the last matching suffix decides the row
            ' and no match leaves the box unchanged. Because this block runs after the TextBox1
            ' block, any match here replaces what that block set when both flags are armed.
            If ekran.Text.IndexOf("23;IP>Egri;1") > 0 Then
                ListBox6.TopIndex = 0
            End If
            If ekran.Text.IndexOf("23;IP>Egri;2") > 0 Then
                ListBox6.TopIndex = 1
            End If
            If ekran.Text.IndexOf("23;IP>Egri;3") > 0 Then
                ListBox6.TopIndex = 2
            End If
            If ekran.Text.IndexOf("23;IP>Egri;4") > 0 Then
                ListBox6.TopIndex = 3
            End If
            If ekran.Text.IndexOf("23;IP>Egri;5") > 0 Then
                ListBox6.TopIndex = 4
            End If
            If ekran.Text.IndexOf("23;IP>Egri;6") > 0 Then
                ListBox6.TopIndex = 5
            End If

            ' The 28 group drives ListBox7, the same box the A-1C codes drive.
            If ekran.Text.IndexOf("28;IP>>Egri;1") > 0 Then
                ListBox7.TopIndex = 0
            End If
            If ekran.Text.IndexOf("28;IP>>Egri;2") > 0 Then
                ListBox7.TopIndex = 1
            End If
            If ekran.Text.IndexOf("28;IP>>Egri;3") > 0 Then
                ListBox7.TopIndex = 2
            End If
            If ekran.Text.IndexOf("28;IP>>Egri;4") > 0 Then
                ListBox7.TopIndex = 3
            End If
            If ekran.Text.IndexOf("28;IP>>Egri;5") > 0 Then
                ListBox7.TopIndex = 4
            End If
            If ekran.Text.IndexOf("28;IP>>Egri;6") > 0 Then
                ListBox7.TopIndex = 5
            End If

            ' The 37 group feeds ListBox9 and the 42 group below feeds ListBox8, the same boxes
            ' the A-25 and A-2A codes reach.
            If ekran.Text.IndexOf("37;IE>Egri;1") > 0 Then
                ListBox9.TopIndex = 0
            End If
            If ekran.Text.IndexOf("37;IE>Egri;2") > 0 Then
                ListBox9.TopIndex = 1
            End If
            If ekran.Text.IndexOf("37;IE>Egri;3") > 0 Then
                ListBox9.TopIndex = 2
            End If
            If ekran.Text.IndexOf("37;IE>Egri;4") > 0 Then
                ListBox9.TopIndex = 3
            End If
            If ekran.Text.IndexOf("37;IE>Egri;5") > 0 Then
                ListBox9.TopIndex = 4
            End If
            If ekran.Text.IndexOf("37;IE>Egri;6") > 0 Then
                ListBox9.TopIndex = 5
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;1") > 0 Then
                ListBox8.TopIndex = 0
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;2") > 0 Then
                ListBox8.TopIndex = 1
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;3") > 0 Then
                ListBox8.TopIndex = 2
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;4") > 0 Then
                ListBox8.TopIndex = 3
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;5") > 0 Then
                ListBox8.TopIndex = 4
            End If
            If ekran.Text.IndexOf("42;IE>>Egri;6") > 0 Then
                ListBox8.TopIndex = 5
            End If
            ' Clearing this flag ends the one-shot for ekran on page 2; the page 1 ekran flag is
            ' unaffected.
            Hincekontrol1.Text = "devrede değil"
        End If


    End Sub
    ''' <summary>
    ''' TabControl3 has one positioned page, index 1, fed by a TextBox1 block and an ekran block.
    ''' Both target ListBox10 and ListBox11, and when both flags are armed the ekran block, which
    ''' runs second, overrides wherever it finds a code.
    ''' </summary>
    Private Sub Tabcontrol3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl3.Click
        ' Clicking another page leaves the flag armed, so positioning waits until a click finds
        ' page 1 selected.
        If incekontrol2.Text = "devrede" And TabControl3.SelectedIndex = 1 Then
            ' Suffix n sets TopIndex to n minus 1; "A-33-0-1-6" brings the sixth item of ListBox10
            ' to the top.
            If TextBox1.Text.IndexOf("A-33-0-1-1") > 0 Then
                ListBox10.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-33-0-1-2") > 0 Then
                ListBox10.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-33-0-1-3") > 0 Then
                ListBox10.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-33-0-1-4") > 0 Then
                ListBox10.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-33-0-1-5") > 0 Then
                ListBox10.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-33-0-1-6") > 0 Then
                ListBox10.TopIndex = 5
            End If
            ' The A-38 codes feed ListBox11 in the same way.
            If TextBox1.Text.IndexOf("A-38-0-1-1") > 0 Then
                ListBox11.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-38-0-1-2") > 0 Then
                ListBox11.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-38-0-1-3") > 0 Then
                ListBox11.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-38-0-1-4") > 0 Then
                ListBox11.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-38-0-1-5") > 0 Then
                ListBox11.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-38-0-1-6") > 0 Then
                ListBox11.TopIndex = 5
            End If
            ' Disarms incekontrol2 only; Hincekontrol2 is checked independently just below.
            incekontrol2.Text = "devrede değil"
        End If
        If Hincekontrol2.Text = "devrede" And TabControl3.SelectedIndex = 1 Then
            ' "51;3Io>Egri;2" in ekran gives ListBox10 a TopIndex of 1, and the 56 group below
            ' drives ListBox11.
            If ekran.Text.IndexOf("51;3Io>Egri;1") > 0 Then
                ListBox10.TopIndex = 0
            End If
            If ekran.Text.IndexOf("51;3Io>Egri;2") > 0 Then
                ListBox10.TopIndex = 1
            End If
            If ekran.Text.IndexOf("51;3Io>Egri;3") > 0 Then
                ListBox10.TopIndex = 2
            End If
            If ekran.Text.IndexOf("51;3Io>Egri;4") > 0 Then
                ListBox10.TopIndex = 3
            End If
            If ekran.Text.IndexOf("51;3Io>Egri;5") > 0 Then
                ListBox10.TopIndex = 4
            End If
            If ekran.Text.IndexOf("51;3Io>Egri;6") > 0 Then
                ListBox10.TopIndex = 5
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;1") > 0 Then
                ListBox11.TopIndex = 0
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;2") > 0 Then
                ListBox11.TopIndex = 1
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;3") > 0 Then
                ListBox11.TopIndex = 2
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;4") > 0 Then
                ListBox11.TopIndex = 3
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;5") > 0 Then
                ListBox11.TopIndex = 4
            End If
            If ekran.Text.IndexOf("56;3Io>>Egri;6") > 0 Then
                ListBox11.TopIndex = 5
            End If
            Hincekontrol2.Text = "devrede değil"
        End If




    End Sub


    ''' <summary>
    ''' Page 1 of TabControl2 carries ListBox12, ListBox13, ListBox16 and ListBox17. Each is
    ''' positioned by one TextBox1 code group and one ekran code group.
    ''' </summary>
    Private Sub Tabcontrol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.Click
        If incekontrol3.Text = "devrede" And TabControl2.SelectedIndex = 1 Then
            If TextBox1.Text.IndexOf("A-58-0-1-1") > 0 Then
                ListBox12.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-58-0-1-2") > 0 Then
                ListBox12.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-58-0-1-3") > 0 Then
                ListBox12.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-58-0-1-4") > 0 Then
                ListBox12.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-58-0-1-5") > 0 Then
                ListBox12.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-58-0-1-6") > 0 Then
                ListBox12.TopIndex = 5
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-1") > 0 Then
                ListBox13.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-2") > 0 Then
                ListBox13.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-3") > 0 Then
                ListBox13.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-4") > 0 Then
                ListBox13.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-5") > 0 Then
                ListBox13.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-5D-0-1-6") > 0 Then
                ListBox13.TopIndex = 5
            End If

            ' The A-4F codes go to ListBox16 and the A-4A codes to ListBox17. The ekran block
            ' below reaches the same boxes through the 79 and 74 groups.
            If TextBox1.Text.IndexOf("A-4F-0-1-1") > 0 Then
                ListBox16.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-4F-0-1-2") > 0 Then
                ListBox16.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-4F-0-1-3") > 0 Then
                ListBox16.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-4F-0-1-4") > 0 Then
                ListBox16.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-4F-0-1-5") > 0 Then
                ListBox16.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-4F-0-1-6") > 0 Then
                ListBox16.TopIndex = 5
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-1") > 0 Then
                ListBox17.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-2") > 0 Then
                ListBox17.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-3") > 0 Then
                ListBox17.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-4") > 0 Then
                ListBox17.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-5") > 0 Then
                ListBox17.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-4A-0-1-6") > 0 Then
                ListBox17.TopIndex = 5
            End If
            ' Disarms the TextBox1 codes for TabControl2 after this single pass.
            incekontrol3.Text = "devrede değil"
        End If

        ' The ekran groups here are tied to boxes in a different order than the TextBox1 groups:
        ' 74 sets ListBox17, 79 sets ListBox16, 88 sets ListBox12 and 93 sets ListBox13.
        If Hincekontrol3.Text = "devrede" And TabControl2.SelectedIndex = 1 Then
            ' For example, with "74;IP>Egri;3" found and no higher 74 suffix, ListBox17 shows from
            ' its third item, TopIndex 2.
            If ekran.Text.IndexOf("74;IP>Egri;1") > 0 Then
                ListBox17.TopIndex = 0
            End If
            If ekran.Text.IndexOf("74;IP>Egri;2") > 0 Then
                ListBox17.TopIndex = 1
            End If
            If ekran.Text.IndexOf("74;IP>Egri;3") > 0 Then
                ListBox17.TopIndex = 2
            End If
            If ekran.Text.IndexOf("74;IP>Egri;4") > 0 Then
                ListBox17.TopIndex = 3
            End If
            If ekran.Text.IndexOf("74;IP>Egri;5") > 0 Then
                ListBox17.TopIndex = 4
            End If
            If ekran.Text.IndexOf("74;IP>Egri;6") > 0 Then
                ListBox17.TopIndex = 5
            End If

            If ekran.Text.IndexOf("79;IP>>Egri;1") > 0 Then
                ListBox16.TopIndex = 0
            End If
            If ekran.Text.IndexOf("79;IP>>Egri;2") > 0 Then
                ListBox16.TopIndex = 1
            End If
            If ekran.Text.IndexOf("79;IP>>Egri;3") > 0 Then
                ListBox16.TopIndex = 2
            End If
            If ekran.Text.IndexOf("79;IP>>Egri;4") > 0 Then
                ListBox16.TopIndex = 3
            End If
            If ekran.Text.IndexOf("79;IP>>Egri;5") > 0 Then
                ListBox16.TopIndex = 4
            End If
            If ekran.Text.IndexOf("79;IP>>Egri;6") > 0 Then
                ListBox16.TopIndex = 5
            End If

            ' The 88 group positions ListBox12, the box the A-58 codes position above.
            If ekran.Text.IndexOf("88;IE>Egri;1") > 0 Then
                ListBox12.TopIndex = 0
            End If
            If ekran.Text.IndexOf("88;IE>Egri;2") > 0 Then
                ListBox12.TopIndex = 1
            End If
            If ekran.Text.IndexOf("88;IE>Egri;3") > 0 Then
                ListBox12.TopIndex = 2
            End If
            If ekran.Text.IndexOf("88;IE>Egri;4") > 0 Then
                ListBox12.TopIndex = 3
            End If
            If ekran.Text.IndexOf("88;IE>Egri;5") > 0 Then
                ListBox12.TopIndex = 4
            End If
            If ekran.Text.IndexOf("88;IE>Egri;6") > 0 Then
                ListBox12.TopIndex = 5
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;1") > 0 Then
                ListBox13.TopIndex = 0
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;2") > 0 Then
                ListBox13.TopIndex = 1
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;3") > 0 Then
                ListBox13.TopIndex = 2
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;4") > 0 Then
                ListBox13.TopIndex = 3
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;5") > 0 Then
                ListBox13.TopIndex = 4
            End If
            If ekran.Text.IndexOf("93;IE>>Egri;6") > 0 Then
                ListBox13.TopIndex = 5
            End If
            ' After this, the ekran codes no longer move these four boxes until Hincekontrol3
            ' reads "devrede" again.
            Hincekontrol3.Text = "devrede değil"
        End If


    End Sub

    ''' <summary>
    ''' TabControl4 follows the TabControl3 pattern. Its page 1 holds ListBox14 and ListBox15, set
    ''' from the TextBox1 codes A-66 and A-6B or from the ekran groups 102 and 107.
    ''' </summary>
    Private Sub Tabcontrol4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl4.Click

        ' Both blocks require SelectedIndex 1, so a click on any other page does nothing and
        ' leaves both flags armed.
        If incekontrol4.Text = "devrede" And TabControl4.SelectedIndex = 1 Then
            If TextBox1.Text.IndexOf("A-66-0-1-1") > 0 Then
                ListBox14.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-66-0-1-2") > 0 Then
                ListBox14.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-66-0-1-3") > 0 Then
                ListBox14.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-66-0-1-4") > 0 Then
                ListBox14.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-66-0-1-5") > 0 Then
                ListBox14.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-66-0-1-6") > 0 Then
                ListBox14.TopIndex = 5
            End If
            ' The A-6B codes feed ListBox15. With both "A-6B-0-1-2" and "A-6B-0-1-5" present,
            ' ListBox15 ends at TopIndex 4, because the later check wins.
            If TextBox1.Text.IndexOf("A-6B-0-1-1") > 0 Then
                ListBox15.TopIndex = 0
            End If
            If TextBox1.Text.IndexOf("A-6B-0-1-2") > 0 Then
                ListBox15.TopIndex = 1
            End If
            If TextBox1.Text.IndexOf("A-6B-0-1-3") > 0 Then
                ListBox15.TopIndex = 2
            End If
            If TextBox1.Text.IndexOf("A-6B-0-1-4") > 0 Then
                ListBox15.TopIndex = 3
            End If
            If TextBox1.Text.IndexOf("A-6B-0-1-5") > 0 Then
                ListBox15.TopIndex = 4
            End If
            If TextBox1.Text.IndexOf("A-6B-0-1-6") > 0 Then
                ListBox15.TopIndex = 5
            End If
            ' Disarms the TextBox1 block for TabControl4 so repeated clicks do not reset the
            ' scroll.
            incekontrol4.Text = "devrede değil"
        End If
        If Hincekontrol4.Text = "devrede" And TabControl4.SelectedIndex = 1 Then
            ' The digit after the last semicolon selects the row; "102;3Io>Egri;1" alone gives
            ' ListBox14 a TopIndex of 0.
            If ekran.Text.IndexOf("102;3Io>Egri;1") > 0 Then
                ListBox14.TopIndex = 0
            End If
            If ekran.Text.IndexOf("102;3Io>Egri;2") > 0 Then
                ListBox14.TopIndex = 1
            End If
            If ekran.Text.IndexOf("102;3Io>Egri;3") > 0 Then
                ListBox14.TopIndex = 2
            End If
            If ekran.Text.IndexOf("102;3Io>Egri;4") > 0 Then
                ListBox14.TopIndex = 3
            End If
            If ekran.Text.IndexOf("102;3Io>Egri;5") > 0 Then
                ListBox14.TopIndex = 4
            End If
            If ekran.Text.IndexOf("102;3Io>Egri;6") > 0 Then
                ListBox14.TopIndex = 5
            End If
            ' The 107 group drives ListBox15 the same way, rows 0 to 5.
            If ekran.Text.IndexOf("107;3Io>>Egri;1") > 0 Then
                ListBox15.TopIndex = 0
            End If
            If ekran.Text.IndexOf("107;3Io>>Egri;2") > 0 Then
                ListBox15.TopIndex = 1
            End If
            If ekran.Text.IndexOf("107;3Io>>Egri;3") > 0 Then
                ListBox15.TopIndex = 2
            End If
            If ekran.Text.IndexOf("107;3Io>>Egri;4") > 0 Then
                ListBox15.TopIndex = 3
            End If
            If ekran.Text.IndexOf("107;3Io>>Egri;5") > 0 Then
                ListBox15.TopIndex = 4
            End If
            If ekran.Text.IndexOf("107;3Io>>Egri;6") > 0 Then
                ListBox15.TopIndex = 5
            End If
            ' After this, only setting Hincekontrol4 back to "devrede" lets ekran reposition these
            ' boxes again.
            Hincekontrol4.Text = "devrede değil"
        End If


    End Sub

End Class
