' Settings dialog that copies shared bet-automation values (win/lose strings, odds and runner
' limits, tick and matched checks, bet timer, session targets, time window, save mode, logging)
' into its controls on load, and copies them back on confirm. Each value has its own Try block on
' load. If a value cannot be shown, the catch puts a default in the shared field and the control,
' and usually persists it at once. ButtonX1 validates the string boxes, writes every control back
' to the shared fields and My.Settings, saves once, then closes. ButtonX3 closes without writing
' anything back.
Partial Public Class basset
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Persists the current My.Settings values; the load fallbacks call this so a repaired default
    ''' survives even if the dialog is then cancelled.
    ''' </summary>
    Public Sub save()
        My.Settings.Save()
    End Sub

    Private Sub basset_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If reading the shared unfinished-bet string throws, the catch replaces the text with
            ' guidance rather than leaving the label blank.
            info1.Text = "Your current string to represent an 'awaits result' bet is " & winlosestring.unfin & ". You need to tell RENTELIO what to show as a win and as a loss. This should be identical to the win/lose strings you use in RENTELIO normally."
        Catch
            info1.Text = "An error occured getting your 'awaits result' string. Go to Edit Win/Lose Strings on the main screen."

        End Try

        Try
            autowin.Text = autowinx
            autolose.Text = autolosex
            autowin2.Text = autowinx2
            autolose2.Text = autolosex2
        Catch
            ' Defaults are applied to all four strings together, so a failure on any one
            ' assignment resets the other three as well.
            autowinx = 1
            autolosex = "LOST"
            autowinx2 = "LOST"
            autolosex2 = 1
            autowin.Text = autowinx
            autolose.Text = autolosex
            autowin2.Text = autowinx2
            autolose2.Text = autolosex2
            My.Settings.autowinstring = autowinx
            My.Settings.autolosestring = autolosex
            My.Settings.autowinstring2 = autowinx2
            My.Settings.autolosestring2 = autolosex2
            save()
        End Try
        Try
            ' Assigning a NumericUpDown Value outside its Minimum/Maximum throws
            ' ArgumentOutOfRangeException, which is what routes a bad stored value into the catch
            ' below.
            NumericUpDown2.Value = autotimingx
        Catch
            autotimingx = 60
            NumericUpDown2.Value = autotimingx
            My.Settings.autotiming = autotimingx
            save()
        End Try
        Try


            min.Value = automin
            max.Value = automax
        Catch
            automin = 1
            automax = 1000
            min.Value = automin
            max.Value = automax
            My.Settings.baminodds = automin
            My.Settings.bamaxodds = automax
            save()
        End Try
        Try


            ' Same pattern for the runner-count limits, which live as shared fields rather than
            ' locals of this form.
            minrunners.Value = betfair.autorunmin
            maxrunners.Value = betfair.autorunmax
        Catch
            betfair.autorunmin = 1
            betfair.autorunmax = 1000
            minrunners.Value = betfair.autorunmin
            maxrunners.Value = betfair.autorunmax
            My.Settings.baminrun = betfair.autorunmin
            My.Settings.bamaxrun = betfair.autorunmax
            save()
        End Try
        Try
            tickswitch.Value = tickcheck
            ticks.Value = tickgap
        Catch
            tickcheck = False
            tickgap = 2
            tickswitch.Value = tickcheck
            ticks.Value = tickgap
            My.Settings.tickgap = tickgap
            My.Settings.tickcheck = tickcheck
            save()
        End Try
        Try
            matchswitch.Value = matchcheck
            matched.Value = matchamount
        Catch
            matchcheck = False
            matchamount = 1000
            matchswitch.Value = matchcheck
            matched.Value = matchamount
            My.Settings.matchcheck = matchcheck
            My.Settings.matchamount = matchamount
            save()
        End Try
        Try
            timerswitch.Value = bettimer
            betlimitno.Value = betlimit
            bettimerstringbox.Text = bettimerstring
        Catch
            bettimer = False
            betlimit = 600
            timerswitch.Value = bettimer
            betlimitno.Value = betlimit
            ' The default timer string is written to the box but not to the shared field or
            ' My.Settings here; ButtonX1 copies it back from the box.
            bettimerstringbox.Text = "Timed Out - ASSUME LOSS"
            My.Settings.bettimer = bettimer
            My.Settings.betlimit = betlimit
            save()
        End Try
        Try
            stamp.Value = datestamp
        Catch
            datestamp = 0
            stamp.Value = datestamp
            My.Settings.datestamp = datestamp
            save()
        End Try
        Try
            play.Value = betfair.inplayc
        Catch
            betfair.inplayc = 0
            play.Value = betfair.inplayc
            My.Settings.inplayc = betfair.inplayc
            save()
        End Try
        Try
            updateoddsbox.Value = updateodds
        Catch
            updateodds = 0
            updateoddsbox.Value = updateodds
            My.Settings.updateodds = updateodds
            save()
        End Try
        Try
            ' Values 0, 1 and 2 each select exactly one of the three odds-change options; any
            ' other value throws nothing and leaves the options as the designer set them.
            If finalcheck = 0 Then
                oddschange1.Value = True
                oddschange2.Value = False
                oddschange3.Value = False
            ElseIf finalcheck = 1 Then
                oddschange1.Value = False
                oddschange2.Value = True
                oddschange3.Value = False
            ElseIf finalcheck = 2 Then
                oddschange1.Value = False
                oddschange2.Value = False
                oddschange3.Value = True
            End If
        Catch
            finalcheck = 0
            oddschange1.Value = True
            oddschange2.Value = False
            oddschange3.Value = False
            My.Settings.finalcheck = finalcheck
            save()
        End Try

        Try


            ' Zero selects the first option and any other value selects the second, matching how
            ' ButtonX1 writes back only 0 or 1.
            If updatebet = 0 Then
                updateodds1.Value = True
                updateodds2.Value = False
            Else
                updateodds2.Value = True
                updateodds1.Value = False
            End If
        Catch
            updatebet = 0
            updateodds1.Value = True
            updateodds2.Value = False
            My.Settings.updatebet = updatebet
            save()
        End Try
        Try

            updatereference.Value = updateref
            ' The sweep countdown text is only overwritten when the reference update is off.
            If updateref = False Then
                sweeplabel.Text = "Next Result Sweep will occur in N/A seconds"
            End If
        Catch
            ' This catch calls no save itself; the unconditional save at the end of the save-mode
            ' block persists the reset value.
            updateref = False
            updateses = False
            updatereference.Value = updateref
            My.Settings.updateref = updateref
        End Try


        ' Save mode 0 clears both options, 1 checks save1, and any other value checks save2; only
        ' in that last case can save3 be edited.
        If savetype = 0 Then
            save1.Value = False
            save2.Value = False
            save3.Text = savestring
            save3.Enabled = False
        ElseIf savetype = 1 Then
            save1.Value = True
            save2.Value = False
            save3.Text = savestring
            save3.Enabled = False
        Else
            save1.Value = False
            save2.Value = True
            save3.Text = savestring
            save3.Enabled = True
        End If
        ' Runs on every load, so it also persists any earlier catch that wrote My.Settings without
        ' saving.
        save()
        Try


            ses1.Value = session1
            ses2.Value = session2
            ses3.Value = session3
            ses4.Value = session4
            ses5.Value = session5
            ' The inner Try keeps a failure reading the session result texts from reaching the
            ' outer catch, so it cannot reset the five stored session values. Results 4 and 5 both
            ' show the same profit field.
            Try
                sesres1.Text = betfair.session1temp
                sesres2.Text = betfair.session2temp
                sesres3.Text = betfair.session3temp
                sesres4.Text = betfair.sessionprofit
                sesres5.Text = betfair.sessionprofit
            Catch

            End Try
        Catch
            session1 = 0
            session2 = 0
            session3 = 0
            session4 = 0
            session5 = 0
            My.Settings.session1 = session1
            My.Settings.session2 = session2
            My.Settings.session3 = session3
            My.Settings.session4 = session4
            My.Settings.session5 = session5
            ses1.Value = session1
            ses2.Value = session2
            ses3.Value = session3
            ses4.Value = session4
            ses5.Value = session5
            save()
        End Try

        Try


            ltime.Value = timecon
            ltime2.Value = timecon2
            ltime3.Value = timecon3
        Catch
            ' Neither this catch nor the logging one below calls save, so their defaults reach
            ' disk only through the final save in ButtonX1.
            timecon = False
            timecon2 = 10
            timecon3 = 22
            My.Settings.timecontrol = timecon
            My.Settings.timecontrol2 = timecon2
            My.Settings.timecontrol3 = timecon3
            ltime.Value = timecon
            ltime2.Value = timecon2
            ltime3.Value = timecon3
        End Try
        Try
            detlogbox.Value = detlog
        Catch
            ' The logging default is applied to the field, setting and checkbox, keeping all three
            ' consistent.
            detlog = 0
            My.Settings.logging = False
            detlogbox.Value = False

        End Try

    End Sub



    Private Sub ButtonX1_Click(sender As Object, e As System.EventArgs) Handles ButtonX1.Click

        ' Comparing a string to Nothing with = in VB treats Nothing as an empty string, so this
        ' catches an empty box. Every check here exits before any field is written, so a rejected
        ' click leaves all values and settings unchanged.
        If autowin.Text = Nothing Then
            MessageBox.Show("No text in Back Staking Plans Auto Win String Text Box !")
            Exit Sub
        End If

        If autolose.Text = Nothing Then
            MessageBox.Show("No text in Back Staking Plans Auto Lose String Text Box !")
            Exit Sub
        End If
        If autowin.Text = autolose.Text Then
            MessageBox.Show("Back Staking Plans - Auto Win String must be different to Auto Lose String")
            Exit Sub
        End If
        If autowin2.Text = Nothing Then
            MessageBox.Show("No text in Lay Staking Plans Auto Win String Text Box !")
            Exit Sub
        End If

        If autolose2.Text = Nothing Then
            MessageBox.Show("No text in Lay Staking Plans Auto Lose String Text Box !")
            Exit Sub
        End If
        If autowin2.Text = autolose2.Text Then
            MessageBox.Show("Lay Staking Plans - Auto Win String must be different to Auto Lose String")
            Exit Sub
        End If
        If bettimerstringbox.Text = Nothing Then
            MessageBox.Show("Bet Limit Timer String is empty !")
            Exit Sub
        End If
        ' From here on no check can stop the method, so controls are copied into the shared fields
        ' and then into My.Settings.
        session1 = ses1.Value
        session2 = ses2.Value
        session3 = ses3.Value
        session4 = ses4.Value
        session5 = ses5.Value

        My.Settings.session1 = session1
        My.Settings.session2 = session2
        My.Settings.session3 = session3
        My.Settings.session4 = session4
        My.Settings.session5 = session5


        timecon = ltime.Value
        timecon2 = ltime2.Value
        timecon3 = ltime3.Value
        My.Settings.timecontrol = timecon
        My.Settings.timecontrol2 = timecon2
        My.Settings.timecontrol3 = timecon3

        ' If none of the three options is checked, finalcheck keeps its previous value and that
        ' value is what gets stored.
        If oddschange1.Value = True Then
            finalcheck = 0
        ElseIf oddschange2.Value = True Then
            finalcheck = 1
        ElseIf oddschange3.Value = True Then
            finalcheck = 2
        End If

        My.Settings.finalcheck = finalcheck
        If updateodds1.Value = True Then
            updatebet = 0

        Else
            updatebet = 1

        End If


        My.Settings.updatebet = updatebet
        autotimingx = NumericUpDown2.Value
        autowinx = autowin.Text
        autolosex = autolose.Text
        autowinx2 = autowin2.Text
        autolosex2 = autolose2.Text
        automin = min.Value
        automax = max.Value

        ' Reverses the load mapping: save1 gives 1, save2 gives 2, neither gives 0.
        If save1.Value = True Then
            savetype = 1
        ElseIf save2.Value = True Then
            savetype = 2
        Else
            savetype = 0

        End If
        savestring = save3.Text
        datestamp = stamp.Value
        betfair.inplayc = play.Value
        updateodds = updateoddsbox.Value
        updateref = updatereference.Value
        bettimer = timerswitch.Value
        betlimit = betlimitno.Value
        bettimerstring = bettimerstringbox.Text
        My.Settings.bettimer = bettimer
        My.Settings.betlimit = betlimit
        My.Settings.bettimerstring = bettimerstring
        detlog = detlogbox.Value
        tickcheck = tickswitch.Value
        tickgap = ticks.Value
        betfair.autorunmin = minrunners.Value
        betfair.autorunmax = maxrunners.Value
        matchcheck = matchswitch.Value
        matchamount = matched.Value
        My.Settings.matchamount = matchamount
        My.Settings.matchcheck = matchcheck
        My.Settings.tickcheck = tickcheck
        My.Settings.tickgap = tickgap
        My.Settings.datestamp = datestamp
        My.Settings.inplayc = betfair.inplayc
        My.Settings.updateodds = updateodds
        My.Settings.updateref = updateref

        My.Settings.savetype = savetype
        My.Settings.savestring = savestring

        My.Settings.autowinstring = autowinx
        My.Settings.autolosestring = autolosex
        My.Settings.autowinstring2 = autowinx2
        My.Settings.autolosestring2 = autolosex2
        My.Settings.autotiming = autotimingx

        My.Settings.baminodds = automin
        My.Settings.bamaxodds = automax
        My.Settings.baminrun = betfair.autorunmin
        My.Settings.bamaxrun = betfair.autorunmax

        My.Settings.logging = detlog
        ' A single save persists everything assigned above, including the session and time-control
        ' values that the load fallbacks left unsaved.
        My.Settings.Save()
        Me.Close()
    End Sub


    Private Sub ButtonX3_Click(sender As Object, e As System.EventArgs) Handles ButtonX3.Click
        ' Closing here discards edits in the controls; only defaults already saved during load
        ' remain on disk.
        Me.Close()
    End Sub

End Class
