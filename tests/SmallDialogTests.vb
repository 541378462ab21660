Imports RENTELIO.My

''' <summary>
''' The small dialogs of the main window: "File Notes" (notes), "Adjust All Odds By" (percent) and
''' the unregistered notice of "Update Results Table" (trial).
''' </summary>
Public Class SmallDialogTests

    ''' <summary>Bets loaded as "Load Previous RENTELIO File" loads them: read, bound, made the autosave target.</summary>
    Friend Shared Function LoadBets(w As results, ParamArray rows() As String) As String
        Dim path As String = IO.Path.GetTempFileName() & ".RENTELIO"
        File.WriteAllLines(path, {"Horse,odds,WinLose"}.Concat(rows).ToArray())
        Module1.csvhead = True
        Module1.sepno = 1
        Dim data_source As New BindingSource With {.DataSource = w.CSV2DataTable(path, ",").DefaultView}
        w.BindingNavigator1.BindingSource = data_source
        w.Ninput.DataSource = data_source
        betfair.autosavefilename = path
        Return path
    End Function

    ''' <summary>"Update Results Table" on the Back tab, no filter, no Dutch mode.</summary>
    Friend Shared Sub Update(w As results)
        Module1.dutchmode = False
        w.combofilter1.SelectedIndex = 0
        w.combofilter2.SelectedIndex = 0
        w.SuperTabControl2.SelectedTabIndex = 0
        w.Button6.PerformClick()
    End Sub

    ''' <summary>Clicks a toolbar item of the main window by running its Click handler.</summary>
    Friend Shared Sub ClickItem(w As results, handler As String)
        GetType(results).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, {w, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub NotesAreSavedIntoTheFileAndReadBackByTheLoader()
        Dim w As results = Harness.MainWindow()
        Dim path As String = LoadBets(w, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,0")
        Dim data() As String = File.ReadAllLines(path)
        Dim write = Sub(text As String, button As String)
                        Harness.OnDialog = Sub(f)
                                               CType(f, notes).notestext.Text = text
                                               Harness.AllControls(f).OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                                           End Sub
                        ClickItem(w, "ButtonItem51_Click")
                    End Sub

        ' A file without notes gets a notes line; saving again replaces it.
        write("Flat races", "Save Notes")
        write("Flat races only, 2024", "Save Notes")
        Assert.Equal({"<TSMnotes>Flat races only, 2024</TSMnotes>"}.Concat(data).ToArray(), File.ReadAllLines(path))
        Module1.tsmnotes = Nothing
        Dim tb As DataTable = w.CSV2DataTable(path, ",")
        Assert.Equal("Flat races only, 2024", Module1.tsmnotes)
        Assert.Equal(3, tb.Rows.Count)

        ' Cancel leaves the file and the notes as they were.
        Dim saved() As Byte = File.ReadAllBytes(path)
        write("Dropped", "Cancel")
        Assert.Equal(saved, File.ReadAllBytes(path))
        Assert.Equal("Flat races only, 2024", Module1.tsmnotes)
    End Sub

    <Fact>
    Public Sub AdjustAllOddsChangesEveryOddsValueByThePercentage()
        Dim w As results = Harness.MainWindow()
        LoadBets(w, "Red Rum,5.5,1", "Arkle,3.3,L", "Desert Orchid,4,L", "Shergar,1.5,1")
        Update(w)
        Harness.OnDialog = Sub(f)
                               CType(f, percent).percentbox.Text = "-50"
                               CType(f, percent).ButtonX1.PerformClick()
                           End Sub

        ClickItem(w, "ButtonItem70_Click_1")

        ' Halved, and 0.75 kept above 1 as the lowest price.
        Dim expected() As Single = {2.75, 1.65, 2, 1.01}
        Assert.Equal(expected, Module1.exceloddsarray)
        Assert.Equal(expected, Module1.globalodds)
        Dim shown As DataTable = CType(w.DataGrid2.DataSource, DataSet).Tables(0)
        Assert.Equal(expected, shown.Rows.Cast(Of DataRow).Select(Function(r) CSng(r("Odds"))).ToArray())
    End Sub

    <Fact>
    Public Sub UnregisteredUpdateOfElevenBetsShowsTheTrialNoticeAndUsesTen()
        Dim w As results = Harness.MainWindow()
        Harness.Watch() ' the start-up's own dialogs are not this test's
        LoadBets(w, Enumerable.Range(1, 11).Select(Function(i) "Horse " & i & ",2.5," & If(i Mod 2 = 0, "1", "L")).ToArray())

        Update(w)

        Dim notice As String = Harness.Seen.Distinct().Single()
        Assert.StartsWith("RENTELIO Unregistered Mode|", notice)
        Assert.Contains("only the first 10 bets", notice)
        Assert.Contains("'Register/Unlock' > 'Register/Unlock RENTELIO'", notice)
        Assert.Equal(10, Module1.excelhorsearray.Length)
        Assert.Equal(10, CType(w.DataGrid2.DataSource, DataSet).Tables(0).Rows.Count)
        Assert.Equal(11, Module1.globalhorse.Length)
        Assert.Equal(3, Module1.tsmlevel)
        Assert.True(w.Register.Enabled)
    End Sub

End Class
