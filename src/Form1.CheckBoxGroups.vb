Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each group of three boxes here (187-189, 349-351, 376-378, 403-405) allows at most one
    ''' checked box. Checking one clears the other two. Unchecking one leaves the group with none
    ''' selected. Clearing a sibling raises that sibling's own CheckedChanged, but its handler acts
    ''' only when its box is checked, so the chain stops after one step.
    ''' </summary>
    Private Sub CheckBox187_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox187.CheckedChanged
        ' Both clears depend on this box's own state, so when this event comes from the box being
        ' cleared by a sibling, the handler changes nothing.
        If CheckBox187.Checked Then CheckBox189.Checked = False
        ' The CheckedChanged event raised by the line above runs to completion before this line
        ' does. CheckBox189's handler found its own box unchecked and returned, so CheckBox187 is
        ' still checked and this second clear still happens. Example: with 189 checked, the user
        ' checks 187. 189 is cleared and its handler does nothing. 188 is already clear, so
        ' setting it to False raises no event, and only 187 is left checked.
        If CheckBox187.Checked Then CheckBox188.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule as CheckBox187, seen from 188.
    ''' </summary>
    Private Sub CheckBox188_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox188.CheckedChanged
        ' CheckBox188 is the box that makes Button2_Click write 2 into the Prg.S5 field. Clearing
        ' 189 and 187 here makes that digit a single choice, instead of whichever box comes last
        ' in the writer's order.
        If CheckBox188.Checked Then CheckBox189.Checked = False
        ' When this event comes from 188 being cleared, by the user or by a sibling's handler,
        ' both tests fail and nothing else changes. With all three boxes clear, Button2_Click
        ' writes 0 for Prg.S5.
        If CheckBox188.Checked Then CheckBox187.Checked = False
    End Sub

    ''' <summary>
    ''' Same rule as CheckBox187, seen from 189.
    ''' </summary>
    Private Sub CheckBox189_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox189.CheckedChanged
        ' CheckBox189 stands for the digit 1 in Prg.S5. Setting an unchecked sibling to False
        ' raises no event, so usually at most one of these two lines starts another handler.
        If CheckBox189.Checked Then CheckBox188.Checked = False
        ' Reading Checked again here gives the same answer as the line above. The 188 handler
        ' raised by that line acts only when 188 is checked, and 188 has just been cleared, so it
        ' cannot change 189.
        If CheckBox189.Checked Then CheckBox187.Checked = False
    End Sub

    ''' <summary>
    ''' Second exclusive group: checking 349 clears 350 and 351.
    ''' </summary>
    Private Sub CheckBox349_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox349.CheckedChanged
        ' CheckBox349 is the box that puts 4 into Prg.S4 when Button2_Click copies the form to
        ' text. CheckBox350 gives 2 and CheckBox351 gives 1.
        If CheckBox349.Checked Then CheckBox351.Checked = False
        ' The order of the two clears does not change the result. Each cleared sibling's handler
        ' finds its own box unchecked and returns without touching 349.
        If CheckBox349.Checked Then CheckBox350.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 350 clears 349 and 351.
    ''' </summary>
    Private Sub CheckBox350_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox350.CheckedChanged
        ' Example: 349 is checked and the user checks 350. 351 is already clear, so its assignment
        ' raises nothing. 349 is then cleared, its handler sees its own box unchecked and stops,
        ' and Prg.S4 is later written as 2.
        If CheckBox350.Checked Then CheckBox351.Checked = False
        ' If 350 is being unchecked, both tests fail and the group keeps no checked box, which
        ' Button2_Click writes as digit 0.
        If CheckBox350.Checked Then CheckBox349.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 351 clears 349 and 350.
    ''' </summary>
    Private Sub CheckBox351_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox351.CheckedChanged
        ' CheckBox351 is the Prg.S4 box for digit 1, the lowest of the three values.
        If CheckBox351.Checked Then CheckBox350.Checked = False
        ' Clearing 349 last means its handler runs after 350 has already been cleared. Both
        ' handlers find their own boxes clear and return.
        If CheckBox351.Checked Then CheckBox349.Checked = False
    End Sub

    ''' <summary>
    ''' Third exclusive group: checking 376 clears 377 and 378.
    ''' </summary>
    Private Sub CheckBox376_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox376.CheckedChanged
        ' CheckBox376 is the Prg.S3 box for digit 4. CheckBox377 gives 2 and CheckBox378 gives 1.
        If CheckBox376.Checked Then CheckBox378.Checked = False
        ' Both clears test 376 itself, so a chain that starts when a sibling is checked ends here
        ' without further changes.
        If CheckBox376.Checked Then CheckBox377.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 377 clears 376 and 378.
    ''' </summary>
    Private Sub CheckBox377_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox377.CheckedChanged
        ' Checking 377 makes Button2_Click write 2 into Prg.S3, with both siblings cleared by
        ' these two lines.
        If CheckBox377.Checked Then CheckBox378.Checked = False
        If CheckBox377.Checked Then CheckBox376.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 378 clears 376 and 377.
    ''' </summary>
    Private Sub CheckBox378_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox378.CheckedChanged
        ' CheckBox378 is the Prg.S3 box for digit 1.
        If CheckBox378.Checked Then CheckBox377.Checked = False
        ' Clearing 376 raises its handler, which finds 376 unchecked and leaves 377 and 378 as
        ' they are.
        If CheckBox378.Checked Then CheckBox376.Checked = False
    End Sub

    ''' <summary>
    ''' Fourth exclusive group: checking 403 clears 404 and 405.
    ''' </summary>
    Private Sub CheckBox403_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox403.CheckedChanged
        ' CheckBox403 is the Prg.S2 box for digit 4. CheckBox404 gives 2 and CheckBox405 gives 1.
        If CheckBox403.Checked Then CheckBox405.Checked = False
        ' Example: 405 is checked and the user checks 403. 405 is cleared and its handler returns
        ' at once. 404 is already clear and raises nothing, so Prg.S2 is written as 4.
        If CheckBox403.Checked Then CheckBox404.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 404 clears 403 and 405.
    ''' </summary>
    Private Sub CheckBox404_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox404.CheckedChanged
        ' Checking 404 makes Button2_Click write 2 into Prg.S2.
        If CheckBox404.Checked Then CheckBox405.Checked = False
        If CheckBox404.Checked Then CheckBox403.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 405 clears 403 and 404.
    ''' </summary>
    Private Sub CheckBox405_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox405.CheckedChanged
        ' CheckBox405 is the Prg.S2 box for digit 1.
        If CheckBox405.Checked Then CheckBox404.Checked = False
        ' As in the other groups, unchecking 405 itself changes nothing else.
        If CheckBox405.Checked Then CheckBox403.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 431 clears 432 and 430.
    ''' </summary>
    Private Sub CheckBox431_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox431.CheckedChanged
        ' CheckBox431 is the Prg.S1 box for digit 2. CheckBox432, cleared here, gives 1 and
        ' CheckBox430 gives 4.
        If CheckBox431.Checked Then CheckBox432.Checked = False
        ' Clearing 430 raises no handler in this file, so the chain stops after this assignment.
        If CheckBox431.Checked Then CheckBox430.Checked = False
    End Sub

    ''' <summary>
    ''' Checking 432 clears 431 and 430.
    ''' </summary>
    Private Sub CheckBox432_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox432.CheckedChanged
        ' Checking 432 makes Button2_Click write 1 into Prg.S1, provided 431 and 430 are clear,
        ' which these two lines ensure.
        If CheckBox432.Checked Then CheckBox431.Checked = False
        ' Clearing 431 raises its handler, which sees 431 unchecked and does nothing, so 432 stays
        ' checked.
        If CheckBox432.Checked Then CheckBox430.Checked = False
    End Sub


    ''' <summary>
    ''' Shows Panel1 while CheckBox162 is checked. Every switch-on checks all of 6, 7 and 8, and
    ''' every switch-off clears them. Choices made inside the panel are therefore not kept across an
    ''' off/on cycle. The handlers below follow the same pattern, each with its own panel and three
    ''' boxes.
    ''' </summary>
    Private Sub CheckBox162_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox162.CheckedChanged
        ' Setting Visible in both branches makes Panel1 follow CheckBox162 whether Checked changed
        ' by a click or from code, because either one raises this event.
        If CheckBox162.Checked Then Panel1.Visible = True Else Panel1.Visible = False
        ' Control.Visible reads False while any parent control is hidden, so these clears can run
        ' even when CheckBox162 is checked. The three lines after them then check the boxes again.
        ' Keep the clears before the checks, or the final state stops following CheckBox162.
        If Panel1.Visible = False Then CheckBox6.Checked = False
        If Panel1.Visible = False Then CheckBox7.Checked = False
        If Panel1.Visible = False Then CheckBox8.Checked = False
        ' Checking a sub-option raises that box's own CheckedChanged. Setting a value the box
        ' already has raises nothing.
        If CheckBox162.Checked Then CheckBox6.Checked = True
        ' CheckBox6, 7 and 8 carry the values 1, 2 and 4 in the L7 Kirmizi A word that
        ' Button2_Click builds. After this handler runs with 162 checked, those bits add 7 to the
        ' word; with 162 clear they add 0.
        If CheckBox162.Checked Then CheckBox7.Checked = True
        ' CheckBox8 is the last box set. After this line all three sub-options are checked,
        ' whatever they were before the switch-on.
        If CheckBox162.Checked Then CheckBox8.Checked = True


    End Sub
    ''' <summary>
    ''' CheckBox160 drives Panel3 and boxes 304, 305 and 306.
    ''' </summary>
    Private Sub CheckBox160_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox160.CheckedChanged
        ' CheckBox304, 305 and 306 are the L7 Kirmizi A bits worth 32, 128 and 64, so turning
        ' CheckBox160 on adds 224 to that word.
        If CheckBox160.Checked Then Panel3.Visible = True Else Panel3.Visible = False
        If Panel3.Visible = False Then CheckBox304.Checked = False
        ' Example of the reset: with 160 on, the user clears 305 and the word drops by 128.
        ' Turning 160 off clears all three boxes. Turning it on again checks 305 as well, so the
        ' 128 is back.
        If Panel3.Visible = False Then CheckBox305.Checked = False
        If Panel3.Visible = False Then CheckBox306.Checked = False
        ' When Panel3 reads hidden, the clears above run before these checks, so with CheckBox160
        ' checked the handler always ends with 304 to 306 checked.
        If CheckBox160.Checked Then CheckBox304.Checked = True
        If CheckBox160.Checked Then CheckBox305.Checked = True
        If CheckBox160.Checked Then CheckBox306.Checked = True

    End Sub
    ''' <summary>
    ''' CheckBox1 drives Panel4 and boxes 307, 308 and 309.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Boxes 307, 308 and 309 hold the L7 Kirmizi A values 2048, 8192 and 4096. CheckBox1 on
        ' adds 14336 to that word, and off adds 0.
        If CheckBox1.Checked Then Panel4.Visible = True Else Panel4.Visible = False
        If Panel4.Visible = False Then CheckBox309.Checked = False
        If Panel4.Visible = False Then CheckBox308.Checked = False
        If Panel4.Visible = False Then CheckBox307.Checked = False
        ' The boxes are set in the order 309, 308, 307. Each one raises its own CheckedChanged
        ' only if it was clear before.
        If CheckBox1.Checked Then CheckBox309.Checked = True
        If CheckBox1.Checked Then CheckBox308.Checked = True
        If CheckBox1.Checked Then CheckBox307.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox119 drives Panel6 and boxes 14, 15 and 16.
    ''' </summary>
    Private Sub CheckBox119_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox119.CheckedChanged
        ' Boxes 14, 15 and 16 are worth 1, 4 and 2 in the L7 Yesil A word, so CheckBox119 on adds
        ' 7 there.
        If CheckBox119.Checked Then Panel6.Visible = True Else Panel6.Visible = False
        If Panel6.Visible = False Then CheckBox16.Checked = False
        If Panel6.Visible = False Then CheckBox15.Checked = False
        If Panel6.Visible = False Then CheckBox14.Checked = False
        ' A switch-on first shows Panel6 and then checks the three boxes, so the boxes are only
        ' checked after Panel6 has been made visible.
        If CheckBox119.Checked Then CheckBox16.Checked = True
        If CheckBox119.Checked Then CheckBox15.Checked = True
        If CheckBox119.Checked Then CheckBox14.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox118 drives Panel5 and boxes 5, 12 and 13.
    ''' </summary>
    Private Sub CheckBox118_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox118.CheckedChanged
        ' Boxes 5, 12 and 13 are worth 32, 128 and 64 in L7 Yesil A, so CheckBox118 on adds 224.
        If CheckBox118.Checked Then Panel5.Visible = True Else Panel5.Visible = False
        If Panel5.Visible = False Then CheckBox13.Checked = False
        If Panel5.Visible = False Then CheckBox12.Checked = False
        If Panel5.Visible = False Then CheckBox5.Checked = False
        ' The clears above and these checks touch the same three boxes. Their final state follows
        ' CheckBox118 alone.
        If CheckBox118.Checked Then CheckBox13.Checked = True
        If CheckBox118.Checked Then CheckBox12.Checked = True
        If CheckBox118.Checked Then CheckBox5.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox19 drives Panel2 and boxes 2, 3 and 4.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        ' Boxes 2, 3 and 4 are worth 2048, 8192 and 4096 in L7 Yesil A, so CheckBox19 on adds
        ' 14336. Example: with CheckBox119 and CheckBox19 on and no other L7 Yesil A box checked,
        ' the word is 14336 + 7 = 14343.
        If CheckBox19.Checked Then Panel2.Visible = True Else Panel2.Visible = False
        If Panel2.Visible = False Then CheckBox4.Checked = False
        If Panel2.Visible = False Then CheckBox3.Checked = False
        If Panel2.Visible = False Then CheckBox2.Checked = False
        If CheckBox19.Checked Then CheckBox4.Checked = True
        If CheckBox19.Checked Then CheckBox3.Checked = True
        If CheckBox19.Checked Then CheckBox2.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox122 drives Panel9 and boxes 89, 90 and 91.
    ''' </summary>
    Private Sub CheckBox122_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox122.CheckedChanged
        ' Boxes 89, 90 and 91 are worth 1, 4 and 2 in the L6 Kirmizi A word, so CheckBox122 on
        ' adds 7 to it.
        If CheckBox122.Checked Then Panel9.Visible = True Else Panel9.Visible = False
        If Panel9.Visible = False Then CheckBox91.Checked = False
        If Panel9.Visible = False Then CheckBox90.Checked = False
        If Panel9.Visible = False Then CheckBox89.Checked = False
        ' Boxes the user cleared inside Panel9 are checked again here, so a choice made inside the
        ' panel does not survive the master being switched off and on.
        If CheckBox122.Checked Then CheckBox91.Checked = True
        If CheckBox122.Checked Then CheckBox90.Checked = True
        If CheckBox122.Checked Then CheckBox89.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox121 drives Panel8 and boxes 86, 87 and 88.
    ''' </summary>
    Private Sub CheckBox121_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox121.CheckedChanged
        ' Boxes 86, 87 and 88 are worth 32, 128 and 64 in L6 Kirmizi A, so CheckBox121 on adds
        ' 224.
        If CheckBox121.Checked Then Panel8.Visible = True Else Panel8.Visible = False
        If Panel8.Visible = False Then CheckBox88.Checked = False
        If Panel8.Visible = False Then CheckBox87.Checked = False
        If Panel8.Visible = False Then CheckBox86.Checked = False
        If CheckBox121.Checked Then CheckBox88.Checked = True
        If CheckBox121.Checked Then CheckBox87.Checked = True
        If CheckBox121.Checked Then CheckBox86.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox92 drives Panel7 and boxes 17, 18 and 85.
    ''' </summary>
    Private Sub CheckBox92_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox92.CheckedChanged
        ' Boxes 17, 18 and 85 are worth 2048, 8192 and 4096 in L6 Kirmizi A, so CheckBox92 on adds
        ' 14336.
        If CheckBox92.Checked Then Panel7.Visible = True Else Panel7.Visible = False
        If Panel7.Visible = False Then CheckBox85.Checked = False
        If Panel7.Visible = False Then CheckBox18.Checked = False
        If Panel7.Visible = False Then CheckBox17.Checked = False
        If CheckBox92.Checked Then CheckBox85.Checked = True
        If CheckBox92.Checked Then CheckBox18.Checked = True
        If CheckBox92.Checked Then CheckBox17.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox125 drives Panel12 and boxes 64, 81 and 108.
    ''' </summary>
    Private Sub CheckBox125_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox125.CheckedChanged
        ' Boxes 64, 81 and 108 are worth 1, 4 and 2 in the L6 Yesil A word, so CheckBox125 on adds
        ' 7.
        If CheckBox125.Checked Then Panel12.Visible = True Else Panel12.Visible = False
        If Panel12.Visible = False Then CheckBox64.Checked = False
        If Panel12.Visible = False Then CheckBox108.Checked = False
        If Panel12.Visible = False Then CheckBox81.Checked = False
        ' The boxes are checked in the order 64, 108, 81, but the order does not matter because
        ' each bit is read on its own when the word is built.
        If CheckBox125.Checked Then CheckBox64.Checked = True
        If CheckBox125.Checked Then CheckBox108.Checked = True
        If CheckBox125.Checked Then CheckBox81.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox124 drives Panel11 and boxes 61, 62 and 63.
    ''' </summary>
    Private Sub CheckBox124_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox124.CheckedChanged
        ' Boxes 61, 62 and 63 are worth 32, 128 and 64 in L6 Yesil A, so CheckBox124 on adds 224.
        If CheckBox124.Checked Then Panel11.Visible = True Else Panel11.Visible = False
        If Panel11.Visible = False Then CheckBox63.Checked = False
        If Panel11.Visible = False Then CheckBox62.Checked = False
        If Panel11.Visible = False Then CheckBox61.Checked = False
        If CheckBox124.Checked Then CheckBox63.Checked = True
        If CheckBox124.Checked Then CheckBox62.Checked = True
        If CheckBox124.Checked Then CheckBox61.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox65 drives Panel10 and boxes 58, 59 and 60.
    ''' </summary>
    Private Sub CheckBox65_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox65.CheckedChanged
        ' Boxes 58, 59 and 60 are worth 2048, 8192 and 4096 in L6 Yesil A, so CheckBox65 on adds
        ' 14336.
        If CheckBox65.Checked Then Panel10.Visible = True Else Panel10.Visible = False
        If Panel10.Visible = False Then CheckBox60.Checked = False
        If Panel10.Visible = False Then CheckBox59.Checked = False
        If Panel10.Visible = False Then CheckBox58.Checked = False
        If CheckBox65.Checked Then CheckBox60.Checked = True
        If CheckBox65.Checked Then CheckBox59.Checked = True
        If CheckBox65.Checked Then CheckBox58.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox128 drives Panel15 and boxes 37, 54 and 116.
    ''' </summary>
    Private Sub CheckBox128_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox128.CheckedChanged
        ' Boxes 37, 54 and 116 are worth 1, 4 and 2 in the L5 Kirmizi A word, so CheckBox128 on
        ' adds 7.
        If CheckBox128.Checked Then Panel15.Visible = True Else Panel15.Visible = False
        If Panel15.Visible = False Then CheckBox37.Checked = False
        If Panel15.Visible = False Then CheckBox116.Checked = False
        If Panel15.Visible = False Then CheckBox54.Checked = False
        If CheckBox128.Checked Then CheckBox37.Checked = True
        If CheckBox128.Checked Then CheckBox116.Checked = True
        If CheckBox128.Checked Then CheckBox54.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox127 drives Panel14 and boxes 34, 35 and 36.
    ''' </summary>
    Private Sub CheckBox127_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox127.CheckedChanged
        ' Boxes 34, 35 and 36 are worth 32, 128 and 64 in L5 Kirmizi A, so CheckBox127 on adds
        ' 224.
        If CheckBox127.Checked Then Panel14.Visible = True Else Panel14.Visible = False
        If Panel14.Visible = False Then CheckBox36.Checked = False
        If Panel14.Visible = False Then CheckBox35.Checked = False
        If Panel14.Visible = False Then CheckBox34.Checked = False
        If CheckBox127.Checked Then CheckBox36.Checked = True
        If CheckBox127.Checked Then CheckBox35.Checked = True
        If CheckBox127.Checked Then CheckBox34.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox38 drives Panel13 and boxes 31, 32 and 33.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        ' Boxes 31, 32 and 33 are worth 2048, 8192 and 4096 in L5 Kirmizi A, so CheckBox38 on adds
        ' 14336.
        If CheckBox38.Checked Then Panel13.Visible = True Else Panel13.Visible = False
        If Panel13.Visible = False Then CheckBox33.Checked = False
        If Panel13.Visible = False Then CheckBox32.Checked = False
        If Panel13.Visible = False Then CheckBox31.Checked = False
        If CheckBox38.Checked Then CheckBox33.Checked = True
        If CheckBox38.Checked Then CheckBox32.Checked = True
        If CheckBox38.Checked Then CheckBox31.Checked = True

    End Sub
    ''' <summary>
    ''' CheckBox282 drives Panel30 and boxes 277, 278 and 279.
    ''' </summary>
    Private Sub CheckBox282_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox282.CheckedChanged
        ' Boxes 277, 278 and 279 are worth 1, 4 and 2 in the Prg.Kon1 A word (cikis1a), so
        ' CheckBox282 on adds 7.
        If CheckBox282.Checked Then Panel30.Visible = True Else Panel30.Visible = False
        If Panel30.Visible = False Then CheckBox279.Checked = False
        If Panel30.Visible = False Then CheckBox278.Checked = False
        If Panel30.Visible = False Then CheckBox277.Checked = False
        If CheckBox282.Checked Then CheckBox279.Checked = True
        If CheckBox282.Checked Then CheckBox278.Checked = True
        If CheckBox282.Checked Then CheckBox277.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox281 drives Panel29 and boxes 271, 272 and 273.
    ''' </summary>
    Private Sub CheckBox281_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox281.CheckedChanged
        ' Boxes 271, 272 and 273 are worth 32, 128 and 64 in Prg.Kon1 A, so CheckBox281 on adds
        ' 224.
        If CheckBox281.Checked Then Panel29.Visible = True Else Panel29.Visible = False
        If Panel29.Visible = False Then CheckBox273.Checked = False
        If Panel29.Visible = False Then CheckBox272.Checked = False
        If Panel29.Visible = False Then CheckBox271.Checked = False
        If CheckBox281.Checked Then CheckBox273.Checked = True
        If CheckBox281.Checked Then CheckBox272.Checked = True
        If CheckBox281.Checked Then CheckBox271.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox280 drives Panel28 and boxes 253, 254 and 270.
    ''' </summary>
    Private Sub CheckBox280_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox280.CheckedChanged
        ' Boxes 253, 254 and 270 are worth 2048, 8192 and 4096 in Prg.Kon1 A, so CheckBox280 on
        ' adds 14336. Example: with 280, 281 and 282 all on and nothing else checked, that word is
        ' 14336 + 224 + 7 = 14567.
        If CheckBox280.Checked Then Panel28.Visible = True Else Panel28.Visible = False
        If Panel28.Visible = False Then CheckBox270.Checked = False
        If Panel28.Visible = False Then CheckBox254.Checked = False
        If Panel28.Visible = False Then CheckBox253.Checked = False
        If CheckBox280.Checked Then CheckBox270.Checked = True
        If CheckBox280.Checked Then CheckBox254.Checked = True
        If CheckBox280.Checked Then CheckBox253.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox252 drives Panel27 and boxes 247, 248 and 249.
    ''' </summary>
    Private Sub CheckBox252_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox252.CheckedChanged
        ' Boxes 247, 248 and 249 are worth 1, 4 and 2 in the Prg.Kon2 A word (cikis2a), so
        ' CheckBox252 on adds 7.
        If CheckBox252.Checked Then Panel27.Visible = True Else Panel27.Visible = False
        If Panel27.Visible = False Then CheckBox249.Checked = False
        If Panel27.Visible = False Then CheckBox248.Checked = False
        If Panel27.Visible = False Then CheckBox247.Checked = False
        If CheckBox252.Checked Then CheckBox249.Checked = True
        If CheckBox252.Checked Then CheckBox248.Checked = True
        If CheckBox252.Checked Then CheckBox247.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox251 drives Panel26 and boxes 241, 242 and 243.
    ''' </summary>
    Private Sub CheckBox251_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox251.CheckedChanged
        ' Boxes 241, 242 and 243 are worth 32, 128 and 64 in Prg.Kon2 A, so CheckBox251 on adds
        ' 224.
        If CheckBox251.Checked Then Panel26.Visible = True Else Panel26.Visible = False
        If Panel26.Visible = False Then CheckBox243.Checked = False
        If Panel26.Visible = False Then CheckBox242.Checked = False
        If Panel26.Visible = False Then CheckBox241.Checked = False
        If CheckBox251.Checked Then CheckBox243.Checked = True
        If CheckBox251.Checked Then CheckBox242.Checked = True
        If CheckBox251.Checked Then CheckBox241.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox250 drives Panel25 and boxes 223, 224 and 240.
    ''' </summary>
    Private Sub CheckBox250_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox250.CheckedChanged
        ' Boxes 223, 224 and 240 are worth 2048, 8192 and 4096 in Prg.Kon2 A, so CheckBox250 on
        ' adds 14336.
        If CheckBox250.Checked Then Panel25.Visible = True Else Panel25.Visible = False
        If Panel25.Visible = False Then CheckBox240.Checked = False
        If Panel25.Visible = False Then CheckBox224.Checked = False
        If Panel25.Visible = False Then CheckBox223.Checked = False
        If CheckBox250.Checked Then CheckBox240.Checked = True
        If CheckBox250.Checked Then CheckBox224.Checked = True
        If CheckBox250.Checked Then CheckBox223.Checked = True

    End Sub


    ''' <summary>
    ''' CheckBox222 drives Panel24 and boxes 217, 218 and 219.
    ''' </summary>
    Private Sub CheckBox222_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox222.CheckedChanged
        ' Boxes 217, 218 and 219 are worth 1, 4 and 2 in the Prg.Kon3 A word (cikis3a), so
        ' CheckBox222 on adds 7.
        If CheckBox222.Checked Then Panel24.Visible = True Else Panel24.Visible = False
        If Panel24.Visible = False Then CheckBox219.Checked = False
        If Panel24.Visible = False Then CheckBox218.Checked = False
        If Panel24.Visible = False Then CheckBox217.Checked = False
        If CheckBox222.Checked Then CheckBox219.Checked = True
        If CheckBox222.Checked Then CheckBox218.Checked = True
        If CheckBox222.Checked Then CheckBox217.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox221 drives Panel23 and boxes 211, 212 and 213.
    ''' </summary>
    Private Sub CheckBox221_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox221.CheckedChanged
        ' Boxes 211, 212 and 213 are worth 32, 128 and 64 in Prg.Kon3 A, so CheckBox221 on adds
        ' 224.
        If CheckBox221.Checked Then Panel23.Visible = True Else Panel23.Visible = False
        If Panel23.Visible = False Then CheckBox213.Checked = False
        If Panel23.Visible = False Then CheckBox212.Checked = False
        If Panel23.Visible = False Then CheckBox211.Checked = False
        If CheckBox221.Checked Then CheckBox213.Checked = True
        If CheckBox221.Checked Then CheckBox212.Checked = True
        If CheckBox221.Checked Then CheckBox211.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox220 drives Panel22 and boxes 193, 194 and 210.
    ''' </summary>
    Private Sub CheckBox220_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox220.CheckedChanged
        ' Boxes 193, 194 and 210 are worth 2048, 8192 and 4096 in Prg.Kon3 A, so CheckBox220 on
        ' adds 14336.
        If CheckBox220.Checked Then Panel22.Visible = True Else Panel22.Visible = False
        If Panel22.Visible = False Then CheckBox210.Checked = False
        If Panel22.Visible = False Then CheckBox194.Checked = False
        If Panel22.Visible = False Then CheckBox193.Checked = False
        If CheckBox220.Checked Then CheckBox210.Checked = True
        If CheckBox220.Checked Then CheckBox194.Checked = True
        If CheckBox220.Checked Then CheckBox193.Checked = True

    End Sub


    ''' <summary>
    ''' CheckBox192 drives Panel21 and boxes 184, 185 and 186.
    ''' </summary>
    Private Sub CheckBox192_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox192.CheckedChanged
        ' Boxes 184, 185 and 186 are worth 1, 4 and 2 in the Prg.Kon4 A word (cikis4a), so
        ' CheckBox192 on adds 7.
        If CheckBox192.Checked Then Panel21.Visible = True Else Panel21.Visible = False
        If Panel21.Visible = False Then CheckBox186.Checked = False
        If Panel21.Visible = False Then CheckBox185.Checked = False
        If Panel21.Visible = False Then CheckBox184.Checked = False
        If CheckBox192.Checked Then CheckBox186.Checked = True
        If CheckBox192.Checked Then CheckBox185.Checked = True
        If CheckBox192.Checked Then CheckBox184.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox191 drives Panel20 and boxes 178, 179 and 180.
    ''' </summary>
    Private Sub CheckBox191_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox191.CheckedChanged
        ' Boxes 178, 179 and 180 are worth 32, 128 and 64 in Prg.Kon4 A, so CheckBox191 on adds
        ' 224.
        If CheckBox191.Checked Then Panel20.Visible = True Else Panel20.Visible = False
        If Panel20.Visible = False Then CheckBox180.Checked = False
        If Panel20.Visible = False Then CheckBox179.Checked = False
        If Panel20.Visible = False Then CheckBox178.Checked = False
        If CheckBox191.Checked Then CheckBox180.Checked = True
        If CheckBox191.Checked Then CheckBox179.Checked = True
        If CheckBox191.Checked Then CheckBox178.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox190 drives Panel19 and boxes 158, 159 and 177.
    ''' </summary>
    Private Sub CheckBox190_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox190.CheckedChanged
        ' Boxes 158, 159 and 177 are worth 2048, 8192 and 4096 in Prg.Kon4 A, so CheckBox190 on
        ' adds 14336.
        If CheckBox190.Checked Then Panel19.Visible = True Else Panel19.Visible = False
        If Panel19.Visible = False Then CheckBox177.Checked = False
        If Panel19.Visible = False Then CheckBox159.Checked = False
        If Panel19.Visible = False Then CheckBox158.Checked = False
        If CheckBox190.Checked Then CheckBox177.Checked = True
        If CheckBox190.Checked Then CheckBox159.Checked = True
        If CheckBox190.Checked Then CheckBox158.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox157 drives Panel18 and boxes 134, 135 and 154.
    ''' </summary>
    Private Sub CheckBox157_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox157.CheckedChanged
        ' Boxes 134, 135 and 154 are worth 1, 4 and 2 in the Prg.Kon5 A word (cikis5a), so
        ' CheckBox157 on adds 7.
        If CheckBox157.Checked Then Panel18.Visible = True Else Panel18.Visible = False
        If Panel18.Visible = False Then CheckBox154.Checked = False
        If Panel18.Visible = False Then CheckBox135.Checked = False
        If Panel18.Visible = False Then CheckBox134.Checked = False
        If CheckBox157.Checked Then CheckBox154.Checked = True
        If CheckBox157.Checked Then CheckBox135.Checked = True
        If CheckBox157.Checked Then CheckBox134.Checked = True

    End Sub

    ''' <summary>
    ''' CheckBox156 drives Panel17 and boxes 126, 132 and 133.
    ''' </summary>
    Private Sub CheckBox156_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox156.CheckedChanged
        ' Boxes 126, 132 and 133 are worth 32, 128 and 64 in Prg.Kon5 A, so CheckBox156 on adds
        ' 224.
        If CheckBox156.Checked Then Panel17.Visible = True Else Panel17.Visible = False
        If Panel17.Visible = False Then CheckBox133.Checked = False
        If Panel17.Visible = False Then CheckBox132.Checked = False
        If Panel17.Visible = False Then CheckBox126.Checked = False
        If CheckBox156.Checked Then CheckBox133.Checked = True
        If CheckBox156.Checked Then CheckBox132.Checked = True
        If CheckBox156.Checked Then CheckBox126.Checked = True

    End Sub
    ''' <summary>
    ''' CheckBox155 drives Panel16 and boxes 117, 120 and 123.
    ''' </summary>
    Private Sub CheckBox155_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox155.CheckedChanged
        ' Boxes 117, 120 and 123 are worth 2048, 8192 and 4096 in Prg.Kon5 A, so CheckBox155 on
        ' adds 14336.
        If CheckBox155.Checked Then Panel16.Visible = True Else Panel16.Visible = False
        If Panel16.Visible = False Then CheckBox123.Checked = False
        If Panel16.Visible = False Then CheckBox120.Checked = False
        If Panel16.Visible = False Then CheckBox117.Checked = False
        ' As in every panel handler, these checks come after the clears. Reordering them would let
        ' a hidden panel leave the boxes cleared while CheckBox155 is checked.
        If CheckBox155.Checked Then CheckBox123.Checked = True
        If CheckBox155.Checked Then CheckBox120.Checked = True
        If CheckBox155.Checked Then CheckBox117.Checked = True

    End Sub

End Class
