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
        ' The master table's odds take the same change, each in its own row, filtered out or not.
        For Each odds() As Single In {exceloddsarray, globalodds}
            For i = 0 To UBound(odds)
                odds(i) = Math.Round(odds(i) * (1 + change / 100), 2)
                ' 1.01 is the lowest price there is.
                If odds(i) <= 1 Then odds(i) = 1.01
            Next
        Next
        Me.Close()
        reload()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
