Imports RENTELIO.My

''' <summary>
''' The main window's "Calculators" panel: odds converter, Dutch calculator, standard calculator
''' and the random data generator.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Said matches by substring, so a test can check just a distinctive part of a message the
    ''' harness recorded.
    ''' </summary>
    Private Shared Function Said(text As String) As Boolean
        Return Harness.Seen.Any(Function(s) s.Contains(text))
    End Function

    Private Shared Function MasterTable(r As results) As DataTable
        ' MasterTable unwraps Ninput's BindingSource, then its DataView, to reach the table. It
        ' needs the master table to be bound that way, or the casts fail.
        Return CType(CType(r.Ninput.DataSource, BindingSource).DataSource, DataView).Table
    End Function

    <Fact>
    Public Sub OddsConverterConvertsFromEachBox()
        Harness.MainWindow().ButtonX1.PerformClick()
        Dim f As oddsconverter = MyProject.Forms.oddsconverter
        ' 3.5 gives 2.5 to 1, shown as 5/2, and 1 / 3.5 = 28.57%. 1.95 gives 0.95 = 19/20 and
        ' 51.28%. 10/11 gives 1 + 10/11 ≈ 1.91 and 11/21 = 52.38%. 25% gives 1 / 0.25 = 4.00,
        ' which is 3/1.
        f.decimaltext.Text = "3.5" : f.ButtonX1.PerformClick()
        Assert.Equal({"3.50", "5/2", "28.57"}, {f.decimaltext.Text, f.fractiontext.Text, f.percenttext.Text})
        f.decimaltext.Text = "1.95" : f.ButtonX1.PerformClick()
        Assert.Equal({"1.95", "19/20", "51.28"}, {f.decimaltext.Text, f.fractiontext.Text, f.percenttext.Text})
        f.fractiontext.Text = "10/11" : f.ButtonX2.PerformClick()
        Assert.Equal({"1.91", "10/11", "52.38"}, {f.decimaltext.Text, f.fractiontext.Text, f.percenttext.Text})
        f.percenttext.Text = "25" : f.ButtonX3.PerformClick()
        Assert.Equal({"4.00", "3/1", "25.00"}, {f.decimaltext.Text, f.fractiontext.Text, f.percenttext.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub OddsConverterRefusesBadInput()
        Harness.MainWindow().ButtonX1.PerformClick()
        Dim f As oddsconverter = MyProject.Forms.oddsconverter
        ' The other boxes are blanked first, so the assertion can show that a rejected decimal of
        ' 1 writes nothing into the fraction box.
        f.decimaltext.Text = "1" : f.fractiontext.Text = "" : f.percenttext.Text = ""
        f.ButtonX1.PerformClick()
        Assert.True(Said("Odds must be greater than 1"))
        Assert.Equal("", f.fractiontext.Text)
        f.decimaltext.Text = "" : f.ButtonX1.PerformClick()
        Assert.True(Said("Please enter a number for the Decimal Odds"))
        f.fractiontext.Text = "5" : f.ButtonX2.PerformClick()
        Assert.True(Said("Please enter the Fractional Odds as two numbers"))
        f.percenttext.Text = "0" : f.ButtonX3.PerformClick()
        Assert.True(Said("The Implied Probability must be above 0"))
        Assert.Equal("", f.decimaltext.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub DutchCalcSplitsTheStakeSoEveryWinnerReturnsTheSame()
        Harness.MainWindow().ButtonX2.PerformClick()
        Dim f As dutchcalc = MyProject.Forms.dutchcalc
        f.odds1.Text = "2" : f.odds2.Text = "3" : f.totaltext.Text = "10"
        ' Stakes are in proportion to 1/odds. 1/2 + 1/3 = 0.8333, so the stake of 10 splits into 6
        ' and 4, each returning 12. The combined odds are 12/10 = 1.20 and the profit is 2.
        f.ButtonX1.PerformClick()
        Assert.Equal({"6.00", "4.00", "1.20", "12.00", "2.00"}, {f.stake1.Text, f.stake2.Text, f.combinedlabel.Text, f.returnlabel.Text, f.profitlabel.Text})
        ' Blank boxes are left out: odds 3 and 5 over 16 stake 10 and 6, and each returns 30.
        f.odds1.Text = "3" : f.odds2.Text = "" : f.odds4.Text = "5" : f.totaltext.Text = "16"
        ' The combined odds are 30/16 = 1.875, shown as 1.88.
        f.ButtonX1.PerformClick()
        Assert.Equal({"10.00", "", "6.00", "1.88", "30.00", "14.00"}, {f.stake1.Text, f.stake2.Text, f.stake4.Text, f.combinedlabel.Text, f.returnlabel.Text, f.profitlabel.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub DutchCalcRefusesBadInput()
        Harness.MainWindow().ButtonX2.PerformClick()
        Dim f As dutchcalc = MyProject.Forms.dutchcalc
        ' A single field changes each time. An odds of 1 is out of range, "x" is not a number, and
        ' a blank leaves only one runner. A blank total is refused and no stake is written.
        f.odds1.Text = "2" : f.odds2.Text = "1" : f.totaltext.Text = "10"
        f.ButtonX1.PerformClick()
        Assert.True(Said("The odds of Runner 2 must be greater than 1"))
        f.odds2.Text = "x" : f.ButtonX1.PerformClick()
        Assert.True(Said("Please enter a number for the odds of Runner 2"))
        f.odds2.Text = "" : f.ButtonX1.PerformClick()
        Assert.True(Said("at least 2 runners"))
        f.odds2.Text = "3" : f.totaltext.Text = "" : f.ButtonX1.PerformClick()
        Assert.True(Said("Please enter a number for the Total Stake"))
        Assert.Equal("", f.stake1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub StandardCalculatorWorksEachSumSoFar()
        Harness.MainWindow().ButtonX5.PerformClick()
        Dim f As calc = MyProject.Forms.calc
        ' The buttons are keyed by their caption, so each character of a sum names one button.
        ' Duplicate captions would make ToDictionary throw.
        Dim buttons = Harness.AllControls(f).OfType(Of Button)().ToDictionary(Function(b) b.Text)
        ' "2+3*4=" gives 20, so operators apply left to right. In "C8*-2=" the later minus
        ' replaces the times, giving 8 - 2 = 6. A digit after "=" starts a new number.
        For Each sum In {"12+7=|19", "9/4=|2.25", "2+3*4=|20", "1.5*2=|3", "7-9=|-2", "C8*-2=|6"}
            For Each key As Char In sum.Split("|"c)(0)
                buttons(key).PerformClick()
            Next
            Assert.Equal(sum.Split("|"c)(1), f.display.Text)
        Next
        For Each key As Char In "5/0="
            buttons(key).PerformClick()
        Next
        Assert.True(Said("Cannot divide by zero"))
        Assert.Equal("0", f.display.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GenerateRandomDataFillsTheMasterTableAtTheStrikeRate()
        Dim r As results = Harness.MainWindow()
        ' These settings make a winner's result the string "1", so iswin returning "1" picks out
        ' exactly the winning rows.
        winlosestring.bws = "1" : winlosestring.bequals = True : winlosestring.unfin = "0"
        Harness.OnDialog = Sub(d)
                               Dim g As RENTELIO.random = d
                               g.betsbox.Text = "2000" : g.strikebox.Text = "25"
                               g.winlowbox.Text = "2" : g.winhighbox.Text = "3" : g.loselowbox.Text = "5" : g.losehighbox.Text = "40"
                               g.ButtonX1.PerformClick()
                           End Sub
        r.ButtonX4.PerformClick()

        Dim tb As DataTable = MasterTable(r)
        Assert.Equal({Module1.hlabel, "odds", "WinLose"}, tb.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(2000, tb.Rows.Count)
        Assert.Equal("Selection 2000", tb.Rows(1999)(0))
        Dim winners = tb.Rows.Cast(Of DataRow).Where(Function(row) winlosestring.iswin(row("WinLose")) = "1").ToList()
        ' The strike rate asked for is 25%. The range 0.21..0.29 allows for the randomness over
        ' 2000 rows.
        Assert.InRange(winners.Count / 2000.0, 0.21, 0.29)
        Assert.All(winners, Sub(row) Assert.InRange(CSng(row("odds")), 2.0F, 3.0F))
        Assert.All(tb.Rows.Cast(Of DataRow).Except(winners), Sub(row) Assert.InRange(CSng(row("odds")), 5.0F, 40.0F))
        Assert.Equal(2000, MySettings.Default.random1)
        Assert.Equal(3.0F, MySettings.Default.random4)

        ' "Update Results Table" runs on them, within the unregistered ten rows.
        r.Button6.PerformClick()
        ' Only ten rows reach the results arrays, the row limit of an unregistered session.
        Assert.Equal(10, Module1.excelwinarray.Length)
        Assert.Equal("Selection 1", Module1.excelhorsearray(0))
    End Sub

    <Fact>
    Public Sub GenerateRandomDataWritesTheWinStringsInForce()
        Dim r As results = Harness.MainWindow()
        ' With "Is Anything but", the back win string marks the losers.
        winlosestring.bws = "L" : winlosestring.bequals = False : winlosestring.unfin = "0"
        Try
            Harness.OnDialog = Sub(d)
                                   Dim g As RENTELIO.random = d
                                   g.betsbox.Text = "200" : g.strikebox.Text = "50"
                                   g.winlowbox.Text = "2" : g.winhighbox.Text = "3" : g.loselowbox.Text = "5" : g.losehighbox.Text = "6"
                                   g.ButtonX1.PerformClick()
                               End Sub
            r.ButtonX4.PerformClick()
            For Each row As DataRow In MasterTable(r).Rows
                Assert.Equal(If(CSng(row("odds")) <= 3, "LL", "L"), row("WinLose"))
            Next
        Finally
            winlosestring.bws = "1" : winlosestring.bequals = True
        End Try
    End Sub

    <Fact>
    Public Sub GenerateRandomDataRefusesBadInputAndKeepsTheSettings()
        Harness.MainWindow()
        ' random1 is preset to 100 so the end can show that no rejected input saved the settings
        ' or closed the form.
        Module1.random1 = 100 : Module1.random2 = 25
        Dim g As RENTELIO.random = MyProject.Forms.random
        g.Show()
        For Each bad In {"strikebox=abc|Please enter a number for Strike Rate", "strikebox=101|Strike Rate must be a whole number",
                         "betsbox=2.5|Number of Bets must be a whole number", "winlowbox=1|Lowest Odds of a Winner must be greater than 1",
                         "winlowbox=12|Each Lowest Odds must be less than or equal"}
            ' The boxes are reset to valid values on each pass, so only the one field named before
            ' "=" is bad. The entry reads "box=value|message".
            g.betsbox.Text = "100" : g.strikebox.Text = "25" : g.winlowbox.Text = "2" : g.winhighbox.Text = "10"
            Dim box As TextBox = Harness.AllControls(g).First(Function(c) c.Name = bad.Split("="c)(0))
            box.Text = bad.Split("="c, "|"c)(1)
            g.ButtonX1.PerformClick()
            Assert.True(Said(bad.Split("|"c)(1)), bad)
        Next
        Assert.Equal(100, Module1.random1)
        Assert.True(g.Visible)
        g.Close()
    End Sub

End Class
