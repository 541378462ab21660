Imports RENTELIO.My

''' <summary>
''' The bankruptcy labels and "Cumulative Total" under the results, for the plan chosen on each tab.
''' </summary>
Public Class BankruptcyTests

    <Fact>
    Public Sub BankruptcyWorksWithoutTheLevelPlans()
        Harness.MainWindow()
        Dim backs = Module1.custombackplans, lays = Module1.customlayplans
        ' The plans chosen without Level and Lay Level, as at a start where they were never run.
        Module1.custombackplans = New ArrayList(backs.Cast(Of String)().Where(Function(p) p <> "Level").ToArray())
        Module1.customlayplans = New ArrayList(lays.Cast(Of String)().Where(Function(p) p <> "Lay Level").ToArray())
        Module1.excellevelcumprofitarray = Nothing
        Module1.excellaylevelcumprofitarray = Nothing
        Module1.setcustomplans()
        Module1.selectedback = "Percentage" : Module1.selectedlay = "Lay Liability"
        Try
            For tab As Integer = 0 To 1
                Dim w = UserSteps.Update(tab, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
                Dim list As ListBox = If(tab = 0, w.ListBox3, w.ListBox2)
                list.SelectedIndex = 1
                Application.DoEvents()
                Dim rows = CType(w.DataGrid2.DataSource, DataSet).Tables(w.DataGrid2.DataMember).Rows
                Assert.Equal(3, rows.Count)
                Assert.Equal(CStr(rows(2)("Cum.Profit")), w.cumtotal.Text)
            Next
        Finally
            Module1.custombackplans = backs : Module1.customlayplans = lays
            Module1.setcustomplans()
        End Try
    End Sub

End Class
