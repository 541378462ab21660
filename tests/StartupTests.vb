''' <summary>
''' The main window as the program starts it, and its core job: "Update Results Table".
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub UpdateResultsTableRunsLevelPlanOnLoadedFile()
        Dim w As results = Harness.MainWindow()
        ' "Load Previous CSV File" (loadpreviouscsvfile) reads the file; then "Update Results Table".
        LoadBets("Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,1", "Best Mate,2.5,L")

        ' Level start bank 200 at 2% gives a stake of 4: a win pays 4 x (odds - 1), a loss costs 4.
        Dim level As DataTable = CType(w.DataGrid2.DataSource, DataSet).Tables("Level")
        Assert.Equal({4.0!, 4.0!, 4.0!, 4.0!}, level.Rows.Cast(Of DataRow).Select(Function(r) CSng(r("Stake"))).ToArray())
        Assert.Equal({18.0!, -4.0!, 12.0!, -4.0!}, level.Rows.Cast(Of DataRow).Select(Function(r) CSng(r("Profit"))).ToArray())
        Assert.Equal({218.0!, 214.0!, 226.0!, 222.0!}, level.Rows.Cast(Of DataRow).Select(Function(r) CSng(r("Cum.Profit"))).ToArray())
    End Sub

End Class
