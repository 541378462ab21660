''' <summary>
''' Shown by "Update Results Table" when an unregistered user's data holds more than 10 bets: says
''' that only the first 10 are analysed and how to register. It limits and unlocks nothing itself.
''' </summary>
Public Class trial

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub
End Class
