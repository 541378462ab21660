Imports RENTELIO.My

''' <summary>
''' Graphs ▸ "Cumulative Total" on the Back and E/W tabs: each curve against the results grid.
''' </summary>
Public Class GraphTests

    ''' <summary>
    ''' A header and ten bets, so every full-length curve drawn from them has ten points and the
    ''' "2nd Half" check below expects bets 5 to 10.
    ''' </summary>
    Public Shared ReadOnly Bets As String() = {"Horse,odds,WinLose", "Alpha,2.5,1", "Bravo,4,L", "Charlie,3.2,2", "Delta,6,1", "Echo,2.1,L",
        "Foxtrot,5,3", "Golf,1.8,1", "Hotel,7.5,L", "India,3,1", "Juliet,4.4,4"}

    ''' <summary>Loads the rows as "Load RENTELIO/CSV File" does, updates the results on the given tab.</summary>
    Public Shared Function Loaded(rows As String(), tab As Integer) As results
        ' MainWindow calls Watch, which empties Answers and clears OnDialog, so anything queued
        ' for this load must come after this call.
        Dim w As results = Harness.MainWindow()
        ' The tab is chosen before the file is opened, because the results are updated on the tab
        ' that is selected.
        w.SuperTabControl2.SelectedTabIndex = tab
        w.combofilter1.SelectedIndex = 0
        w.combofilter2.SelectedIndex = 0
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllLines(path, rows)
        ' Answers the first dialog that OpenFromPath shows by pressing its Yes button; the harness
        ' closes the dialog instead if it has no such button.
        Harness.Answers.Enqueue("Yes")
        w.OpenFromPath(path)
        Return w
    End Function

    ''' <summary>Clicks a menu item of a form by its name, as the user does.</summary>
    Public Shared Sub Press(f As Form, name As String)
        ' Items are gathered from every tool strip on the form, including those nested in other
        ' controls.
        Dim items As New List(Of ToolStripItem)
        For Each s As ToolStrip In Harness.AllControls(f).OfType(Of ToolStrip)()
            items.AddRange(All(s.Items))
        Next
        ' First throws if no item has the name. Clicking an item that opens a modal dialog returns
        ' only after that dialog closes, so any OnDialog action must be set before this call.
        items.First(Function(i) i.Name = name).PerformClick()
    End Sub

    ''' <summary>
    ''' Depth-first walk: each item is listed before the items of its own drop-down, so submenu
    ''' items are found however deep they sit.
    ''' </summary>
    Private Shared Function All(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Dim found As New List(Of ToolStripItem)
        For Each i As ToolStripItem In items
            found.Add(i)
            If TypeOf i Is ToolStripDropDownItem Then found.AddRange(All(DirectCast(i, ToolStripDropDownItem).DropDownItems))
        Next
        Return found
    End Function

    ''' <summary>The points of each curve, by curve label.</summary>
    Private Shared Function Curves(zg As ZedGraph.ZedGraphControl) As Dictionary(Of String, Double(,))
        Dim d As New Dictionary(Of String, Double(,))
        For Each c As ZedGraph.CurveItem In zg.GraphPane.CurveList
            ' Row i holds point i, with X in column 0 and Y in column 1. A curve with no points
            ' gives an array with no rows.
            Dim p(c.Points.Count - 1, 1) As Double
            For i = 0 To c.Points.Count - 1
                p(i, 0) = c.Points(i).X : p(i, 1) = c.Points(i).Y
            Next
            ' A second curve with the same label replaces the first.
            d(c.Label.Text) = p
        Next
        Return d
    End Function

    ''' <summary>Point x of a curve is bet x and its y is that row's Cum.Profit in the results grid.</summary>
    Private Shared Sub SameAsGrid(points As Double(,), table As DataTable, first As Integer)
        For i = 0 To points.GetLength(0) - 1
            Assert.Equal(first + i, points(i, 0))
            ' Rows are zero-based while bets count from one, so row first+i-1 is used. For
            ' example, first = 5 and i = 0 check x = 5 against row 4. Values are compared to 3
            ' decimal places.
            Assert.Equal(CDbl(table.Rows(first + i - 1)("Cum.Profit")), points(i, 1), 3)
        Next
    End Sub

    <Fact>
    Public Sub BackGraphDrawsEachChosenPlansCumulativeTotals()
        Dim w = Loaded(Bets, 0)
        Dim all, level2ndhalf As Dictionary(Of String, Double(,))
        Dim width As Integer = MySettings.Default.blinewidth
        ' The harness timer runs this on the modal graph dialog, so all and level2ndhalf are
        ' filled before Press below returns.
        Harness.OnDialog = Sub(f)
                               Dim g = DirectCast(f, RENTELIO.graph)
                               Press(g, "ButtonItem1")
                               g.Button2.PerformClick()
                               all = Curves(g.zg1)
                               Press(g, "ButtonItem2")
                               g.CheckedListBox1.SetItemChecked(0, True)
                               g.ComboBox1.SelectedIndex = 6
                               g.linewidth.Value = 3
                               g.Button2.PerformClick()
                               level2ndhalf = Curves(g.zg1)
                               g.Close()
                           End Sub
        Press(w, "ButtonItem26")

        Dim ds As DataSet = w.DataGrid2.DataSource
        Assert.Equal(Module1.custombackplans.Cast(Of String)(), all.Keys)
        For Each plan In all.Keys
            Assert.Equal(10, all(plan).GetLength(0))
            ' The grid names Dalembert's table "D'Alembert".
            SameAsGrid(all(plan), ds.Tables(If(plan = "Dalembert", "D'Alembert", plan)), 1)
        Next
        ' "2nd Half" of 10 bets is bets 5 to 10, for the one plan left checked.
        Assert.Equal({"Level"}, level2ndhalf.Keys)
        Assert.Equal(6, level2ndhalf("Level").GetLength(0))
        SameAsGrid(level2ndhalf("Level"), ds.Tables("Level"), 5)
        ' Setting the line width to 3 on the dialog must be stored in the saved setting; the
        ' earlier value is put back so later tests start from it.
        Assert.Equal(3, MySettings.Default.blinewidth)
        MySettings.Default.blinewidth = width
    End Sub

    <Fact>
    Public Sub EachWayGraphDrawsLevelAndCombinedInTheBackGraphSettings()
        Dim w = Loaded(Bets, 2)
        Dim both As Dictionary(Of String, Double(,))
        Dim colour As System.Drawing.Color = Module1.backcolour
        Harness.OnDialog = Sub(f)
                               Dim g = DirectCast(f, RENTELIO.ewgraph)
                               Press(g, "ButtonItem1")
                               g.Button2.PerformClick()
                               both = Curves(g.zg1)
                               Module1.backcolour = System.Drawing.Color.Yellow
                               g.Close()
                           End Sub
        Press(w, "ButtonItem26")

        Dim ds As DataSet = w.DataGrid2.DataSource
        Assert.Equal({"EW Level", "EW Combined"}, both.Keys)
        SameAsGrid(both("EW Level"), ds.Tables("EW Level"), 1)
        SameAsGrid(both("EW Combined"), ds.Tables("EW Combined"), 1)
        ' Closing the dialog must copy Module1.backcolour into the saved back graph colour, which
        ' is why the colour is changed just before Close.
        Assert.Equal(System.Drawing.Color.Yellow.ToArgb(), MySettings.Default.bgraphcolour.ToArgb())
        MySettings.Default.bgraphcolour = colour
        Module1.backcolour = colour
        ' Every test shares one main window, so it goes back to the Back tab.
        w.SuperTabControl2.SelectedTabIndex = 0
    End Sub

End Class
