Imports RENTELIO.My

''' <summary>
''' A user's steps on the main window, shared by the job tests: menu clicks, file dialogs, bets.
''' </summary>
Friend Module Steps

    ''' <summary>The main window (Harness.MainWindow starts it at a test's start).</summary>
    Function Main() As results
        Return MyProject.Forms.results
    End Function

    ''' <summary>Clicks the main window's bar item reached through the captions (a menu, then its
    ''' items).</summary>
    Sub Click(ParamArray captions() As String)
        ClickIn(Main, captions)
    End Sub

    ''' <summary>Clicks the bar item of a window reached through the captions.</summary>
    Sub ClickIn(window As Control, ParamArray captions() As String)
        Dim items As IEnumerable(Of ToolStripItem) = Harness.AllControls(window).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)())
        Dim item As ToolStripItem = Nothing
        For Each caption In captions
            item = items.First(Function(i) i.Text.Replace("&", "").Trim() = caption)
            If TypeOf item Is ToolStripDropDownItem Then items = DirectCast(item, ToolStripDropDownItem).DropDownItems.Cast(Of ToolStripItem)()
        Next
        item.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Fills the next open/save dialog with the path and presses Open or Save.</summary>
    Sub AnswerFileDialog(path As String)
        Harness.OnDialog = Sub(f)
                               Dim label As Label = Harness.AllControls(f).OfType(Of Label)().First(Function(l) l.Text = "File name:")
                               Harness.AllControls(f).OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First().Text = path
                               Harness.AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                           End Sub
    End Sub

    ''' <summary>Acts on the next dialog of the type once it is shown (Mono shows a dialog to the
    ''' answering timer before its Load has run) and the timer's tick is over, so that the
    ''' dialog's own dialogs (confirmations, messages) are answered too.</summary>
    Sub OnWindow(Of T As Form)(act As Action(Of T))
        Harness.OnDialog = Sub(f)
                               If Not CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)) Then OnWindow(act) : Return
                               f.BeginInvoke(Sub() act(DirectCast(f, T)))
                           End Sub
    End Sub

    Function TempFile(ext As String, ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ext)
        If lines.Length > 0 Then File.WriteAllLines(path, lines)
        Return path
    End Function

    ''' <summary>
    ''' Default plans, strings, application settings and import/export settings, the Back tab,
    ''' then the bets (name,odds,result) loaded through "Load Previous CSV File" and updated.
    ''' </summary>
    Sub LoadBets(ParamArray bets() As String)
        Dim r = Harness.MainWindow()
        Click("Reset Settings", "Reset All Back Staking Plan Settings")
        Click("Reset Settings", "Reset All Lay Staking Plan Settings")
        Click("Reset Settings", "Reset All E/W Staking Plan Settings")
        Click("Reset Settings", "Reset All Win/Lose Strings")
        Module1.sepno = 0 : Module1.sepglobal = "," : Module1.csvhead = True
        Module1.exportsepno = 0 : Module1.exportsepglobal = "," : Module1.exportcsvheader = True
        Module1.applytsmimport = True : Module1.applytsmexport = True : Module1.csvo = False
        Module1.filterno1 = 2 : Module1.filterno2 = 2 : Module1.filterno3 = 3 : Module1.filterno4 = 3 : Module1.filterno5 = 4 : Module1.filterno6 = 4
        Module1.stringfilter5 = "e"
        Module1.appsettings()
        r.SuperTabControl2.SelectedTabIndex = 0
        r.dutch.Value = False
        r.resultscomonoff.Value = False
        r.resultsdecimal.Value = 2
        r.minmaxbox.Value = False
        r.stakebox.Value = False
        r.bwdbox.Value = False
        r.betdata.Value = False
        r.combofilter1.SelectedIndex = 0
        r.combofilter2.SelectedIndex = 0
        AnswerFileDialog(TempFile(".CSV", {"Horse,odds,WinLose"}.Concat(bets).ToArray()))
        Click("Load RENTELIO/CSV File", "Load Previous CSV File")
        r.ListBox3.SelectedItem = "Level"
        r.Button6.PerformClick()
        Harness.Watch()
    End Sub

    ''' <summary>The results table of the plan shown in the results grid.</summary>
    Function Shown() As DataTable
        Return CType(Main.DataGrid2.DataSource, DataSet).Tables(Main.DataGrid2.DataMember)
    End Function

    ''' <summary>One column of the shown results table, as text.</summary>
    Function Column(name As String) As String()
        Return Shown.Rows.Cast(Of DataRow)().Select(Function(d) CStr(d(name))).ToArray()
    End Function

    Function MasterRows() As String()
        Return Main.Ninput.Rows.Cast(Of DataGridViewRow)().Where(Function(g) Not g.IsNewRow).Select(Function(g) String.Join(",", g.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(If(IsDBNull(c.Value), "", c.Value))))).ToArray()
    End Function

    ''' <summary>Raises a control's Click as a mouse click does (picture boxes and labels).</summary>
    Sub ClickControl(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

End Module

''' <summary>
''' The main window's jobs run as a user runs them: menus, dialogs, the grids, "Update Results".
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub OpenBetFiles()
        Dim r = Main()
        LoadBets("Alpha,2,1")
        ' The current cell on the empty last line, as a click there (to type a bet) puts it.
        r.Ninput.CurrentCell = r.Ninput.Rows(r.Ninput.NewRowIndex).Cells(0)
        ' A RENTELIO file with a notes line and a header, from the Bar1 menu.
        AnswerFileDialog(TempFile(".RENTELIO", "<TSMnotes>flat only</TSMnotes>", "Horse,odds,WinLose", "Red Rum,5.5,1", "Arkle,3.25,L"))
        Click("Load RENTELIO/CSV File", "Load Previous RENTELIO File")
        Assert.Equal({"Red Rum,5.5,1", "Arkle,3.25,L"}, MasterRows())
        Assert.Equal("flat only", Module1.tsmnotes)
        ' A TXT file with no header, split on ";", from the Master Table bar.
        Module1.csvhead = False : Module1.sepno = 1 : Module1.sepglobal = ";"
        Dim txt As String = TempFile(".TXT", "Shergar;4;L", "Nijinsky;2.5;1")
        AnswerFileDialog(txt)
        Click("Load Previous File", "Load Previous TXT File")
        Assert.Equal({"Shergar,4,L", "Nijinsky,2.5,1"}, MasterRows())
        Assert.Equal("Last File Opened = " & txt, r.file.Text)
        r.Button6.PerformClick()
        ' Level: 2% of 200 = 4 a bet; Shergar loses 4, Nijinsky wins 4 x 1.5 = 6.
        Assert.Equal({"-4", "6"}, Column("Profit"))
        Assert.Equal({"196", "202"}, Column("Cum.Profit"))
        Assert.Equal({"Shergar,4,L", "Nijinsky,2.5,1"}, MasterRows())
    End Sub

    <Fact>
    Public Sub EditMasterTable()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L", "Charlie,4,L")
        Click("Move last")
        Assert.Equal("3", r.BindingNavigator1.PositionTextBox.Text)
        Assert.Equal(2, r.Ninput.CurrentCell.RowIndex)
        Click("Move first")
        Assert.Equal(0, r.Ninput.CurrentCell.RowIndex)
        ' Editing a cell: Bravo's odds 3 -> 5 changes nothing but its odds.
        r.Ninput.Rows(1).Cells(1).Value = 5
        r.Button6.PerformClick()
        Assert.Equal({"2", "5", "4"}, Column("Odds"))
        ' Insert and delete are refused while unregistered.
        r.InsertRowIntoMasterTableToolStripMenuItem.PerformClick()
        r.DeleteSelectedRowToolStripMenuItem.PerformClick()
        Assert.Equal(2, Harness.Seen.Where(Function(t) t.Contains("This feature is disabled in the trial")).Count())
        Assert.Equal(3, MasterRows().Length)
        Click("Clear Master Table Data")
        Assert.Empty(MasterRows())
    End Sub

    ''' <summary>A blank row (a blank line in a file, or a row Mono's grid adds) is dropped by
    ''' "Update Results", not a crash.</summary>
    <Fact>
    Public Sub UpdateDropsBlankRows()
        LoadBets("Alpha,2,1", "", "Bravo,3,L")
        Assert.Equal({"Alpha", "Bravo"}, Column("Horse"))
        Assert.Equal({"204", "200"}, Column("Cum.Profit"))
    End Sub

    <Fact>
    Public Sub SaveMasterAndResultsTables()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        Module1.tsmnotes = "notes"
        Dim master As String = TempFile(".RENTELIO")
        AnswerFileDialog(master)
        Click("Save Master Table")
        Assert.Equal({"<TSMnotes>notes</TSMnotes>", "Horse,odds,WinLose", "Alpha,2,1", "Bravo,3,L"}, File.ReadAllLines(master))
        Assert.Equal("Last File Saved = " & master, r.file.Text)
        ' The results rows under the export settings: "|" and a header for CSV, none for TXT.
        Module1.tsmnotes = Nothing
        Dim saved As String = TempFile(".RENTELIO")
        AnswerFileDialog(saved)
        Click("Save as RENTELIO/CSV File", "Save Results Table Data as RENTELIO File")
        Assert.Equal({"Horse,Odds,WinLose", "Alpha,2,1", "Bravo,3,L"}, File.ReadAllLines(saved))
        Module1.exportsepno = 3 : Module1.exportsepglobal = "|"
        Dim csv As String = TempFile(".CSV")
        AnswerFileDialog(csv)
        Click("Save as RENTELIO/CSV File", "Save Results Table Data as CSV File")
        Assert.Equal({"Horse|Odds|WinLose", "Alpha|2|1", "Bravo|3|L"}, File.ReadAllLines(csv))
        Module1.exportcsvheader = False
        Dim txt As String = TempFile(".TXT")
        AnswerFileDialog(txt)
        Click("Save as RENTELIO/CSV File", "Save Results Table Data as TXT File")
        Assert.Equal({"Alpha|2|1", "Bravo|3|L"}, File.ReadAllLines(txt))
        ' A name holding the separator is quoted, so it reads back as one field.
        LoadBets("""Arkle, IRE"",3.25,L")
        For Each caption In {"Save Master Table Data as RENTELIO File", "Save Results Table Data as RENTELIO File", "Save Results Table Data as CSV File"}
            Dim copy As String = TempFile(".RENTELIO")
            AnswerFileDialog(copy)
            Click("Save as RENTELIO/CSV File", caption)
            Assert.Equal("""Arkle, IRE"",3.25,L", File.ReadAllLines(copy).Last())
        Next
    End Sub

    <Fact>
    Public Sub ExportSelectedPlanResults()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        Dim back As String = TempFile(".CSV")
        AnswerFileDialog(back)
        Click("Export Data", "Export Selected Staking Plan Results to CSV")
        Assert.Equal({"No.,Horse,Odds,WinLose,Stake,Profit,Cum.Profit,,Level Staking System Results,", "1,Alpha,2,1,4,4,204", "2,Bravo,3,L,4,-4,200"}, File.ReadAllLines(back))
        r.SuperTabControl2.SelectedTabIndex = 1
        r.ListBox2.SelectedItem = "Lay Liability"
        Dim lay As String = TempFile(".TXT")
        AnswerFileDialog(lay)
        Click("Export Data", "Export Selected Staking Plan Results to TXT")
        ' Liability 20 a bet: stake 20 at odds 2 loses 20, stake 10 at odds 3 wins 10.
        Assert.Equal({"1,Alpha,2,1,20,-20,80", "2,Bravo,3,L,10,10,90"}, File.ReadAllLines(lay).Skip(1).ToArray())
        r.SuperTabControl2.SelectedTabIndex = 2
        r.ListBox1.SelectedIndex = 1
        Dim ew As String = TempFile(".CSV")
        AnswerFileDialog(ew)
        Click("Export Data", "Export Selected Staking Plan Results to CSV")
        Assert.Equal({"No.,Horse,Odds,WinLose,Win Stake,EW Stake,Combined Stake,Profit,Cum.Profit,,EW Combined Staking System Results,", "1,Alpha,2,1,0.8,1.2,2,1.55,101.55", "2,Bravo,3,L,0.8,1.2,2,-2,99.55"}, File.ReadAllLines(ew))
    End Sub

    <Fact>
    Public Sub CopyPasteMode()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        ' OpenOffice Calc copies tab-separated text.
        Clipboard.SetText("Golf" & vbTab & "3" & vbTab & "1" & vbLf & "Hotel" & vbTab & "6" & vbTab & "L" & vbLf)
        Click("Paste in OpenOffice Calc")
        Assert.Equal("2", r.secondarybetcount2.Text)
        Click("Append to Master Table")
        Assert.Equal({"Alpha,2,1", "Bravo,3,L", "Golf,3,1", "Hotel,6,L"}, MasterRows())
        Assert.Equal(0, r.SuperTabControl1.SelectedTabIndex)
        ' Excel copies a CSV stream.
        Dim excel As New DataObject
        excel.SetData(DataFormats.CommaSeparatedValue, New MemoryStream(Text.Encoding.UTF8.GetBytes("Juliet,4,1" & vbCrLf & "Kilo,2,L" & vbCrLf)))
        Clipboard.SetDataObject(excel)
        Click("Paste in Microsoft Excel Data")
        Assert.Equal("2", r.secondarybetcount2.Text)
        Click("Replace Master Table")
        Assert.Equal({"Juliet,4,1", "Kilo,2,L"}, MasterRows())
        Click("Clear Secondary Table Data")
        Assert.Equal("Zero", r.secondarybetcount2.Text)
        Assert.Equal(1, r.Input2.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditingExtras()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L", "Charlie,4,L")
        Click("Editing Extras", "Reverse Sequence")
        Assert.Equal({"Charlie,4,L", "Bravo,3,L", "Alpha,2,1"}, MasterRows())
        Click("Editing Extras", "Multiply Sequence by 2")
        Assert.Equal(6, MasterRows().Length)
        Click("Editing Extras", "Shuffle Sequence")
        Assert.Equal({"Alpha,2,1", "Alpha,2,1", "Bravo,3,L", "Bravo,3,L", "Charlie,4,L", "Charlie,4,L"}, MasterRows().OrderBy(Function(m) m).ToArray())
        ' With a filter on (odds <= 2), the results rows replace the master table.
        r.combofilter1.SelectedIndex = 1
        r.Button6.PerformClick()
        Harness.Answers.Enqueue("Yes")
        Click("Editing Extras", "Copy Results Table Back to Master Table")
        Assert.Equal({"Alpha,2,1", "Alpha,2,1"}, MasterRows())
        r.Button6.PerformClick()
        ' Ticks on the exchange ladder: 2 -> 2.02 -> 2; the SP conversion 2 -> 2.16 and back.
        Click("Editing Extras", "Increase All Odds by 1 Tick")
        Assert.Equal({"2.02", "2.02"}, Column("Odds"))
        Click("Editing Extras", "Decrease All Odds by 1 Tick")
        Assert.Equal({"2", "2"}, Column("Odds"))
        Click("Editing Extras", "Convert to Horse Racing Betfair SP")
        Assert.Equal({"2.16", "2.16"}, Column("Odds"))
        Click("Editing Extras", "Convert to Horse Racing Bookmaker SP")
        Assert.Equal({"2", "2"}, Column("Odds"))
        Assert.Equal({"Alpha,2,1", "Alpha,2,1"}, MasterRows())
    End Sub

    ''' <summary>Commission 5%, one decimal place, stakes held to 5..100, the SSx and WDx tags.</summary>
    <Fact>
    Public Sub UpdateResultsWithApplicationSettings()
        Dim r = Main()
        LoadBets("Alpha <SS10>,2,1", "Bravo <WD5>,3,L", "Charlie,4,L", "Delta,2.5,1")
        r.resultscomvalue.Value = 5 : r.resultscomonoff.Value = True
        r.resultsdecimal.Value = 1
        r.minbox.Value = 5 : r.maxbox.Value = 100 : r.minmaxbox.Value = True
        r.stakebox.Value = True : r.bwdbox.Value = True
        r.Button6.PerformClick()
        ' Level 2% of 200 = 4, raised to the minimum 5; Alpha's tag stakes 10: 10 won x 95% = 9.5;
        ' Bravo's tag withdraws 5 from the bank; Delta 7.5 x 95% = 7.125 -> 7.1.
        Assert.Equal({"10", "5", "5", "5"}, Column("Stake"))
        Assert.Equal({"9.5", "-5", "-5", "7.1"}, Column("Profit"))
        Assert.Equal({"209.5", "199.5", "194.5", "201.6"}, Column("Cum.Profit"))
        Assert.Equal("201.6", r.cumtotal.Text)
    End Sub

    <Fact>
    Public Sub UpdateResultsForLayAndEachWayPlans()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        r.SuperTabControl2.SelectedTabIndex = 1
        r.ListBox2.SelectedItem = "Lay Level"
        ' Lay 2: Alpha won, so the lay loses 2 x (2 - 1); Bravo lost, the lay wins 2.
        Assert.Equal({"-2", "2"}, Column("Profit"))
        r.ListBox2.SelectedItem = "Lay Liability"
        Assert.Equal({"80", "90"}, Column("Cum.Profit"))
        r.SuperTabControl2.SelectedTabIndex = 2
        r.ListBox1.SelectedIndex = 0
        ' E/W 1 + 1: Alpha wins 1 x 1 and places at 1/4 odds: 1.25.
        Assert.Equal({"1.25", "-2"}, Column("Profit"))
        r.ListBox1.SelectedIndex = 1
        Assert.Equal({"101.55", "99.55"}, Column("Cum.Profit"))
        ' A bet with no odds carries each plan's bank over it. At 40 a 3% Lay Kelly has no edge, so
        ' the lay stakes 0 and the winner costs nothing. An <LB> mark on the first bet re-bases
        ' Lay % Up Down on its start bank.
        LoadBets("Alpha <LB>,40,1", "Void,0,L", "Bravo,3,L")
        Assert.Equal(Module1.percentagecumprofitarray(0), Module1.percentagecumprofitarray(1))
        r.SuperTabControl2.SelectedTabIndex = 1
        Assert.Equal(Module1.layliabcumprofitarray(0), Module1.layliabcumprofitarray(1))
        Assert.Equal(0.0F, Module1.laykellyprofitarray(0))
        Module1.layupdownlb = True
        r.Button6.PerformClick()
        r.ListBox2.SelectedItem = "Lay % Up Down"
        Assert.Equal(3, Shown.Rows.Count)
    End Sub

    <Fact>
    Public Sub FiltersPlansRowJumpsGraphAndDutch()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L", "Charlie,4,L", "Delta,2.5,1", "Echo,5,L")
        r.combofilter1.SelectedIndex = 2
        r.Button6.PerformClick()
        Assert.Equal({"Bravo", "Delta"}, Column("Horse"))
        r.combofilter2.SelectedIndex = 5
        r.Button6.PerformClick()
        Assert.Equal({"Delta"}, Column("Horse"))
        r.combofilter1.SelectedIndex = 0 : r.combofilter2.SelectedIndex = 0
        r.Button6.PerformClick()
        r.ListBox3.SelectedItem = "Fibonacci"
        Assert.Equal("Fibonacci", r.DataGrid2.DataMember)
        ClickControl(r.PictureBox2)
        Assert.Equal(4, r.DataGrid2.CurrentCell.RowIndex)
        ClickControl(r.PictureBox1)
        Assert.Equal(0, r.DataGrid2.CurrentCell.RowIndex)
        r.ButtonX7.PerformClick()
        Assert.StartsWith("Selected Staking Plan Mini Graph Enlarged|", Harness.Seen.Last())
        ' Dutch mode is refused while unregistered, and switched off again.
        r.dutch.Value = True
        r.Button6.PerformClick()
        Assert.Contains(Harness.Seen, Function(t) t.Contains("Dutch Mode is currently only available to Registered Users"))
        Assert.False(r.dutch.Value)
        Assert.Equal(5, Shown.Rows.Count)
    End Sub

    ''' <summary>Row colours, grid lines, background and row headers; the results grid repaints.</summary>
    <Fact>
    Public Sub DisplaySettings()
        Dim r = Main()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        Dim repainted As Boolean = False
        AddHandler r.DataGrid2.Invalidated, Sub(s, e) repainted = True
        Click("Display Settings", "Results Table Row Colours", "Light Yellow")
        Assert.True(repainted)
        Assert.Equal(ColorTranslator.FromHtml("#FFEFD5"), r.DataGrid2.BackgroundColor)
        Assert.Equal(ColorTranslator.FromHtml("#FFF8EA"), r.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor)
        Assert.Equal(2, MySettings.Default.alternaterows)
        r.SwitchButtonItem1.Value = False
        Assert.Equal(DataGridViewCellBorderStyle.None, r.DataGrid2.CellBorderStyle)
        r.ColorPickerDropDown1.SelectedColor = Color.Khaki
        Assert.Equal(Color.Khaki.ToArgb(), r.DoubleBufferedTableLayoutPanel2.BackColor.ToArgb())
        Dim headers As Boolean = r.Ninput.RowHeadersVisible
        Click("Display Settings", "Display Master Table Row Headers")
        Assert.Equal(Not headers, r.Ninput.RowHeadersVisible)
        Assert.Equal(Not headers, MySettings.Default.rowheaders)
        Click("Display Settings", "Results Table Row Colours", "Plain White (Default)")
        r.SwitchButtonItem1.Value = True
        Assert.Equal(Color.White, r.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor)
        Assert.Equal(DataGridViewCellBorderStyle.Single, r.DataGrid2.CellBorderStyle)
    End Sub

    ''' <summary>Import/export settings change how the next file is read; the tutorial types and
    ''' computes its sample bet; About shows the licence mode; closing asks first.</summary>
    <Fact>
    Public Sub ImportExportSettingsTutorialAboutAndClosing()
        Dim r = Main()
        LoadBets("Alpha,2,1")
        Harness.OnDialog = Sub(f)
                               Dim io = DirectCast(f, importexport)
                               io.RadioButton2.Checked = True
                               io.CheckBox1.Checked = False
                               io.RadioButton444.Checked = True
                               io.CheckBox2.Checked = True
                               io.ButtonX1.PerformClick()
                           End Sub
        Click("Export Data", "Import/Export Settings")
        Assert.Equal({";", "False", "|", "True"}, {Module1.sepglobal, CStr(Module1.csvhead), Module1.exportsepglobal, CStr(Module1.exportcsvheader)})
        Assert.Equal(1, MySettings.Default.listsepno)
        AnswerFileDialog(TempFile(".CSV", "Shergar;4;L"))
        Click("Load RENTELIO/CSV File", "Load Previous CSV File")
        Assert.Equal({"Shergar,4,L"}, MasterRows())
        ' The tutorial (its 500 ms steps shortened) types Red Rum 5.5 won and updates. It warns
        ' first when there are results to wipe; here there are none yet.
        Module1.excelwinarray = Nothing
        Harness.OnDialog = Sub(f)
                               Dim guide = DirectCast(f, instructions1)
                               guide.guide1.Interval = 10
                               guide.go.PerformClick()
                               Do While guide.guide1.Enabled : Application.DoEvents() : Loop
                               guide.ButtonX2.PerformClick()
                           End Sub
        Click("Help Manual", "Quick Start Tutorial")
        Assert.Equal({"Red Rum"}, Column("Horse"))
        Assert.Equal({"18"}, Column("Profit"))
        Click("About")
        Assert.StartsWith("About RENTELIO|", Harness.Seen.Last())
        Assert.Contains("Unregistered Mode", Harness.Seen.Last())
        Harness.Answers.Enqueue("No")
        r.Close()
        Assert.StartsWith("Quit The Staking Machine ?|", Harness.Seen.Last())
        Assert.True(r.Visible)
    End Sub

End Class
