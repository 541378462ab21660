' Settings form for automatic bet handling. A reset button writes default values into shared
' module fields, copies those fields into My.Settings, saves them, and then fills the controls
' from the same fields so all three agree. The paired save options and the three odds-change
' options are kept mutually exclusive by their ValueChanged handlers, and the odds-change group
' always keeps one option selected. The min and max odds spinners keep min below max and take
' their step size from getincrement, where higher odds get coarser steps. Another button zeroes
' the session counters and shows the new values.
Partial Public Class basset
    Inherits System.Windows.Forms.Form

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Module1.autotimingx = 60
        Module1.autowinx = 1
        Module1.autolosex = "LOST"
        Module1.autowinx2 = "LOST"
        Module1.autolosex2 = 1
        Module1.automin = 1
        Module1.automax = 1000
        Module1.savetype = 0
        Module1.savestring = "Not Set"
        Module1.betsystem = 0
        Module1.bettimerstring = "Timed Out - ASSUME LOSS"
        Module1.datestamp = False
        betfair.autorunmin = 1
        betfair.autorunmax = 100
        betfair.inplayc = False
        Module1.updateodds = False
        ' Each setting is taken from the field just assigned above, so the stored defaults match
        ' the values in memory, and Save at the end writes them to the user settings store.
        My.Settings.autotiming = Module1.autotimingx
        My.Settings.autowinstring = Module1.autowinx
        My.Settings.autolosestring = Module1.autolosex
        My.Settings.autowinstring2 = Module1.autowinx2
        My.Settings.autolosestring2 = Module1.autolosex2
        My.Settings.baminodds = Module1.automin
        My.Settings.bamaxodds = Module1.automax
        My.Settings.savetype = Module1.savetype
        My.Settings.savestring = Module1.savestring
        My.Settings.betsystem = Module1.betsystem
        My.Settings.bettimerstring = Module1.bettimerstring
        My.Settings.datestamp = False
        My.Settings.baminrun = betfair.autorunmin
        My.Settings.bamaxrun = betfair.autorunmax
        My.Settings.inplayc = betfair.inplayc
        My.Settings.updateodds = Module1.updateodds
        My.Settings.Save()
        info1.Text = "Your current string to represent an 'awaits result' bet is " + winlosestring.unfin + ". You need to tell RENTELIO what to show as a win and as a loss. This should be identical to the win/lose strings you use in RENTELIO normally."
        autowin.Text = Module1.autowinx
        autolose.Text = Module1.autolosex
        autowin2.Text = Module1.autowinx2
        autolose2.Text = Module1.autolosex2
        ' Assigning Value raises the matching ValueChanged handlers, so min is checked against
        ' whatever max still holds before max is set to 1000.
        NumericUpDown2.Value = Module1.autotimingx
        min.Value = Module1.automin
        max.Value = Module1.automax
        ' Clearing both save options raises their handlers, and save2 going False disables save3
        ' as well.
        save1.Value = False
        save2.Value = False
        save3.Enabled = False
        save3.Text = Module1.savestring
        stamp.Value = Module1.datestamp
        play.Value = betfair.inplayc
        updateoddsbox.Value = Module1.updateodds
    End Sub

    ''' <summary>
    ''' Only records the chosen .RENTELIO path in save3. The file is not opened or read here.
    ''' </summary>
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Dim b As New OpenFileDialog()
        Try
            b.AddExtension = True
            b.Multiselect = False
            b.Filter = "RENTELIO files (*.RENTELIO)|*.RENTELIO"
            Dim d As DialogResult = b.ShowDialog()
            If (d = DialogResult.OK) Then
                ' These are dialog option properties, not checks made on the chosen file, and both
                ' default to True.
                If (b.CheckFileExists And b.CheckPathExists) Then
                    save3.Text = b.FileName
                End If
            End If
        Catch
            MessageBox.Show("Unable to Load File")
        End Try
    End Sub

    Private Sub save1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles save1.ValueChanged
        ' Turning save1 on is refused while no autosave file name exists. Resetting it to False
        ' re-enters this handler, which then finds Value False and does nothing.
        If betfair.autosavefilename Is Nothing And save1.Value Then
            MessageBox.Show("There is no file that has been loaded yet. Load a file into RENTELIO to allow autosave to work")
            save1.Value = False
            Exit Sub
        End If
        If save1.Value = True Then
            ' Clearing save2 runs save2_ValueChanged, which disables save3.
            save2.Value = False
        End If
    End Sub

    Private Sub save2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles save2.ValueChanged
        If save2.Value = True Then
            save1.Value = False
            save3.Enabled = True
        Else
            save3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The three oddschange handlers act as a radio group. Turning one on clears the other two, and
    ''' if all end up off, oddschange1 is forced back on. For example, unchecking oddschange2 while
    ''' it is the only one checked turns oddschange1 on.
    ''' </summary>
    Private Sub oddschange1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles oddschange1.ValueChanged
        If oddschange1.Value = True Then
            oddschange2.Value = False
            oddschange3.Value = False
        End If
        If oddschange1.Value = False And oddschange2.Value = False And oddschange3.Value = False Then
            oddschange1.Value = True
        End If
    End Sub

    Private Sub oddschange2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles oddschange2.ValueChanged
        If oddschange2.Value = True Then
            oddschange1.Value = False
            oddschange3.Value = False
        End If
        If oddschange1.Value = False And oddschange2.Value = False And oddschange3.Value = False Then
            oddschange1.Value = True
        End If
    End Sub

    Private Sub oddschange3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles oddschange3.ValueChanged
        If oddschange3.Value = True Then
            oddschange1.Value = False
            oddschange2.Value = False
        End If
        If oddschange1.Value = False And oddschange2.Value = False And oddschange3.Value = False Then
            oddschange1.Value = True
        End If
    End Sub


    Private Sub min_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles min.ValueChanged
        Dim DValue1 As Double = min.Value
        Dim DValue2 As Double = max.Value
        If DValue1 >= DValue2 Then
            ' When min reaches max, min is pulled one step under max using the step for its new
            ' value. For example, with max 3.00 and min set to 3.00, min becomes 2.99, the step is
            ' 0.02, and min ends at 2.98. The reassignments re-enter this handler, which then
            ' finds min below max.
            min.Value = DValue2 - 0.01
            min.Increment = getincrement(min.Value, min.Increment)
            min.Value = max.Value - min.Increment
        End If
        min.Increment = getincrement(min.Value, min.Increment)
    End Sub

    ''' <summary>
    ''' The bands are tested from the highest down, so the first threshold met wins. For example,
    ''' 7.5 fails the 10 test, passes the 6 test and gets 0.2. Odds below 1 return inc unchanged.
    ''' inc is ByVal, so the caller's value is only changed through the return.
    ''' </summary>
    Public Function getincrement(ByVal odds As Decimal, ByVal inc As Decimal)
        If odds >= 100 Then
            inc = 10
            Return inc
        End If
        If odds >= 50 Then
            inc = 5
            Return inc
        End If
        If odds >= 30 Then
            inc = 2
            Return inc
        End If
        If odds >= 20 Then
            inc = 1
            Return inc
        End If
        If odds >= 10 Then
            inc = 0.5
            Return inc
        End If
        If odds >= 6 Then
            inc = 0.2
            Return inc
        End If
        If odds >= 4 Then
            inc = 0.1
            Return inc
        End If
        If odds >= 3 Then
            inc = 0.05
            Return inc
        End If
        If odds >= 2 Then
            inc = 0.02
            Return inc
        End If
        If odds >= 1 Then
            inc = 0.01
            Return inc
        End If
        Return inc
    End Function

    Private Sub max_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles max.ValueChanged
        Dim DValue1 As Double = max.Value
        Dim DValue2 As Double = min.Value
        If DValue1 <= DValue2 Then
            ' This mirrors min_ValueChanged. For example, with min 10 and max lowered to 10, max
            ' becomes 10.01, the step is 0.5, and max ends at 10.5.
            max.Value = DValue2 + 0.01
            max.Increment = getincrement(max.Value, max.Increment)
            max.Value = min.Value + max.Increment
        End If
        max.Increment = getincrement(max.Value, max.Increment)
    End Sub

    ''' <summary>
    ''' Restarts the session by zeroing the three session counters and the profit and stamping the
    ''' current time as the start. sesres4 and sesres5 both show sessionprofit.
    ''' </summary>
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        betfair.session1temp = 0
        betfair.session2temp = 0
        betfair.session3temp = 0
        betfair.sessionprofit = 0
        betfair.sessionstarttime = Date.Now
        sesres1.Text = betfair.session1temp
        sesres2.Text = betfair.session2temp
        sesres3.Text = betfair.session3temp
        sesres4.Text = betfair.sessionprofit
        sesres5.Text = betfair.sessionprofit
    End Sub

    Private Sub GroupPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel1.Click

    End Sub
End Class
