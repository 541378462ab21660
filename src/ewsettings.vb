''' <summary>
''' A settings form that edits the level-stake values, the combined-plan values and a divisor, all
''' held in shared variables and mirrored into My.Settings. On load, each of the three groups is
''' copied into its controls inside its own Try. If that copy fails, only that group is set to
''' built-in defaults, written to My.Settings and saved. The OK button parses every control back
''' into the variables and My.Settings, saves, closes and calls reload. The reset button calls
''' ewresetallinitialvalues before saving and reloading, and combinedpart1 keeps combinedpart2 at
''' its complement to 100.
''' </summary>
Public Class ewsettings
    ''' <summary>
    ''' Wraps My.Settings.Save so the load fallbacks can persist their defaults immediately.
    ''' </summary>
    Public Sub save()

        My.Settings.Save()
    End Sub
    Private Sub ewsettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception while putting the stored values into the controls sends this group to the
        ' Catch, which replaces only the stake and bank with defaults.
        Try
            ewlevel1.Text = ewlevelstake
            ewlevel2.Text = ewlevelstartbank
        Catch
            ' Defaults are a stake of 2 and a starting bank of 100, written to both the shared
            ' variables and My.Settings so they are read back on the next load.
            ewlevelstake = 2
            ewlevelstartbank = 100
            ewlevel1.Text = ewlevelstake
            ewlevel2.Text = ewlevelstartbank
            My.Settings.ewstake = ewlevelstake
            My.Settings.ewstart = ewlevelstartbank
            save()
        End Try
        Try
            combinedinitial.Text = ewcombinedper
            combinedstart.Text = ewcombinedstart
            ' Assigning to Value can throw, which triggers the combined-plan defaults below.
            combinedpart1.Value = ewcombinedwinratio
            combinedpart2.Text = ewcombinedewratio

            combinedratchet.Checked = ewcombinedratchet
            combinedrecalc.Value = ewcombinedrecalc


        Catch
            ewcombinedper = 2
            ewcombinedstart = 100
            ' The default ratios 40 and 60 add up to 100, the same rule combinedpart1_ValueChanged
            ' keeps.
            ewcombinedwinratio = 40
            ewcombinedewratio = 60
            ewcombinedratchet = False
            ewcombinedrecalc = 3000
            combinedinitial.Text = ewcombinedper
            combinedstart.Text = ewcombinedstart
            combinedpart1.Value = ewcombinedwinratio
            combinedpart2.Text = ewcombinedewratio

            combinedratchet.Checked = ewcombinedratchet
            combinedrecalc.Value = ewcombinedrecalc
            My.Settings.ewcombinedp = ewcombinedper
            My.Settings.ewcombineds = ewcombinedstart
            My.Settings.ewcombinedp1 = ewcombinedwinratio
            My.Settings.ewcombinedp2 = ewcombinedewratio
            My.Settings.ewcombinedr = ewcombinedratchet
            My.Settings.ewcombinedrecalc = ewcombinedrecalc
            save()
        End Try
        Try
            ewdivisor.Value = ewdiv
        Catch
            ' The default divisor is 4, and it is saved at once like the other fallbacks.
            ewdiv = 4
            ewdivisor.Value = ewdiv
            My.Settings.ewn = ewdiv
            My.Settings.Save()
        End Try
    End Sub

    Private Sub combinedpart1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combinedpart1.ValueChanged
        Dim number As Integer
        ' Convert.ToInt32 turns the control value into a whole number before the subtraction. For
        ' example, 35 gives a complement of 65 in combinedpart2.
        number = Convert.ToInt32(combinedpart1.Value)
        number = 100 - number

        combinedpart2.Text = number
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Snapshots taken so the Catch can restore the stake, bank and per values, plus the two
        ' stake settings, if any conversion below fails.
        Dim oldstake As Single = ewlevelstake
        Dim oldbank As Single = ewlevelstartbank
        Dim oldper As Single = ewcombinedper
        Dim oldsettingstake As Single = My.Settings.ewstake
        Dim oldsettingstart As Single = My.Settings.ewstart
        Try
            ' Implicit conversion from text, so empty or non-numeric text throws and jumps to the
            ' Catch.
            ewlevelstake = ewlevel1.Text
            ewlevelstartbank = ewlevel2.Text
            My.Settings.ewstake = ewlevelstake
            My.Settings.ewstart = ewlevelstartbank
            ewcombinedper = combinedinitial.Text
            ewcombinedstart = combinedstart.Text
            ewcombinedwinratio = Convert.ToInt32(combinedpart1.Value)
            ewcombinedewratio = combinedpart2.Text
            If combinedratchet.Checked Then
                ewcombinedratchet = True
            Else
                ewcombinedratchet = False

            End If
            ewcombinedrecalc = Convert.ToInt32(combinedrecalc.Value)
            My.Settings.ewcombinedp = ewcombinedper
            My.Settings.ewcombineds = ewcombinedstart
            My.Settings.ewcombinedp1 = ewcombinedwinratio
            My.Settings.ewcombinedp2 = ewcombinedewratio
            My.Settings.ewcombinedr = ewcombinedratchet
            My.Settings.ewcombinedrecalc = ewcombinedrecalc
            ewdiv = Convert.ToInt32(ewdivisor.Value)
            My.Settings.ewn = ewdiv

            ' The save to disk happens only after every conversion above has succeeded.
            My.Settings.Save()
            Me.Close()
            ' reload runs after the form closes so the rest of the program picks up the new
            ' values.
            reload()
        Catch
            ewlevelstake = oldstake
            ewlevelstartbank = oldbank
            ewcombinedper = oldper
            My.Settings.ewstake = oldsettingstake
            My.Settings.ewstart = oldsettingstart
            ' After restoring the snapshot the form stays open so the user can correct the inputs.
            MessageBox.Show("One or more settings has not been filled in correctly")

        End Try

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim message As String
        Dim caption As String
        Dim buttons As MessageBoxButtons
        Dim result As DialogResult

        ' Display message boxes with Yes/No buttons.
        ' Set the message box text.
        message = "This will reset all back staking plan settings to default. Do you wish to continue ?"

        ' Set the message box caption.
        caption = "Reset Settings ?"

        ' Set the message box buttons.
        buttons = MessageBoxButtons.YesNo

        ' Display the message box.
        result = MessageBox.Show(message, caption, buttons)

        ' Evaluate the result of the message box.
        If result = System.Windows.Forms.DialogResult.Yes Then
            ' Resets the values first, so the following Save persists the defaults rather than the
            ' old settings.
            ewresetallinitialvalues()
            Me.Close()

            My.Settings.Save()
            MessageBox.Show("The Results will now automatically update.")
            reload()
        Else
            ' Choosing No leaves every setting untouched and the form open.
            Exit Sub
        End If

    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub

    Private Sub LabelX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX10.Click
        ' Opens the help page through the shell's default handler for the URL.
        Process.Start("http://www.bethelp.example/ewlevel.php")
    End Sub

    Private Sub LabelX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX1.Click
        Process.Start("http://www.bethelp.example/ewcombined.php")
    End Sub

End Class
