' Resets the lay staking plan settings after the user confirms, or closes the settings form
' without saving, and turns each numbered help label into a link to its plan's help page. The
' reset path runs in a fixed order: the reset routine, closing this form, saving My.Settings, a
' notice to the user, then reload. Cancelling only closes the form and shows a warning. Only the
' confirmed reset calls My.Settings.Save.
Imports System
Imports System.Diagnostics
Imports System.Windows.Forms
Imports DevComponents.DotNetBar


Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

  
    ''' <summary>
    ''' The YesNo box offers no Cancel, so any answer other than Yes skips the whole branch and
    ''' leaves every setting as it was.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click


        Dim message, caption As String
        Dim result As DialogResult

        message = "This will reset all lay staking plan settings to default. Do you wish to continue ?"
        caption = "Reset Settings ?"
        result = MessageBox.Show(message, caption, MessageBoxButtons.YesNo)

        ' Determines if the Yes button is clicked
        If result = DialogResult.Yes Then
            ' The reset runs before Save so that the saved settings hold the reset values. Close
            ' comes next, but the rest of this handler still runs to the end within the same call.
            Call layResetallinitialvalues()

            Me.Close()


            ' My.Settings.Save persists the current user-scoped settings. Without it, any reset
            ' made to My.Settings would not be written out here.
            My.Settings.Save()

            MessageBox.Show("The Results will now automatically update.")

            ' MessageBox.Show blocks until the user dismisses the notice, so reload runs only
            ' after that.
            reload()


            ' Workflow is not Affected
        Else

        End If
  

    End Sub

    ''' <summary>
    ''' Closes without calling My.Settings.Save. The notice appears after the form has already
    ''' closed.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        Me.Close()
        MessageBox.Show("No changes will be saved !")

    End Sub

    Private Sub LabelX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX1.Click

        ' Each LabelX handler passes one fixed help-page address to Process.Start, which opens it
        ' with the system's default handler for web addresses. None of these handlers reads or
        ' changes any setting.
        Process.Start("http://www.planhelp.example/laylevel.php")

    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click

        Process.Start("http://www.planhelp.example/fixedliability.php")

    End Sub

    Private Sub LabelX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX3.Click

        Process.Start("http://www.planhelp.example/mixed.php")

    End Sub

    Private Sub LabelX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX4.Click

        Process.Start("http://www.planhelp.example/percentageliability.php")

    End Sub

    Private Sub LabelX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX5.Click

        Process.Start("http://www.planhelp.example/laypercentage.php")

    End Sub

    Private Sub LabelX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX6.Click

        Process.Start("http://www.planhelp.example/maria.php")

    End Sub

    Private Sub LabelX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX7.Click

        ' This follows the same pattern as the labels above: one label maps to one fixed page.
        Process.Start("http://www.planhelp.example/layladder.php")

    End Sub

    Private Sub LabelX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX8.Click

        Process.Start("http://www.planhelp.example/lay14.php")

    End Sub

    Private Sub LabelX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX9.Click

        Process.Start("http://www.planhelp.example/maria_liability.php")

    End Sub

    Private Sub LabelX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX10.Click

        Process.Start("http://www.planhelp.example/layHiPro86_SP4.php")

    End Sub

    Private Sub LabelX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX11.Click

        Process.Start("http://www.planhelp.example/laykelly.php")

    End Sub

    Private Sub LabelX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX12.Click

        Process.Start("http://www.planhelp.example/laygoff.php")

    End Sub

    Private Sub LabelX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX13.Click

        Process.Start("http://www.planhelp.example/lay_percentage_recovery.php")

    End Sub

    Private Sub LabelX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX14.Click

        Process.Start("http://www.planhelp.example/laylabouchere.php")

    End Sub

    Private Sub LabelX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX15.Click

        Process.Start("http://www.planhelp.example/layxyz.php")

    End Sub

    Private Sub LabelX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX16.Click

        ' This is the last label link and uses the same one-call pattern.
        Process.Start("http://www.planhelp.example/laypercentageupdown.php")

    End Sub


End Class
