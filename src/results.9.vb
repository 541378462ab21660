' Drives an automated betting session through a BettingAssistantCom COM object held in the betfair
' module, and shows its state on the results form. startgruss fills the sports tree, and the drag
' handlers fill the quick list with "startTime~eventName~eventId~exchangeId" entries.
' comtimer_Tick is the heartbeat. It stops the timer, updates the clocks, may run a results sweep
' and moves through the quick list according to betfair.wait. It calls showmarketcom to copy
' prices into betfair's shared arrays, the grid and, through gettime, the countdown. A chain of
' gates then decides whether to pick, record, place and check bets; most exits restart the timer,
' but the session-limit checks leave it stopped.
Imports BettingAssistantCom
Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one tree node per sport under a single root, each with a "Loading.." placeholder
    ''' child so it shows an expand sign. It first points the COM object's tabIndex at tablink's
    ''' value. It exits with a dialog if the connection flag is off or getSports throws, and the
    ''' tree is cleared only after the connection check passes.
    ''' </summary>
    Sub startgruss()


        If betfair.con = False Then
            customdia.desc.Text = "RENTELIO and Gruss is not currently connected. Unable to navigate markets."
            customdia.ShowDialog()
            Exit Sub
        End If

        tree.Nodes.Clear()
        Dim cnt As Integer = 0
        Dim selectcount As Integer = 0

        betfair.ba.tabIndex = Convert.ToInt32(tablink.Value)
        Dim sport As Application.BfSport
        Dim sportarray() As Object


        Try

            sportarray = betfair.ba.getSports()

        Catch
            customdia.desc.Text = "Unable to Connect"
            customdia.ShowDialog()

            Exit Sub
        End Try

        ' The root is index 0 and sports are appended in order, so cnt always equals the index of
        ' the node just added, and the placeholder lands on that node.
        tree.Nodes().Add("Betfair")
        For Each sport In sportarray
            Dim betsport As New TreeNode
            betsport.Text = sport.sport
            ' The sport id goes into both Name, which lets Nodes find the node by key, and Tag.
            betsport.Name = sport.sportId
            betsport.Tag = sport.sportId
            tree.Nodes(0).Nodes.Add(betsport)
            tree.Nodes(0).Nodes(cnt).Nodes.Add("Loading..")

            cnt = cnt + 1
        Next

    End Sub
    ''' <summary>
    ''' Reads the dropped data as a String; the dummy string only supplies the String type. The text
    ''' "multi" expands the events under eventdrag, keeping only entries that are markets. Any other
    ''' text is added to the list unchanged.
    ''' </summary>
    Private Sub quick_DragDrop1(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs) Handles quick.DragDrop
        Dim str1 As String = "dummy"
        Dim str As String = CType(e.Data.GetData(str1.GetType), String)

        If str = "multi" Then

            Dim eventarray() As Object
            eventarray = betfair.ba.getEvents(eventdrag)
            Dim bfevent As Application.BfEvent
            For Each bfevent In eventarray
                If bfevent.isMarket = True Then
                    ' Field order matters, because comtimer_Tick splits on "~" and parses field 0
                    ' as the start time.
                    str = bfevent.startTime & "~" & bfevent.eventName & "~" & bfevent.eventId & "~" & bfevent.exchangeId
                    quick.Items.Add(str)
                Else

                End If

            Next
        Else
            quick.Items.Add(str)
        End If


        ' Selecting the first item when none is selected makes quick.SelectedItem non-empty, so
        ' comtimer_Tick takes its quick-list branch.
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then
                quick.SelectedIndex = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only text drags are accepted, matching the String read in the DragDrop handler.
    ''' </summary>
    Private Sub quick_DragEnter1(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.DragEventArgs) Handles quick.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the market view. If reading marketId throws, it shows a connection warning and
    ''' exits. It also exits when the two market ids differ or markettext is unset, and the shared
    ''' arrays then keep their previous contents. Otherwise it loads prices into betfair's arrays,
    ''' the grid, the market flags and the matched total, and then calls gettime.
    ''' </summary>
    Sub showmarketcom()


        Try
            betfair.bamarketid = betfair.ba.marketId
            betlabel.Visible = False
        Catch
            betlabel.Visible = True
            betlabel.Text = "Connection Lost to Gruss - Check Internet Status"
            connection.Value = False
            If connection.Value = True Then
                connectiontext.BackColor = Color.Green
                connectiontext.ForeColor = Color.White
            Else
                connectiontext.BackColor = Color.Red
                connectiontext.ForeColor = Color.Black
            End If
            Exit Sub
        End Try

        If betfair.tsmmarketid <> Nothing And betfair.tsmmarketid <> betfair.bamarketid Then
            betlabel.Visible = True
            betlabel.Text = "GRUSS BA is displaying a different market than that in RENTELIO. Please re-select desired market in RENTELIO"
            Exit Sub

        End If

        If betfair.markettext = Nothing Then

            Exit Sub
        End If

        Dim selectarray() As Object
        ' getPrices sits outside the Try, so an exception here reaches comtimer_Tick instead of
        ' being swallowed.
        selectarray = betfair.ba.getPrices()

        Dim selectd As Application.Price

        Try

            ' The three arrays are resized to the price count and share one index per selection.
            ' An empty result gives empty arrays; selectarray(0) then throws, and the empty Catch
            ' skips straight to the label and gettime.
            ReDim betfair.selectarray(selectarray.Length - 1)
            ReDim betfair.backoddsarray(selectarray.Length - 1)
            ReDim betfair.layoddsarray(selectarray.Length - 1)

            Dim tablelayout As New DataTable
            tablelayout.Columns.Add("Selection", GetType(String))
            tablelayout.Columns.Add("Back", GetType(Single))
            tablelayout.Columns.Add("Lay", GetType(Single))
            Dim pos As Integer = 0

            ' The loop stops at the first Nothing entry, so later slots keep their default values.
            For Each selectd In selectarray
                If selectd Is Nothing Then
                    Exit For
                End If
                betfair.selectarray(pos) = selectd.selection
                betfair.backoddsarray(pos) = selectd.backOdds1

                betfair.layoddsarray(pos) = selectd.layOdds1
                Dim row As DataRow = tablelayout.NewRow
                ' The row is added before it is filled; the values still reach the table because
                ' row is the same object.
                tablelayout.Rows.Add(row)

                row("Selection") = betfair.selectarray(pos)
                row("Back") = betfair.backoddsarray(pos)
                row("Lay") = betfair.layoddsarray(pos)

                pos = pos + 1

            Next
            ' The scroll position is saved before rebinding and restored only if it is still
            ' within range, so the per-tick refresh does not jump the grid back to the top. A
            ' value of -1 means no row was displayed.
            Dim scrollpos As Integer = market.FirstDisplayedScrollingRowIndex
            If scrollpos = -1 Then
                scrollpos = 0
            End If

            Dim mysource As New BindingSource
            mysource.DataSource = tablelayout.DefaultView
            market.DataSource = mysource
            If scrollpos < market.RowCount Then market.FirstDisplayedScrollingRowIndex = scrollpos
            ' The colours are set by column index, so they rely on the column order Selection,
            ' Back, Lay.
            market.Columns(0).DefaultCellStyle.BackColor = Color.White
            market.Columns(1).DefaultCellStyle.BackColor = Color.LightBlue
            market.Columns(2).DefaultCellStyle.BackColor = Color.Pink


            Dim selectdg As BettingAssistantCom.Application.Price
            ' Market-wide in-play, suspended and closed states are taken from the first price
            ' entry only. Closed counts as suspended, which comtimer_Tick uses to skip betting.
            selectdg = selectarray(0)

            If selectdg Is Nothing Then
                Exit Sub
            End If

            If selectdg.inPlay = True Then
                timeoff.BackColor = Color.Green
                timeoff.ForeColor = Color.White
                betfair.marketinplay = True



            Else
                timeoff.BackColor = Color.White
                timeoff.ForeColor = Color.Black
                betfair.marketinplay = False
            End If

            If selectdg.suspended = True Or selectdg.closed = True Then
                betfair.marketsuspended = True

            Else

                betfair.marketsuspended = False
            End If

            betfair.markettotalmatched = 0

            ' totalMatched is summed over every entry. A Nothing entry throws here and the empty
            ' Catch leaves a partial sum.
            For Each selectdg In selectarray

                betfair.markettotalmatched = betfair.markettotalmatched + selectdg.totalMatched

            Next
        Catch
        End Try


        ' This runs even when the price block failed, so the label and countdown still update on
        ' each refresh.
        marketdata.Text = "Market = " & betfair.markettext

        gettime()


    End Sub
    ''' <summary>
    ''' Computes secondstilloff as markettimeoff minus now, e.g. off at 14:00:00 and now 13:58:30
    ''' gives 90. The value is negative once the off time passes and turns the box red. If the
    ''' assignment throws, 0 is stored, and comtimer_Tick treats 0 as no countdown.
    ''' </summary>
    Sub gettime()
        Dim datenow As DateTime = Date.Now

        Dim date2 As DateTime = betfair.markettimeoff

        Dim diff As TimeSpan



        diff = date2 - datenow

        Try
            betfair.secondstilloff = diff.TotalSeconds
        Catch
            betfair.secondstilloff = 0
        End Try

        timeoff.Text = date2



        If betfair.secondstilloff < 0 Then

            seconds.BackColor = Color.Red
            seconds.ForeColor = Color.Black

        Else
            seconds.BackColor = Color.Blue
            seconds.ForeColor = Color.White

        End If

        seconds.Text = betfair.secondstilloff
    End Sub

    Private Sub comtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comtimer.Tick
        ' The timer is stopped first so a slow tick cannot overlap the next one; each exit below
        ' decides whether to restart it.
        comtimer.Stop()
        ' comrefresh is divided by 1000, e.g. 2000 shows as 2.
        comref.Value = betfair.comrefresh / 1000
        Dim datenow As DateTime = Date.Now
        Dim diff As TimeSpan
        diff = datenow - betfair.sessionstarttime

        Dim text As String = CStr(diff.ToString)
        Dim array() As String
        ' Splitting TimeSpan text on "." drops the fractional seconds, e.g. "01:02:03.4567890"
        ' becomes "01:02:03".
        array = Split(text, ".")
        timeconnected.Text = array(0)

        ' checkresults2 runs once per minute of session time: on the first tick whose
        ' second-of-minute is under 20. updatesweep blocks repeats until a tick at 20 or later
        ' clears it. With ticks at 5s and 12s it runs only at 5s. The label shows 60 minus the
        ' seconds, e.g. 45 gives 15.
        If updateref = True Then
            Dim totalseconds As Integer = diff.TotalSeconds Mod 60

            If totalseconds < 20 And updatesweep = False Then

                updatesweep = True
                checkresults2()
            ElseIf totalseconds < 20 And updatesweep = True Then

            Else
                updatesweep = False
            End If
            basset.sweeplabel.Text = "Next Result Sweep will occur in " & 60 - totalseconds & " N/A seconds"
        End If

        If quick.SelectedItem <> Nothing Then

            ' Mode 1: field 0 of the selected entry is its start time; text that is not a date
            ' falls back to now, giving 0.
            If betfair.wait = 0 Then 'wait for timeclock to reach zero before refreshing next market
                showmarketcom()
            ElseIf betfair.wait = 1 Then 'wait for market start before refreshing next market

                Dim textinfo() As String

                textinfo = Split(quick.SelectedItem, "~")

                Dim nowindex As Integer = quick.SelectedIndex
                Dim listnumber As Integer = quick.Items.Count

                Dim datenow2 As DateTime = Date.Now
                Dim date1 As DateTime = datenow2
                If IsDate(textinfo(0)) Then date1 = textinfo(0)


                Dim diff2 As TimeSpan

                diff2 = date1 - datenow2

                Try
                    betfair.secondstilloff = diff2.TotalSeconds
                Catch
                    betfair.secondstilloff = 0
                End Try

                If betfair.secondstilloff < 0 Then

                    ' nowindex is always below the count for a selected item. At the last item,
                    ' setting index + 1 throws and the Catch keeps the current item, e.g. index 2
                    ' of 3 stays 2.
                    If nowindex < listnumber Then
                        Try
                            quick.SelectedIndex = nowindex + 1
                        Catch
                            quick.SelectedIndex = nowindex

                        End Try
                    End If

                    ' After advancing, the tick refreshes and restarts without reaching the
                    ' betting steps. showmarketcom may overwrite secondstilloff through gettime.
                    showmarketcom()
                    comtimer.Start()
                    Exit Sub
                Else
                    showmarketcom()
                End If
            ElseIf betfair.wait = 2 Then 'wait until the market is suspended

            ElseIf betfair.wait = 3 Then 'wait until a certain gap before market starts
                Dim textinfo() As String


                Dim nowindex As Integer = quick.SelectedIndex
                Dim listnumber As Integer = quick.Items.Count


                Try

                    If nowindex < listnumber Then

                        textinfo = Split(quick.Items(nowindex + 1), "~")
                    End If

                    Dim date1 As DateTime = textinfo(0)
                    Dim datenow2 As DateTime = Date.Now


                    Dim diff2 As TimeSpan

                    diff2 = date1 - datenow2

                    Try
                        betfair.secondstilloff = diff2.TotalSeconds
                    Catch
                        betfair.secondstilloff = 0
                    End Try

                    If betfair.secondstilloff < betfair.spec Then

                        quick.SelectedIndex = nowindex + 1
                        showmarketcom()
                        comtimer.Start()
                        Exit Sub
                    Else
                        showmarketcom()
                    End If
                Catch
                    showmarketcom()

                End Try
            Else
                showmarketcom()
            End If
        Else
            showmarketcom()
        End If

        ' Each session limit is off when it is 0. Reaching a limit leaves comtimer stopped, so
        ' ticking resumes only when something else starts it.
        If betfair.session1temp >= session1 And session1 <> 0 Then
            betlabel.Visible = True
            betlabel.Text = "Number of Winners = " & betfair.session1temp & ". Session Stopped. The session will restart when you reset the session manually."
            comtimer.Stop()
            Exit Sub
        End If

        If betfair.session2temp >= session2 And session2 <> 0 Then
            betlabel.Visible = True
            betlabel.Text = "Number of Losing Bets in a Row = " & betfair.session2temp & ". Session Stopped. The session will reset when you reset the session manually."
            comtimer.Stop()
            Exit Sub
        End If

        If betfair.session3temp >= session3 And session3 <> 0 Then
            betlabel.Visible = True
            betlabel.Text = "Total Number of Bets = " & betfair.session3temp & ". Session Stopped. The session will restart when you reset the session manually."
            comtimer.Stop()
            Exit Sub
        End If

        If betfair.sessionprofit >= session4 And session4 <> 0 Then
            betlabel.Visible = True
            betlabel.Text = "Total Session Profit = " & betfair.sessionprofit & ". Session Stopped as profit target reached. The session will restart when you reset the session manually."
            comtimer.Stop()
            Exit Sub
        End If

        ' Stop loss compares with <=, e.g. session5 = -50 stops at a profit of -50 or lower.
        If betfair.sessionprofit <= session5 And session5 <> 0 Then
            betlabel.Visible = True
            betlabel.Text = "Total Session Profit = " & betfair.sessionprofit & ". Session Stopped as stoploss is reached. The session will restart when you reset the session manually."
            comtimer.Stop()
            Exit Sub
        End If

        ' The hour window is inclusive, e.g. 9 to 17 allows 9:00 through 17:59. Outside it the
        ' timer keeps running but no betting step runs.
        If timecon = True Then
            If timecon2 <= Int(Date.Now.Hour) And Int(Date.Now.Hour) <= timecon3 Then

            Else
                comtimer.Start()
                Exit Sub
            End If
        End If
        ' The two texts checked in the ElseIf branches are showmarketcom's warnings; matching them
        ' keeps those warnings on screen, and any other text is cleared.
        If SuperTabControl2.SelectedTabIndex = 2 Then
            betlabel.Visible = True
            betlabel.Text = "Can not use Each Way Staking Plans. Change Staking Plan Selection"
            comtimer.Start()
            Exit Sub
        ElseIf betlabel.Text = "Connection Lost to Gruss - Check Internet Status" Then

        ElseIf betlabel.Text = "GRUSS BA is displaying a different market than that in RENTELIO. Please re-select desired market in RENTELIO" Then

        Else

            betlabel.Visible = False
            betlabel.Text = Nothing
        End If


        ' selectarray stays Nothing until showmarketcom has loaded prices once; until then only
        ' pending results are checked.
        If betfair.selectarray Is Nothing Then
            If betfair.betplaced = True Then
                checkresults()
            End If


            comtimer.Start()
            Exit Sub

        ElseIf betfair.betinprogress = False And betfair.selectarray.Length > 0 Then

            If betsystem = 0 Then


            ElseIf betsystem = 1 Then
                'run bet automatically selecting the favourite
                'system 1

                betfair.betsystemfav()

            ElseIf betsystem = 2 Then
                'run bet automatically and searching for occurence of word in market catalog
                'system 2

                betfair.betsystemsearchforstring()

            ElseIf betsystem = 3 Then
                'run bet automatically based upon odds

                'system 3

                betfair.betsystemoddsbased()

            ElseIf betsystem = 4 Then
                'run greytrap staking system

                'system 4

                betfair.rungreytrap()
            ElseIf betsystem = 5 Then
                'run bet automatically on build plan

                'system 5

                betfair.runbuildfav()
            ElseIf betsystem = 6 Then

            ElseIf betsystem = 7 Then

                betfair.getexcelselection()
            ElseIf betsystem = 8 Then

                betfair.multiplebets()

            Else


            End If
        End If

        If betfair.finalselectlist Is Nothing Then 'If no bets end up being placed, then selectlist will never be emptied and will still be nothing

            If betfair.betplaced = True Then
                checkresults()
            End If

            comtimer.Start()
            Exit Sub

        End If

        ' Suspended or closed markets are skipped. The hasupdated1 True with hasupdated2 False
        ' combination is the same one that triggers placebets below, so here the pending
        ' master-table row is deleted instead of being placed.
        If betfair.marketsuspended = True Then
            If betfair.betplaced = True Then
                checkresults()
            End If

            If betfair.hasupdated1 = True And betfair.hasupdated2 = False Then
                betlabel.Text = "Deleting last bet from the records......"
                betfair.deletelastentry()
                If detlog = True Then
                    betfair.savelog("Bet had been initially placed but subsequently deleted due to a failure. Market is now suspended. Current bet needs to be deleted. Last entry in Master Table deleted")
                End If
                betlabel.Visible = False
            End If
            comtimer.Start()
            Exit Sub
        End If

        ' Betting continues only if matchcheck is off or the total matched exceeds matchamount,
        ' e.g. 800 against 1000 skips the tick.
        If matchcheck = True And betfair.markettotalmatched > matchamount Then

        ElseIf matchcheck = False Then

        Else
            If betfair.betplaced = True Then
                checkresults()
            End If

            comtimer.Start()
            Exit Sub

        End If

        If betfair.checkrunners(False) = False Then

            If betfair.betplaced = True Then
                checkresults()
            End If
            comtimer.Start()
            Exit Sub
        End If

        ' With inplayc off, in-play markets are skipped.
        If betfair.inplayc = False And betfair.marketinplay = True Then
            If betfair.betplaced = True Then
                checkresults()
            End If
            comtimer.Start()
            Exit Sub
        End If

        If betfair.betinprogress = False Then

            If betfair.checkregistered(tsmlevel, False) = True Then
                comtimer.Start()
                Exit Sub

            End If

        End If


        ' A secondstilloff of exactly 0 skips this step. Betting starts once the countdown falls
        ' below autotimingx, e.g. 60 with 45s left proceeds, and any negative value also passes.
        If betfair.betinprogress = False And betfair.hasupdated1 = False Then

            If betfair.secondstilloff <> 0 Then
                If autotimingx > betfair.secondstilloff Then 'if betfair.secondstilloff is less than autotiming, then start to excecute bets if enabled


                    If betfair.checkifmatch(False) = False Then 'will only run with disable out to zero price from selectarray (i.e. win odds only here)
                        comtimer.Start()
                        Exit Sub
                    End If
                    Dim initialodds As Double = 0
                    Try


                        ' Tab 0 takes back odds and tab 1 lay odds at excelrow. An index outside
                        ' the arrays ends the tick through the Catch, while any other tab leaves
                        ' the odds at 0.
                        If SuperTabControl2.SelectedTabIndex = 0 Then

                            initialodds = betfair.backoddsarray(betfair.excelrow)
                            betfair.initialodds = initialodds
                        ElseIf SuperTabControl2.SelectedTabIndex = 1 Then

                            initialodds = betfair.layoddsarray(betfair.excelrow)
                            betfair.initialodds = initialodds
                        End If

                    Catch
                        comtimer.Start()
                        Return
                    End Try

                    betfair.updatemastertablestage1(betfair.selectstring, initialodds, winlosestring.unfin) 'winlosestring.unfin is the string for a bet that has been placed before the results are updated.
                Else 'if betfair.secondstilloff is not below autotimingx, keep counting down to the market

                    comtimer.Start()

                    Exit Sub
                End If

            End If

        End If



        ' Stage 1 is recorded but stage 2 is not, so the bets are now placed.
        If betfair.hasupdated1 = True And betfair.hasupdated2 = False Then
            Call placebets()

        End If

        If betfair.betplaced = True Then
            ' A failed result check is reported in a message box so the tick still reaches the
            ' restart.
            Try
                checkresults()
            Catch ex As Exception

                MessageBox.Show("Error checking for a result. The exception message is - " & ex.Message)
            End Try

            If bettimer = True Then

                ' When the bet clock reaches betlimit, the bet is closed in the master table with
                ' bettimerstring, the bet details are reset and betclock is disabled.
                If betfair.betlength >= betlimit Then

                    betfair.updatemastertablestage3(bettimerstring)
                    Call resetbetdets()
                    betclock.Enabled = False

                End If

            End If

        End If

        ' Normal end of a tick: the timer is restarted for the next cycle.
        comtimer.Start()


    End Sub



End Class
