' Event handlers for the results form, in three groups. One handler loads a text file of
' selections into the selections grid and into the shared array betfair.finalselectlist. Three
' handlers pass a mode word to opencsv. Five handlers fetch events through
' betfair.ba.getEvents(13), keep those whose exchangeId and event-name substrings match a filter,
' and append them to the quick list as startTime~eventName~eventId~exchangeId strings. Each fetch
' handler first requires betfair.con, stops comtimer for the duration and drives the shared
' progress form, then restarts comtimer.
Imports System.Data
Imports System.Math
Imports BettingAssistantCom.Application
Imports DevComponents.DotNetBar
Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one .TXT file chosen by the user, parsed by CSV2DataTable with the shared separator
    ''' sepglobal, and keeps only the first column of each row.
    ''' </summary>
    Private Sub ButtonItem83_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem83.Click
        Dim a = New OpenFileDialog
        Dim result As DialogResult
        Try
            a.AddExtension = True
            a.Multiselect = False
            a.Filter = "Text files (*.TXT)|*.TXT"
            result = a.ShowDialog
            If result = Windows.Forms.DialogResult.OK Then
                If a.CheckFileExists And a.CheckPathExists Then
                    Dim file = a.FileName
                    Dim dt = CSV2DataTable(file, sepglobal)
                    Dim bs = New BindingSource
                    bs.DataSource = dt.DefaultView
                    selections.DataSource = bs
                    ' At least two grid rows are needed; with fewer, finalselectlist keeps
                    ' whatever it held before.
                    If selections.Rows.Count > 1 Then
                        ' The array gets Rows.Count - 1 slots. For example, 5 grid rows give count
                        ' 3 and indices 0..3, so four entries are copied and the fifth row is
                        ' never read.
                        Dim count As Int32 = selections.Rows.Count - 2
                        ReDim betfair.finalselectlist(count)
                        Dim x1 As Int32 = 0
                        ' Copies cell 0 of each row in order and leaves the loop once the last
                        ' slot has been filled.
                        For Each dr As DataGridViewRow In selections.Rows
                            Try
                                betfair.finalselectlist(x1) = (dr.Cells(0).Value)
                                x1 += 1
                                If x1 > UBound(betfair.finalselectlist) Then Exit For
                            Catch
                                ' If copying a cell throws, that slot gets "No Data" and the index
                                ' still advances, so later rows stay in step with their slots.
                                betfair.finalselectlist(x1) = "No Data"
                                x1 += 1
                                If x1 > UBound(betfair.finalselectlist) Then Exit For
                            End Try
                        Next

                        ' Shows the array length, which is Rows.Count - 1, not the number of rows
                        ' parsed from the file.
                        totalentries.Text = betfair.finalselectlist.Length

                        If betfair.finalselectlist Is Nothing Then
                            Dim dtb = New DataTable
                            dtb.Columns.Add("Selection Text", GetType(String))
                            selections.DataSource = dtb.DefaultView
                        Else
                            ' Rebinds the grid to a new one-column table built from the array. The
                            ' file's other columns and the uncopied rows disappear from view.
                            Dim dt12 = New DataTable
                            dt12.Columns.Add("Selection Text", GetType(String))
                            Dim r = 0
                            For r = 0 To UBound(betfair.finalselectlist)
                                Dim dr = dt12.NewRow
                                ' The row is attached to the table before its value is set, and
                                ' the assignment still reaches the table.
                                dt12.Rows.Add(dr)
                                dr("Selection Text") = betfair.finalselectlist(r)
                            Next
                            selections.DataSource = (dt12).DefaultView
                        End If


                    End If
                End If
            End If
        Catch
            ' Any exception in parsing, binding or copying ends here. finalselectlist may already
            ' have been resized or partly refilled by then.
            MessageBox.Show("Unable to Load File")
        End Try
    End Sub

    
    ''' <summary>
    ''' Each of these three buttons only forwards a fixed mode word to opencsv.
    ''' </summary>
    Private Sub ButtonItem93_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem93.Click
        opencsv("TOP")

    End Sub

    Private Sub ButtonItem94_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem94.Click
        opencsv("SAVE")
    End Sub

    Private Sub ButtonItem95_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem95.Click
        opencsv("DUTCH")
    End Sub

 ''' <summary>
 ''' Adds exchange 1 events whose names contain none of the listed tokens and for which checkirish
 ''' returns 0.
 ''' </summary>
 Private Sub ButtonItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem99.Click

        ' Nothing is fetched without a connection, and comtimer is left untouched on this early
        ' return.
        If betfair.con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Return
        End If

        ' Stopped so its ticks cannot run while Application.DoEvents pumps messages inside the
        ' loop. It is started again after the progress form closes.
        comtimer.Stop()

        Dim events() As Object = betfair.ba.getEvents(13)

        Dim pi1 As Int32 = 0
        Dim pi2 As Int32 = 0
        Dim ust As Int32 = 0
        Dim spi1 As Int32 = 0
        Dim spi3 As Int32 = 0
        Dim x15 As Int32 = 0
        Dim x9 As Int32 = 0
        Dim spi4 As Int32 = 0
        Dim x10 As Int32 = 0
        Dim spi2 As Int32 = 0
        Dim x11 As Int32 = 0
        Dim gb As Int32 = 0
        Dim x7 As Int32 = 0
        Dim x4 As Int32 = 0
        Dim x8 As Int32 = 0
        Dim x12 As Int32 = 0
        Dim x6 As Int32 = 0
        Dim x1 As Int32 = 0
        Dim x2 As Int32 = 0
        Dim spi5 As Int32 = 0
        Dim x13 As Int32 = 0
        Dim x3 As Int32 = 0
        Dim x14 As Int32 = 0
        Dim x5 As Int32 = 0

        progress.Show()
        Application.DoEvents()
        ' Maximum is events.Length - 1, floored at 0. With 10 events Maximum is 9, so the bar
        ' reaches 9 on the ninth step, and Increment keeps it at 9 on the tenth.
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' Each element of the returned Object array is cast to BfEvent, so any other element type
        ' throws here.
        For Each ev As BfEvent In events

            ' Only events with exchangeId 1 are examined. All others just advance the progress
            ' bar.
            If ev.exchangeId = 1 Then
                spi5 = betfair.checkirish(ev.eventName, 0)
                ' InStr returns 0 when the token is absent, so a zero means "not found". Matching
                ' is by substring, so "US" also matches a name containing "AUS".
                pi1 = InStr(ev.eventName, "Place")
                ust = InStr(ev.eventName, "US")
                pi2 = InStr(ev.eventName, "RF")
                spi1 = InStr(ev.eventName, "RSA")
                spi2 = InStr(ev.eventName, "FRA")
                spi3 = InStr(ev.eventName, "GER")
                x14 = InStr(ev.eventName, "TUR")
                x15 = InStr(ev.eventName, "UAE")
                x13 = InStr(ev.eventName, "SWE")
                spi4 = InStr(ev.eventName, "F/C")
                x9 = InStr(ev.eventName, "AvB")
                x10 = InStr(ev.eventName, "W/O")
                x11 = InStr(ev.eventName, "(Hcap)")
                gb = InStr(ev.eventName, "(5TBP)")
                x7 = InStr(ev.eventName, "(4TBP)")
                x12 = InStr(ev.eventName, "(Stall)")
                x4 = InStr(ev.eventName, "(Dist)")
                x8 = InStr(ev.eventName, "(OvE)")
                x6 = InStr(ev.eventName, "(NTF)")
                x2 = InStr(ev.eventName, "(CHL)")
                x1 = InStr(ev.eventName, "(Acca)")
                x3 = InStr(ev.eventName, "(Fav SP)")
                x5 = InStr(ev.eventName, "(SIN)")
                ' The event is kept only when every search result, including checkirish, is zero.
                If pi1 = 0 And pi2 = 0 And x9 = 0 And x15 = 0 And x13 = 0 And x2 = 0 And x12 = 0 And x1 = 0 And x4 = 0 And x6 = 0 And x14 = 0 And x10 = 0 And x11 = 0 And gb = 0 And x7 = 0 And x8 = 0 And ust = 0 And spi3 = 0 And spi2 = 0 And spi1 = 0 And spi4 = 0 And spi5 = 0 And x3 = 0 And x5 = 0 Then
                ' Duplicates are judged on this whole string. The same event listed again with a
                ' different start time would be added a second time.
                Dim s As String = ev.startTime & "~" & ev.eventName & "~" & ev.eventId & "~" & ev.exchangeId


                    ' quick is never cleared here, so results from earlier clicks remain and later
                    ' ones are appended.
                    If Not quick.Items.Contains(s) Then quick.Items.Add(s)
                End If

            End If

            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & progress.ProgressBar1.Value & "/" & events.Length

                ' Once the bar sits at Maximum this pauses 400 ms on every remaining step. With 10
                ' events that means a pause after both the ninth and the tenth.
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()

            Catch
                ' A failure while updating the progress display resets the bar to 0 and the loop
                ' carries on with the next event.
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0

            End Try
        Next

        ' Selects the first item only when nothing is selected yet, so an existing user selection
        ' is kept.
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
        End If
        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Same fetch as ButtonItem99, but the event name must contain "Place" and a shorter exclusion
    ''' list applies, with checkirish still required to return 0.
    ''' </summary>
    Private Sub ButtonItem100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem100.Click

        If betfair.con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Return
        End If

        comtimer.Stop()

        Dim events() As Object = betfair.ba.getEvents(13)

        Dim pi1 As Int32 = 0
        Dim pi2 As Int32 = 0
        Dim ust As Int32 = 0
        Dim spi1 As Int32 = 0
        Dim spi3 As Int32 = 0
        Dim x15 As Int32 = 0
        Dim x9 As Int32 = 0
        Dim spi4 As Int32 = 0
        Dim x3 As Int32 = 0
        Dim spi2 As Int32 = 0
        Dim x14 As Int32 = 0
        Dim x10 As Int32 = 0
        Dim x11 As Int32 = 0
        Dim x12 As Int32 = 0
        Dim x4 As Int32 = 0
        Dim x8 As Int32 = 0
        Dim x16 As Int32 = 0
        Dim x6 As Int32 = 0
        Dim x1 As Int32 = 0
        Dim x2 As Int32 = 0
        Dim spi5 As Int32 = 0
        Dim x7 As Int32 = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0
 
        For Each ev As BfEvent In events

            If ev.exchangeId = 1 Then
                spi5 = betfair.checkirish(ev.eventName, 0)
                pi1 = InStr(ev.eventName, "Place")
                ust = InStr(ev.eventName, "US")
                pi2 = InStr(ev.eventName, "RF")
                spi1 = InStr(ev.eventName, "RSA")
                spi2 = InStr(ev.eventName, "FRA")
                spi3 = InStr(ev.eventName, "GER")
                ' Unlike the other handler, "SIN" is searched without parentheses here, so it
                ' matches anywhere in the name.
                x7 = InStr(ev.eventName, "SIN")
                x15 = InStr(ev.eventName, "UAE")
                x14 = InStr(ev.eventName, "TUR")
                spi4 = InStr(ev.eventName, "F/C")
                x9 = InStr(ev.eventName, "AvB")
                x10 = InStr(ev.eventName, "W/O")
                x16 = InStr(ev.eventName, "SWE")

                ' pi1 <> 0 turns "Place" from an excluded token into a required one.
                If pi1 <> 0 And pi2 = 0 And x9 = 0 And x15 = 0 And x2 = 0 And x14 = 0 And x16 = 0 And x1 = 0 And x4 = 0 And x6 = 0 And x3 = 0 And x10 = 0 And x11 = 0 And x12 = 0 And x8 = 0 And ust = 0 And spi3 = 0 And spi2 = 0 And spi1 = 0 And spi4 = 0 And spi5 = 0 And x7 = 0 Then
                    Dim s As String = ev.startTime & "~" & ev.eventName & "~" & ev.eventId & "~" & ev.exchangeId


                    If Not quick.Items.Contains(s) Then quick.Items.Add(s)
                End If

            End If

            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & progress.ProgressBar1.Value & "/" & events.Length

                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()

            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0

            End Try
        Next

        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
        End If
        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Keeps exchange 1 events for which checkirish returns nonzero and whose names contain none of
    ''' "Place", "US", "RF", "RSA", "F/C", "AvB" or "W/O".
    ''' </summary>
    Private Sub ButtonItem101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem101.Click

        If betfair.con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Return
        End If

        comtimer.Stop()

        Dim events() As Object = betfair.ba.getEvents(13)

        Dim pi1 As Int32 = 0
        Dim pi2 As Int32 = 0
        Dim ust As Int32 = 0
        Dim spi1 As Int32 = 0
        Dim spi4 As Int32 = 0
        Dim x1 As Int32 = 0
        Dim x2 As Int32 = 0
        Dim spi3 As Int32 = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        For Each ev As BfEvent In events

            If ev.exchangeId = 1 Then
                spi3 = betfair.checkirish(ev.eventName, 0)
                pi1 = InStr(ev.eventName, "Place")
                ust = InStr(ev.eventName, "US")
                pi2 = InStr(ev.eventName, "RF")
                spi1 = InStr(ev.eventName, "RSA")
                spi4 = InStr(ev.eventName, "F/C")
                x1 = InStr(ev.eventName, "AvB")
                x2 = InStr(ev.eventName, "W/O")

                ' spi3 holds the checkirish result here, and it must be nonzero while every
                ' substring search must be zero.
                If pi1 = 0 And pi2 = 0 And ust = 0 And spi1 = 0 And spi4 = 0 And x1 = 0 And x2 = 0 And spi3 <> 0 Then
                    Dim s As String = ev.startTime & "~" & ev.eventName & "~" & ev.eventId & "~" & ev.exchangeId


                    If Not quick.Items.Contains(s) Then quick.Items.Add(s)
                End If

            End If

            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & progress.ProgressBar1.Value & "/" & events.Length

                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()

            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0

            End Try
        Next

        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
        End If
        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Same as ButtonItem101 except the name must contain "Place".
    ''' </summary>
    Private Sub ButtonItem102_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem102.Click

        If betfair.con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Return
        End If

        comtimer.Stop()

        Dim events() As Object = betfair.ba.getEvents(13)

        Dim pi1 As Int32 = 0
        Dim pi2 As Int32 = 0
        Dim ust As Int32 = 0
        Dim spi1 As Int32 = 0
        Dim spi4 As Int32 = 0
        Dim x1 As Int32 = 0
        Dim x2 As Int32 = 0
        Dim spi3 As Int32 = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        For Each ev As BfEvent In events

            If ev.exchangeId = 1 Then
                spi3 = betfair.checkirish(ev.eventName, 0)
                pi1 = InStr(ev.eventName, "Place")
                ust = InStr(ev.eventName, "US")
                pi2 = InStr(ev.eventName, "RF")
                spi1 = InStr(ev.eventName, "RSA")
                spi4 = InStr(ev.eventName, "F/C")
                x1 = InStr(ev.eventName, "AvB")
                x2 = InStr(ev.eventName, "W/O")
              
                ' Differs from ButtonItem101's condition only in requiring pi1 <> 0.
                If pi1 <> 0 And pi2 = 0 And ust = 0 And spi1 = 0 And spi4 = 0 And x1 = 0 And x2 = 0 And spi3 <> 0 Then
                    Dim s As String = ev.startTime & "~" & ev.eventName & "~" & ev.eventId & "~" & ev.exchangeId


                    If Not quick.Items.Contains(s) Then quick.Items.Add(s)
                End If

            End If

            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & progress.ProgressBar1.Value & "/" & events.Length

                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()

            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0

            End Try
        Next

        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
        End If
        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Looks at exchange 2 events instead, keeping names that contain "AUS" but neither "Place" nor
    ''' "AvB". checkirish is not consulted.
    ''' </summary>
    Private Sub ButtonItem103_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem103.Click

        If betfair.con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Return
        End If

        comtimer.Stop()

        Dim events() As Object = betfair.ba.getEvents(13)

        Dim pi1 As Int32 = 0
        Dim pi2 As Int32 = 0
        Dim pi3 As Int32 = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        For Each ev As BfEvent In events

            If ev.exchangeId = 2 Then

                pi1 = InStr(ev.eventName, "Place")
                pi2 = InStr(ev.eventName, "AUS")
                pi3 = InStr(ev.eventName, "AvB")

                ' pi2 is the "AUS" search and must be found. pi1 and pi3 must both be absent.
                If pi1 = 0 And pi3 = 0 And pi2 <> 0 Then
                    Dim s As String = ev.startTime & "~" & ev.eventName & "~" & ev.eventId & "~" & ev.exchangeId


                    If Not quick.Items.Contains(s) Then quick.Items.Add(s)
                    ' Unlike the other handlers, selection is forced to index 0 after each match,
                    ' which overrides any earlier selection.
                    If quick.Items.Count > 0 Then quick.SelectedIndex = 0
                End If
            End If

            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & progress.ProgressBar1.Value & "/" & events.Length

                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()

            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0

            End Try
        Next

        ' There is no final selection step here. A selection is set only when at least one event
        ' matched.
        progress.Close()
        comtimer.Start()

    End Sub

End Class
