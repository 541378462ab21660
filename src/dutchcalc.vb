''' <summary>
''' Splits a total stake over up to six runners so that any winner returns the same amount. Blank
''' odds boxes are left out.
''' </summary>
Public Class dutchcalc

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim oddsboxes() As TextBox = {odds1, odds2, odds3, odds4, odds5, odds6}
        Dim stakes() As Label = {stake1, stake2, stake3, stake4, stake5, stake6}
        Dim odds(5) As Double
        Dim total As Double
        Dim book As Double = 0
        Dim runners As Integer = 0

        For i As Integer = 0 To 5
            If oddsboxes(i).Text.Trim <> "" Then
                Try
                    odds(i) = oddsboxes(i).Text
                Catch
                    MessageBox.Show("Please enter a number for the odds of Runner " & i + 1)
                    Exit Sub
                End Try
                If odds(i) <= 1 Then
                    MessageBox.Show("The odds of Runner " & i + 1 & " must be greater than 1")
                    Exit Sub
                End If
                ' The book is the sum of 1/odds, so the combined odds are 1/book, as in dutchall.
                book = book + 1 / odds(i)
                runners = runners + 1
            End If
        Next
        If runners < 2 Then
            MessageBox.Show("Please enter the odds of at least 2 runners")
            Exit Sub
        End If
        Try
            total = totaltext.Text
        Catch
            MessageBox.Show("Please enter a number for the Total Stake")
            Exit Sub
        End Try
        If total <= 0 Then
            MessageBox.Show("The Total Stake must be greater than 0")
            Exit Sub
        End If

        ' Each runner's share of the book, so stake times odds is total / book for every runner.
        ' With odds 2 and 3 and a total of 10: book 5/6, stakes 6 and 4, each winner returns 12.
        For i As Integer = 0 To 5
            If odds(i) = 0 Then stakes(i).Text = "" Else stakes(i).Text = Format(total / book / odds(i), "0.00")
        Next
        combinedlabel.Text = Format(1 / book, "0.00")
        returnlabel.Text = Format(total / book, "0.00")
        profitlabel.Text = Format(total / book - total, "0.00")
    End Sub

End Class
