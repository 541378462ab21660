''' <summary>
''' Generates a random bet sequence into the master table. The six boxes are the settings random1
''' to random6: the number of bets, the strike rate in percent, and the odds ranges of the winners
''' and of the losers. What the user changes is saved.
''' </summary>
Public Class random

    Private Sub random_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        betsbox.Text = random1
        strikebox.Text = random2
        winlowbox.Text = random3
        winhighbox.Text = random4
        loselowbox.Text = random5
        losehighbox.Text = random6
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim boxes() As TextBox = {betsbox, strikebox, winlowbox, winhighbox, loselowbox, losehighbox}
        Dim names() As Label = {Label1, Label2, Label3, Label4, Label5, Label6}
        Dim values(5) As Single
        For i As Integer = 0 To 5
            Try
                values(i) = boxes(i).Text
            Catch
                MessageBox.Show("Please enter a number for " & names(i).Text)
                Exit Sub
            End Try
            If i >= 2 And values(i) <= 1 Then
                MessageBox.Show(names(i).Text & " must be greater than 1")
                Exit Sub
            End If
        Next
        If values(0) < 1 Or values(0) <> Int(values(0)) Then
            MessageBox.Show("Number of Bets must be a whole number of at least 1")
        ElseIf values(1) < 0 Or values(1) > 100 Or values(1) <> Int(values(1)) Then
            MessageBox.Show("Strike Rate must be a whole number from 0 to 100")
        ElseIf values(2) > values(3) Or values(4) > values(5) Then
            MessageBox.Show("Each Lowest Odds must be less than or equal to its Highest Odds")
        Else
            random1 = values(0)
            random2 = values(1)
            random3 = values(2)
            random4 = values(3)
            random5 = values(4)
            random6 = values(5)
            My.Settings.random1 = random1
            My.Settings.random2 = random2
            My.Settings.random3 = random3
            My.Settings.random4 = random4
            My.Settings.random5 = random5
            My.Settings.random6 = random6
            My.Settings.Save()
            generate()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills the master table with random1 rows named "Selection 1" onward, as the loaders bind a
    ''' table. A winner gets the back win string, read by iswin as "1"; with "Is Anything but" the
    ''' win string marks the losers instead, and the others get a string that differs from it and
    ''' from the awaits-result string.
    ''' </summary>
    Private Sub generate()
        Dim numbers As New System.Random()
        Dim other As String = "L"
        Do While other = winlosestring.bws Or other = winlosestring.unfin
            other = other & "L"
        Loop
        Dim table As New DataTable
        table.Columns.Add(hlabel, GetType(String))
        table.Columns.Add("odds", GetType(Single))
        table.Columns.Add("WinLose", GetType(String))
        For i As Integer = 1 To random1
            Dim row As DataRow = table.NewRow()
            Dim won As Boolean = numbers.NextDouble() * 100 < random2
            row(hlabel) = "Selection " & i
            If won Then
                row("odds") = Math.Round(random3 + numbers.NextDouble() * (random4 - random3), 2)
            Else
                row("odds") = Math.Round(random5 + numbers.NextDouble() * (random6 - random5), 2)
            End If
            If won = winlosestring.bequals Then row("WinLose") = winlosestring.bws Else row("WinLose") = other
            table.Rows.Add(row)
        Next
        Dim bs As New BindingSource
        bs.DataSource = table.DefaultView
        results.BindingNavigator1.BindingSource = bs
        results.Ninput.DataSource = bs
        results.masterl.Visible = False
        results.RichTextBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Closes without saving or generating anything.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub

End Class
