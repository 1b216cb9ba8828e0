' Keeps thirty groups of checkboxes in step with a summary checkbox each. Every group has three
' member checkboxes and one target, and all three members' CheckedChanged handlers run the same
' test: once none of the three is checked, the target is cleared. The rule only ever clears a
' target; nothing here checks one again, so a target that has been cleared this way must be
' re-checked by other means. The remaining handlers serve the form's contact and launch controls:
' clicks show a fixed contact message box, open a web address in the default browser, or start an
' external program, and hover and leave events switch the form's cursor between hand and default.
' The only state they share is the controls' own Checked values and the form's Cursor property.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Checked Changed Özellikleri"

    ''' <summary>
    ''' Group CheckBox6, CheckBox7, CheckBox8, with target CheckBox162. Each handler re-reads all
    ''' three boxes instead of looking at sender, so the result is the same whichever member
    ''' changed. Example: with 6 checked, 7 and 8 clear and 162 checked, unchecking 6 makes all
    ''' three False and 162 is cleared. If 7 is checked instead, the test is False and 162 keeps
    ''' whatever state it had.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ' And evaluates all three operands, unlike AndAlso, which is harmless here because reading
        ' Checked has no side effects. The target is touched only when the whole conjunction is
        ' True.
        If CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then
            ' Assigning False to a box that is already unchecked raises no CheckedChanged in
            ' Windows Forms, so repeated firings change nothing. When 162 was checked, this
            ' assignment raises 162's own CheckedChanged, and any handler attached to it runs
            ' synchronously before this Sub returns.
            CheckBox162.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The test here is identical to the CheckBox6 handler. The three copies must stay identical,
    ''' or whether the target is cleared would depend on which member the user touched last.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then
            CheckBox162.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Third member of the 6/7/8 group. Checking any member never re-checks CheckBox162; only the
    ''' all-clear case acts.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then
            CheckBox162.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox304, CheckBox305, CheckBox306, with target CheckBox160. The condition lists
    ''' them as 304, 306, 305, which is fine because the order of And operands does not change the
    ''' result.
    ''' </summary>
    Private Sub CheckBox304_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox304.CheckedChanged
        If CheckBox304.Checked = False And CheckBox306.Checked = False And CheckBox305.Checked = False Then
            CheckBox160.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Same test as the CheckBox304 handler. Example: with 304 and 305 already clear, unchecking
    ''' 306 leaves no member checked, so CheckBox160 becomes False.
    ''' </summary>
    Private Sub CheckBox306_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox306.CheckedChanged
        If CheckBox304.Checked = False And CheckBox306.Checked = False And CheckBox305.Checked = False Then
            CheckBox160.Checked = False
        End If
    End Sub
    Private Sub CheckBox305_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox305.CheckedChanged
        If CheckBox304.Checked = False And CheckBox306.Checked = False And CheckBox305.Checked = False Then
            CheckBox160.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox307, CheckBox308, CheckBox309, with target CheckBox1. The target's number does
    ''' not follow the members' numbers, so the pairing is defined only by these conditions.
    ''' </summary>
    Private Sub CheckBox307_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox307.CheckedChanged
        If CheckBox307.Checked = False And CheckBox308.Checked = False And CheckBox309.Checked = False Then
            CheckBox1.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Handlers are declared 307, 309, 308, but each is wired by its Handles clause, so declaration
    ''' order has no effect on which event runs what.
    ''' </summary>
    Private Sub CheckBox309_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox309.CheckedChanged
        If CheckBox307.Checked = False And CheckBox308.Checked = False And CheckBox309.Checked = False Then
            CheckBox1.Checked = False
        End If
    End Sub
    Private Sub CheckBox308_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox308.CheckedChanged
        If CheckBox307.Checked = False And CheckBox308.Checked = False And CheckBox309.Checked = False Then
            CheckBox1.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox14, CheckBox15, CheckBox16, with target CheckBox119. Example: 14 checked, 15
    ''' and 16 clear. Unchecking 14 makes the test True and clears 119, while checking 15 leaves 119
    ''' as it was.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False Then
            CheckBox119.Checked = False
        End If
    End Sub
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False Then
            CheckBox119.Checked = False
        End If
    End Sub
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False Then
            CheckBox119.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox5, CheckBox12, CheckBox13, with target CheckBox118. The members are not
    ''' consecutive, so each group is defined only by the text of its conditions. Adding a member
    ''' means editing all the conditions and wiring a new handler with the same test.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = False And CheckBox12.Checked = False And CheckBox13.Checked = False Then
            CheckBox118.Checked = False
        End If
    End Sub
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox5.Checked = False And CheckBox12.Checked = False And CheckBox13.Checked = False Then
            CheckBox118.Checked = False
        End If
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox5.Checked = False And CheckBox12.Checked = False And CheckBox13.Checked = False Then
            CheckBox118.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox2, CheckBox3, CheckBox4, with target CheckBox19. Unchecking one member while
    ''' another is still checked leaves CheckBox19 unchanged.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then
            CheckBox19.Checked = False
        End If
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then
            CheckBox19.Checked = False
        End If
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then
            CheckBox19.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox89, CheckBox90, CheckBox91, with target CheckBox122. The test runs on both
    ''' checking and unchecking, but it can only succeed on an uncheck, because a check leaves at
    ''' least one member True.
    ''' </summary>
    Private Sub CheckBox89_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox89.CheckedChanged
        If CheckBox89.Checked = False And CheckBox90.Checked = False And CheckBox91.Checked = False Then
            CheckBox122.Checked = False
        End If
    End Sub
    Private Sub CheckBox91_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox91.CheckedChanged
        If CheckBox89.Checked = False And CheckBox90.Checked = False And CheckBox91.Checked = False Then
            CheckBox122.Checked = False
        End If
    End Sub
    Private Sub CheckBox90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox90.CheckedChanged
        If CheckBox89.Checked = False And CheckBox90.Checked = False And CheckBox91.Checked = False Then
            CheckBox122.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox86, CheckBox87, CheckBox88, with target CheckBox121. Example: 86 and 88
    ''' checked, 87 clear. Unchecking 86 leaves 88 checked, so 121 stays; unchecking 88 afterwards
    ''' clears 121.
    ''' </summary>
    Private Sub CheckBox86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox86.CheckedChanged
        If CheckBox86.Checked = False And CheckBox87.Checked = False And CheckBox88.Checked = False Then
            CheckBox121.Checked = False
        End If
    End Sub
    Private Sub CheckBox88_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox88.CheckedChanged
        If CheckBox86.Checked = False And CheckBox87.Checked = False And CheckBox88.Checked = False Then
            CheckBox121.Checked = False
        End If
    End Sub
    Private Sub CheckBox87_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox87.CheckedChanged
        If CheckBox86.Checked = False And CheckBox87.Checked = False And CheckBox88.Checked = False Then
            CheckBox121.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox17, CheckBox18, CheckBox85, with target CheckBox92. Each condition lists 85
    ''' first, although the group's other handlers start at 17.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox85.Checked = False And CheckBox17.Checked = False And CheckBox18.Checked = False Then
            CheckBox92.Checked = False
        End If
    End Sub
    Private Sub CheckBox85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox85.CheckedChanged
        If CheckBox85.Checked = False And CheckBox17.Checked = False And CheckBox18.Checked = False Then
            CheckBox92.Checked = False
        End If
    End Sub
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox85.Checked = False And CheckBox17.Checked = False And CheckBox18.Checked = False Then
            CheckBox92.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox64, CheckBox81, CheckBox108, with target CheckBox125. The members are far
    ''' apart by number, so all three Handles clauses and conditions need updating together if one
    ''' of them is renamed.
    ''' </summary>
    Private Sub CheckBox64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        If CheckBox64.Checked = False And CheckBox81.Checked = False And CheckBox108.Checked = False Then
            CheckBox125.Checked = False
        End If
    End Sub
    Private Sub CheckBox108_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox108.CheckedChanged
        If CheckBox64.Checked = False And CheckBox81.Checked = False And CheckBox108.Checked = False Then
            CheckBox125.Checked = False
        End If
    End Sub
    Private Sub CheckBox81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        If CheckBox64.Checked = False And CheckBox81.Checked = False And CheckBox108.Checked = False Then
            CheckBox125.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox61, CheckBox62, CheckBox63, with target CheckBox124. The same three-way test
    ''' is repeated in all three handlers of the group.
    ''' </summary>
    Private Sub CheckBox61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        If CheckBox61.Checked = False And CheckBox62.Checked = False And CheckBox63.Checked = False Then
            CheckBox124.Checked = False
        End If
    End Sub
    Private Sub CheckBox63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox63.CheckedChanged
        If CheckBox61.Checked = False And CheckBox62.Checked = False And CheckBox63.Checked = False Then
            CheckBox124.Checked = False
        End If
    End Sub
    Private Sub CheckBox62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox62.CheckedChanged
        If CheckBox61.Checked = False And CheckBox62.Checked = False And CheckBox63.Checked = False Then
            CheckBox124.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox58, CheckBox59, CheckBox60, with target CheckBox65. Once all three members are
    ''' clear, checking 65 by other means stays in effect until one of these members next changes
    ''' with the others clear.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        If CheckBox58.Checked = False And CheckBox59.Checked = False And CheckBox60.Checked = False Then
            CheckBox65.Checked = False
        End If
    End Sub
    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        If CheckBox58.Checked = False And CheckBox59.Checked = False And CheckBox60.Checked = False Then
            CheckBox65.Checked = False
        End If
    End Sub
    Private Sub CheckBox59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        If CheckBox58.Checked = False And CheckBox59.Checked = False And CheckBox60.Checked = False Then
            CheckBox65.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox37, CheckBox54, CheckBox116, with target CheckBox128. Example: only 116
    ''' checked. Unchecking it gives False, False, False, and 128 is cleared.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = False And CheckBox54.Checked = False And CheckBox116.Checked = False Then
            CheckBox128.Checked = False
        End If
    End Sub
    Private Sub CheckBox116_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox116.CheckedChanged
        If CheckBox37.Checked = False And CheckBox54.Checked = False And CheckBox116.Checked = False Then
            CheckBox128.Checked = False
        End If
    End Sub
    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        If CheckBox37.Checked = False And CheckBox54.Checked = False And CheckBox116.Checked = False Then
            CheckBox128.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox34, CheckBox35, CheckBox36, with target CheckBox127. None of the thirty
    ''' targets in this file is a member of another group here, so clearing a target never triggers
    ''' a second group's rule through these handlers.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = False And CheckBox35.Checked = False And CheckBox36.Checked = False Then
            CheckBox127.Checked = False
        End If
    End Sub
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox34.Checked = False And CheckBox35.Checked = False And CheckBox36.Checked = False Then
            CheckBox127.Checked = False
        End If
    End Sub
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox34.Checked = False And CheckBox35.Checked = False And CheckBox36.Checked = False Then
            CheckBox127.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox31, CheckBox32, CheckBox33, with target CheckBox38. CheckBox37 belongs to a
    ''' different group (target 128), despite its number sitting next to these.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = False And CheckBox32.Checked = False And CheckBox33.Checked = False Then
            CheckBox38.Checked = False
        End If
    End Sub
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox31.Checked = False And CheckBox32.Checked = False And CheckBox33.Checked = False Then
            CheckBox38.Checked = False
        End If
    End Sub
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox31.Checked = False And CheckBox32.Checked = False And CheckBox33.Checked = False Then
            CheckBox38.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox134, CheckBox135, CheckBox154, with target CheckBox157.
    ''' </summary>
    Private Sub CheckBox134_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox134.CheckedChanged
        If CheckBox134.Checked = False And CheckBox135.Checked = False And CheckBox154.Checked = False Then
            CheckBox157.Checked = False
        End If
    End Sub
    Private Sub CheckBox154_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox154.CheckedChanged
        If CheckBox134.Checked = False And CheckBox135.Checked = False And CheckBox154.Checked = False Then
            CheckBox157.Checked = False
        End If
    End Sub
    Private Sub CheckBox135_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox135.CheckedChanged
        If CheckBox134.Checked = False And CheckBox135.Checked = False And CheckBox154.Checked = False Then
            CheckBox157.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox126, CheckBox132, CheckBox133, with target CheckBox156. The condition puts 126
    ''' last even though this is 126's own handler; only the three values matter.
    ''' </summary>
    Private Sub CheckBox126_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox126.CheckedChanged
        If CheckBox132.Checked = False And CheckBox133.Checked = False And CheckBox126.Checked = False Then
            CheckBox156.Checked = False
        End If
    End Sub
    Private Sub CheckBox133_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox133.CheckedChanged
        If CheckBox132.Checked = False And CheckBox133.Checked = False And CheckBox126.Checked = False Then
            CheckBox156.Checked = False
        End If
    End Sub
    Private Sub CheckBox132_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox132.CheckedChanged
        If CheckBox132.Checked = False And CheckBox133.Checked = False And CheckBox126.Checked = False Then
            CheckBox156.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox117, CheckBox120, CheckBox123, with target CheckBox155. Example: 117 and 123
    ''' checked. Unchecking 117 leaves 123 True, so 155 is untouched.
    ''' </summary>
    Private Sub CheckBox117_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox117.CheckedChanged
        If CheckBox117.Checked = False And CheckBox120.Checked = False And CheckBox123.Checked = False Then
            CheckBox155.Checked = False
        End If
    End Sub
    Private Sub CheckBox123_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox123.CheckedChanged
        If CheckBox117.Checked = False And CheckBox120.Checked = False And CheckBox123.Checked = False Then
            CheckBox155.Checked = False
        End If
    End Sub
    Private Sub CheckBox120_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox120.CheckedChanged
        If CheckBox117.Checked = False And CheckBox120.Checked = False And CheckBox123.Checked = False Then
            CheckBox155.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox184, CheckBox185, CheckBox186, with target CheckBox192.
    ''' </summary>
    Private Sub CheckBox184_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox184.CheckedChanged
        If CheckBox184.Checked = False And CheckBox185.Checked = False And CheckBox186.Checked = False Then
            CheckBox192.Checked = False
        End If
    End Sub
    Private Sub CheckBox186_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox186.CheckedChanged
        If CheckBox184.Checked = False And CheckBox185.Checked = False And CheckBox186.Checked = False Then
            CheckBox192.Checked = False
        End If
    End Sub
    Private Sub CheckBox185_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox185.CheckedChanged
        If CheckBox184.Checked = False And CheckBox185.Checked = False And CheckBox186.Checked = False Then
            CheckBox192.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox178, CheckBox179, CheckBox180, with target CheckBox191. The test fires on
    ''' every change of these three, including changes made from code, not only from user clicks.
    ''' </summary>
    Private Sub CheckBox178_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox178.CheckedChanged
        If CheckBox178.Checked = False And CheckBox179.Checked = False And CheckBox180.Checked = False Then
            CheckBox191.Checked = False
        End If
    End Sub
    Private Sub CheckBox180_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox180.CheckedChanged
        If CheckBox178.Checked = False And CheckBox179.Checked = False And CheckBox180.Checked = False Then
            CheckBox191.Checked = False
        End If
    End Sub
    Private Sub CheckBox179_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox179.CheckedChanged
        If CheckBox178.Checked = False And CheckBox179.Checked = False And CheckBox180.Checked = False Then
            CheckBox191.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox158, CheckBox159, CheckBox177, with target CheckBox190.
    ''' </summary>
    Private Sub CheckBox158_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox158.CheckedChanged
        If CheckBox158.Checked = False And CheckBox159.Checked = False And CheckBox177.Checked = False Then
            CheckBox190.Checked = False
        End If
    End Sub
    Private Sub CheckBox177_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox177.CheckedChanged
        If CheckBox158.Checked = False And CheckBox159.Checked = False And CheckBox177.Checked = False Then
            CheckBox190.Checked = False
        End If
    End Sub
    Private Sub CheckBox159_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox159.CheckedChanged
        If CheckBox158.Checked = False And CheckBox159.Checked = False And CheckBox177.Checked = False Then
            CheckBox190.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox217, CheckBox218, CheckBox219, with target CheckBox222.
    ''' </summary>
    Private Sub CheckBox217_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox217.CheckedChanged
        If CheckBox217.Checked = False And CheckBox218.Checked = False And CheckBox219.Checked = False Then
            CheckBox222.Checked = False
        End If
    End Sub
    Private Sub CheckBox219_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox219.CheckedChanged
        If CheckBox217.Checked = False And CheckBox218.Checked = False And CheckBox219.Checked = False Then
            CheckBox222.Checked = False
        End If
    End Sub
    Private Sub CheckBox218_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox218.CheckedChanged
        If CheckBox217.Checked = False And CheckBox218.Checked = False And CheckBox219.Checked = False Then
            CheckBox222.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox211, CheckBox212, CheckBox213, with target CheckBox221. Example: all three
    ''' checked. Unchecking them one by one leaves 221 alone until the last one is cleared.
    ''' </summary>
    Private Sub CheckBox211_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox211.CheckedChanged
        If CheckBox211.Checked = False And CheckBox212.Checked = False And CheckBox213.Checked = False Then
            CheckBox221.Checked = False
        End If
    End Sub
    Private Sub CheckBox213_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox213.CheckedChanged
        If CheckBox211.Checked = False And CheckBox212.Checked = False And CheckBox213.Checked = False Then
            CheckBox221.Checked = False
        End If
    End Sub
    Private Sub CheckBox212_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox212.CheckedChanged
        If CheckBox211.Checked = False And CheckBox212.Checked = False And CheckBox213.Checked = False Then
            CheckBox221.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox193, CheckBox194, CheckBox210, with target CheckBox220. Each condition lists
    ''' 210 first.
    ''' </summary>
    Private Sub CheckBox193_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox193.CheckedChanged
        If CheckBox210.Checked = False And CheckBox193.Checked = False And CheckBox194.Checked = False Then
            CheckBox220.Checked = False
        End If
    End Sub
    Private Sub CheckBox210_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox210.CheckedChanged
        If CheckBox210.Checked = False And CheckBox193.Checked = False And CheckBox194.Checked = False Then
            CheckBox220.Checked = False
        End If
    End Sub
    Private Sub CheckBox194_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox194.CheckedChanged
        If CheckBox210.Checked = False And CheckBox193.Checked = False And CheckBox194.Checked = False Then
            CheckBox220.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox247, CheckBox248, CheckBox249, with target CheckBox252.
    ''' </summary>
    Private Sub CheckBox247_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox247.CheckedChanged
        If CheckBox247.Checked = False And CheckBox248.Checked = False And CheckBox249.Checked = False Then
            CheckBox252.Checked = False
        End If
    End Sub
    Private Sub CheckBox249_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox249.CheckedChanged
        If CheckBox247.Checked = False And CheckBox248.Checked = False And CheckBox249.Checked = False Then
            CheckBox252.Checked = False
        End If
    End Sub
    Private Sub CheckBox248_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox248.CheckedChanged
        If CheckBox247.Checked = False And CheckBox248.Checked = False And CheckBox249.Checked = False Then
            CheckBox252.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox241, CheckBox242, CheckBox243, with target CheckBox251.
    ''' </summary>
    Private Sub CheckBox241_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox241.CheckedChanged
        If CheckBox241.Checked = False And CheckBox242.Checked = False And CheckBox243.Checked = False Then
            CheckBox251.Checked = False
        End If
    End Sub
    Private Sub CheckBox243_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox243.CheckedChanged
        If CheckBox241.Checked = False And CheckBox242.Checked = False And CheckBox243.Checked = False Then
            CheckBox251.Checked = False
        End If
    End Sub
    Private Sub CheckBox242_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox242.CheckedChanged
        If CheckBox241.Checked = False And CheckBox242.Checked = False And CheckBox243.Checked = False Then
            CheckBox251.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox223, CheckBox224, CheckBox240, with target CheckBox250. This follows the same
    ''' layout as the 193/194/210 group, with the odd member listed first.
    ''' </summary>
    Private Sub CheckBox223_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox223.CheckedChanged
        If CheckBox240.Checked = False And CheckBox223.Checked = False And CheckBox224.Checked = False Then
            CheckBox250.Checked = False
        End If
    End Sub
    Private Sub CheckBox240_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox240.CheckedChanged
        If CheckBox240.Checked = False And CheckBox223.Checked = False And CheckBox224.Checked = False Then
            CheckBox250.Checked = False
        End If
    End Sub
    Private Sub CheckBox224_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox224.CheckedChanged
        If CheckBox240.Checked = False And CheckBox223.Checked = False And CheckBox224.Checked = False Then
            CheckBox250.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox277, CheckBox278, CheckBox279, with target CheckBox282.
    ''' </summary>
    Private Sub CheckBox277_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox277.CheckedChanged
        If CheckBox277.Checked = False And CheckBox278.Checked = False And CheckBox279.Checked = False Then
            CheckBox282.Checked = False
        End If
    End Sub
    Private Sub CheckBox279_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox279.CheckedChanged
        If CheckBox277.Checked = False And CheckBox278.Checked = False And CheckBox279.Checked = False Then
            CheckBox282.Checked = False
        End If
    End Sub
    Private Sub CheckBox278_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox278.CheckedChanged
        If CheckBox277.Checked = False And CheckBox278.Checked = False And CheckBox279.Checked = False Then
            CheckBox282.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox271, CheckBox272, CheckBox273, with target CheckBox281.
    ''' </summary>
    Private Sub CheckBox271_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox271.CheckedChanged
        If CheckBox271.Checked = False And CheckBox272.Checked = False And CheckBox273.Checked = False Then
            CheckBox281.Checked = False
        End If
    End Sub
    Private Sub CheckBox273_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox273.CheckedChanged
        If CheckBox271.Checked = False And CheckBox272.Checked = False And CheckBox273.Checked = False Then
            CheckBox281.Checked = False
        End If
    End Sub
    Private Sub CheckBox272_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox272.CheckedChanged
        If CheckBox271.Checked = False And CheckBox272.Checked = False And CheckBox273.Checked = False Then
            CheckBox281.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Group CheckBox253, CheckBox254, CheckBox270, with target CheckBox280. This is the last of
    ''' the thirty groups; all ninety member handlers share this one shape.
    ''' </summary>
    Private Sub CheckBox253_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox253.CheckedChanged
        If CheckBox270.Checked = False And CheckBox253.Checked = False And CheckBox254.Checked = False Then
            CheckBox280.Checked = False
        End If
    End Sub
    Private Sub CheckBox270_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox270.CheckedChanged
        If CheckBox270.Checked = False And CheckBox253.Checked = False And CheckBox254.Checked = False Then
            CheckBox280.Checked = False
        End If
    End Sub
    Private Sub CheckBox254_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox254.CheckedChanged
        If CheckBox270.Checked = False And CheckBox253.Checked = False And CheckBox254.Checked = False Then
            CheckBox280.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Shows a modal information box built from fixed strings joined with vbLf line feeds, with
    ''' only an OK button. Nothing else happens on this click. The same text is repeated in both
    ''' picture-box click handlers, so any change to it must be made in all three places.
    ''' </summary>
    Private Sub Label21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        MsgBox("Tüm soru, öneri ve isteklerin için:" & vbLf & vbLf & "Örnek Teknik Hizmetler" & vbLf & "Röle ve SCADA Sistemleri Bölümü" & vbLf & vbLf & "Merkez" & vbLf & "Telefon: +90 000 000 00 01" & vbLf & "Faks: +90 000 000 00 02" & vbLf & "Cep: +90 000 000 00 03" & vbLf & vbLf & "destek@ornek-teknik.example" & vbLf & "iletisim@ornek-teknik.example", vbOKOnly, "Örnek Teknik")
    End Sub

    Private Sub Label187_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label187.Click
        ' On Error GoTo turns any exception from Process.Start into a jump to the label. The label
        ' sits directly before End Sub, so a failure ends the handler without any message.
        On Error GoTo geri
        ' Passing a web address to Process.Start relies on the shell to open it with the program
        ' associated with that address type, normally the default browser.
        Process.Start("http://www.ornek-teknik.example")
        ' Exit Sub keeps the success path out of the error label. Since the label is empty, this
        ' only matters if code is ever placed after geri.
        Exit Sub
geri:
    End Sub

    ''' <summary>
    ''' Shows the same information box, then opens a web address. MsgBox is modal, so the browser
    ''' starts only after the user presses OK.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        MsgBox("Tüm soru, öneri ve isteklerin için:" & vbLf & vbLf & "Örnek Teknik Hizmetler" & vbLf & "Röle ve SCADA Sistemleri Bölümü" & vbLf & vbLf & "Merkez" & vbLf & "Telefon: +90 000 000 00 01" & vbLf & "Faks: +90 000 000 00 02" & vbLf & "Cep: +90 000 000 00 03" & vbLf & vbLf & "destek@ornek-teknik.example" & vbLf & "iletisim@ornek-teknik.example", vbOKOnly, "Örnek Teknik")
        ' Error handling is switched on only after the message box, so it covers just the
        ' Process.Start call. A launch failure is dropped silently at the empty label.
        On Error GoTo geri
        Process.Start("http://www.ashidaelectronics.com/")
        Exit Sub
geri:
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer has rested over the control for the system hover
    ''' time, so the hand cursor appears after a short delay rather than on entry. The cursor is set
    ''' on the form itself; child controls that have no cursor of their own show the form's cursor,
    ''' so the hand appears over the picture box.
    ''' </summary>
    Private Sub PictureBox2_mousehover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Restores the form-wide default cursor. If the pointer leaves before MouseHover has fired,
    ''' this still runs and simply assigns Default again.
    ''' </summary>
    Private Sub PictureBox2_mouseleave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same hover and leave pair as PictureBox2, applied to PictureBox1.
    ''' </summary>
    Private Sub PictureBox1_mousehover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox1_mouseleave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Label187 gets the same hand-cursor cue, matching its click handler that opens a web address.
    ''' </summary>
    Private Sub Label187_mousehover(ByVal sender As Object, ByVal e As EventArgs) Handles Label187.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub Label187_mouseleave(ByVal sender As Object, ByVal e As EventArgs) Handles Label187.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same order as PictureBox1_Click: the modal information box first, then the web address, with
    ''' launch failures ignored.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        MsgBox("Tüm soru, öneri ve isteklerin için:" & vbLf & vbLf & "Örnek Teknik Hizmetler" & vbLf & "Röle ve SCADA Sistemleri Bölümü" & vbLf & vbLf & "Merkez" & vbLf & "Telefon: +90 000 000 00 01" & vbLf & "Faks: +90 000 000 00 02" & vbLf & "Cep: +90 000 000 00 03" & vbLf & vbLf & "destek@ornek-teknik.example" & vbLf & "iletisim@ornek-teknik.example", vbOKOnly, "Örnek Teknik")
        On Error GoTo geri
        Process.Start("http://www.ornek-teknik.example")
        Exit Sub
geri:

    End Sub


    ''' <summary>
    ''' Starts an external program given only by file name. The shell resolves a bare name, so the
    ''' program is found only if it sits in the working directory, on the search path, or somewhere
    ''' else the Windows shell can locate it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Unlike the link handlers, this error label shows a message, so a launch that raises an
        ' exception is reported to the user instead of being dropped.
        On Error GoTo ulasilamiyor
        Process.Start("AxIEC103.exe")
        Exit Sub
ulasilamiyor:
        ' The message says the relay software is not yet installed on this computer. Any exception
        ' from Process.Start lands here, so the same text also appears for launch failures with
        ' other causes.
        MsgBox("Ashida röle yazılımı, bu bilgisayara henüz kurulmamış.", , "Örnek Teknik")
    End Sub
#End Region


End Class
