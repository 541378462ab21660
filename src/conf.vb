''' <summary>
''' Back confidence test: replays the loaded bets in random orders through runback and shows, per
''' chosen plan, what the total profits of those runs give.
''' </summary>
Public Class conf

    ''' <summary>
    ''' A back plan's total-profit, return and bust lists, then its stake and profit arrays as the
    ''' last run left them, by its name in backplans().
    ''' </summary>
    Function planlists(ByVal plan As String) As Object()
        Select Case plan
            Case "Level" : Return {tLevel, rLevel, bLevel, levelstakearray, excellevelprofitarray}
            Case "Percentage" : Return {tPercentage, rPercentage, bPercentage, percentagestakearray, percentageprofitarray}
            Case "1326" : Return {t1326, r1326, b1326, onethreestakearray, excelonethreeprofitarray}
            Case "Fibonacci" : Return {tFibonacci, rFibonacci, bFibonacci, fibonaccistakearray, fibonacciprofitarray}
            Case "Dalembert" : Return {tDalembert, rDalembert, bDalembert, dalembertstakearray, dalembertprofitarray}
            Case "Parlay" : Return {tParlay, rParlay, bParlay, parlaystakearray, parlayprofitarray}
            Case "Pro" : Return {tPro, rPro, bPro, prostakearray, proprofitarray}
            Case "Secure" : Return {tSecure, rSecure, bSecure, secstakearray, secprofitarray}
            Case "Fixed" : Return {tFixed, rFixed, bFixed, fixstakearray, fixprofitarray}
            Case "Kelly" : Return {tKelly, rKelly, bKelly, kellystakearray, kellyprofitarray}
            Case "Square Root" : Return {tSquare, rSquare, bSquare, rootstakearray, rootprofitarray}
            Case "Labouchere" : Return {tLabouchere, rLabouchere, bLabouchere, labostakearray, laboprofitarray}
            Case "Retirement" : Return {tRetirement, rRetirement, bRetirement, retirestakearray, retireprofitarray}
            Case "Bookies Bank" : Return {tBookiesBank, rBookiesBank, bBookiesBank, bookiestakearray, bookieprofitarray}
            Case "Bookies Bank V2" : Return {tBookiesBankV2, rBookiesBankV2, bBookiesBankV2, htstakearray, htprofitarray}
            Case "XYZ" : Return {tXYZ, rXYZ, bXYZ, xyzstakearray, xyzprofitarray}
            Case "Up X Down Y" : Return {tUpXDownY, rUpXDownY, bUpXDownY, infinitestakearray, infiniteprofitarray}
            Case "LP 28" : Return {tLP28, rLP28, bLP28, lp28stakearray, lp28profitarray}
            Case "Recovery" : Return {tRecovery, rRecovery, bRecovery, recstakearray, recprofitarray}
            Case "Recovery Type 2" : Return {tRecoveryType2, rRecoveryType2, bRecoveryType2, rt2stakearray, rt2profitarray}
            Case "Recovery Type 3" : Return {tRecoveryType3, rRecoveryType3, bRecoveryType3, rt3stakearray, rt3profitarray}
            Case "SAW" : Return {tSAW, rSAW, bSAW, sawstakearray, sawprofitarray}
            Case "Rolling Doubles" : Return {tRollingDoubles, rRollingDoubles, bRollingDoubles, rollstakearray, rollprofitarray}
        End Select
        Return Nothing
    End Function

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        simulate(Label2, simulations.Value, backplans, AddressOf planlists, AddressOf onerun)
        showfigures(DataGridView1, custombackplans, AddressOf planlists)
    End Sub

    ''' <summary>
    ''' Empties every plan's lists, runs count simulations, each on a fresh shuffle of the bets,
    ''' then puts the bets back in their order and reloads the main window's results. The lay
    ''' test (layconf) runs through it too.
    ''' </summary>
    Friend Shared Sub simulate(ByVal status As Label, ByVal count As Integer, ByVal plans() As String, ByVal planlists As Func(Of String, Object()), ByVal onerun As Action)
        Dim horse() As String = excelhorsearray.Clone()
        Dim odds() As Single = exceloddsarray.Clone()
        Dim win() As String = excelwinarray.Clone()
        For Each plan As String In plans
            For i As Integer = 0 To 2
                planlists(plan)(i).Clear()
            Next
        Next
        Try
            For s As Integer = 1 To count
                status.Text = "Simulation " & s & " of " & count
                status.Refresh()
                results.shuffle(excelhorsearray, exceloddsarray, excelwinarray, 1)
                onerun()
            Next
        Finally
            excelhorsearray = horse
            exceloddsarray = odds
            excelwinarray = win
            reload()
        End Try
    End Sub

    ''' <summary>
    ''' Runs every chosen plan over the bets in their present order and adds to each plan's lists
    ''' its total profit, its return (profit per 100 staked) and whether it went bankrupt.
    ''' </summary>
    Sub onerun()
        runback()
        For Each plan As String In custombackplans
            Dim lists() As Object = planlists(plan)
            Dim stakes() As Single = lists(3)
            Dim profits() As Single = lists(4)
            Dim total As Single = 0
            Dim staked As Single = 0
            For i As Integer = 0 To UBound(excelwinarray)
                total = total + profits(i)
                staked = staked + stakes(i)
            Next
            lists(0).Add(decplace(total))
            lists(1).Add(If(staked = 0, 0, decplace(total / staked * 100)))
            lists(2).Add(carlobackbankrupttest(plan, False))
        Next
    End Sub

    ''' <summary>
    ''' One row per chosen plan with the figures its lists give, on grid; layconf shows its plans
    ''' through it too.
    ''' </summary>
    Friend Shared Sub showfigures(ByVal grid As DataGridView, ByVal plans As ArrayList, ByVal planlists As Func(Of String, Object()))
        Dim table As New DataTable
        table.Columns.Add("Staking Plan", GetType(String))
        table.Columns.Add("Runs", GetType(Integer))
        table.Columns.Add("Average Total Profit", GetType(Single))
        table.Columns.Add("Lowest Total Profit", GetType(Single))
        table.Columns.Add("Highest Total Profit", GetType(Single))
        table.Columns.Add("Average Return %", GetType(Single))
        table.Columns.Add("Runs in Profit %", GetType(Single))
        table.Columns.Add("Bankrupt %", GetType(Single))
        For Each plan As String In plans
            Dim lists() As Object = planlists(plan)
            Dim totals As ArrayList = lists(0)
            Dim returns As ArrayList = lists(1)
            Dim bust As ArrayList = lists(2)
            Dim sum As Single = 0, low As Single = 0, high As Single = 0, rsum As Single = 0
            Dim inprofit As Integer = 0, bankrupt As Integer = 0
            For i As Integer = 0 To totals.Count - 1
                sum = sum + totals(i)
                rsum = rsum + returns(i)
                If i = 0 Or totals(i) < low Then low = totals(i)
                If i = 0 Or totals(i) > high Then high = totals(i)
                If totals(i) > 0 Then inprofit = inprofit + 1
                If bust(i) Then bankrupt = bankrupt + 1
            Next
            table.Rows.Add(plan, totals.Count, decplace(sum / totals.Count), low, high, decplace(rsum / totals.Count), _
                decplace(100 * inprofit / totals.Count), decplace(100 * bankrupt / totals.Count))
        Next
        grid.DataSource = table
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If DataGridView1.CurrentRow Is Nothing Then MessageBox.Show("Run the Confidence Test first, then choose a staking plan.") : Exit Sub
        carloplan = DataGridView1.CurrentRow.Cells(0).Value
        carlograph.ShowDialog()
    End Sub

End Class
