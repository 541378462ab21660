' Handles the settings window's buttons, tab control, panel repaint and numbered labels. The reset
' button asks for confirmation with a Yes/No box. It then runs Resetallinitialvalues, closes the
' form, persists My.Settings, tells the user the results will update, and calls reload, in that
' order. The cancel button only closes the form and warns that nothing is saved. Tab changes and
' one panel's repaint pump the message queue, and each numbered label opens its own fixed web
' address through the shell.
Partial Public Class systemsettings
    Inherits System.Windows.Forms.Form

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Both strings are used only by the confirmation box below: the first is the message body
        ' and the second is its caption.
        Dim ResetWarningTopBoxText = "This will reset all back staking plan settings to default. Do you wish to continue ?"
        Dim ResetWarningButtonText = "Reset Settings ?"
        Dim result As DialogResult
        ' Any result other than Yes falls through to the empty Else branch, so nothing is reset,
        ' saved or reloaded.
        result = MessageBox.Show(ResetWarningTopBoxText, ResetWarningButtonText, MessageBoxButtons.YesNo)
        If result = Windows.Forms.DialogResult.Yes Then
            ' Resetallinitialvalues runs before My.Settings.Save, so any settings it changes are
            ' included in what Save writes out.
            Call Resetallinitialvalues()
            ' Close does not end this handler, so the save, the message and reload all still run
            ' after the form has been asked to close.
            Me.Close()
            My.Settings.Save()
            MessageBox.Show("The Results will now automatically update.")
            ' reload is called last, after the save, so it runs once the reset values have already
            ' been persisted.
            Call reload()
        Else
            ' Do nothing
        End If
    End Sub

    ''' <summary>
    ''' Unlike ButtonX2, this path never calls My.Settings.Save; it only closes the form and then
    ''' shows the notice.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
        MessageBox.Show("No changes will be saved !")
    End Sub

    Private Sub SuperTabControl1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl1.SelectedTabChanged
        ' DoEvents lets queued window messages, such as the repaint of the newly shown tab, be
        ' processed before this handler returns.
        Call Application.DoEvents()
    End Sub

    Private Sub SuperTabControlPanel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SuperTabControlPanel2.Paint
        ' This sets DoubleBuffered on the form, not on the panel being painted, and it does so
        ' again on every paint of this panel.
        Me.DoubleBuffered = True
        Call Application.DoEvents()
    End Sub

    Private Sub LabelX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX1.Click
        ' Process.Start given an address string hands it to the shell, which opens it with the
        ' default handler. Every LabelX handler from here down follows this same pattern with its
        ' own fixed address and reads or changes no form state.
        System.Diagnostics.Process.Start("http://www.planhelp.example/level.php")
    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/percentage.php")
    End Sub

    Private Sub LabelX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX3.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/1326.php")
    End Sub

    Private Sub LabelX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX4.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/fibonacci.php")
    End Sub

    Private Sub LabelX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX5.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/dalembert.php")
    End Sub

    Private Sub LabelX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX6.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/parlay.php")
    End Sub

    Private Sub LabelX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX7.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/pro.php")
    End Sub

    Private Sub LabelX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX8.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/secure.php")
    End Sub

    Private Sub LabelX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX9.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/fixed.php")
    End Sub

    Private Sub LabelX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX10.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/kelly.php")
    End Sub

    Private Sub LabelX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX11.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/squareroot.php")
    End Sub

    Private Sub LabelX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX12.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/labouchere.php")
    End Sub

    Private Sub LabelX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX13.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/retirement.php")
    End Sub

    Private Sub LabelX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX14.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/bookiesbank.php")
    End Sub

    Private Sub LabelX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX15.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/bookiesbankv2.php")
    End Sub

    Private Sub LabelX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX16.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/LP28.php")
    End Sub

    Private Sub LabelX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX17.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/xyz.php")
    End Sub

    Private Sub LabelX18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX18.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/UpXDownY.php")
    End Sub

    Private Sub LabelX19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX19.Click
        ' LabelX19, LabelX20 and LabelX21 differ only in the page name they open.
        System.Diagnostics.Process.Start("http://www.planhelp.example/recovery.php")
    End Sub

    Private Sub LabelX20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX20.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/recovery2.php")
    End Sub

    Private Sub LabelX21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX21.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/recovery3.php")
    End Sub

    Private Sub LabelX22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX22.Click
        System.Diagnostics.Process.Start("http://www.planhelp.example/saw.php")
    End Sub

    Private Sub LabelX23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX23.Click
        ' Each handler is bound by its Handles clause to the control's name, so a renamed label
        ' must also be renamed in its clause.
        System.Diagnostics.Process.Start("http://www.planhelp.example/rolling_doubles.php")
    End Sub
End Class
