''' <summary>
''' "Adjust All Odds By": changes every odds value of the results by a percentage, the way the other
''' odds tools do (exceloddsarray and each master row's globalodds, then reload). Decimal odds stay above 1.
''' </summary>
Public Class percent

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim change As Double
        Try
            change = percentbox.Text
        Catch
            MessageBox.Show("Please enter a number for the percentage")
            Exit Sub
        End Try
        Dim i As Integer
        ReDim tempodds(UBound(exceloddsarray))
        exceloddsarray.CopyTo(tempodds, 0)
        For i = 0 To UBound(exceloddsarray)
            exceloddsarray(i) = Math.Round(exceloddsarray(i) * (1 + change / 100), 2)
            ' 1.01 is the lowest price there is.
            If exceloddsarray(i) <= 1 Then exceloddsarray(i) = 1.01
        Next
        ' The master table's odds take the same change, each in its own row, filtered out or not.
        For i = 0 To UBound(globalodds)
            globalodds(i) = Math.Round(globalodds(i) * (1 + change / 100), 2)
            If globalodds(i) <= 1 Then globalodds(i) = 1.01
        Next
        Me.Close()
        reload()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
