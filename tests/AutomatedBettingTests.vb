Imports RENTELIO.My
Imports System.Reflection

''' <summary>
''' The "Automated Betting" tab driving the stand-in betting application: connecting, the market
''' lists and tree, the market grid, and the timer recording, placing and settling bets within the
''' licence.
''' </summary>
Public Class AutomatedBettingTests

    ''' <summary>The main window connected to a fresh stand-in, idle, with empty master table and selection list.</summary>
    Friend Shared Function Connected(Optional tab As Integer = 0) As results
        ' Connected toggles the connection off first whenever it is already on, so setting it true
        ' is always a change from false, even when an earlier test left the window connected. The
        ' timer is stopped at once so that polls happen only through Tick, never between a test's
        ' assertions.
        Dim w As results = Harness.MainWindow()
        w.SuperTabControl2.SelectedTabIndex = tab ' 0 back plans, 1 lay plans
        ' A new application object is made before connecting, so each test starts with that
        ' object's fresh markets and no bets from earlier tests.
        betfair.ba = New BettingAssistantCom.Application.ComClass
        If w.connection.Value Then w.connection.Value = False
        w.connection.Value = True
        w.comtimer.Stop()
        Handler(w, "ButtonItem41_Click") ' Clear Master Table Data
        betfair.resetbetdets()
        betfair.finalselectlist = Nothing
        ' These counters feed the session bet count and profit that the settling and licence tests
        ' assert from zero, so they are cleared along with the master table and selection list.
        betfair.session1temp = 0 : betfair.session2temp = 0 : betfair.session3temp = 0 : betfair.sessionprofit = 0
        Module1.betsystem = 0
        Module1.autotimingx = 100000
        Return w
    End Function

    ''' <summary>Opens a market as a pick from the Quick Pick List does.</summary>
    Friend Shared Sub OpenMarket(w As results, id As Integer)
        ' OpenMarket takes the first event for the id and writes a quick list item as
        ' "startTime~eventName~id~exchangeId", the same "~" layout the quick pick test splits.
        ' Clearing the list first makes index 0 this market, and setting SelectedIndex raises the
        ' selection change a user's pick would.
        Dim ev As BettingAssistantCom.Application.BfEvent = betfair.ba.getEvents(id)(0)
        w.quick.Items.Clear()
        w.quick.Items.Add(ev.startTime & "~" & ev.eventName & "~" & id & "~" & ev.exchangeId)
        w.quick.SelectedIndex = 0
    End Sub

    ''' <summary>One poll of the timer (comtimer's Tick).</summary>
    Friend Shared Sub Tick(w As results)
        ' After the handler runs, the timer is stopped again so that, whatever state the tick
        ' leaves it in, only the next explicit Tick polls.
        Handler(w, "comtimer_Tick")
        w.comtimer.Stop()
    End Sub

    Friend Shared Sub Handler(w As results, name As String)
        ' Handler calls a private instance event handler by name, passing the window as sender and
        ' EventArgs.Empty. A misspelled name makes GetMethod return Nothing and the Invoke fails.
        ' Handlers that need other event arguments, such as the tree click, are invoked
        ' separately.
        GetType(results).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w, {w, EventArgs.Empty})
    End Sub

    ''' <summary>The master table's entries, each as "name|odds|result".</summary>
    Private Function Entries(w As results) As String()
        ' Each row except the grid's placeholder new row becomes its cell values joined with "|",
        ' so one master table entry reads like "Arkle|2.5|" followed by its result string.
        Return w.Ninput.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    <Fact>
    Public Sub TimerRecordsPlacesAndSettlesABet()
        Dim w As results = Connected()
        Assert.True(betfair.con)
        OpenMarket(w, 1001)
        betfair.finalselectlist = {"Arkle"}
        betfair.setselectionstable()

        ' The first poll records the pick as an unfinished entry at its price and places the bet.
        ' The second poll settles it. Arkle wins at 2.5 with the capped stake of 2, so the profit
        ' is (2.5 - 1) × 2 = 3.
        Tick(w)
        Assert.Equal({"Arkle|2.5|" & winlosestring.unfin}, Entries(w))
        Assert.True(betfair.betplaced)
        Assert.Equal(betfair.betref, w.currentstatus.Text)
        ' The Level plan's stake is 4; an unregistered session stakes at most 2.
        Assert.Equal("4", w.nextstake2.Text)
        Assert.Equal("2", w.BetStake.Text)

        Tick(w)
        Assert.Equal({"Arkle|2.5|" & Module1.autowinx}, Entries(w))
        Assert.False(betfair.betplaced Or betfair.hasupdated1 Or betfair.betinprogress)
        Assert.Equal(1, betfair.session3temp)
        Assert.Equal(3.0!, betfair.sessionprofit)
        Assert.Equal("1", w.sessionbets.Text)
    End Sub

    <Fact>
    Public Sub OnTheLayTabTheBetIsALayAtTheLayPrice()
        ' Tab 1 holds the lay plans. The Finally block puts the tab back to 0 so that later tests,
        ' which get the same main window, work on the back plans again.
        Dim w As results = Connected(1)
        Try
            OpenMarket(w, 1001)
            betfair.finalselectlist = {"Red Rum"}
            Tick(w)
            Assert.Equal({"Red Rum|3.6|" & winlosestring.unfin}, Entries(w))
            Dim stake As Single = CSng(w.BetStake.Text)
            Assert.InRange(stake, 0.01!, 2.0!)
            Tick(w) ' Red Rum loses: the lay wins its stake
            Assert.Equal({"Red Rum|3.6|" & Module1.autowinx2}, Entries(w))
            ' A lay that wins gains the backer's stake, so the session profit equals the stake
            ' read from BetStake, whatever value within 0.01..2 it took.
            Assert.Equal(stake, betfair.sessionprofit)
        Finally
            w.SuperTabControl2.SelectedTabIndex = 0
        End Try
    End Sub

    <Fact>
    Public Sub VoidBetRemovesOnlyItsEntryAndReturnsToIdle()
        Dim w As results = Connected()
        ' The master table is built with the same three columns the window uses, with odds typed
        ' as Single, and bound through a BindingSource over the table's DefaultView. This is the
        ' shape the calculator tests unwrap. The preset Red Rum row shows that a void settles only
        ' its own entry.
        Dim t As New DataTable
        t.Columns.Add(Module1.hlabel) : t.Columns.Add("odds", GetType(Single)) : t.Columns.Add("WinLose")
        t.Rows.Add("Red Rum", 5.5, "1")
        w.Ninput.DataSource = New BindingSource With {.DataSource = t.DefaultView}
        OpenMarket(w, 1003)
        betfair.finalselectlist = {"Nijinsky"}

        Tick(w)
        Assert.Equal({"Red Rum|5.5|1", "Nijinsky|15|" & winlosestring.unfin}, Entries(w))
        Tick(w) ' the runner is void: its bet settles as void
        Assert.Equal({"Red Rum|5.5|1"}, Entries(w))
        Assert.False(betfair.betplaced Or betfair.hasupdated1 Or betfair.hasupdated2 Or betfair.betinprogress)
        ' A void bet adds nothing to the session bet count, so it does not count towards the ten
        ' bets of an unregistered session.
        Assert.Equal(0, betfair.session3temp)
        Tick(w) ' the market is closed now: nothing more goes
        Assert.Equal({"Red Rum|5.5|1"}, Entries(w))
    End Sub

    <Fact>
    Public Sub LicenceGateStopsAnUnregisteredSessionAfterTenBets()
        ' The gate figures assume licence level 3. The level is checked again at the end so that
        ' the Reset Last Bet loop is seen to leave it unchanged.
        Assert.Equal(3, Module1.tsmlevel)
        Dim w As results = Connected()
        betfair.session3temp = 9
        ' For level 3 the gate holds at 9 session bets and trips at 10. Levels 1 and 2 stay open
        ' even at 10. With False as the second argument, no message is seen.
        Assert.False(betfair.checkregistered(3, False))
        betfair.session3temp = 10
        Assert.True(betfair.checkregistered(3, False))
        Assert.False(betfair.checkregistered(1, False)) ' Advanced: the stake limit only
        Assert.False(betfair.checkregistered(2, False)) ' Pro
        Assert.Empty(Harness.Seen)

        ' Bets that end without a result from the application (Reset Last Bet) count as well.
        betfair.session3temp = 0
        OpenMarket(w, 1004)
        betfair.finalselectlist = {"Denman"}
        ' Each pass places a bet and then ends it with Reset Last Bet, which records it as an
        ' Assumed Loss. The timer is stopped again because that handler runs outside Tick. After
        ' ten such bets, the next poll places nothing.
        For i = 1 To 10
            Tick(w)
            Assert.True(betfair.betplaced)
            Handler(w, "ButtonItem58_Click") ' Reset Last Bet
            w.comtimer.Stop()
        Next
        Assert.Equal(10, Entries(w).Count(Function(e) e.EndsWith("|Assumed Loss")))
        Tick(w)
        Assert.False(betfair.hasupdated1)
        Assert.Equal(10, Entries(w).Length)
        Assert.Equal(3, Module1.tsmlevel)
    End Sub

    <Fact>
    Public Sub QuickPickListsSplitUkAndIrishWinMarkets()
        ' removecountry drops a trailing country in parentheses and leaves a name without one
        ' unchanged. checkirish returns nonzero for an Irish course and 0 for Ascot.
        Assert.Equal("Sea The Stars", betfair.removecountry("Sea The Stars (IRE)"))
        Assert.Equal("Frankel", betfair.removecountry("Frankel"))
        Assert.NotEqual(0, betfair.checkirish("Leopardstown 7f Hcap", 0))
        Assert.Equal(0, betfair.checkirish("Ascot 1m Hcap", 0))

        Dim w As results = Connected()
        w.quick.Items.Clear()
        Handler(w, "ButtonItem99_Click") ' UK Win (Horse Racing)
        ' Field 1 of each "~" separated item is the event name, so each list is compared by market
        ' name and in order.
        Assert.Equal({"Ascot 1m Hcap", "Newmarket 6f Mdn Stks", "Ascot 2m Stks"}, w.quick.Items.Cast(Of String).Select(Function(q) q.Split("~"c)(1)).ToArray())
        w.quick.Items.Clear()
        Handler(w, "ButtonItem101_Click") ' IRE Win (Horse Racing)
        Assert.Equal({"Leopardstown 7f Hcap"}, w.quick.Items.Cast(Of String).Select(Function(q) q.Split("~"c)(1)).ToArray())
        Assert.Equal(1005, betfair.tsmmarketid)
    End Sub

    <Fact>
    Public Sub TreeShowsSportsAndAClickedMarketFillsTheGrid()
        Dim w As results = Connected()
        w.tree.Nodes.Clear()
        ' startgruss fills the tree. Each node is expanded before its children are read, so lower
        ' levels are asserted only after the expansion has run.
        w.startgruss()
        Dim sports As TreeNode = w.tree.Nodes(0)
        Assert.Equal({"Horse Racing", "Horse Racing - Todays Card", "Greyhound Racing - Todays Card"}, sports.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        sports.Nodes(0).Expand()
        Dim gb As TreeNode = sports.Nodes(0).Nodes(0)
        Assert.Equal("GB", gb.Text)
        gb.Expand()
        gb.Nodes(1).Expand() ' Newmarket
        Dim race As TreeNode = gb.Nodes(1).Nodes(0)
        Assert.EndsWith("-Newmarket 6f Mdn Stks", race.Text)
        ' The tree click handler takes TreeNodeMouseClickEventArgs, so it is invoked directly with
        ' the tree as sender rather than through Handler's EventArgs.Empty.
        GetType(results).GetMethod("tree_NodeMouseClick1", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w, {w.tree, New TreeNodeMouseClickEventArgs(race, MouseButtons.Left, 1, 0, 0)})
        Assert.Equal("Market = " & race.Text, w.marketdata.Text)
        Assert.Equal({"Frankel", "Sea The Stars", "Dancing Brave", "Nijinsky"}, w.market.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
    End Sub

    <Fact>
    Public Sub ClickOnAMarketRunnerAddsItToTheSelectionList()
        Dim w As results = Connected()
        OpenMarket(w, 1001)
        ' The poll fills the market grid, so row 2 exists before the clicks.
        Tick(w)
        ' OnCellClick is protected, so reflection is used to raise the grid's CellClick. A click
        ' in column 1 and then in column 0 of row 2 leaves a single entry, Desert Orchid, in both
        ' the list and the selections grid.
        Dim click As MethodInfo = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        click.Invoke(w.market, {New DataGridViewCellEventArgs(1, 2)})
        click.Invoke(w.market, {New DataGridViewCellEventArgs(0, 2)})
        Assert.Equal({"Desert Orchid"}, betfair.finalselectlist)
        Assert.Equal("1", w.totalentries.Text)
        Assert.Equal("Desert Orchid", CStr(w.selections.Rows(0).Cells(0).Value))
    End Sub

End Class
