Imports RENTELIO.My
Imports NPOI.HSSF.UserModel

''' <summary>
''' The auto selection systems of the Automated Betting tab: the picker, each system's pick from
''' the open market, the Excel link and the selection import from a system lays workbook.
''' </summary>
Public Class AutoSelectionTests

    ''' <summary>A small open market: runner, back price, lay price (price 0 = non-runner).</summary>
    Private Sub Market(ParamArray runners() As Object)
        Dim n As Integer = runners.Length \ 3
        ReDim betfair.selectarray(n - 1), betfair.backoddsarray(n - 1), betfair.layoddsarray(n - 1)
        For i = 0 To n - 1
            betfair.selectarray(i) = runners(3 * i) : betfair.backoddsarray(i) = runners(3 * i + 1) : betfair.layoddsarray(i) = runners(3 * i + 2)
        Next
        betfair.finalselectlist = Nothing
    End Sub

    ''' <summary>Favourites: Bravo 2 (50%), Charlie 3 (33.3%), Alpha 4 (25%), Echo 10; Delta is a non-runner.</summary>
    Private Sub Horses()
        Market("Alpha", 4, 4.2, "Bravo", 2, 2.04, "Charlie", 3, 3.1, "Delta", 0, 0, "Echo", 10, 11)
    End Sub

    ''' <summary>Writes a one-sheet .xls workbook: rows of cells, from A1.</summary>
    Private Function Workbook(sheet As String, rows As String()()) As String
        Dim path As String = IO.Path.GetTempFileName() & ".xls"
        Dim book As New HSSFWorkbook
        Dim s = book.CreateSheet(sheet)
        For r = 0 To rows.Length - 1
            For c = 0 To rows(r).Length - 1
                If rows(r)(c) <> "" Then s.CreateRow(r).CreateCell(c).SetCellValue(rows(r)(c))
            Next
        Next
        Using f As New FileStream(path, FileMode.Create)
            book.Write(f)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub PickerSetsTheSystemAndTheTimerRunsIt()
        Dim w As results = AutomatedBettingTests.Connected()
        For Each k In {3, 1}
            Harness.OnDialog = Sub(f)
                                   CType(f, autoselectform).systems.SelectedIndex = k
                                   CType(f, autoselectform).ButtonX1.PerformClick()
                               End Sub
            AutomatedBettingTests.Handler(w, "ButtonX8_Click")
            Assert.Equal(k, Module1.betsystem)
            Assert.Equal(betfair.systemnames(k), w.autolabel.Text)
        Next
        Assert.Equal("Favourites", w.autolabel.Text)
        Assert.Equal(1, MySettings.Default.betsystem)

        ' System 1 with favno 1 picks the favourite of the open market, and the timer bets on it.
        Module1.favno = 1 : Module1.favperon = False
        AutomatedBettingTests.OpenMarket(w, 1001)
        AutomatedBettingTests.Tick(w)
        Assert.Equal({"Arkle"}, betfair.finalselectlist)
        Assert.Equal("Arkle", betfair.selectstring)
        Assert.True(betfair.betplaced)
        Module1.betsystem = 0
    End Sub

    ''' <summary>A save that the settings dialog rejects (a trap number twice) changes nothing, and
    ''' Cancel leaves it so.</summary>
    <Fact>
    Public Sub RejectedSettingsSaveChangesNothing()
        Dim w As results = Harness.MainWindow()
        Dim favno As Integer = Module1.favno
        OnWindow(Of autosettings)(Sub(d)
                                      d.NumericUpDown1.Value = If(favno = 3, 4, 3)
                                      d.tr2.Value = d.tr1.Value
                                      d.ButtonX1.PerformClick()
                                      d.ButtonX3.PerformClick()
                                  End Sub)
        AutomatedBettingTests.Handler(w, "ButtonItem49_Click")
        Assert.Equal({favno, favno}, {Module1.favno, MySettings.Default.favno})
    End Sub

    <Fact>
    Public Sub EachSystemAddsTheRunnerItsSettingsPick()
        Harness.MainWindow()
        ' 1 Favourites: favourite favno, with favperon at least favperval points more likely than the next.
        Horses() : Module1.favno = 2 : Module1.favperon = False
        betfair.betsystemfav() : betfair.betsystemfav()
        Assert.Equal({"Charlie"}, betfair.finalselectlist)
        Horses() : Module1.favno = 1 : Module1.favperon = True : Module1.favperval = 10
        betfair.betsystemfav()
        Assert.Equal({"Bravo"}, betfair.finalselectlist)
        Horses() : Module1.favno = 2
        betfair.betsystemfav()
        Assert.Null(betfair.finalselectlist)

        ' 2 Search for string: the string of slot strno.
        Horses() : Module1.strno = 3 : Module1.str3 = "HAR"
        betfair.betsystemsearchforstring()
        Assert.Equal({"Charlie"}, betfair.finalselectlist)

        ' 3 Odds based: priced oddslower..oddsupper, nearest the lower end.
        Horses() : Module1.oddslower = 2.5 : Module1.oddsupper = 5
        betfair.betsystemoddsbased()
        Assert.Equal({"Charlie"}, betfair.finalselectlist)

        ' 4 Greyhound traps: trap build1 when trap 3 is at most 3 and trap 1 at least 3.
        Market("1. Swift", 3, 3.1, "2. Rapid", 4.5, 4.7, "3. Flyer", 2.5, 2.56, "4. Dash", 6, 6.4)
        Module1.buildno = 2 : Module1.build1 = 3 : Module1.build11 = 0 : Module1.build111 = 3 : Module1.build2 = 1 : Module1.build22 = 1 : Module1.build222 = 3
        betfair.rungreytrap()
        Assert.Equal({"3. Flyer"}, betfair.finalselectlist)
        betfair.finalselectlist = Nothing : Module1.build222 = 3.5
        betfair.rungreytrap()
        Assert.Null(betfair.finalselectlist)

        ' 5 Build your own favourite: the 2nd favourite at least 2.5 while the favourite is at most 2,
        ' 5 points more likely than the 3rd.
        Horses()
        Module1.favnumber = 2 : Module1.fav1 = 2 : Module1.fav11 = 1 : Module1.fav111 = 2.5 : Module1.fav2 = 1 : Module1.fav22 = 0 : Module1.fav222 = 2
        Module1.buildfavswitch = True : Module1.buildfavper = 5
        betfair.runbuildfav()
        Assert.Equal({"Charlie"}, betfair.finalselectlist)
        betfair.finalselectlist = Nothing : Module1.buildfavper = 10
        betfair.runbuildfav()
        Assert.Null(betfair.finalselectlist)

        ' 6 In selection list and...: the listed runner must also rank 2nd or better.
        Horses() : betfair.finalselectlist = {"Alpha", "Charlie"}
        Module1.automin = 1 : Module1.automax = 1000 : Module1.tickcheck = False
        Module1.select1 = 1 : Module1.select2 = 2 : Module1.oddslower2 = 1 : Module1.oddsupper2 = 100 : Module1.favperon2 = False
        Module1.betsystem = 0
        Assert.True(betfair.checkifmatch(False))
        Assert.Equal("Alpha", betfair.selectstring)
        Module1.betsystem = 6
        Assert.True(betfair.checkifmatch(False))
        Assert.Equal("Charlie", betfair.selectstring)
        Assert.Equal(2, betfair.excelrow)
        Module1.betsystem = 0

        ' 8 Favourite ranking and odds based: every runner ranked 3rd or lower priced 1..20.
        Horses() : Module1.select3 = 2 : Module1.select4 = 3 : Module1.oddslower3 = 1 : Module1.oddsupper3 = 20 : Module1.favperon3 = False
        betfair.multiplebets() : betfair.multiplebets()
        Assert.Equal({"Alpha", "Echo"}, betfair.finalselectlist)
        Assert.Equal("2", MyProject.Forms.results.totalentries.Text)
    End Sub

    <Fact>
    Public Sub ExcelLinkListsOpenWorkbooksAndSystem7AddsTheLinkedCell()
        Dim w As results = Harness.MainWindow()
        Dim path As String = Workbook("Picks", {New String() {"Desert Orchid"}})
        Environment.SetEnvironmentVariable("RENTELIO_EXCEL_BOOKS", path)
        Try
            Dim books, sheets As String()
            betfair.isexcellinked = False
            Harness.OnDialog = Sub(f)
                                   Dim x As Excel = CType(f, Excel)
                                   books = x.ComboBox1.Items.Cast(Of String).ToArray()
                                   sheets = x.ComboBox2.Items.Cast(Of String).ToArray()
                                   x.ButtonX1.PerformClick()
                               End Sub
            MyProject.Forms.Excel.ShowDialog()
            Assert.Equal({path}, books)
            Assert.Equal({"Picks"}, sheets)
            Assert.True(betfair.isexcellinked)

            betfair.finalselectlist = Nothing
            Module1.cellno = "A1"
            betfair.getexcelselection() : betfair.getexcelselection()
            Assert.Equal({"Desert Orchid"}, betfair.finalselectlist)
        Finally
            Environment.SetEnvironmentVariable("RENTELIO_EXCEL_BOOKS", Nothing)
            betfair.isexcellinked = False
        End Try
    End Sub

    <Fact>
    Public Sub SystemLaysWorkbookImportAppendsItsNames()
        Dim w As results = Harness.MainWindow()
        ' Column K is filled from row 3 for three rows, so the names in column D start at row 6.
        Dim rows(8)() As String
        For r = 0 To 8
            rows(r) = New String(10) {}
        Next
        rows(2)(10) = "x" : rows(3)(10) = "x" : rows(4)(10) = "x"
        rows(5)(3) = "SEA THE STARS (IRE)" : rows(6)(3) = "FRANKEL" : rows(7)(3) = "dancing brave (USA)"
        Dim path As String = Workbook("Raw Data", rows)
        betfair.finalselectlist = {"Arkle"}
        Harness.OnDialog = Sub(f)
                               Harness.AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path ' File name
                               Harness.AllControls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                           End Sub
        AutomatedBettingTests.Handler(w, "ButtonItem80_Click")
        Assert.Equal({"Arkle", "Sea The Stars", "Frankel", "Dancing Brave"}, betfair.finalselectlist)
        Assert.Equal("4", w.totalentries.Text)
        Assert.Equal(4, w.selections.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
    End Sub

End Class
