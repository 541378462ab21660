' Enforces the settings form's input rules as values are edited. The limits s1 to s12 are kept in
' strictly rising order, and s13 follows s12. Paired option boxes act as either/or choices and
' copy the choice into the shared fields fibsequence and squareglobal, while fibresetbox is copied
' into fibresetonoff. The y1 handler enables as many of x1 to x20 as it asks for. The ordering
' checks run only while firstload is False, each compares a limit with its direct neighbours only,
' and y1's handler depends on blank clearing all twenty fields before it re-enables the first
' ones.
Partial Public Class systemsettings
    Inherits System.Windows.Forms.Form

    'Blank fields
    Public Sub blank()
        ' Disables x1 through x20 so the y1 handler can start from nothing enabled; without this,
        ' lowering y1 would leave the higher fields enabled from an earlier, larger value.
        x1.Enabled = False
        x2.Enabled = False
        x3.Enabled = False
        x4.Enabled = False
        x5.Enabled = False
        x6.Enabled = False
        x7.Enabled = False
        x8.Enabled = False
        x9.Enabled = False
        x10.Enabled = False
        x11.Enabled = False
        x12.Enabled = False
        x13.Enabled = False
        x14.Enabled = False
        x15.Enabled = False
        x16.Enabled = False
        x17.Enabled = False
        x18.Enabled = False
        x19.Enabled = False
        x20.Enabled = False

    End Sub

    'histograms limit checks
    Private Sub s1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s1.ValueChanged
        ' While firstload is True no clamping happens, so the limits can be given values in any
        ' order without one being pushed against a neighbour that still holds an older value.
        If firstload = False Then
            ' s1 is the lowest limit and has only an upper neighbour. For example, with s2 = 20
            ' and s2.Increment = 1, entering 20 or 25 in s1 turns it into 19.
            If s1.Value >= s2.Value Then
                ' Assigning Value raises s1's ValueChanged again. The new value is now below s2,
                ' so the second pass changes nothing and the recursion stops.
                s1.Value = s2.Value - s2.Increment
            End If
        End If
    End Sub
    Private Sub s2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s2.ValueChanged
        If firstload = False Then
            ' Lower bound first: s2 must sit at least one of s1's steps above s1. With s1 = 10 and
            ' s1.Increment = 1, entering 8 in s2 turns it into 11.
            If s2.Value <= s1.Value Then
                s2.Value = s1.Value + s1.Increment
            End If
            ' Upper bound second, so when both bounds are broken the upper one wins. This happens
            ' when the neighbours are only one step apart. With s1 = 10, s3 = 11 and increments of
            ' 1, s2 becomes 11, re-raises its own event, clashes with s3 and ends at 10, equal to
            ' s1.
            If s2.Value >= s3.Value Then
                ' Only s2 is moved; s1 and s3 keep their values. Each handler guards its own
                ' control against its two neighbours and never pushes a neighbour aside.
                s2.Value = s3.Value - s3.Increment
            End If
        End If
    End Sub
    Private Sub s3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s3.ValueChanged
        If firstload = False Then
            ' s3 through s11 repeat the same two checks as s2: first at least one of the lower
            ' neighbour's increments above it, then at least one of the upper neighbour's
            ' increments below it.
            If s3.Value <= s2.Value Then
                s3.Value = s2.Value + s2.Increment
            End If
            If s3.Value >= s4.Value Then
                s3.Value = s4.Value - s4.Increment
            End If
        End If
    End Sub
    Private Sub s4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s4.ValueChanged
        If firstload = False Then
            If s4.Value <= s3.Value Then
                s4.Value = s3.Value + s3.Increment
            End If
            If s4.Value >= s5.Value Then
                s4.Value = s5.Value - s5.Increment
            End If
        End If
    End Sub
    Private Sub s5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s5.ValueChanged
        If firstload = False Then
            If s5.Value <= s4.Value Then
                s5.Value = s4.Value + s4.Increment
            End If
            If s5.Value >= s6.Value Then
                s5.Value = s6.Value - s6.Increment
            End If
        End If
    End Sub
    Private Sub s6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s6.ValueChanged
        If firstload = False Then
            If s6.Value <= s5.Value Then
                s6.Value = s5.Value + s5.Increment
            End If
            If s6.Value >= s7.Value Then
                s6.Value = s7.Value - s7.Increment
            End If
        End If
    End Sub
    Private Sub s7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s7.ValueChanged
        If firstload = False Then
            If s7.Value <= s6.Value Then
                s7.Value = s6.Value + s6.Increment
            End If
            If s7.Value >= s8.Value Then
                s7.Value = s8.Value - s8.Increment
            End If
        End If
    End Sub
    Private Sub s8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s8.ValueChanged
        If firstload = False Then
            If s8.Value <= s7.Value Then
                s8.Value = s7.Value + s7.Increment
            End If
            If s8.Value >= s9.Value Then
                s8.Value = s9.Value - s9.Increment
            End If
        End If
    End Sub
    Private Sub s9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s9.ValueChanged
        If firstload = False Then
            If s9.Value <= s8.Value Then
                s9.Value = s8.Value + s8.Increment
            End If
            If s9.Value >= s10.Value Then
                s9.Value = s10.Value - s10.Increment
            End If
        End If
    End Sub
    Private Sub s10_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s10.ValueChanged
        If firstload = False Then
            If s10.Value <= s9.Value Then
                s10.Value = s9.Value + s9.Increment
            End If
            If s10.Value >= s11.Value Then
                s10.Value = s11.Value - s11.Increment
            End If
        End If
    End Sub

    Private Sub s11_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s11.ValueChanged
        If firstload = False Then
            ' s11 is the last limit checked on both sides. s12 only has a lower neighbour.
            If s11.Value <= s10.Value Then
                s11.Value = s10.Value + s10.Increment
            End If
            If s11.Value >= s12.Value Then
                s11.Value = s12.Value - s12.Increment
            End If
        End If
    End Sub
    Private Sub s12_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles s12.ValueChanged
        If firstload = False Then
            ' s12 has no upper limit to stay under; it only has to stay above s11 by s11's
            ' increment.
            If s12.Value <= s11.Value Then
                s12.Value = s11.Value + s11.Increment
            End If
            ' s13 is set after the clamp on every change that passes the firstload guard, so it
            ' ends up equal to s12's final value. s13 is never range-checked here.
            s13.Value = s12.Value
        End If
    End Sub

    'fibonacci sequence options
    Private Sub fibseq1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fibseq1.CheckedChanged
        ' fibseq1 and fibseq2 act as a pair where exactly one is checked. fibsequence records 1 or
        ' 2 for whichever is on.
        If fibseq1.Checked = True Then
            fibseq2.Checked = False
            fibsequence = 1
        End If
        ' Unchecking fibseq1 checks fibseq2 instead, so the pair is never both off. That change
        ' raises fibseq2's handler, which sets fibseq1 to False (already False, so no further
        ' event) and leaves fibsequence at 2.
        If fibseq1.Checked = False Then
            fibseq2.Checked = True
            fibsequence = 2
        End If
    End Sub
    Private Sub fibseq2_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fibseq2.CheckedChanged
        ' Mirror of fibseq1's handler. Checking fibseq2 while fibseq1 is on gives this trace:
        ' fibsequence = 2, fibseq1 turns off, fibseq1's handler checks fibseq2 again (no change,
        ' no event) and also sets fibsequence = 2.
        If fibseq2.Checked = True Then
            fibseq1.Checked = False
            fibsequence = 2
        End If
        ' Unchecking fibseq2 turns fibseq1 back on and sets fibsequence to 1.
        If fibseq2.Checked = False Then
            fibseq1.Checked = True
            fibsequence = 1
        End If
    End Sub

    'fibonacci reset
    Private Sub fibresetbox_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fibresetbox.CheckedChanged
        ' The two tests together just copy the box's state into fibresetonoff. Every change
        ' updates it.
        If fibresetbox.Checked = True Then
            fibresetonoff = True
        End If
        If fibresetbox.Checked = False Then
            fibresetonoff = False
        End If
    End Sub

    'onethreeratchet
    Private Sub onethreeratchet_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles onethreeratchet.CheckedChanged
        ' Only a check acts. Returning on uncheck matters because this handler itself unchecks
        ' onethreelastbet, whose handler then leaves at once instead of flipping this box back.
        ' Both boxes may end up unchecked, since nothing re-checks the other one.
        If onethreeratchet.Checked = False Then Exit Sub
        ' Checking this box clears onethreelastbet, so at most one of the two is on. Assigning
        ' True to a box that is already checked does not raise the event again.
        If onethreelastbet.Checked = True Then
            onethreeratchet.Checked = True
            onethreelastbet.Checked = False
        Else : onethreeratchet.Checked = True
        End If
    End Sub
    Private Sub onethreelastbet_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles onethreelastbet.CheckedChanged
        ' Same rule for the opposite box: checking onethreelastbet clears onethreeratchet, and
        ' unchecking it leaves both off.
        If onethreelastbet.Checked = False Then Exit Sub
        If onethreeratchet.Checked = True Then
            onethreelastbet.Checked = True
            onethreeratchet.Checked = False
        Else : onethreelastbet.Checked = True
        End If
    End Sub

    'square option
    Private Sub square1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles square1.CheckedChanged
        ' Same either/or pairing as the fibonacci boxes. squareglobal ends as 1 when square1 is on
        ' and 2 when square2 is on.
        If square1.Checked = True Then
            square2.Checked = False
            squareglobal = 1
        End If
        ' Unchecking square1 turns square2 on, so one of the two always stays selected and
        ' squareglobal becomes 2.
        If square1.Checked = False Then
            square2.Checked = True
            squareglobal = 2
        End If
    End Sub
    Private Sub square2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles square2.CheckedChanged
        ' Checking square2 turns square1 off. square1's handler then checks square2 again (no
        ' change, no event) and sets squareglobal to 2, the same value this handler sets.
        If square2.Checked = True Then
            square1.Checked = False
            squareglobal = 2
        End If
        ' Unchecking square2 brings square1 back on and sets squareglobal to 1.
        If square2.Checked = False Then
            square1.Checked = True
            squareglobal = 1
        End If
    End Sub

    'sequence text box control

    Private Sub y1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles y1.ValueChanged


        ' Clear first, then enable fields x1 to xN where N is y1's value. With y1 = 3, x1 to x3
        ' end up enabled and x4 to x20 disabled, even if y1 was 7 before.
        blank()
        ' Only whole values from 1 to 20 match a branch. Any other value, such as 0, 21 or a
        ' fraction like 2.5, matches none, so all twenty fields stay disabled after blank.
        If y1.Value = 1 Then
            x1.Enabled = True
        ElseIf y1.Value = 2 Then
            x1.Enabled = True
            x2.Enabled = True
        ElseIf y1.Value = 3 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
        ElseIf y1.Value = 4 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
        ElseIf y1.Value = 5 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
        ElseIf y1.Value = 6 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
        ElseIf y1.Value = 7 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
        ElseIf y1.Value = 8 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
        ElseIf y1.Value = 9 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
        ElseIf y1.Value = 10 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
        ElseIf y1.Value = 11 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
        ElseIf y1.Value = 12 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
        ElseIf y1.Value = 13 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
        ElseIf y1.Value = 14 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
        ElseIf y1.Value = 15 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
        ElseIf y1.Value = 16 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
        ElseIf y1.Value = 17 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
        ElseIf y1.Value = 18 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
        ElseIf y1.Value = 19 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
            x19.Enabled = True
        ElseIf y1.Value = 20 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
            x10.Enabled = True
            x11.Enabled = True
            x12.Enabled = True
            x13.Enabled = True
            x14.Enabled = True
            x15.Enabled = True
            x16.Enabled = True
            x17.Enabled = True
            x18.Enabled = True
            x19.Enabled = True
            x20.Enabled = True
        End If

    End Sub

End Class
