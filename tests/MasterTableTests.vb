Imports RENTELIO.My

''' <summary>
''' The Master Table's own jobs: saving it, the odds tools of "Editing Extras", and appending the
''' Secondary Table.
''' </summary>
Public Class MasterTableTests

    <Fact>
    Public Sub SaveMasterTableWritesEveryNamedRow()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        ' The second bet has an empty name, and the expected file holds only Red Rum and Desert
        ' Orchid, so a row without a name is left out of the saved master table.
        UserSteps.Enter(w, UserSteps.Bets("Red Rum,5.5,1", ",3.25,L", "Desert Orchid,4,L"))
        ' The notes are cleared so the saved file has no notes line before its header. The export
        ' settings are reset to a comma with the header applied.
        Module1.tsmnotes = Nothing : Module1.applytsmexport = True : Module1.exportsepno = 0 : Module1.exportsepglobal = ","
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RENTELIO")
        ' The path is set on SaveFileDialog1 in advance, and the queued "Save" answer accepts the
        ' dialog, so the file is written to this fresh temp path.
        w.SaveFileDialog1.FileName = path
        Harness.Answers.Enqueue("Save")
        MenuItem(w, "Save Master Table").PerformClick()
        Assert.Equal({"Horse,odds,WinLose", "Red Rum,5.5,1", "Desert Orchid,4,L"}, File.ReadAllLines(path))
    End Sub

    <Fact>
    Public Sub OddsToolsUnderAFilterChangeEachRunnersOwnOdds()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        ' Each menu caption maps to the function that gives the odds expected after that tool. The
        ' last entry stands for the percent dialog answered with -10, so odds x 0.9, e.g. Arkle 5
        ' -> 4.5.
        Dim tools As New Dictionary(Of String, Func(Of Double, Double)) From {
            {"Increase All Odds by 1 Tick", AddressOf Module1.addtick}, {"Decrease All Odds by 1 Tick", AddressOf Module1.minustick},
            {"Convert to Horse Racing Betfair SP", AddressOf w.converttobf}, {"Convert to Horse Racing Bookmaker SP", AddressOf w.converttosp},
            {"Adjust All Odds By......", Function(odds) odds * 0.9}}
        ' filterno6 is module state that other tests read, so it is saved here and put back in
        ' Finally.
        Dim filter As Single = Module1.filterno6
        Module1.filterno6 = 2.5 : Module1.dutchmode = False
        Try
            For Each tool In tools
                ' Each pass resets the tab and re-enters the bets, so every tool starts from the
                ' odds 2, 5 and 3.
                w.SuperTabControl2.SelectedTabIndex = 0
                UserSteps.Enter(w, UserSteps.Bets("Red Rum,2,1", "Arkle,5,L", "Desert Orchid,3,L"))
                w.combofilter1.SelectedIndex = 4 ' odds above 2.5
                w.Button6.PerformClick()
                ' Only Arkle (5) and Desert Orchid (3) pass the filter; Red Rum (2) does not, yet
                ' the check below still expects Red Rum's own odds to be changed.
                Assert.Equal({"Arkle", "Desert Orchid"}, Module1.excelhorsearray)
                ' The handler fills the percent dialog with -10, which matches the 0.9 factor in
                ' the table.
                Harness.OnDialog = Sub(f)
                                       CType(f, percent).percentbox.Text = "-10"
                                       CType(f, percent).ButtonX1.PerformClick()
                                   End Sub
                MenuItem(w, tool.Key).PerformClick()
                ' The master rows are keyed by name, which needs the names to be distinct; the
                ' three names here are.
                Dim master = w.Ninput.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToDictionary(Function(r) CStr(r.Cells(0).Value), Function(r) CDbl(r.Cells(1).Value))
                For Each bet In {"Red Rum|2", "Arkle|5", "Desert Orchid|3"}
                    Dim name As String = bet.Split("|"c)(0)
                    ' The expected value is rounded to 2 places and compared to 2 decimal places.
                    ' A row is found by its name, not its position, so each runner must get a
                    ' result from its own odds.
                    Assert.Equal(Math.Round(tool.Value(CDbl(bet.Split("|"c)(1))), 2), master(name), 2)
                Next
            Next
        Finally
            w.combofilter1.SelectedIndex = 0 : Module1.filterno6 = filter
        End Try
    End Sub

    <Fact>
    Public Sub FailedAppendLeavesTheMasterTable()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        UserSteps.Enter(w, UserSteps.Bets("Red Rum,5.5,1", "Arkle,3.25,L"))
        ' Secondary Table rows whose odds are no number.
        Clipboard.SetText("Mill House" & vbTab & "evens" & vbTab & "L" & vbCrLf & "Nijinsky" & vbTab & "two" & vbTab & "1" & vbCrLf)
        MenuItem(w, "Paste in OpenOffice Calc").PerformClick()
        ' Both pasted lines reach Input2 despite their odds; the grid's new row is not counted.
        Assert.Equal(2, w.Input2.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        MenuItem(w, "Append to Master Table").PerformClick()
        Assert.Contains(Harness.Seen, Function(s) s.Contains("Unable to copy over secondary data grid"))
        ' The same two names, in the same order, show that no part of the failed append was kept.
        Assert.Equal({"Red Rum", "Arkle"}, w.Ninput.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)))
    End Sub

End Class
