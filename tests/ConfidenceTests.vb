Imports RENTELIO.My

''' <summary>
''' "Confidence Test" on the Back and Lay tabs, and the profit histogram it opens.
''' </summary>
Public Class ConfidenceTests

    Private Shared ReadOnly Header As String = "Horse,odds,WinLose"
    Private Shared ReadOnly Three As String() = {"Alpha,2.5,1", "Bravo,4,L", "Charlie,3.2,L"}

    ''' <summary>A control of a form by its name.</summary>
    Private Shared Function Find(Of T As Control)(f As Form, name As String) As T
        Return Harness.AllControls(f).OfType(Of T)().First(Function(c) c.Name = name)
    End Function

    ''' <summary>
    ''' Opens "Confidence Test" from the menu, runs the given number of simulations and returns the
    ''' figures shown; with a plan given, it then opens that plan's histogram and gives its bars.
    ''' </summary>
    Private Shared Function Run(w As results, sims As Integer, Optional plan As String = Nothing, Optional bars As List(Of Double) = Nothing) As DataTable
        Dim shown As DataTable = Nothing
        Dim err As Exception = Nothing
        Harness.OnDialog = Sub(f)
                               Try
                                   Find(Of NumericUpDown)(f, "simulations").Value = sims
                                   Find(Of Button)(f, "ButtonX1").PerformClick()
                                   Dim grid = Find(Of DataGridView)(f, "DataGridView1")
                                   shown = grid.DataSource
                                   If plan IsNot Nothing Then
                                       grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = plan).Cells(0)
                                       ' The harness's timer waits while this runs, so a timer of its own reads
                                       ' and closes the histogram (or any error shown instead).
                                       Dim reader As New Timer With {.Interval = 50}
                                       AddHandler reader.Tick, Sub()
                                                                   For Each h As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                                       If h Is f OrElse Not h.Modal OrElse Not h.Visible Then Continue For
                                                                       If TypeOf h Is RENTELIO.carlograph AndAlso DirectCast(h, RENTELIO.carlograph).zg2.GraphPane.CurveList.Count > 0 Then
                                                                           Dim points = DirectCast(h, RENTELIO.carlograph).zg2.GraphPane.CurveList(0).Points
                                                                           For i = 0 To points.Count - 1
                                                                               bars.Add(points(i).Y)
                                                                           Next
                                                                       End If
                                                                       h.Close()
                                                                   Next
                                                               End Sub
                                       reader.Start()
                                       Find(Of Button)(f, "ButtonX2").PerformClick()
                                       reader.Dispose()
                                   End If
                               Catch ex As Exception
                                   err = ex
                               Finally
                                   Harness.OnDialog = Nothing
                                   f.Close()
                               End Try
                           End Sub
        GraphTests.Press(w, "ButtonItem21")
        If err IsNot Nothing Then Throw New Exception("Confidence test failed", err)
        Return shown
    End Function

    ''' <summary>The results grid's table for a plan (a few tables are named unlike their plans).</summary>
    Private Shared Function TableOf(ds As DataSet, plan As String) As DataTable
        Return ds.Tables(If(plan = "Dalembert", "D'Alembert", If(plan = "Lay % Up Down", "Lay UpDown", plan)))
    End Function

    ''' <summary>
    ''' Every ordering of three bets is loaded and updated on the tab, giving each plan's total
    ''' profit in the results grid and its bankrupt test; then the confidence test runs on the
    ''' original ordering. Each run's figures for all plans together must be those of one ordering,
    ''' the orderings must all turn up, the form's figures must follow from the lists, and the bets
    ''' and results must be as before.
    ''' </summary>
    Private Shared Sub Check(tab As Integer, plans As ArrayList, lists As Func(Of String, Object()), bust As Func(Of String, Boolean))
        Dim orders As New List(Of String())
        For Each a In Three
            For Each b In Three.Except({a})
                orders.Add({a, b, Three.Except({a, b}).Single()})
            Next
        Next
        Dim expected As New List(Of String)
        Dim w As results = Nothing
        For Each o In orders
            w = GraphTests.Loaded({Header}.Concat(o).ToArray(), tab)
            Dim ds As DataSet = w.DataGrid2.DataSource
            expected.Add(String.Join("|", plans.Cast(Of String).Select(Function(p) TableOf(ds, p).Rows.Cast(Of DataRow)().Sum(Function(r) CDbl(r("Profit"))).ToString("F2") & " " & bust(p))))
        Next
        w = GraphTests.Loaded({Header}.Concat(Three).ToArray(), tab)
        Dim before As DataSet = CType(w.DataGrid2.DataSource, DataSet).Copy()

        ' The shuffle seeds from the clock's millisecond, so runs within one millisecond repeat a
        ' swap; 300 runs see every ordering where 60 at times missed one.
        Const runs As Integer = 300
        Dim shown = Run(w, runs)

        Dim seen As New HashSet(Of Integer)
        For i = 0 To runs - 1
            Dim run As String = String.Join("|", plans.Cast(Of String).Select(Function(p) CDbl(lists(p)(0)(i)).ToString("F2") & " " & lists(p)(2)(i)))
            Assert.Contains(run, expected)
            seen.Add(expected.IndexOf(run))
        Next
        ' Every ordering whose figures differ turns up (the lay plans give two orderings alike).
        Assert.InRange(expected.Distinct().Count(), 5, 6)
        Assert.Equal(expected.Distinct().Count(), seen.Count)
        Assert.Equal(plans.Cast(Of String)(), shown.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        For Each r As DataRow In shown.Rows
            Dim t = CType(lists(r(0))(0), ArrayList).Cast(Of Single)().ToList()
            Dim b = CType(lists(r(0))(2), ArrayList).Cast(Of Boolean)().ToList()
            Assert.Equal(runs, r("Runs"))
            Assert.Equal(t.Average(), CDbl(r("Average Total Profit")), 0.01)
            Assert.Equal(t.Min(), r("Lowest Total Profit"))
            Assert.Equal(t.Max(), r("Highest Total Profit"))
            Assert.Equal(100.0 * t.Where(Function(x) x > 0).Count() / runs, CDbl(r("Runs in Profit %")), 0.01)
            Assert.Equal(100.0 * b.Where(Function(x) x).Count() / runs, CDbl(r("Bankrupt %")), 0.01)
        Next
        Assert.Equal({"Alpha", "Bravo", "Charlie"}, Module1.excelhorsearray)
        Dim after As DataSet = w.DataGrid2.DataSource
        For Each p As String In plans
            Assert.Equal(TableOf(before, p).Rows.Cast(Of DataRow)().Select(Function(r) r("Cum.Profit")), TableOf(after, p).Rows.Cast(Of DataRow)().Select(Function(r) r("Cum.Profit")))
        Next
    End Sub

    <Fact>
    Public Sub BackConfidenceTestRunsThePlansOverShuffledBets()
        Check(0, Module1.custombackplans, Function(p) MyProject.Forms.conf.planlists(p), Function(p) carlo.carlobackbankrupttest(p, False))
    End Sub

    <Fact>
    Public Sub LayConfidenceTestRunsThePlansOverShuffledBets()
        Check(1, Module1.customlayplans, Function(p) MyProject.Forms.layconf.planlists(p), Function(p) carlo.carlolaybankrupttest(p, False))
        MyProject.Forms.results.SuperTabControl2.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Two equal winning bets, with Dalembert staking its whole bank and Recovery Type 3 half of
    ''' its 200 (Bookies Bank V2's bank is 100): Dalembert is bankrupt in every run, Recovery Type 3
    ''' in none, and Dalembert's histogram counts every run.
    ''' </summary>
    <Fact>
    Public Sub BankruptFiguresAndHistogramFollowEachPlan()
        Harness.MainWindow()
        Dim per As Single = Module1.dalembertper, rt3 As Single = Module1.recthreepercent
        Try
            Module1.dalembertper = 100
            Module1.recthreepercent = 50
            Dim w = GraphTests.Loaded({Header, "Alpha,2,1", "Alpha,2,1"}, 0)
            ' Recovery Type 3's first stake of 100 is half its own bank (Bookies Bank V2's is 100).
            w.ListBox3.SelectedItem = "Recovery Type 3"
            Assert.Equal("Bankrupt = NO", w.bankrupt.Text)
            w.ListBox3.SelectedItem = "Level"
            Dim bars As New List(Of Double)

            Dim shown = Run(w, 5, "Dalembert", bars)

            Dim bust = shown.Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r(0)), Function(r) CSng(r("Bankrupt %")))
            Assert.Equal(100.0F, bust("Dalembert"))
            Assert.Equal(0.0F, bust("Recovery Type 3"))
            Assert.Equal(5.0, bars.Sum())
        Finally
            Module1.dalembertper = per
            Module1.recthreepercent = rt3
        End Try
    End Sub

    ''' <summary>Lay % Up Down's last-bet option with "&lt;LB&gt;" on whichever bet a run puts
    ''' first.</summary>
    <Fact>
    Public Sub LayUpDownLastBetMarkOnTheFirstBet()
        Dim w = GraphTests.Loaded({Header, "Alpha <LB>,2,L", "Bravo <LB>,3,L"}, 1)
        Module1.layupdownlb = True
        Try
            Dim shown = Run(w, 5)
            Assert.Equal(5, shown.Rows.Cast(Of DataRow)().First(Function(r) CStr(r(0)) = "Lay % Up Down")("Runs"))
        Finally
            Module1.layupdownlb = False
        End Try
    End Sub

    ''' <summary>
    ''' Fibonacci's totals over a winner at 4.25 and two losers lie 13 apart (the winner first or
    ''' last), so each of its 6 bars is 13/6 wide: the histogram still counts every run, the highest
    ''' total included.
    ''' </summary>
    <Fact>
    Public Sub HistogramCountsEveryRun()
        Dim w = GraphTests.Loaded({Header, "Alpha,4.25,1", "Bravo,4,L", "Charlie,3.2,L"}, 0)
        Dim bars As New List(Of Double)

        Run(w, 200, "Fibonacci", bars)

        Assert.Equal(200.0, bars.Sum())
    End Sub

    ''' <summary>
    ''' A run with "Level" not chosen, in a session where Level never ran, still records the
    ''' bankrupt test of the plans that are chosen.
    ''' </summary>
    <Fact>
    Public Sub RunWithoutLevelRecordsTheChosenPlans()
        GraphTests.Loaded({Header}.Concat(Three).ToArray(), 0)
        Dim plans As New ArrayList(Module1.custombackplans)
        Dim level As Single() = Module1.excellevelcumprofitarray
        Try
            Module1.custombackplans.Clear()
            Module1.custombackplans.Add("Fibonacci")
            Module1.excellevelcumprofitarray = Nothing
            Module1.bFibonacci.Clear()

            MyProject.Forms.conf.onerun()

            Assert.Equal({False}, Module1.bFibonacci.Cast(Of Boolean)())
        Finally
            Module1.custombackplans.Clear()
            Module1.custombackplans.AddRange(plans)
            Module1.excellevelcumprofitarray = level
        End Try
    End Sub

End Class
