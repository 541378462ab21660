Imports RENTELIO.My

''' <summary>
''' "Export Selected Staking Plan Results to CSV": the chosen plan's whole results table.
''' </summary>
Public Class PlanExportTests
    Implements IDisposable

    ''' <summary>Back to the Back tab, where the other tests start.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.results.SuperTabControl2.SelectedTabIndex = 0
        ' DoEvents lets the queued work from the tab change finish before the next test uses the
        ' window.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub EveryLayPlanExports()
        ' Three bets, so lines(0) is the title and lines(1) to lines(3) are the three bet rows,
        ' four lines in all.
        Dim w = UserSteps.Update(1, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
        ' With the separator set to a comma, the asserts below can match comma-joined text.
        Module1.csvo = False : Module1.exportsepno = 0 : Module1.exportsepglobal = ","
        For Each plan As String In Module1.customlayplans
            ' DoEvents lets the selection handler show this plan's results before they are
            ' exported.
            w.ListBox2.SelectedItem = plan
            Application.DoEvents()
            ' A fresh name for each plan, so a file left by an earlier plan cannot pass
            ' File.Exists for this one.
            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".CSV")
            w.SaveFileDialog1.FileName = path
            Harness.Answers.Enqueue("Save")
            MenuItem(w, "Export Selected Staking Plan Results to CSV").PerformClick()
            ' The plan name is the failure message, so a failing run names its plan.
            Assert.True(File.Exists(path), plan)
            Dim lines = File.ReadAllLines(path)
            Assert.Equal(4, lines.Length)
            Assert.EndsWith(" Staking System Results,", lines(0))
            Assert.StartsWith("3,Desert Orchid,4,L,", lines(3))
        Next
    End Sub

End Class
