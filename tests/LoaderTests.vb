Imports RENTELIO.My

''' <summary>
''' Reading a bet file into a table, as "Load Previous File" does.
''' </summary>
Public Class LoaderTests

    <Fact>
    Public Sub CSV2DataTableReadsNotesHeaderAndRows()
        Dim path As String = IO.Path.GetTempFileName()
        ' The notes line comes before the header. The quoted field keeps its comma, so "Arkle,
        ' IRE" stays one value, and every row has three fields.
        File.WriteAllLines(path, {"<TSMnotes>Flat races only</TSMnotes>", "Horse,odds,WinLose", "Red Rum,5.5,1", """Arkle, IRE"",3.25,L", "Desert Orchid,4,0"})
        Module1.csvhead = True
        Module1.sepno = 1

        ' The delimiter is passed in; the notes text lands in Module1.tsmnotes, not in the table.
        Dim tb As DataTable = MyProject.Forms.results.CSV2DataTable(path, ",")

        Assert.Equal("Flat races only", Module1.tsmnotes)
        Assert.Equal({"Horse", "odds", "WinLose"}, tb.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(3, tb.Rows.Count)
        ' Row 1 is the quoted bet; each value is compared as text.
        Assert.Equal({"Arkle, IRE", "3.25", "L"}, tb.Rows(1).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub


    <Fact>
    Public Sub TabImportDelimiterLoadsFilesAndSelectionLists()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        ' The separator settings are changed for this test and put back to fixed values in
        ' Finally, not to the values saved here.
        Module1.sepno = 4 : Module1.sepglobal = CStr(MySettings.Default.listsep5) : Module1.csvhead = True
        Try
            ' A RENTELIO file with "apply to RENTELIO files" off is read on commas.
            Module1.applytsmimport = False
            Dim bets As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RENTELIO")
            File.WriteAllLines(bets, {"Horse,odds,WinLose", "Red Rum,5.5,1", "Arkle,3.25,L"})
            AnswerFileDialog(bets)
            MenuItem(w, "Load Previous RENTELIO File").PerformClick()
            ' Only the absence of an "Unable" message is checked; other dialogs may appear.
            Assert.Empty(Harness.Seen.Where(Function(s) s.Contains("Unable")))
            Assert.Equal("Arkle", w.Ninput.Rows(1).Cells(0).Value)

            ' Selection lists are read on the Tab.
            Dim list As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".CSV")
            File.WriteAllLines(list, {"TOP" & vbTab & "Course" & vbTab & "Time" & vbTab & "Horse", "TOP" & vbTab & "Ascot" & vbTab & "2:30" & vbTab & "red rum", "SAVE" & vbTab & "Ascot" & vbTab & "3:00" & vbTab & "arkle"})
            ' Cleared so that the expected list holds only what the two imports below produce.
            betfair.finalselectlist = Nothing
            AnswerFileDialog(list)
            MenuItem(w, "Import Selections in Column B").PerformClick()
            AnswerFileDialog(list)
            MenuItem(w, """Top"" Only").PerformClick()
            ' The lower-case "red rum" in the file is expected back as "Red Rum".
            Assert.Equal({"Ascot", "Ascot", "Red Rum"}, betfair.finalselectlist)
        Finally
            Module1.sepno = 0 : Module1.sepglobal = "," : Module1.applytsmimport = True : betfair.finalselectlist = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub FileNamedOnTheCommandLineOpensAsALoadedFile()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        Module1.sepno = 1 : Module1.sepglobal = ";" : Module1.csvhead = True : Module1.applytsmimport = True
        Try
            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RENTELIO")
            File.WriteAllLines(path, {"<TSMnotes>Flat races</TSMnotes>", "Horse;odds;WinLose", "Red Rum;5.5;1", "Arkle;3.25;L"})
            ' The Yes answer is used by the first dialog OpenFromPath shows.
            Harness.Answers.Enqueue("Yes")
            w.OpenFromPath(path)
            ' Skip(1) allows that first, answered dialog; any further dialog fails the test.
            Assert.Empty(Harness.Seen.Skip(1))
            Assert.Equal("Flat races", Module1.tsmnotes)
            ' The horse names are read on ";" in file order, past the notes line and the header.
            Assert.Equal({"Red Rum", "Arkle"}, Module1.excelhorsearray)
        Finally
            Module1.sepno = 0 : Module1.sepglobal = ","
        End Try
    End Sub

End Class
