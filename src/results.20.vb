' Handles three events on the form: it shows a dialog just below a button, adds a clicked market
' row's first-column text to the selection list, and exports every application setting to a text
' file of name,value lines. The handlers share no state beyond the form's controls and
' My.Settings.
Partial Public Class results
    Inherits System.Windows.Forms.Form

    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        ' The button's top-left corner in screen coordinates plus its Height gives a point just
        ' under the button, e.g. a button at (300,200) that is 23 px tall gives (300,223).
        Dim _pt As Point = Me.ButtonX8.PointToScreen(Point.Empty)

        Dim xvalue As Integer = _pt.X
        Dim yvalue As Integer = _pt.Y + Me.ButtonX8.Height
        autoselectform.Location = New Point(xvalue, yvalue)
        autoselectform.ShowDialog()
        autoselectform.Focus()
        autoselectform.BringToFront()

    End Sub

    ''' <summary>
    ''' A click on a runner of the open market adds it to the selection list. The grid is rebuilt on
    ''' every poll, so the runner's name is read at once.
    ''' </summary>
    Private Sub market_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles market.CellClick
        ' A header click gives RowIndex -1, so it is skipped.
        If e.RowIndex < 0 Then Exit Sub
        Dim name As Object = market.Rows(e.RowIndex).Cells(0).Value
        ' An empty cell (Nothing or DBNull) is ignored.
        If TypeOf name Is String Then betfair.addselection(name)
    End Sub

    Private Sub ButtonItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem82.Click
        Dim dlg As New SaveFileDialog()

        dlg.DefaultExt = ".AppSettings"
        dlg.Filter = "Application Settings (*.AppSettings)|*AppSettings"

        If dlg.ShowDialog() = DialogResult.OK Then

            Using writer As New IO.StreamWriter(dlg.FileName)

                For Each v As System.Configuration.SettingsPropertyValue In My.Settings.PropertyValues

                    ' Each setting becomes one line of its name, a comma, and its value as text.
                    writer.WriteLine(v.Name & "," & Convert.ToString(v.PropertyValue))

                Next

            End Using

            My.Settings.Save()
            MessageBox.Show("Settings has been saved to the specified file", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

End Class
