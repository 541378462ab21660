Imports ZedGraph

''' <summary>
''' Each-way counterpart of laygraph: the cumulative totals of "EW Level" and "EW Combined" that
''' updateew fills. It keeps its colour and line width in the back graph's settings.
''' </summary>
Public Class ewgraph
    Dim widthline As Integer = 1
    Dim ewplans() As String = {"EW Level", "EW Combined"}

    Private Sub ewgraph_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.bgraphcolour = backcolour
        My.Settings.blinewidth = widthline
        My.Settings.Save()
    End Sub

    Private Sub ewgraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled on the first Load only, with "EW Level" checked; later loads keep the
        ' user's choice.
        If CheckedListBox1.Items.Count = 0 Then
            CheckedListBox1.Items.Add(ewplans(0), True)
            CheckedListBox1.Items.Add(ewplans(1), False)
        End If
        backcolour = My.Settings.bgraphcolour
        widthline = My.Settings.blinewidth
        linewidth.Value = widthline
        ComboBox1.SelectedIndex = 0
        Button2.PerformClick()
        Refresh()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        For i As Integer = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        For i As Integer = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        zg1.ContextMenuStrip.Show()
    End Sub

    ''' <summary>
    ''' Draws one curve per checked plan, "EW Level" in blue and "EW Combined" in red.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        graph.drawcurves(zg1, ComboBox1.SelectedIndex, CheckedListBox1.CheckedItems.Cast(Of String)(), _
            Function(p) If(p = ewplans(0), ewlevelcumprofitarray, ewcombinedcumprofitarray), Function(p) If(p = ewplans(0), Color.Blue, Color.Red), widthline)
    End Sub

    Private Sub linewidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linewidth.ValueChanged
        widthline = linewidth.Value
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ColorDialog1.Color = backcolour
        ColorDialog1.ShowDialog()
        backcolour = ColorDialog1.Color
        Button2.PerformClick()
    End Sub

End Class
