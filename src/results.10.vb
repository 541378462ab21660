' Partial form that settles bets via the BettingAssistantCom application object ba, keeps running
' session statistics, opens markets picked from the quick list and builds the finalselectlist
' selection list from grid edits or CSV files. checkresults settles the single bet held in betref.
' checkresults2 sweeps globalwinlose, reads a bet reference out of the matching globalhorse text,
' settles each finished bet in place, then calls betfair.copyglobal and reload. Both stop comtimer
' while they work and share the counters session1temp (wins), session2temp (current losing run),
' session3temp (bets) and sessionprofit. The CSV loaders append to finalselectlist and rebind the
' selections grid to the whole accumulated list.
Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settles the bet in betref and lastbetexchangeid by its status and profitAndLoss. A void
    ''' status deletes the last record. A positive result records a win and a negative one a loss.
    ''' Exactly zero only shows "Not Available", so the bet is checked again on a later tick. The
    ''' timer is stopped first so a tick cannot start another check while the COM call is running.
    ''' </summary>
    Public Sub checkresults()
        Try
            comtimer.Stop()
            Dim bde As BettingAssistantCom.Application.BetDetail

            ' While a check is pending the poll runs every 5000 ms. Void, win and loss restore
            ' comrefresh. The zero-result path leaves 5000, so an unsettled bet is retried five
            ' seconds after the restart below.
            If comtimer.Interval <> 5000 Then
                comtimer.Interval = 5000
            End If
            bde = ba.getBet(betref, lastbetexchangeid)
            ' A betStatus of "V" is treated as void. The last stored entry is removed instead of
            ' being given a result.
            If bde.betStatus = "V" Then
                betlabel.Visible = True
                betlabel.Text = "Last bet has been made void. Deleting last bet from the records......"

                deletelastentry()
                comtimer.Interval = comrefresh
                If detlog = True Then
                    betfair.savelog("Bet declared void. Last Entry deleted.")
                End If
                betlabel.Visible = False

                Exit Sub
            End If


            ' A profit of exactly zero is read as not yet settled, and no record or counter
            ' changes.
            If bde.profitAndLoss = 0 Then
                Result.Text = "Not Available"
            ElseIf bde.profitAndLoss > 0 Then
                Result.Text = "Won"

                Try
                    ' The selected tab picks the win marker stored by updatemastertablestage2:
                    ' autowinx for tab 0, autowinx2 for any other tab.
                    If SuperTabControl2.SelectedTabIndex = 0 Then
                        Call updatemastertablestage2(autowinx)
                    Else
                        Call updatemastertablestage2(autowinx2)
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error has occured at point 1- " & ex.ToString)

                End Try

                Call resetbetdets()

                ' A savetype of 0 skips saving and a positive value autosaves after each settled
                ' bet. A negative value also skips saving.
                If savetype = 0 Then
                ElseIf savetype > 0 Then
                    betfair.autosavingsub()
                End If
                ' A win adds one to wins and bets and resets the losing run to zero.
                session1temp = session1temp + 1
                session2temp = 0
                session3temp = session3temp + 1
                sessionbets.Text = session3temp
                ' Strike rate is wins divided by bets as a percentage, rounded to 2 places. For
                ' example, 3 wins in 8 bets gives 100 / 8 * 3 = 37.5, shown as "37.5%".
                ' session3temp has just been incremented, so the divisor here is at least 1.
                sessionstrike.Text = CStr(Math.Round(100 / session3temp * session1temp, 2)) & "%"
                ' Profit is summed without rounding on this path. checkresults2 rounds the running
                ' total to 2 decimals.
                sessionprofit = sessionprofit + bde.profitAndLoss
                session.Text = CStr(sessionprofit)
                comtimer.Interval = comrefresh
            Else
                Result.Text = "Lost"

                Try
                    If SuperTabControl2.SelectedTabIndex = 0 Then
                        Call updatemastertablestage2(autolosex)
                    Else
                        Call updatemastertablestage2(autolosex2)
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error has occured at point 2- " & ex.ToString)

                End Try

                Call resetbetdets()
                If savetype = 0 Then
                ElseIf savetype > 0 Then
                    Call betfair.autosavingsub()
                End If
                ' On a loss the win count is left as it is, and the losing run and bet count each
                ' grow by one.
                session1temp = session1temp
                session2temp = session2temp + 1
                session3temp = session3temp + 1
                sessionbets.Text = session3temp
                sessionstrike.Text = CStr(Math.Round(100 / session3temp * session1temp, 2)) & "%"
                sessionprofit = sessionprofit + bde.profitAndLoss
                session.Text = CStr(sessionprofit)
                comtimer.Interval = comrefresh

            End If
            comtimer.Start()
        Catch ex As Exception
            comtimer.Start()

        End Try
    End Sub
    ''' <summary>
    ''' Walks every globalwinlose entry that is unfinished or equal to bettimerstring and settles it
    ''' from the bet reference embedded in globalhorse at the same index. globalhorse must therefore
    ''' have at least as many elements as globalwinlose.
    ''' </summary>
    Public Sub checkresults2()

        ' Until the results array exists there is nothing to sweep.
        If globalwinlose Is Nothing Then
            Exit Sub
        End If
        Dim whichbet As String
        Dim betfound As Boolean = True
        Dim searchmax As Integer
        Dim tempstring, subset2 As String
        Dim lookup1, stopper As Integer
        Try
            comtimer.Stop()
            whichbet = Nothing
            Dim bde As BettingAssistantCom.Application.BetDetail

            'first find relevant bet.
            searchmax = 0
            For searchmax = 0 To UBound(globalwinlose)
                betfound = True

                If globalwinlose(searchmax) = winlosestring.unfin Or globalwinlose(searchmax) = bettimerstring Then
                    ' The <LB>, <SS> and <WD> markers are stripped so that the "<BR" tag holding
                    ' the bet reference can be found by position.
                    tempstring = globalhorse(searchmax)
                    tempstring = tempstring.Replace("<LB>", "")
                    tempstring = tempstring.Replace("<SS>", "")
                    tempstring = tempstring.Replace("<WD>", "")

                    ' InStr is 1-based and returns 0 when the text is absent. lookup1 marks the
                    ' '<' of "<BR" and stopper marks the first '>'.
                    lookup1 = InStr(tempstring, "<BR")
                    stopper = InStr(tempstring, ">")
                    ' If another tag closes before "<BR", everything up to that first '>' is cut
                    ' once and both positions are found again. For example, "<X>name<BR123>" gives
                    ' stopper 3 and lookup1 8, and the cut leaves "name<BR123>" with lookup1 5 and
                    ' stopper 11.
                    If stopper < lookup1 Then
                        tempstring = tempstring.Remove(0, stopper)
                        lookup1 = InStr(tempstring, "<BR")
                        stopper = InStr(tempstring, ">")
                    End If
                    If lookup1 > 0 Then
                        Try
                            ' The 1-based lookup1 equals the 0-based index of '<' plus 1, so the
                            ' reference starts at lookup1 + 2, after "<BR". Its length runs to
                            ' just before '>', which is stopper - lookup1 - 3. For "name<BR123>",
                            ' Substring(7, 3) gives "123".
                            subset2 = tempstring.Substring(lookup1 + 2, (stopper - lookup1 - 3))
                            whichbet = subset2
                        Catch ex As Exception
                            ' A malformed tag that makes Substring throw is queried as bet
                            ' reference "0".
                            subset2 = "0"
                            whichbet = subset2
                        End Try

                    Else
                        ' Without a "<BR" tag there is no reference, so the entry is not queried.
                        betfound = False

                    End If

                    ' Reaching the current bet while it is still unfinished ends the whole sweep.
                    ' Entries after it wait for a later sweep.
                    If whichbet = betref And globalwinlose(searchmax) = winlosestring.unfin Then
                        comtimer.Start()
                        Exit Sub
                    End If

                    If betfound = True Then

                        bde = ba.getBet(whichbet, lastbetexchangeid)
                        ' Void status takes no separate action here. The entry is judged by
                        ' profitAndLoss alone.
                        If bde.betStatus = "V" Then
                        End If

                        ' A zero result leaves the entry as it is, so the next sweep picks it up
                        ' again.
                        If bde.profitAndLoss = 0 Then

                        ElseIf bde.profitAndLoss > 0 Then

                            Try
                                If SuperTabControl2.SelectedTabIndex = 0 Then
                                    ' The marker is written straight into globalwinlose, with tab
                                    ' 0 choosing autowinx as in checkresults. copyglobal then runs
                                    ' with the updated array.
                                    globalwinlose(searchmax) = autowinx
                                Else
                                    globalwinlose(searchmax) = autowinx2
                                End If


                                Call betfair.copyglobal()

                            Catch ex As Exception
                                MessageBox.Show("Error has occured at point result sweep - " & ex.ToString)

                            End Try
                            session1temp = session1temp + 1
                            session2temp = 0
                            session3temp = session3temp + 1
                            sessionbets.Text = session3temp
                            sessionstrike.Text = CStr(Math.Round(100 / session3temp * session1temp, 2)) & "%"
                            ' The running profit is rounded to 2 decimals and stored as Single
                            ' after every settled bet.
                            sessionprofit = CSng(Math.Round(sessionprofit + bde.profitAndLoss, 2))
                            session.Text = CStr(sessionprofit)
                            ' The display is reloaded and pending UI messages are processed after
                            ' each settled bet, so results appear one at a time during a long
                            ' sweep.
                            Call reload()
                            Application.DoEvents()
                        Else
                            Try
                                If SuperTabControl2.SelectedTabIndex = 0 Then
                                    globalwinlose(searchmax) = autolosex
                                Else
                                    globalwinlose(searchmax) = autolosex2
                                End If
                                Call betfair.copyglobal()

                            Catch ex As Exception
                                MessageBox.Show("Error has occured at point results sweep 2- " & ex.ToString)

                            End Try
                            session1temp = session1temp
                            session2temp = session2temp + 1
                            session3temp = session3temp + 1
                            sessionbets.Text = session3temp
                            sessionstrike.Text = CStr(Math.Round(100 / session3temp * session1temp, 2)) & "%"
                            sessionprofit = CSng(Math.Round(sessionprofit + bde.profitAndLoss, 2))
                            session.Text = CStr(sessionprofit)
                            Call reload()
                            Application.DoEvents()
                        End If
                    End If
                End If

            Next
            comtimer.Start()
        Catch ex As Exception
            ' After a failure the display is still reloaded so that entries settled before the
            ' error are shown, and polling resumes.
            Call reload()

            comtimer.Start()
        End Try

    End Sub
    ''' <summary>
    ''' Each quick item holds four "~"-separated fields: off time, market text, the id passed to
    ''' getEvents and kept as tsmmarketid, and the exchange id. An item with fewer than four fields
    ''' fails before the Try below is reached.
    ''' </summary>
    Private Sub quick_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles quick.SelectedIndexChanged

        If quick.SelectedIndex = -1 Then
            Exit Sub
        End If
        Dim arr As String() = Split(quick.SelectedItem, "~")
        Dim moff As String
        Dim mtext As String
        Dim eidfromlist As String
        Dim midx As Integer
        Dim Ef As Object()
        Dim Pf As Object()
        Dim Pno As BettingAssistantCom.Application.Price
        moff = arr(0)
        eidfromlist = arr(2)
        mtext = arr(1)
        midx = arr(3)
        ' The market is opened only when the first event returned for this id has eventId 0. The
        ' one-second sleeps block the UI thread.
        Ef = ba.getEvents(CInt(eidfromlist))
        Threading.Thread.Sleep(1000)
        Dim events As BettingAssistantCom.Application.BfEvent = Ef(0)
        If events.eventId = 0 Then
            Try
                markettimeoff = moff
                markettext = mtext
                tsmmarketid = eidfromlist
                marketexchangeid = midx

                ' After opening, prices are read up to five times, one second apart, until the
                ' first price carries this market's id. A match simply stops the polling, and the
                ' worst case waits about seven seconds in all.
                ba.openMarket(tsmmarketid, marketexchangeid)

                Pf = ba.getPrices()

                Pno = Nothing
                Pno = Pf(0)
                If Pno.marketId = tsmmarketid Then
                Else

                    Threading.Thread.Sleep(1000)
                    Pf = ba.getPrices()
                    Pno = Pf(0)
                    If Pno.marketId = tsmmarketid Then

                    Else
                        Threading.Thread.Sleep(1000)
                        Pf = ba.getPrices()
                        Pno = Pf(0)
                        If Pno.marketId = tsmmarketid Then

                        Else
                            Threading.Thread.Sleep(1000)
                            Pf = ba.getPrices()
                            Pno = Pf(0)
                            If Pno.marketId = tsmmarketid Then

                            Else
                                Threading.Thread.Sleep(1000)
                                Pf = ba.getPrices()
                                Pno = Pf(0)
                                If Pno.marketId = tsmmarketid Then

                                Else
                                    Threading.Thread.Sleep(1000)

                                End If
                            End If
                        End If
                    End If
                End If


            Catch
                ' Any failure while opening or reading prices is reported only through betlabel.
                betlabel.Text = "Unable to load market data...Trying again..."


            End Try


            Threading.Thread.Sleep(1000)
        End If

    End Sub
    ''' <summary>
    ''' Steps to the next quick item, which fires the selection handler and opens that market. With
    ''' nothing selected (-1), it moves to the first item. At the last item it does nothing.
    ''' </summary>
    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click
        Dim selecteditems As Integer = quick.SelectedIndex
        Dim maxitems As Integer = quick.Items.Count - 1

        If selecteditems < maxitems Then
            quick.SelectedIndex = selecteditems + 1
        End If
    End Sub

    ''' <summary>
    ''' Steps to the previous quick item. At the first item, or with nothing selected, it does
    ''' nothing.
    ''' </summary>
    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click
        Dim selecteditems As Integer = quick.SelectedIndex

        If selecteditems > 0 Then
            quick.SelectedIndex = selecteditems - 1
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds finalselectlist from the first column of every grid row after an edit, replacing
    ''' the previous list.
    ''' </summary>
    Private Sub selections_CellEndEdit1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles selections.CellEndEdit
        Dim rowcount, rtcounter, rt2counter As Integer
        Dim drv As DataRow
        Dim tbl As DataTable
        If selections.Rows.Count > 1 Then

            ' Count - 2 leaves out the new-row placeholder. For example, 3 data rows plus the
            ' placeholder give Count 4 and an upper bound of 2, which is three slots. The loop
            ' leaves once all slots are filled, so the placeholder is never read.
            rowcount = selections.Rows.Count - 2
            ReDim finalselectlist(rowcount)
            rt2counter = 0

            Dim row2 As DataGridViewRow
            For Each row2 In Me.selections.Rows
                Try

                    finalselectlist(rt2counter) = row2.Cells(0).Value
                    rt2counter = rt2counter + 1
                    If rt2counter > UBound(finalselectlist) Then
                        Exit For
                    End If
                Catch
                    ' A cell that cannot be read is stored as "No Data", keeping one slot for each
                    ' row.
                    finalselectlist(rt2counter) = "No Data"
                    rt2counter = rt2counter + 1
                    If rt2counter > UBound(finalselectlist) Then
                        Exit For
                    End If
                End Try

            Next row2
            totalentries.Text = finalselectlist.Length


            tbl = New DataTable
            tbl.Columns.Add("Selection Text", GetType(String))
            rtcounter = 0
            For rtcounter = 0 To UBound(finalselectlist)
                drv = tbl.NewRow
                tbl.Rows.Add(drv)
                drv("Selection Text") = finalselectlist(rtcounter)
            Next

        Else
            ' With only the placeholder row left, the list is cleared and the count reads "Zero".
            finalselectlist = Nothing
            totalentries.Text = "Zero"
        End If
    End Sub

    Private Sub tablink_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tablink.ValueChanged
        ' This only warns while connected. The new tab value is kept.
        If con = True Then
            MessageBox.Show("Disconnect from Gruss before changing the linked tab page")
        End If
    End Sub

    ''' <summary>
    ''' Refills quick from quickbackup. The empty Catch also covers a quickbackup that was never
    ''' set. Selecting the first item when none is selected fires the selection handler, which may
    ''' open that market.
    ''' </summary>
    Private Sub ResetQuickPickListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim qc1 As Integer
            If quickbackup.Length > 0 Then
                quick.Items.Clear()
                qc1 = 0
                For qc1 = 0 To UBound(quickbackup)
                    quick.Items.Add(quickbackup(qc1))


                Next

                If quick.Items.Count > 0 Then
                    If quick.SelectedIndex = -1 Then
                        quick.SelectedIndex = 0

                    End If
                End If
            End If
        Catch

        End Try

    End Sub

    Private Sub comref_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comref.ValueChanged
        ' The value is in seconds. For example, 10 gives 10000 ms. comrefresh keeps it so that
        ' checkresults can return to it after its fixed 5000 ms check interval.
        comtimer.Interval = comref.Value * 1000
        comrefresh = comtimer.Interval
    End Sub
    ''' <summary>
    ''' Lets the user pick a CSV file, parses it with CSV2DataTableAdvanced using sepglobal and no,
    ''' and shows it. The first-column values are then appended to finalselectlist, and the grid is
    ''' rebound to the whole list.
    ''' </summary>
    Public Sub opencsvnormal(ByVal no As Integer)

        Dim oOpenFileDialog As New OpenFileDialog()

        Try


            oOpenFileDialog.AddExtension = True
            oOpenFileDialog.Multiselect = False
            oOpenFileDialog.Filter = "Text files (*.CSV)|*.CSV"

            Dim oResult As DialogResult = oOpenFileDialog.ShowDialog()

            If oResult = Windows.Forms.DialogResult.OK Then

                ' CheckFileExists and CheckPathExists are dialog options, both true by default.
                ' They make the dialog itself refuse missing files, so this test passes unless
                ' they were turned off.
                If oOpenFileDialog.CheckFileExists And oOpenFileDialog.CheckPathExists Then
                    Dim mypath As String
                    Dim mydt As System.Data.DataTable
                    mypath = oOpenFileDialog.FileName
                    mydt = CSV2DataTableAdvanced(mypath, sepglobal, no)
                    Dim source As BindingSource = New BindingSource
                    source.DataSource = mydt.DefaultView
                    selections.DataSource = source

                    If selections.Rows.Count > 1 Then
                        Dim rowcount, rtcounter As Integer
                        rowcount = selections.Rows.Count - 2

                        If finalselectlist Is Nothing Then
                            ReDim finalselectlist(rowcount)
                            rtcounter = 0


                        Else
                            Dim midsize As Integer
                            midsize = finalselectlist.Length
                            ' An existing list is grown and the new rows start just after it. For
                            ' example, 5 stored entries and 4 new rows give rowcount 3. The upper
                            ' bound becomes 3 + 5 = 8, and writing fills indexes 5 to 8.
                            ReDim Preserve finalselectlist(rowcount + finalselectlist.Length)
                            rtcounter = midsize

                        End If

                        Dim row2 As DataGridViewRow
                        For Each row2 In Me.selections.Rows
                            Try

                                finalselectlist(rtcounter) = row2.Cells(0).Value
                                rtcounter = rtcounter + 1
                                If rtcounter > UBound(finalselectlist) Then
                                    Exit For
                                End If
                            Catch
                                finalselectlist(rtcounter) = "No Data"
                                rtcounter = rtcounter + 1
                                If rtcounter > UBound(finalselectlist) Then
                                    Exit For
                                End If
                            End Try

                        Next row2
                        totalentries.Text = finalselectlist.Length
                        If finalselectlist Is Nothing Then
                            Dim tbl As System.Data.DataTable = New System.Data.DataTable
                            tbl.Columns.Add("Selection Text", GetType(String))
                            selections.DataSource = tbl.DefaultView
                        Else

                            ' The grid is rebound to a single-column table of the whole
                            ' accumulated list, so earlier files' selections stay visible
                            ' alongside the new ones.
                            Dim tbl As New DataTable
                            tbl.Columns.Add("Selection Text", GetType(String))
                            Dim rtcounter2 As Integer
                            rtcounter2 = 0
                            For rtcounter2 = 0 To UBound(finalselectlist)
                                Dim rt As DataRow = tbl.NewRow
                                tbl.Rows.Add(rt)
                                rt("Selection Text") = finalselectlist(rtcounter2)
                            Next

                            selections.DataSource = tbl.DefaultView

                        End If

                    End If

                End If
            End If

        Catch
            ' Any failure while parsing, binding or appending ends in this one message.
            MessageBox.Show("Unable to Load File")
        End Try

    End Sub
    ''' <summary>
    ''' Works like opencsvnormal but parses with CSV2FormGenie using look. The rebinding below also
    ''' runs when the file produced no data rows, so the grid then shows the earlier list or an
    ''' empty table.
    ''' </summary>
    Public Sub opencsv(ByVal look As String)

        Dim oOpenFileDialog As New OpenFileDialog()

        Try


            oOpenFileDialog.AddExtension = True
            oOpenFileDialog.Multiselect = False
            oOpenFileDialog.Filter = "Text files (*.CSV)|*.CSV"

            Dim oResult As DialogResult = oOpenFileDialog.ShowDialog()

            If oResult = Windows.Forms.DialogResult.OK Then

                If oOpenFileDialog.CheckFileExists And oOpenFileDialog.CheckPathExists Then
                    Dim mypath As String
                    Dim mydt As System.Data.DataTable
                    mypath = oOpenFileDialog.FileName
                    mydt = CSV2FormGenie(mypath, sepglobal, look)
                    Dim source As BindingSource = New BindingSource
                    source.DataSource = mydt.DefaultView
                    selections.DataSource = source

                    If selections.Rows.Count > 1 Then
                        Dim rowcount, rtcounter As Integer
                        rowcount = selections.Rows.Count - 2

                        If finalselectlist Is Nothing Then
                            ReDim finalselectlist(rowcount)
                            rtcounter = 0


                        Else
                            Dim midsize As Integer
                            midsize = finalselectlist.Length
                            ' As in opencsvnormal, new values are appended after the existing
                            ' entries and nothing is replaced.
                            ReDim Preserve finalselectlist(rowcount + finalselectlist.Length)
                            rtcounter = midsize

                        End If

                        Dim row2 As DataGridViewRow
                        For Each row2 In Me.selections.Rows
                            Try

                                finalselectlist(rtcounter) = row2.Cells(0).Value
                                rtcounter = rtcounter + 1
                                If rtcounter > UBound(finalselectlist) Then
                                    Exit For
                                End If
                            Catch
                                finalselectlist(rtcounter) = "No Data"
                                rtcounter = rtcounter + 1
                                If rtcounter > UBound(finalselectlist) Then
                                    Exit For
                                End If
                            End Try

                        Next row2
                        totalentries.Text = finalselectlist.Length

                    End If

                    ' With no list yet, an empty single-column table keeps the grid's layout.
                    If finalselectlist Is Nothing Then
                        Dim tbl As System.Data.DataTable = New System.Data.DataTable
                        tbl.Columns.Add("Selection Text", GetType(String))
                        selections.DataSource = tbl.DefaultView
                    Else

                        Dim tbl As New DataTable
                        tbl.Columns.Add("Selection Text", GetType(String))
                        Dim rtcounter2 As Integer
                        rtcounter2 = 0
                        For rtcounter2 = 0 To UBound(finalselectlist)
                            Dim rt As DataRow = tbl.NewRow
                            tbl.Rows.Add(rt)
                            rt("Selection Text") = finalselectlist(rtcounter2)
                        Next

                        selections.DataSource = tbl.DefaultView


                    End If

                End If
            End If

        Catch
            MessageBox.Show("Unable to Load File")
        End Try

    End Sub

    Private Sub Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Register.Click
        key.ShowDialog()
    End Sub
    Private Sub Upgradetsm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Upgradetsm.Click
        upgrade.ShowDialog()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        ' The settings dialog follows the selected tab: 0 opens systemsettings, 1 opens
        ' laysystemsettings and 2 opens ewsettings. Other tabs open nothing.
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
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        changefilters.ShowDialog()
    End Sub

    ''' <summary>
    ''' Show opens this window without blocking the form, unlike the ShowDialog calls around it.
    ''' </summary>
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        index.Show()
    End Sub

    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        napstats.Show()
    End Sub

    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        about.ShowDialog()
    End Sub

    ''' <summary>
    ''' The three load items each call their own loader for tsm, csv and txt files.
    ''' </summary>
    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        loadprevioustsmfile()
    End Sub

    Private Sub ButtonItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem17.Click
        loadpreviouscsvfile()
    End Sub

    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        loadprevioustxtfile()
    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        quicksaveas()
    End Sub

    ''' <summary>
    ''' The export items hand bets or plans to exportcsv as CSV or text.
    ''' </summary>
    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        exportcsv.exportcsvbets()
    End Sub

    Private Sub ButtonItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem22.Click
        exportcsv.exporttextbets()
    End Sub

    ''' <summary>
    ''' Saves only the master table, unlike the full save-as above.
    ''' </summary>
    Private Sub ButtonItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem23.Click
        savemastertableonly()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        importexport.ShowDialog()
    End Sub

    Private Sub ButtonItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem24.Click
        exportcsv.exportcsvplan()
    End Sub

    Private Sub ButtonItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem25.Click
        exportcsv.exportplantext()
    End Sub

End Class
