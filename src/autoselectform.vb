''' <summary>
''' Picker of the auto selection system, opened below "Select" on the Automated Betting tab. It
''' lists the systems by name; "Select" (or a double click) makes the chosen one Module1.betsystem,
''' stores it as basset does and shows it on the tab.
''' </summary>
Public Class autoselectform

    Private Sub autoselectform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        systems.Items.Clear()
        systems.Items.AddRange(betfair.systemnames)
        systems.SelectedIndex = betsystem
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click, systems.DoubleClick
        If systems.SelectedIndex < 0 Then Exit Sub
        betsystem = systems.SelectedIndex
        My.Settings.betsystem = betsystem
        My.Settings.Save()
        betfair.setautosystem()
        Me.Close()
    End Sub

End Class
