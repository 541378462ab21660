' Handles the results form's menu and button clicks: the analysis, confidence and graph items pick
' a modal dialog by the selected index (0, 1 or 2) of SuperTabControl2, while the sequence,
' odds-frequency and drawdown items open one dialog regardless of tab. Every analysis item first
' checks the shared excelwinarray, refusing when it is Nothing or when its first entry equals
' winlosestring.unfin. The file items delegate to load and save routines. The tab-change handlers
' enforce filter and mode rules and persist the staking tab in My.Settings.backstart before
' calling reload. The profile combo swaps My.Settings.SettingsKey and reloads settings only when
' doaction is True.
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Threading
Imports DevComponents.DotNetBar

Partial Public Class results
    Inherits System.Windows.Forms.Form

#Region "Analysis Menus"
    ''' <summary>
    ''' Only the branch matching the current SuperTabControl2 index runs, and an index outside 0 to
    ''' 2 does nothing. Each branch repeats the same two guards. Only element 0 is compared with
    ''' winlosestring.unfin, so unfinished entries later in the array do not block the dialog.
    ''' </summary>
    Private Sub ButtonItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click
        If SuperTabControl2.SelectedTabIndex = 0 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            analysis.ShowDialog()
        End If

        If SuperTabControl2.SelectedTabIndex = 1 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            layanalysis.ShowDialog()
        End If
        If SuperTabControl2.SelectedTabIndex = 2 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            ewanalysis.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' This uses the same tab-to-dialog pattern as the analysis item. Tab 2 passes the guards but
    ''' only shows a notice and opens no dialog.
    ''' </summary>
    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click
        If SuperTabControl2.SelectedTabIndex = 0 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            conf.ShowDialog()
        End If

        If SuperTabControl2.SelectedTabIndex = 1 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            layconf.ShowDialog()
        End If
        If SuperTabControl2.SelectedTabIndex = 2 Then
            If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            MessageBox.Show("Each Way Confidence Test will be added shortly")
        End If
    End Sub

    ''' <summary>
    ''' Graphs need at least two entries, so Length &lt;= 1 is rejected. The unfinished check runs
    ''' before the length check. For example, a one-element array whose only entry is
    ''' winlosestring.unfin gets the 'Awaits Result' message rather than the not-enough-data one.
    ''' </summary>
    Private Sub ButtonItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem26.Click
        If SuperTabControl2.SelectedTabIndex = 0 Then
            If excelwinarray Is Nothing Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            If excelwinarray.Length <= 1 Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            graph.ShowDialog()
        End If

        If SuperTabControl2.SelectedTabIndex = 1 Then
            If excelwinarray Is Nothing Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            If excelwinarray.Length <= 1 Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            laygraph.ShowDialog()
        End If
        If SuperTabControl2.SelectedTabIndex = 2 Then
            If excelwinarray Is Nothing Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            If excelwinarray(0) = winlosestring.unfin Then
                MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
                Exit Sub
            End If
            If excelwinarray.Length <= 1 Then MessageBox.Show("There is not enough data to display a graph !") : Exit Sub
            ewgraph.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' The sequence, odds-frequency and drawdown items ignore the selected staking tab but keep the
    ''' same Nothing and first-entry guards.
    ''' </summary>
    Private Sub ButtonItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem27.Click
        If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
            Exit Sub
        End If
        seq.ShowDialog()
    End Sub

    Private Sub ButtonItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem29.Click
        If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
            Exit Sub
        End If
        oddsfreq.ShowDialog()
    End Sub

    Private Sub ButtonItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem30.Click
        If excelwinarray Is Nothing Then MessageBox.Show("No data to load !") : Exit Sub
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")
            Exit Sub
        End If
        drawdown.ShowDialog()
    End Sub
#End Region

#Region "Open Files Menu options"
    Private Sub ButtonItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem45.Click
        loadprevioustsmfile()
    End Sub

    Private Sub ButtonItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem46.Click
        loadpreviouscsvfile()
    End Sub

    Private Sub ButtonItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem47.Click
        loadprevioustxtfile()
    End Sub

    Private Sub ButtonItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem44.Click
        ' Rows.Count - 1 is taken as the number of data rows, so a result of 0 means there is
        ' nothing to save. With 4 rows, num is 3 and the current cell moves to row index 2, column
        ' 0, before savemastertableonly runs.
        Dim num As Integer = Ninput.Rows.Count() - 1
        If num = 0 Then MessageBox.Show("No Data to Save") : Exit Sub
        Ninput.CurrentCell = Ninput.Rows(num - 1).Cells(0)
        savemastertableonly()
    End Sub

    ''' <summary>
    ''' Opens the settings dialog that matches the staking tab: 0 opens systemsettings, 1 opens
    ''' laysystemsettings and 2 opens ewsettings. The handler has no Handles clause.
    ''' </summary>
    Private Sub ButtonItem56_Click(sender As Object, e As EventArgs)
        'settings changer
        If SuperTabControl2.SelectedTabIndex = 0 Then
            systemsettings.ShowDialog()
        End If
        If SuperTabControl2.SelectedTabIndex = 1 Then
            laysystemsettings.ShowDialog()
        End If
        If SuperTabControl2.SelectedTabIndex = 2 Then
            ewsettings.ShowDialog()
        End If
    End Sub

#End Region

#Region "Betfair Checks"
    ''' <summary>
    ''' DoEvents lets pending UI messages run before the checks. Selecting tab 2 shows a notice when
    ''' tsmlevel is 3 or 1. For level 1 and for the other levels, tab 2 forces both filter combos to
    ''' index 0 and disables them. Button6.PerformClick then re-runs that button's handler, but only
    ''' when a filter had actually been changed.
    ''' </summary>
    Private Sub SuperTabControl1_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl1.SelectedTabChanged
        Application.DoEvents()
        If SuperTabControl1.SelectedTabIndex = 2 And tsmlevel = 3 Then
            MessageBox.Show("You are using an Unregistered Version of RENTELIO. You can still use RENTELIO to automate Gruss Betting Assistant. You will be unable to place bets higher than £2 or $2. You will also be limited to being able to place 10 bets in one session. Please read the instructions fully before using !")
        ElseIf SuperTabControl1.SelectedTabIndex = 2 And tsmlevel = 1 Then
            MessageBox.Show("You are using an Advanced Version of RENTELIO. You can still use RENTELIO to automate Gruss Betting Assistant. You will be unable to place bets higher than £2 or $2. Please read the instructions fully before using !")
            If combofilter1.SelectedIndex <> 0 Or combofilter2.SelectedIndex <> 0 Then
                combofilter1.SelectedIndex = 0 : combofilter2.SelectedIndex = 0
                MessageBox.Show("When using Automated Betting - Filters must be turned off. RENTELIO will do this automatically now.")
                Button6.PerformClick()
            End If
            ' The combos are disabled on tab 2 even when both were already at index 0.
            combofilter1.Enabled = False : combofilter2.Enabled = False
        Else
            If SuperTabControl1.SelectedTabIndex = 2 Then
                If combofilter1.SelectedIndex <> 0 Or combofilter2.SelectedIndex <> 0 Then
                    combofilter1.SelectedIndex = 0 : combofilter2.SelectedIndex = 0
                    combofilter1.Enabled = False : combofilter2.Enabled = False
                    MessageBox.Show("When using Automated Betting - Filters must be turned off. RENTELIO will do this automatically now.")
                    Button6.PerformClick()
                End If
                combofilter1.Enabled = False : combofilter2.Enabled = False
            End If
        End If
        ' These last two lines run after the branches above. When betfair.con is True they disable
        ' the filters on every tab. When it is False they re-enable them only away from tab 2, so
        ' on tab 2 the state set above stays.
        If betfair.con Then combofilter1.Enabled = False : combofilter2.Enabled = False
        If betfair.con = False And SuperTabControl1.SelectedTabIndex <> 2 Then combofilter1.Enabled = True : combofilter2.Enabled = True
    End Sub

    ''' <summary>
    ''' Dutch mode allows only tab 0, so any other selection is pushed back to 0 before the save
    ''' logic runs. While firststart is set, the handler returns before writing backstart or calling
    ''' reload.
    ''' </summary>
    Private Sub SuperTabControl2_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl2.SelectedTabChanged
        Application.DoEvents()
        If SuperTabControl2.SelectedTabIndex <> 0 And dutchmode Then
            MessageBox.Show("Unable to Use Lay or Each Way Staking Plans when in Dutch Mode. Turn Off Dutch Mode First")
            SuperTabControl2.SelectedTabIndex = 0
        End If
        If firststart Then Exit Sub
        ' Each branch stores the tab index in back and My.Settings.backstart, so selecting tab 1
        ' saves backstart = 1. A failed save is retried once after a one-second sleep, and a
        ' second failure is swallowed. reload() runs in either case.
        If SuperTabControl2.SelectedTabIndex = 0 Then
            back = 0
            Try
                My.Settings.backstart = back
                My.Settings.Save()
            Catch
                Thread.Sleep(1000)
                Try
                    ' For tab 0 the retry writes the literal 0, which is the same value as back
                    ' here.
                    My.Settings.backstart = 0
                    My.Settings.Save()
                Catch
                End Try
            End Try
            reload()
        End If
        If SuperTabControl2.SelectedTabIndex = 1 Then
            back = 1
            Try
                My.Settings.backstart = back
                My.Settings.Save()
            Catch
                Thread.Sleep(1000)
                Try
                    My.Settings.backstart = back
                    My.Settings.Save()
                Catch
                End Try
            End Try
            reload()
        End If
        If SuperTabControl2.SelectedTabIndex = 2 Then
            back = 2
            Try
                My.Settings.backstart = back
                My.Settings.Save()
            Catch
                Thread.Sleep(1000)
                Try
                    My.Settings.backstart = back
                    My.Settings.Save()
                Catch
                End Try
            End Try
            reload()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' These tool windows open with Show and so are modeless, unlike the modal ShowDialog analysis
    ''' dialogs above.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        els.Show()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        oddsconverter.Show()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        dutchcalc.Show()
    End Sub

    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        newwinlose.ShowDialog()
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' The random form is reached through My.Forms, its default instance.
        My.Forms.random.ShowDialog()
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        calc.Show()
    End Sub

    Private Sub profilecombo1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles profilecombo1.SelectedIndexChanged
        Application.DoEvents()
        ' "Default" clears SettingsKey, so settings use the unkeyed values. The title then
        ' reflects tsmlevel: 2 gives Pro, 1 gives Advanced, 0 gives Basic, and any other value
        ' gives Unregistered.
        If profilecombo1.SelectedItem = "Default" Then
            My.Settings.SettingsKey = Nothing
            If tsmlevel = 2 Then
                Me.Text = "RENTELIO  Version 4.0 Dated " & datestring & " - Registered Mode = Pro"
            ElseIf tsmlevel = 1 Then
                Me.Text = "RENTELIO  Version 4.0 Dated " & datestring & " - Registered Mode = Advanced"
            ElseIf tsmlevel = 0 Then
                Me.Text = "RENTELIO  Version 4.0 Dated " & datestring & " - Registered Mode = Basic"
            Else
                Me.Text = "RENTELIO  Version 4.0 Dated " & datestring & " - Unregistered"
            End If
        Else
            ' A named profile becomes the SettingsKey, so later settings reads and saves go to
            ' that profile, and the title shows the profile name.
            My.Settings.SettingsKey = profilecombo1.SelectedItem
            Me.Text = "RENTELIO - " & profilecombo1.SelectedItem
        End If
        ' When doaction is False only the key and title change. Settings are neither re-read nor
        ' reapplied.
        If doaction = False Then Exit Sub
        ' Reload re-reads the persisted values under the key chosen above, and reloadspecial runs
        ' only after that re-read.
        My.Settings.Reload()
        reloadspecial()
    End Sub

End Class
