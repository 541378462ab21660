' Keeps form-level flags and saved application settings in step with the checkboxes on this
' settings form, and keeps a row of twenty controls enabled only up to a count chosen in y1. The
' y1 handler calls blank to disable x1 through x20 and then enables x1 through the chosen number,
' for values 1 to 20. The mliabman handler writes mliab3 to My.Settings, saves it, and copies the
' stored value into laymarialiabman. CheckBox1 and CheckBox2 update each other so that one of the
' pair is always checked.
Imports System.io
Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the checkbox state into laypercentratchet on every change, so the flag always matches
    ''' the box. The two If tests cover both states, so the result is the same as assigning
    ''' ratchet.Checked directly.
    ''' </summary>
    Private Sub ratchet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ratchet.CheckedChanged
        If ratchet.Checked = True Then
            laypercentratchet = True
        End If
        If ratchet.Checked = False Then
            laypercentratchet = False
        End If
    End Sub

    ''' <summary>
    ''' Resets all twenty x controls to disabled. The y1 handler depends on this reset, because its
    ''' branches only ever enable controls and never disable them.
    ''' </summary>
    Public Sub blank()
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

    ''' <summary>
    ''' Enables the first N of the x controls, where N is y1.Value. Values 1 to 20 each have their
    ''' own branch. Any other value, such as 0 or 21, matches no branch, so every control stays
    ''' disabled after blank runs.
    ''' </summary>
    Private Sub y1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles y1.ValueChanged

        ' The reset must run first so that lowering the count works. For example, going from 5 to
        ' 2 first disables x1 to x5 and then re-enables only x1 and x2, so x3 to x5 stay off.
        ' Without the reset, x3 to x5 would stay enabled.
        blank()
        ' Each branch enables a prefix starting at x1 with no gaps. For example, a value of 3
        ' enables x1, x2 and x3, and leaves x4 to x20 disabled.
        If y1.Value = 1 Then x1.Enabled = True
        If y1.Value = 2 Then
            x1.Enabled = True
            x2.Enabled = True
        End If
        If y1.Value = 3 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True

        End If
        If y1.Value = 4 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True

        End If
        If y1.Value = 5 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
        End If
        If y1.Value = 6 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
        End If
        If y1.Value = 7 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
        End If

        If y1.Value = 8 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
        End If
        If y1.Value = 9 Then
            x1.Enabled = True
            x2.Enabled = True
            x3.Enabled = True
            x4.Enabled = True
            x5.Enabled = True
            x6.Enabled = True
            x7.Enabled = True
            x8.Enabled = True
            x9.Enabled = True
        End If
        If y1.Value = 10 Then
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
        End If
        If y1.Value = 11 Then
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
        End If
        If y1.Value = 12 Then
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
        End If
        If y1.Value = 13 Then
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
        End If
        If y1.Value = 14 Then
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
        End If
        If y1.Value = 15 Then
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
        End If
        If y1.Value = 16 Then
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
        End If
        If y1.Value = 17 Then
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
        End If
        If y1.Value = 18 Then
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
        End If
        If y1.Value = 19 Then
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
        End If
        ' This is the largest count handled, and it enables every control in the row. A new x21
        ' control would need its own line in blank and a new branch here.
        If y1.Value = 20 Then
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

    ''' <summary>
    ''' A checked mliabman stores True in mliab3 and disables mliabbets and its label. Unchecking it
    ''' reverses both. The setting is saved, so the choice persists into later sessions.
    ''' </summary>
    Private Sub mliabman_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mliabman.CheckedChanged
        If mliabman.Checked = True Then
            ' The checked branch saves right away. The shared Save after both branches also runs,
            ' so this state is written to disk on either path.
            My.Settings.mliab3 = True
            My.Settings.Save()
            mliabbets.Enabled = False
            Label86.Enabled = False
        End If
        ' The unchecked branch does not save itself. It relies on the Save that follows both
        ' branches to persist False.
        If mliabman.Checked = False Then
            My.Settings.mliab3 = False
            mliabbets.Enabled = True
            Label86.Enabled = True
        End If
        My.Settings.Save()
        ' The flag is read back from My.Settings rather than from the checkbox, so the in-memory
        ' value always matches the value that was just stored.
        laymarialiabman = My.Settings.mliab3
    End Sub

    ''' <summary>
    ''' Makes CheckBox1 and CheckBox2 behave as a pair in which one is always checked. Checking
    ''' CheckBox1 clears CheckBox2. Unchecking CheckBox1 checks CheckBox2, which fires that box's
    ''' handler. That handler then sets CheckBox1 to False, which it already is, so no further event
    ''' fires and the chain ends.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            CheckBox2.Checked = False
        Else
            ' This line sets CheckBox1 to the value it already has. Only the assignment to
            ' CheckBox2 below changes state.
            CheckBox1.Checked = False
            CheckBox2.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the CheckBox1 handler. For example, unchecking CheckBox2 checks CheckBox1. The
    ''' CheckBox1 handler then clears CheckBox2, which is already clear, so the two handlers settle
    ''' after one round.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
        Else
            CheckBox2.Checked = False
            CheckBox1.Checked = True
        End If
    End Sub


End Class
