' Builds the analysis form that compares backtested staking plans. On load it rebuilds three
' DataTables, adds one row per selected plan to each, binds them to three grids, and offers print
' preview, printing and CSV export. The Load handler needs a fixed order: createtables, then
' newgetdata once per plan named in custombackplans, then finishtables, which colours columns by
' index and so needs the columns createtables made. newgetdata reads one plan's odds, result,
' stake, profit and cumulative arrays, derives summary figures, asks checkbankrupt whether any
' stake reached the bank before it, and appends one row to each table. The three tables are form
' fields shared by all these methods and by the export, which joins them by row position, so row n
' of every table must describe the same plan.
Imports DevComponents.DotNetBar
Public Class analysis
    ''' <summary>
    ''' Summary figures per plan: stakes, profit, bankrupt flag and ROI, shown in the first grid.
    ''' All three tables are filled only through newgetdata and emptied by createtables.
    ''' </summary>
    Dim agrid As New DataTable
    ''' <summary>
    ''' Highest and lowest cumulative value per plan, shown in the second grid.
    ''' </summary>
    Dim agrid2 As New DataTable
    ''' <summary>
    ''' Peak-to-trough drops in money and percent per plan, shown in the third grid.
    ''' </summary>
    Dim agrid3 As New DataTable
    ''' <summary>
    ''' Shared by newgetdata for all three inserts and reused each time; after a call it holds the
    ''' agrid3 row just added.
    ''' </summary>
    Dim newrow2 As DataRow
    'we need separate tables here because we are making 3 different grid views via using different grids for each table. if we used the same table, setting the datasource of each datagrid would eventually back fire at somepoint and screw up formatting.

    Public Function de(ByVal w As Single)

        'to round to 2 decimal places
        w = Math.Round(w, 2)
        ' No return type is declared, so the rounded Single comes back typed as Object. Math.Round
        ' rounds halves to the even digit, so 0.125 gives 0.12 and 0.135 gives 0.14.
        Return w

    End Function

    'Declare the API firstly
    Declare Auto Function BitBlt Lib "GDI32.DLL" (ByVal hdcDest As IntPtr, _
         ByVal nXDest As Integer, _
         ByVal nYDest As Integer, _
         ByVal nWidth As Integer, _
         ByVal nHeight As Integer, _
         ByVal hdcSrc As IntPtr, _
         ByVal nXSrc As Integer, _
         ByVal nYSrc As Integer, _
         ByVal dwRop As Integer) As Boolean
    'We now create and set any dataset and its related tables. primary keys are not necceary now, but may act as future safeguards for us/ as we plan to add more backtesting functions.

    Public Sub createtables()

        'IF we are opening all analysis form TWICE in a row, the second time we open it, we need to clear everythign from these tables
        'so that there are no duplicte double ups of the data
        agrid.Columns.Clear()
        ' Rows are cleared along with columns because the tables are form fields that outlive one
        ' load; createtables then adds the columns back from scratch.
        agrid.Rows.Clear()
        agrid2.Columns.Clear()
        agrid2.Rows.Clear()
        agrid3.Columns.Clear()
        agrid3.Rows.Clear()

        ' Drops any sort left on the views so rows appear in the order they are added. The export
        ' reads the three tables by row position, which a sort of their views does not change.
        agrid.DefaultView.Sort = String.Empty
        agrid2.DefaultView.Sort = String.Empty
        agrid3.DefaultView.Sort = String.Empty

        'Use agrid for the grid 1 table in anaylsis form
        agrid.Columns.Add("Staking Plan", GetType(String))
        ' Column positions matter as well as names. newgetdata fills cells by name, but
        ' finishtables colours columns by index and the CSV export reads cells by index, so a
        ' column inserted or moved here shifts both of them.
        agrid.Columns.Add("Largest Single Stake", GetType(Single))
        agrid.Columns.Add("Smallest Single Stake", GetType(Single))
        agrid.Columns.Add("Average Stake", GetType(Single))
        agrid.Columns.Add("Largest Single Profit", GetType(Single))
        agrid.Columns.Add("Total of All Stakes", GetType(Single))
        agrid.Columns.Add("Bankrupt", GetType(Boolean))
        agrid.Columns.Add("Cumulative Profit", GetType(Single))
        agrid.Columns.Add("Return On Investment", GetType(Single))


        ' Use agrid2 for grid2 table in analysis form
        agrid2.Columns.Add("Staking Plan", GetType(String))
        ' Cumulative Profit and Return On Investment appear in all three tables with identical
        ' values, so each grid shows them as its last two columns.
        agrid2.Columns.Add("Highest Peak", GetType(Single))
        agrid2.Columns.Add("Lowest Trough", GetType(Single))
        agrid2.Columns.Add("Cumulative Profit", GetType(Single))
        agrid2.Columns.Add("Return On Investment", GetType(Single))


        'Use agrid 3 for grid 3 in the analysis form
        agrid3.Columns.Add("Staking Plan", GetType(String))
        ' These names have two spaces before the currency and percent signs. newgetdata writes to
        ' the exact same strings, so a rename must change both places or the cell assignment
        ' throws.
        agrid3.Columns.Add("Largest Peak to Trough in  £", GetType(Single))
        agrid3.Columns.Add("Largest Peak to Trough in  %", GetType(Single))
        agrid3.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(Single))
        agrid3.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(Single))
        agrid3.Columns.Add("Cumulative Profit", GetType(Single))
        agrid3.Columns.Add("Return On Investment", GetType(Single))


    End Sub
    'load the form and populate each table with the data.
    Private Sub newanal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Must run before any newgetdata call: newgetdata writes cells by column name, and on a
        ' reopened form the tables still hold the columns and rows of the previous load until this
        ' clears and rebuilds them.
        createtables()


        ' populating the tables with data for level. cal the sub for each backtest
        ' we do have if statements, so to avoid the program creating a row and income an error messgae where the backtest wasnt selected.
        If custombackplans.IndexOf("Level") <> -1 Then newgetdata("Level", exceloddsarray, excelwinarray, levelstakearray, excellevelprofitarray, excellevelcumprofitarray, leveladvstarty)


        ' The order of these calls sets the row order in all three tables, and so the order the
        ' export writes. Every plan shares exceloddsarray and excelwinarray. The last argument is
        ' that plan's starting bank, used for the bankrupt test on the first bet and as the loss
        ' reference when the first bet loses.
        If custombackplans.IndexOf("Percentage") <> -1 Then newgetdata("Percentage", exceloddsarray, excelwinarray, percentagestakearray, percentageprofitarray, percentagecumprofitarray, percentagestart)

        If custombackplans.IndexOf("1326") <> -1 Then newgetdata("1326", exceloddsarray, excelwinarray, onethreestakearray, excelonethreeprofitarray, excelonethreecumprofitarray, onethreestart1)

        If custombackplans.IndexOf("Fibonacci") <> -1 Then newgetdata("Fibonacci", exceloddsarray, excelwinarray, fibonaccistakearray, fibonacciprofitarray, fibonaccicumprofitarray, fibstart)


        ' The list is searched for "Dalembert" but the row is labelled "D'alembert". checkbankrupt
        ' accepts both spellings, so the bankrupt test still finds this plan's arrays.
        If custombackplans.IndexOf("Dalembert") <> -1 Then newgetdata("D'alembert", exceloddsarray, excelwinarray, dalembertstakearray, dalembertprofitarray, dalembertcumprofitarray, dalembertbank)


        If custombackplans.IndexOf("Parlay") <> -1 Then newgetdata("Parlay", exceloddsarray, excelwinarray, parlaystakearray, parlayprofitarray, parlaycumprofitarray, parlaybank)



        If custombackplans.IndexOf("Pro") <> -1 Then newgetdata("Pro", exceloddsarray, excelwinarray, prostakearray, proprofitarray, procumprofitarray, proadvancedbank)

        If custombackplans.IndexOf("Secure") <> -1 Then newgetdata("Secure", exceloddsarray, excelwinarray, secstakearray, secprofitarray, seccumprofitarray, secstart)

        If custombackplans.IndexOf("Fixed") <> -1 Then newgetdata("Fixed", exceloddsarray, excelwinarray, fixstakearray, fixprofitarray, fixcumprofitarray, advfixed2)

        If custombackplans.IndexOf("Kelly") <> -1 Then newgetdata("Kelly", exceloddsarray, excelwinarray, kellystakearray, kellyprofitarray, kellycumprofitarray, kellystart)

        If custombackplans.IndexOf("Square Root") <> -1 Then newgetdata("Square Root", exceloddsarray, excelwinarray, rootstakearray, rootprofitarray, rootcumprofitarray, rootstart)

        If custombackplans.IndexOf("Labouchere") <> -1 Then newgetdata("Labouchere", exceloddsarray, excelwinarray, labostakearray, laboprofitarray, labocumprofitarray, labstart)

        If custombackplans.IndexOf("Retirement") <> -1 Then newgetdata("Retirement", exceloddsarray, excelwinarray, retirestakearray, retireprofitarray, retirecumprofitarray, retirestartbank)

        If custombackplans.IndexOf("Bookies Bank") <> -1 Then newgetdata("Bookies Bank", exceloddsarray, excelwinarray, bookiestakearray, bookieprofitarray, bookiecumprofitarray, bookiebank)

        If custombackplans.IndexOf("Bookies Bank V2") <> -1 Then newgetdata("Bookies Bank V2", exceloddsarray, excelwinarray, htstakearray, htprofitarray, htcumprofitarray, ht1)


        If custombackplans.IndexOf("XYZ") <> -1 Then newgetdata("XYZ", exceloddsarray, excelwinarray, xyzstakearray, xyzprofitarray, xyzcumprofitarray, xyzstart)

        If custombackplans.IndexOf("Up X Down Y") <> -1 Then newgetdata("Up X Down Y", exceloddsarray, excelwinarray, infinitestakearray, infiniteprofitarray, infinitecumprofitarray, infinitestartbank)

        If custombackplans.IndexOf("LP 28") <> -1 Then newgetdata("LP 28", exceloddsarray, excelwinarray, lp28stakearray, lp28profitarray, lp28cumprofitarray, lp28startbank)

        If custombackplans.IndexOf("Recovery") <> -1 Then newgetdata("Recovery", exceloddsarray, excelwinarray, recstakearray, recprofitarray, reccumprofitarray, recstart)

        If custombackplans.IndexOf("Recovery Type 2") <> -1 Then newgetdata("Recovery Type 2", exceloddsarray, excelwinarray, rt2stakearray, rt2profitarray, rt2cumprofitarray, rt21)

        If custombackplans.IndexOf("Recovery Type 3") <> -1 Then newgetdata("Recovery Type 3", exceloddsarray, excelwinarray, rt3stakearray, rt3profitarray, rt3cumprofitarray, recthreestart)

        If custombackplans.IndexOf("SAW") <> -1 Then newgetdata("SAW", exceloddsarray, excelwinarray, sawstakearray, sawprofitarray, sawcumprofitarray, sawstart)

        If custombackplans.IndexOf("Rolling Doubles") <> -1 Then newgetdata("Rolling Doubles", exceloddsarray, excelwinarray, rollstakearray, rollprofitarray, rollcumprofitarray, rollbank)

        'if theres more betting systems just need to add the if statemts here above

        finishtables() ' bind the tables to the datagrids and format them. note do NOT change the order of tab control names as this is sorted by name. the order will be arbitrary and wrong and should be in line with the order of analysisfiltered results
        ' Runs after the grids are bound, so the form always opens on the first tab whatever tab
        ' was left selected.
        SuperTabControl1.SelectedTabIndex = 0
    End Sub
    ' check whether any stake of the plan reached or passed the bank available at that point
    Function checkbankrupt(ByVal plan As String, ByVal rupt As Boolean) As Boolean

        ' The plan label picks which global arrays to test, and each branch applies the same rule.
        ' A label that matches no branch, or a plan that never trips the rule, reaches End
        ' Function with no Return and yields the Boolean default, False. The rupt argument is only
        ' ever set to True and returned.
        Dim i1 As Integer
        Dim i2 As Integer
        Dim i3 As Integer
        Dim i4 As Integer
        Dim i5 As Integer
        Dim i6 As Integer
        Dim i7 As Integer
        Dim i8 As Integer
        Dim i9 As Integer
        Dim i10 As Integer
        Dim i11 As Integer
        Dim i12 As Integer
        Dim i13 As Integer
        Dim i14 As Integer
        Dim i15 As Integer
        Dim i16 As Integer
        Dim i17 As Integer
        Dim i18 As Integer
        Dim i19 As Integer
        Dim i20 As Integer
        Dim i21 As Integer
        Dim i22 As Integer
        Dim i23 As Integer

        ' Bet 0 is tested against the starting bank, and every later bet against the cumulative
        ' value stored for the bet before it. For example, with a start of 100, stakes 10 then 60
        ' and a cumulative value of 50 after bet 0, bet 1 has 60 >= 50, so the plan is bankrupt. A
        ' stake exactly equal to the bank also counts.
        If plan = "Level" Then
            For i1 = 0 To UBound(levelstakearray)
                If i1 = 0 Then
                    If levelstakearray(i1) >= leveladvstarty Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If levelstakearray(i1) >= excellevelcumprofitarray(i1 - 1) Then
                        rupt = True
                        Return rupt
                    End If

                End If

            Next

        ElseIf plan = "1326" Then

            For i2 = 0 To UBound(onethreestakearray)
                If i2 = 0 Then
                    If onethreestakearray(i2) >= onethreestart1 Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If onethreestakearray(i2) >= excelonethreecumprofitarray(i2 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If


            Next

        ElseIf plan = "Dalembert" OrElse plan = "D'alembert" Then
            ' Both spellings reach this branch: the Load handler passes "D'alembert" for a plan
            ' listed as "Dalembert".
            For i3 = 0 To UBound(dalembertstakearray)
                If i3 = 0 Then
                    If dalembertstakearray(i3) >= dalembertbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If dalembertstakearray(i3) >= dalembertcumprofitarray(i3 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If


            Next
        ElseIf plan = "Fibonacci" Then
            For i4 = 0 To UBound(fibonaccistakearray)
                If i4 = 0 Then
                    If fibonaccistakearray(i4) >= fibstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If fibonaccistakearray(i4) >= fibonaccicumprofitarray(i4 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "Percentage" Then
            For i5 = 0 To UBound(percentagestakearray)
                If i5 = 0 Then
                    If percentagestakearray(i5) >= percentagestart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If percentagestakearray(i5) >= percentagecumprofitarray(i5 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "Parlay" Then
            For i6 = 0 To UBound(parlaystakearray)
                If i6 = 0 Then
                    If parlaystakearray(i6) >= parlaybank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If parlaystakearray(i6) >= parlaycumprofitarray(i6 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Pro" Then

            For i7 = 0 To UBound(prostakearray)
                If i7 = 0 Then
                    If prostakearray(i7) >= proadvancedbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If prostakearray(i7) >= procumprofitarray(i7 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Secure" Then



            For i8 = 0 To UBound(secstakearray)
                If i8 = 0 Then
                    If secstakearray(i8) >= secstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If secstakearray(i8) >= seccumprofitarray(i8 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "Fixed" Then
            For i9 = 0 To UBound(fixstakearray)
                If i9 = 0 Then
                    If fixstakearray(i9) >= advfixed2 Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If fixstakearray(i9) >= fixcumprofitarray(i9 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Kelly" Then
            For i10 = 0 To UBound(kellystakearray)
                If i10 = 0 Then
                    If kellystakearray(i10) >= kellystart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If kellystakearray(i10) >= kellycumprofitarray(i10 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Square Root" Then
            For i11 = 0 To UBound(rootstakearray)
                If i11 = 0 Then
                    If rootstakearray(i11) >= rootstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If rootstakearray(i11) >= rootcumprofitarray(i11 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Labouchere" Then
            For i12 = 0 To UBound(labostakearray)
                If i12 = 0 Then
                    If labostakearray(i12) >= labstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If labostakearray(i12) >= labocumprofitarray(i12 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "Retirement" Then

            For i13 = 0 To UBound(retirestakearray)
                If i13 = 0 Then
                    If retirestakearray(i13) >= retirestartbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If retirestakearray(i13) >= retirecumprofitarray(i13 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Bookies Bank" Then
            For i14 = 0 To UBound(bookiestakearray)
                If i14 = 0 Then
                    If bookiestakearray(i14) >= bookiebank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If bookiestakearray(i14) >= bookiecumprofitarray(i14 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "XYZ" Then
            For i15 = 0 To UBound(xyzstakearray)
                If i15 = 0 Then
                    If xyzstakearray(i15) >= xyzstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If xyzstakearray(i15) >= xyzcumprofitarray(i15 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Up X Down Y" Then
            For i16 = 0 To UBound(infinitestakearray)
                If i16 = 0 Then
                    If infinitestakearray(i16) >= infinitestartbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If infinitestakearray(i16) >= infinitecumprofitarray(i16 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next
        ElseIf plan = "LP 28" Then
            For i17 = 0 To UBound(lp28stakearray)
                If i17 = 0 Then
                    If lp28stakearray(i17) >= lp28startbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If lp28stakearray(i17) >= lp28cumprofitarray(i17 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next


        ElseIf plan = "Recovery" Then
            For i18 = 0 To UBound(recstakearray)
                If i18 = 0 Then
                    If recstakearray(i18) >= recstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If recstakearray(i18) >= reccumprofitarray(i18 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "SAW" Then
            For i19 = 0 To UBound(sawstakearray)
                If i19 = 0 Then
                    If sawstakearray(i19) >= sawstart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If sawstakearray(i19) >= sawcumprofitarray(i19 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Rolling Doubles" Then
            For i20 = 0 To UBound(rollstakearray)
                If i20 = 0 Then
                    If rollstakearray(i20) >= rollbank Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If rollstakearray(i20) >= rollcumprofitarray(i20 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Recovery Type 2" Then


            For i21 = 0 To UBound(rt2stakearray)
                If i21 = 0 Then
                    If rt2stakearray(i21) >= rt21 Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If rt2stakearray(i21) >= rt2cumprofitarray(i21 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Bookies Bank V2" Then
            For i22 = 0 To UBound(htstakearray)
                If i22 = 0 Then
                    If htstakearray(i22) >= ht1 Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If htstakearray(i22) >= htcumprofitarray(i22 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        ElseIf plan = "Recovery Type 3" Then
            ' Recovery Type 3 takes recthreestart as its starting bank, the same value the Load
            ' handler passes to newgetdata for this plan.
            For i23 = 0 To UBound(rt3stakearray)
                If i23 = 0 Then
                    If rt3stakearray(i23) >= recthreestart Then
                        rupt = True
                        Return rupt
                    End If
                Else
                    If rt3stakearray(i23) >= rt3cumprofitarray(i23 - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If

            Next

        End If
    End Function

    ''' <summary>
    ''' Computes one plan's figures from its parallel arrays and appends a row to each of the three
    ''' tables. Each loop runs to UBound(odds), so stakes, profits, cum and win must each hold at
    ''' least as many entries as odds. The plan label is stored as the first column and also selects
    ''' the arrays checkbankrupt tests.
    ''' </summary>
    Public Sub newgetdata(ByVal plan As String, ByVal odds() As Single, ByVal win() As String, ByVal stakes() As Single, ByVal profits() As Single, ByVal cum() As Single, ByVal startbank As Double)

        ' Function to fill the data into each of the created table

        'temporary variables to be worked with as we do calculations
        Dim largestsingstake As Single
        ' Declared but never assigned in this method.
        Dim largestsingloss As Single
        Dim smallestsingstake As Single
        Dim largestsingprofit As Single

        ' The money drop from the reference value to the current cumulative value, recomputed on
        ' every bet.
        Dim recalcstart As Single
        Dim totalstakes As Single = 0
        Dim currentprofit As Single = 0
        Dim currentcum As Single
        Dim currentlost As Single = 0
        Dim currentlosspercent As Single = 0
        ' Left at its Single default of 0, so only positive drops are ever recorded. It pairs with
        ' largestallloss2, which keeps the percentage of that same drop.
        Dim largestallloss As Single
        Dim largestallloss2 As Single

        ' The reference point for the current losing run. It is moved only on a win, or set to the
        ' starting bank when the first bet loses, so it stays fixed across consecutive losses.
        Dim tempprofit As Single
        Dim highest As Single = 0
        Dim lowest As Single = 0

        Dim bankrupt As Boolean = False
        Dim i400 As Integer

        ' Total staked over all bets. The running profit is summed separately below, and that sum
        ' is what the row stores as Cumulative Profit.
        For i400 = 0 To UBound(odds)

            totalstakes = totalstakes + stakes(i400)

        Next
        For i440 = 0 To UBound(odds)
            currentprofit = currentprofit + profits(i440)
        Next

        Dim profitper As Single = 0

        ' Return on investment as a percentage of money staked: a profit of 25 on stakes totalling
        ' 200 gives 12.5. In Single arithmetic a zero total gives infinity or NaN rather than an
        ' exception.
        profitper = currentprofit / totalstakes * 100




        Dim averagestake As Single = 0
        Dim largestsingstake2 As Single = 0

        'to find the largest single stake
        For l = 0 To UBound(odds)

            ' Seeded with the first stake so negative values still compare correctly; stakes 4, 9,
            ' 2 give 9.
            If l = 0 Then largestsingstake2 = stakes(l)
            If stakes(l) > largestsingstake2 Then largestsingstake2 = stakes(l)

        Next

        largestsingstake = largestsingstake2

        Dim smallestsingstake2 As Single = 0

        'to find the smallest stake
        For L1 = 0 To UBound(odds)

            ' Seeded with the first stake, then replaced only by smaller stakes above zero. Stakes
            ' 5, 0, 3 give 3. Stakes 0, 5, 3 give 0, because nothing both positive and below 0 can
            ' replace the seed.
            If L1 = 0 Then smallestsingstake2 = stakes(L1)
            If stakes(L1) < smallestsingstake2 And stakes(L1) > 0 Then smallestsingstake2 = stakes(L1)

        Next


        smallestsingstake = smallestsingstake2

        ' Divides the summed stakes by number2, not by the count of entries the loop above
        ' covered.
        averagestake = totalstakes / number2
        Dim largestsingprofit2 As Single = 0

        'the largest single prift
        For m = 0 To UBound(odds)

            ' Largest single profit, seeded with the first profit so that a run of only losses
            ' gives the smallest loss, for example -2 from -5, -2, -8.
            If m = 0 Then largestsingprofit2 = profits(m)
            If profits(m) > largestsingprofit2 Then largestsingprofit2 = profits(m)

        Next

        largestsingprofit = largestsingprofit2

        'the highest peak and lowest trough (cuml value only)
        For n = 0 To UBound(odds)

            ' highest and lowest are the extremes of the cumulative series, wherever they fall in
            ' the sequence. The same loop also tracks the drop within each losing run.
            If n = 0 Then
                highest = cum(n)
                lowest = cum(n)
            End If
            If highest < cum(n) Then highest = cum(n)
            If lowest > cum(n) Then lowest = cum(n)

            ' to find the highest thruogh the current value when plan is in loss
            If n = 0 And winlosestring.iswin(win(n)) = "1" Then

                ' A win moves the reference to that bet's cumulative value, so the drop measured
                ' on the same bet is 0 through the equality branch below.
                tempprofit = cum(n)
                currentcum = cum(n)


            ElseIf n = 0 And winlosestring.iswin(win(n)) <> "1" Then
                ' When bet 0 loses there is no earlier win to measure from, so the drop is
                ' measured from the starting bank instead.
                tempprofit = startbank
                currentcum = cum(n)


            ElseIf winlosestring.iswin(win(n)) = "1" Then
                tempprofit = cum(n)
                currentcum = cum(n)


            ElseIf winlosestring.iswin(win(n)) <> "1" Then
                ' On a loss only the current value moves, so the drop keeps growing through a
                ' losing run. For example, reference 100 then values 90 and 75 give drops of 10
                ' and 25.
                currentcum = cum(n)

            End If
            'find the case when you may have just generated a profit from a prior loss. In this situation we want to store and view the largest potential la size of the losing period


            If tempprofit >= 0 And currentcum < 0 Then
                ' Reference at or above zero and current value below it. Reference 50 and current
                ' -20 give a drop of 70 and a percentage of 100/50*70 = 140.
                recalcstart = tempprofit + -1 * currentcum
                largestsingloss = 100 / tempprofit * recalcstart
            ElseIf tempprofit = currentcum Then
                ' No drop: this is the state straight after a win, or whenever the series has not
                ' moved from its reference.
                recalcstart = 0
                largestsingloss = 0
            ElseIf currentcum < tempprofit And tempprofit < 0 Then
                ' Both values negative, with the current one lower. Reference -10 and current -30
                ' give a drop of 20 and a percentage of 100/-10*20 = -200, made positive below.
                recalcstart = -1 * currentcum - -1 * tempprofit
                largestsingloss = 100 / tempprofit * recalcstart
            ElseIf tempprofit < 0 And currentcum < 0 Then
                ' Both values negative with the current one higher than the reference, so the drop
                ' is current minus reference. Reference -30 and current -10 give 20.
                recalcstart = -1 * tempprofit - -1 * currentcum
                largestsingloss = 100 / tempprofit * recalcstart


            Else
                ' Remaining cases, mostly both values at or above zero. Reference 100 and current
                ' 90 give a drop of 10 and a percentage of 10.
                recalcstart = tempprofit - currentcum
                largestsingloss = 100 / tempprofit * recalcstart

            End If


            ' A zero reference would make 100/tempprofit infinite, so the percentage is forced to
            ' 0 here.
            If tempprofit = 0 Then largestsingloss = 0


            ' A negative reference makes the percentage negative, so its sign is flipped to keep
            ' it positive.
            If largestsingloss < 0 Then largestsingloss = largestsingloss * -1

            ' Keeps the largest money drop seen, together with the percentage computed on that
            ' same bet. The percentage is not maximised on its own.
            If largestallloss < recalcstart Then
                largestallloss = recalcstart
                largestallloss2 = largestsingloss
            End If

        Next

        ' Overall drop from the highest to the lowest cumulative value, taken in sign-aware cases.
        ' Highest 120 and lowest -30 give 150, and 100/120*150 = 125 percent.
        If highest >= 0 And lowest < 0 Then
            currentlost = highest + -1 * lowest

            currentlosspercent = 100 / highest * currentlost


        ElseIf highest = lowest Then
            currentlost = 0
            currentlosspercent = 0
        ElseIf lowest < highest And highest < 0 Then
            ' Both extremes negative. Highest -10 and lowest -40 give 30, and 100/-10*30 = -300,
            ' made positive below.
            currentlost = -1 * lowest - -1 * highest

            currentlosspercent = 100 / highest * currentlost
        ElseIf highest < 0 And lowest < 0 Then
            currentlost = -1 * highest - -1 * lowest

            currentlosspercent = 100 / highest * currentlost

        Else

            ' Both extremes at or above zero. Highest 150 and lowest 80 give 70, which is about
            ' 46.67 percent.
            currentlost = highest - lowest
            currentlosspercent = 100 / highest * currentlost

        End If

        ' A peak of exactly zero would divide by zero, so the percentage is set to 0 instead.
        If highest = 0 Then currentlosspercent = 0

        'multiply by negative 1 to make it positive
        If currentlosspercent < 0 Then currentlosspercent = currentlosspercent * -1

        Try
            ' Any exception in the check, such as an index past the end of a cumulative array, is
            ' swallowed and the plan is reported as not bankrupt.
            bankrupt = checkbankrupt(plan, bankrupt)
        Catch ex As Exception
            bankrupt = False
        End Try

        ' each new row is a new betting plan.
        newrow2 = agrid.NewRow()
        ' The row is attached to the table before its cells are set, so each assignment below
        ' writes straight into agrid.
        agrid.Rows.Add(newrow2)
        newrow2.Item("Staking Plan") = plan
        newrow2.Item("Largest Single Stake") = decplace(largestsingstake)
        newrow2.Item("Smallest Single Stake") = decplace(smallestsingstake)
        newrow2.Item("Average Stake") = decplace(averagestake)
        newrow2.Item("Largest Single Profit") = decplace(largestsingprofit)
        newrow2.Item("Total of All Stakes") = decplace(totalstakes)
        newrow2.Item("Bankrupt") = bankrupt
        newrow2.Item("Cumulative Profit") = decplace(currentprofit)
        newrow2.Item("Return On Investment") = decplace(profitper)


        ' Rows are added to agrid, agrid2 and agrid3 in the same call, which keeps row n of all
        ' three tables on the same plan.
        newrow2 = agrid2.NewRow()
        agrid2.Rows.Add(newrow2)
        newrow2.Item("Staking Plan") = plan
        newrow2.Item("Highest Peak") = decplace(highest)
        newrow2.Item("Lowest Trough") = decplace(lowest)
        newrow2.Item("Cumulative Profit") = decplace(currentprofit)
        newrow2.Item("Return On Investment") = decplace(profitper)

        newrow2 = agrid3.NewRow()
        agrid3.Rows.Add(newrow2)
        newrow2.Item("Staking Plan") = plan
        newrow2.Item("Largest Peak to Trough in  £") = decplace(currentlost)
        ' The two percentages are stored negated, so a 25 percent drop is shown as -25 while the
        ' money drops stay positive.
        newrow2.Item("Largest Peak to Trough in  %") = decplace(-currentlosspercent)
        newrow2.Item("Largest Losing Sequence Peak to Trough in £") = decplace(largestallloss)
        newrow2.Item("Largest Losing Sequence Peak to Trough in %") = decplace(-largestallloss2)
        newrow2.Item("Cumulative Profit") = decplace(currentprofit)
        newrow2.Item("Return On Investment") = decplace(profitper)

    End Sub

    ''' <summary>
    ''' Binds each table to its grid and styles the columns by index. Call it only after
    ''' createtables, because grid.Columns(n) exists only once the bound table has that many
    ''' columns.
    ''' </summary>
    Public Sub finishtables()

        Dim decstringformat As String
        ' A standard .NET numeric format: with a value of 2, "N2" shows 1234.5 as 1,234.50, using
        ' group separators.
        decstringformat = "N" & decimalplacevalue
        Dim bs1st As New BindingSource
        ' Binding through DefaultView means sorting a grid reorders only the view and leaves the
        ' table's rows in the order newgetdata added them.
        bs1st.DataSource = agrid.DefaultView
        grid.DataSource = bs1st

        ' The plan-name column is white on black and the figure columns white. The last two
        ' columns, Cumulative Profit and Return On Investment, are light yellow in every grid.
        grid.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid.Columns(5).DefaultCellStyle.BackColor = Color.White
        grid.Columns(6).DefaultCellStyle.BackColor = Color.White
        grid.Columns(7).DefaultCellStyle.BackColor = Color.LightYellow
        grid.Columns(8).DefaultCellStyle.BackColor = Color.LightYellow

        ' The format applies to numeric cells; the string plan names and the Boolean bankrupt
        ' column are shown as they are.
        grid.DefaultCellStyle.Format = decstringformat

        Dim bs2nd As New BindingSource
        bs2nd.DataSource = agrid2.DefaultView
        grid2.DataSource = bs2nd

        grid2.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid2.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid2.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(3).DefaultCellStyle.BackColor = Color.LightYellow
        grid2.Columns(4).DefaultCellStyle.BackColor = Color.LightYellow

        grid2.DefaultCellStyle.Format = decstringformat

        Dim bs3rd As New BindingSource
        bs3rd.DataSource = agrid3.DefaultView
        grid3.DataSource = bs3rd

        grid3.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid3.Columns(0).DefaultCellStyle.ForeColor = Color.White

        grid3.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(5).DefaultCellStyle.BackColor = Color.LightYellow
        grid3.Columns(6).DefaultCellStyle.BackColor = Color.LightYellow

        grid3.DefaultCellStyle.Format = decstringformat


        ' Sets the grid area behind and beyond the rows to white.
        grid.BackgroundColor = Color.White
        grid2.BackgroundColor = Color.White
        grid3.BackgroundColor = Color.White

    End Sub

    Private Sub newanal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resets the tab on close as well as on load, so the form always opens on the first tab.
        SuperTabControl1.SelectedTabIndex = 0
    End Sub


    ''' <summary>
    ''' Snapshot of the form made by the preview and print buttons; PrintPage draws whatever was
    ''' captured last.
    ''' </summary>
    Dim Print_Image As Image
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the snapshot 10 units in from the top-left corner. HasMorePages is never set, so
        ' each print job is a single page.
        e.Graphics.DrawImage(Print_Image, 10, 10)
    End Sub

    ' PREVIEW BUTTON ON TOOLBAR FOR THE PRINTER - MAKES A DUPLICATE OF THE CURRENTLY DISPLAYED PAGE OF THE FORM THEN SENDS IT TO A PRINT PAGE AND PREVIEWS IT
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Pending messages are processed and the form repainted first, so the clicked menu has
        ' closed and the grids are drawn. CopyFromScreen copies the pixels as they appear on screen.
        Application.DoEvents()
        ' Repaints the form between two rounds of message handling so the screen shows the current
        ' grids before it is copied.
        Refresh()
        Application.DoEvents()
        Dim g As Graphics = CreateGraphics()
        ' The bitmap is sized to the whole window, but only the client area is copied into it,
        ' starting at the client's top-left corner on screen.
        Dim myBitmap As Bitmap = New Bitmap(Width, Height, g)
        Dim BitmapGr As Graphics = Graphics.FromImage(myBitmap)
        BitmapGr.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        ' Print_Image keeps a clone, so myBitmap can be disposed straight after without affecting
        ' the printed image.
        Print_Image = myBitmap.Clone
        g.Dispose()
        BitmapGr.Dispose()
        myBitmap.Dispose()
        ' Landscape is set before the preview is shown, so the preview uses that page orientation.
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintPreviewDialog1.Document = PrintDocument1
        ' Mono's preview leaves its own controller on the document; it is set back so Print prints.
        Dim controller As Printing.PrintController = PrintDocument1.PrintController
        PrintPreviewDialog1.ShowDialog()
        ' The controller saved before the preview is put back here, so a later print from the
        ' print button uses it.
        PrintDocument1.PrintController = controller

    End Sub

    ' MINI DIALOGUE BOX TO ACTUALLY PRINT THE FORM (INVOKED WITH THE PRINT BUTTON ON THE TOOLBAR)

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Application.DoEvents()
        Refresh()
        Application.DoEvents()
        Dim g As Graphics = CreateGraphics()
        Dim myBitmap As Bitmap = New Bitmap(Width, Height, g)
        Dim BitmapGr As Graphics = Graphics.FromImage(myBitmap)
        BitmapGr.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        Print_Image = myBitmap.Clone
        g.Dispose()
        BitmapGr.Dispose()
        myBitmap.Dispose()
        ' A new dialog is made on each click, so choices made in the dialog last time do not carry
        ' over.
        PrintDialog1 = New Windows.Forms.PrintDialog


        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDialog1.Document = PrintDocument1
        ' NOW OPENING THE PRINT DIALOGUE BOX AS OPENING THE PAGE SETTINGS WILL RESET THE LANDSCAPE UPON EVERY OPENING OF THE DAILOGUE.
        Dim result As DialogResult = PrintDialog1.ShowDialog() ' invokes the print dialog
        ' Prints only when the user confirms; cancelling leaves the captured image unprinted.
        If result = System.Windows.Forms.DialogResult.OK Then PrintDocument1.Print()


    End Sub


    'sub's to make the cell selection tables not have any cell selected upon change of selection.
    'p1
    Private Sub grid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid.SelectionChanged
        ' ClearSelection raises SelectionChanged again, but with no cells selected the test fails,
        ' so the handler does not recurse.
        If grid.SelectedCells.Count > 0 Then grid.ClearSelection()
    End Sub
    'p2
    Private Sub grid2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid2.SelectionChanged
        ' Same guard as the first grid, so the second grid shows no highlighted cell.
        If grid2.SelectedCells.Count > 0 Then grid2.ClearSelection()
    End Sub
    'p3
    Private Sub grid3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid3.SelectionChanged
        ' Same guard for the third grid.
        If grid3.SelectedCells.Count > 0 Then grid3.ClearSelection()
    End Sub


    ''' <summary>
    ''' Writes one CSV line per plan, joining the three tables by row position, with a header line
    ''' of column names first.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click

        ' Only the filter is set here; the chosen file name decides what is written.
        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        Dim numweeks As Integer
        Dim rw As DataRow
        Dim exporttable As DataTable
        Dim countc As Integer
        Dim colcurrent As Integer
        Dim swCSV As System.IO.StreamWriter
        Dim rowobj() As Object
        Dim i403 As Integer

        ' Cancel writes nothing. An OK with an empty file name falls to the final Else and also
        ' writes nothing.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

            MessageBox.Show("Save Cancelled")

        ElseIf SaveFileDialog1.FileName <> "" Then


            ' The StreamWriter constructor with a path creates the file or overwrites an existing
            ' one.
            swCSV = New System.IO.StreamWriter(SaveFileDialog1.FileName)

            ' Every column is a string, so each copied value is stored as the text of whatever
            ' decplace returned.
            exporttable = New DataTable
            exporttable.Columns.Add("Staking Plan", GetType(String))
            exporttable.Columns.Add("Largest Single Stake", GetType(String))
            exporttable.Columns.Add("Smallest Single Stake", GetType(String))
            exporttable.Columns.Add("Average Stake", GetType(String))
            exporttable.Columns.Add("Largest Single Profit", GetType(String))
            exporttable.Columns.Add("Total of All Stakes", GetType(String))
            exporttable.Columns.Add("Highest Peak", GetType(String))
            exporttable.Columns.Add("Lowest Trough", GetType(String))
            exporttable.Columns.Add("Largest Peak to Trough in  £", GetType(String))
            exporttable.Columns.Add("Largest Peak to Trough in  %", GetType(String))
            exporttable.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(String))
            exporttable.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(String))
            exporttable.Columns.Add("Bankrupt", GetType(String))
            exporttable.Columns.Add("Cumulative Profit", GetType(String))
            exporttable.Columns.Add("ROI", GetType(String))

            numweeks = 0
            ' One export row is read per entry in custombackplans, so each table must hold at least
            ' that many rows. Row numweeks of every table is the same plan, however the grids are
            ' sorted.
            For numweeks = 0 To custombackplans.Count - 1 Step 1 'custombackplans.count must be set to number of staking plan radio tabs
                ' Fifteen slots, indexes 0 to 14, one per export column; Rows.Add assigns them to
                ' the columns in that order.
                ReDim rowobj(14) 'where bigger=number of columns
                ' Column indexes follow the createtables order: agrid columns 0 to 6, agrid2
                ' columns 1 and 2, and agrid3 columns 1 to 6. Cumulative profit and ROI are read
                ' from agrid3 only, since the same values are stored in all three tables.
                rowobj(0) = agrid.Rows(numweeks)(0)
                rowobj(1) = agrid.Rows(numweeks)(1)
                rowobj(2) = agrid.Rows(numweeks)(2)
                rowobj(3) = agrid.Rows(numweeks)(3)
                rowobj(4) = agrid.Rows(numweeks)(4)
                rowobj(5) = agrid.Rows(numweeks)(5)
                rowobj(6) = agrid2.Rows(numweeks)(1)
                rowobj(7) = agrid2.Rows(numweeks)(2)
                rowobj(8) = agrid3.Rows(numweeks)(1)
                rowobj(9) = agrid3.Rows(numweeks)(2)
                rowobj(10) = agrid3.Rows(numweeks)(3)
                rowobj(11) = agrid3.Rows(numweeks)(4)
                rowobj(12) = agrid.Rows(numweeks)(6)
                rowobj(13) = agrid3.Rows(numweeks)(5)
                rowobj(14) = agrid3.Rows(numweeks)(6)
                ' An export row is built from three table rows with the same index, so their plans
                ' must match.
                exporttable.Rows.Add(rowobj)

            Next
            '! USE A FOR NEXT LOOP to write the array to the csv file

            'nested for next loops to write all the columns and rows into the text file
            'for next for headers 

            colcurrent = exporttable.Columns.Count
            ' Header line: column names with the separator between them but not after the last,
            ' until the lines that follow.
            For countc = 0 To colcurrent - 1 Step 1
                swCSV.Write(exporttable.Columns.Item(countc))


                If countc < colcurrent - 1 Then
                    ' When exportsepno is 4, exportsepglobal is passed through Chr and written as
                    ' the character with that code. Otherwise it is written as it stands.
                    If exportsepno = 4 Then
                        swCSV.Write(Chr(exportsepglobal))
                    Else
                        swCSV.Write(exportsepglobal)
                    End If

                End If
            Next
            ' After the last header name come two separators, the title text and one more
            ' separator, so the title sits beyond the data columns.
            If exportsepno = 4 Then
                swCSV.Write(Chr(exportsepglobal))
            Else
                swCSV.Write(exportsepglobal)
            End If

            'Write in one row for heading to represent the granularity / subject of rows. E.g. print a table of football results, all from the same day only.
            If exportsepno = 4 Then
                swCSV.Write(Chr(exportsepglobal))
            Else
                swCSV.Write(exportsepglobal)
            End If


            ' This title appears on the header line only, not on the data rows.
            swCSV.Write("Back Analysis Staking Plan Results")


            If exportsepno = 4 Then
                swCSV.Write(Chr(exportsepglobal))
            Else
                swCSV.Write(exportsepglobal)
            End If


            ' Ends the header line using the writer's own line terminator.
            swCSV.Write(swCSV.NewLine)
            '                end columns

            ' for next loop for rows
            For Each rw In exporttable.Rows
                ' Cells use the same separator rule as the header. A plan line has no trailing
                ' separator, so it ends at the last data column.
                For i403 = 0 To colcurrent - 1 Step 1

                    ' A DBNull cell is written as nothing, which leaves an empty field between two
                    ' separators.
                    If Not Convert.IsDBNull(rw(i403)) Then swCSV.Write(rw(i403).ToString())


                    If i403 < colcurrent - 1 Then
                        If exportsepno = 4 Then
                            swCSV.Write(Chr(exportsepglobal))
                        Else
                            swCSV.Write(exportsepglobal)
                        End If

                    End If
                Next

                swCSV.Write(swCSV.NewLine)

            Next
            ' The file is closed before the success message and before it may be opened below, so
            ' the whole contents are on disk first.
            swCSV.Close()

            MessageBox.Show("Analysis Table Saved Succesfully !")


            ' When csvo is True, the saved file is opened with the program associated with its
            ' extension, and the results form is minimised.
            If csvo = True Then

                Try
                    ' Process.Start on a file path opens it through the shell association. Any
                    ' failure, such as no associated program, shows the message in the Catch
                    ' block.
                    Process.Start(SaveFileDialog1.FileName)
                    results.WindowState = FormWindowState.Minimized
                Catch ex As Exception
                    MessageBox.Show("Unable To Open Saved File")
                End Try
            End If

        Else
            ' Reached when the dialog returns something other than Cancel but the file name is
            ' empty.
            MessageBox.Show("No File Saved!")

        End If

    End Sub
End Class
