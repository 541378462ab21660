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
        UserSteps.Enter(w, UserSteps.Bets("Red Rum,5.5,1", ",3.25,L", "Desert Orchid,4,L"))
        Module1.tsmnotes = Nothing : Module1.applytsmexport = True : Module1.exportsepno = 0 : Module1.exportsepglobal = ","
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RENTELIO")
        w.SaveFileDialog1.FileName = path
        Harness.Answers.Enqueue("Save")
        MenuItem(w, "Save Master Table").PerformClick()
        Assert.Equal({"Horse,odds,WinLose", "Red Rum,5.5,1", "Desert Orchid,4,L"}, File.ReadAllLines(path))
    End Sub

End Class
