''' <summary>
''' Lay confidence test: replays the loaded bets in random orders through runlay and shows, per
''' chosen plan, what the total profits of those runs give.
''' </summary>
Public Class layconf

    ''' <summary>
    ''' A lay plan's total-profit, return and bust lists, then its stake and profit arrays as the
    ''' last run left them, by its name in layplans().
    ''' </summary>
    Function planlists(ByVal plan As String) As Object()
        Select Case plan
            Case "Lay Level" : Return {tLayLevel, rLayLevel, bLayLevel, laylevelstakearray, excellaylevelprofitarray}
            Case "Lay Liability" : Return {tLayLiability, rLayLiability, bLayLiability, layliabstakearray, layliabprofitarray}
            Case "Lay Mixed" : Return {tLayMixed, rLayMixed, bLayMixed, laymixedstakearray, laymixedprofitarray}
            Case "Percentage Liability" : Return {tPercentageLiability, rPercentageLiability, bPercentageLiability, layperliabstakearray, layperliabprofitarray}
            Case "Lay Percentage" : Return {tLayPercentage, rLayPercentage, bLayPercentage, laypercentagestakearray, laypercentageprofitarray}
            Case "Maria" : Return {tLayMaria, rLayMaria, bLayMaria, laymariastakearray, laymariaprofitarray}
            Case "Basic Lay Ladder" : Return {tLayBasicLayLadder, rLayBasicLayLadder, bLayBasicLayLadder, layladderstakearray, layladderprofitarray}
            Case "Lay Kelly" : Return {tLayKelly, rLayKelly, bLayKelly, laykellystakearray, laykellyprofitarray}
            Case "Lay 1-4" : Return {tLay14, rLay14, bLay14, lay14stakearray, lay14profitarray}
            Case "Lay HiPro86 SP4" : Return {tLayHiPro, rLayHiPro, bLayHiPro, layhiprostakearray, layhiproprofitarray}
            Case "Lay % Recovery" : Return {tLayPercentageRecovery, rLayPercentageRecovery, bLayPercentageRecovery, layperrecstakearray, layperrecprofitarray}
            Case "Lay Labouchere" : Return {tLayLabouchere, rLayLabouchere, bLayLabouchere, laylabostakearray, laylaboprofitarray}
            Case "Lay XYZ" : Return {tLayXYZ, rLayXYZ, bLayXYZ, layxyzstakearray, layxyzprofitarray}
            Case "Lay % Up Down" : Return {tLayPercentageUpDown, rLayPercentageUpDown, bLayPercentageUpDown, layupdownstakearray, layupdownprofitarray}
            Case "Maria Liab" : Return {tLayMariaLiab, rLayMariaLiab, bLayMariaLiab, laymarialiabstakearray, laymarialiabprofitarray}
            Case "Lay Goff" : Return {tLayGoff, rLayGoff, bLayGoff, laygoffstakearray, laygoffprofitarray}
        End Select
        Return Nothing
    End Function

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        conf.simulate(Label2, simulations.Value, layplans, AddressOf planlists, AddressOf onerun)
        conf.showfigures(DataGridView1, customlayplans, AddressOf planlists)
    End Sub

    ''' <summary>
    ''' Runs every chosen plan over the bets in their present order and adds to each plan's lists
    ''' its total profit, its return (profit per 100 of liability) and whether it went bankrupt.
    ''' </summary>
    Sub onerun()
        runlay()
        For Each plan As String In customlayplans
            Dim lists() As Object = planlists(plan)
            Dim stakes() As Single = lists(3)
            Dim profits() As Single = lists(4)
            Dim total As Single = 0
            Dim liability As Single = 0
            For i As Integer = 0 To UBound(excelwinarray)
                total = total + profits(i)
                liability = liability + stakes(i) * exceloddsarray(i) - stakes(i)
            Next
            lists(0).Add(decplace(total))
            lists(1).Add(If(liability = 0, 0, decplace(total / liability * 100)))
            lists(2).Add(carlolaybankrupttest(plan, False))
        Next
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If DataGridView1.CurrentRow Is Nothing Then MessageBox.Show("Run the Confidence Test first, then choose a staking plan.") : Exit Sub
        carloplan = DataGridView1.CurrentRow.Cells(0).Value
        carlograph.ShowDialog()
    End Sub

End Class
