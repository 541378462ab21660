''' <summary>
''' Converts a price between decimal odds, fractional odds and the implied probability. Each
''' row's Convert button reads that row and fills the other two.
''' </summary>
Public Class oddsconverter

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim odds As Double
        Try
            odds = decimaltext.Text
        Catch
            MessageBox.Show("Please enter a number for the Decimal Odds")
            Exit Sub
        End Try
        showodds(odds)
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim parts() As String = fractiontext.Text.Split("/"c)
        Dim top, bottom As Double
        Try
            top = parts(0)
            bottom = parts(1)
        Catch
            MessageBox.Show("Please enter the Fractional Odds as two numbers, for example 5/2")
            Exit Sub
        End Try
        If top <= 0 Or bottom <= 0 Then
            MessageBox.Show("Both numbers of the Fractional Odds must be above 0")
        Else
            ' 5/2 wins 2.5 per unit staked, so the decimal odds are 3.5.
            showodds(top / bottom + 1)
        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Dim percent As Double
        Try
            percent = percenttext.Text
        Catch
            MessageBox.Show("Please enter a number for the Implied Probability")
            Exit Sub
        End Try
        If percent <= 0 Or percent > 100 Then
            MessageBox.Show("The Implied Probability must be above 0 and at most 100")
        Else
            showodds(100 / percent)
        End If
    End Sub

    ''' <summary>
    ''' Shows one price in all three forms. Odds of 1 or less return nothing, so they are refused.
    ''' </summary>
    Private Sub showodds(ByVal odds As Double)
        If odds <= 1 Then
            MessageBox.Show("Odds must be greater than 1")
            Exit Sub
        End If
        decimaltext.Text = Format(odds, "0.00")
        fractiontext.Text = fraction(odds)
        percenttext.Text = Format(100 / odds, "0.00")
    End Sub

    ''' <summary>
    ''' The winnings per unit as a fraction: the first with a denominator up to 15 that gives the
    ''' same odds to two places (1.91 gives 10/11, 1.33 gives 1/3), else hundredths in lowest terms
    ''' (1.95 gives 19/20).
    ''' </summary>
    Private Function fraction(ByVal odds As Double) As String
        Dim hundredths As Integer = Math.Round((odds - 1) * 100)
        For bottom As Integer = 1 To 15
            Dim top As Integer = Math.Round((odds - 1) * bottom)
            If top > 0 And Math.Round(top / bottom * 100) = hundredths Then Return top & "/" & bottom
        Next
        Dim hundred As Integer = 100
        For Each p As Integer In {2, 2, 5, 5}
            If hundredths Mod p = 0 Then
                hundredths = hundredths \ p
                hundred = hundred \ p
            End If
        Next
        Return hundredths & "/" & hundred
    End Function

End Class
