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
    ''' Draws one curve per checked plan over the chosen slice of bets: point x is the bank after
    ''' bet x, "EW Level" in blue and "EW Combined" in red. The Y axis is fixed to the values shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim n As Integer = UBound(excelwinarray) + 1
        Dim fins As Integer = 1
        Dim sitem As Integer = n
        ' From 10 bets up the quarters and halves apply, each quotient rounded half to even.
        If n >= 10 Then
            Select Case ComboBox1.SelectedIndex
                Case 1 : sitem = n / 4
                Case 2 : fins = n / 4 : sitem = n / 2
                Case 3 : fins = n / 2 : sitem = (n / 4) * 3
                Case 4 : fins = (n / 4) * 3
                Case 5 : sitem = n / 2
                Case 6 : fins = n / 2
            End Select
        End If
        zg1.GraphPane.CurveList.Clear()
        Dim myPane As GraphPane = zg1.GraphPane
        myPane.Title.IsVisible = False
        myPane.XAxis.Title.Text = "Bet Number"
        myPane.YAxis.Title.Text = "Cumulative Total"
        myPane.Chart.Fill = New Fill(backcolour, backcolour, 1.0F)
        Dim max As Single = 0
        Dim min As Single = 0
        Dim first As Boolean = True
        For Each plan As String In CheckedListBox1.CheckedItems
            Dim cum() As Single = If(plan = ewplans(0), ewlevelcumprofitarray, ewcombinedcumprofitarray)
            Dim list As New PointPairList()
            For i As Integer = fins To sitem
                list.Add(i, cum(i - 1))
                If first Or cum(i - 1) > max Then max = cum(i - 1)
                If first Or cum(i - 1) < min Then min = cum(i - 1)
                first = False
            Next
            Dim myCurve As LineItem = myPane.AddCurve(plan, list, If(plan = ewplans(0), Color.Blue, Color.Red), SymbolType.None)
            myCurve.Line.Width = widthline
        Next
        If max = min Then max = min + 10
        myPane.XAxis.MajorGrid.IsVisible = True
        myPane.YAxis.Scale.FontSpec.FontColor = Color.Black
        myPane.YAxis.Title.FontSpec.FontColor = Color.Black
        myPane.YAxis.MajorTic.IsOpposite = False
        myPane.YAxis.MinorTic.IsOpposite = False
        myPane.YAxis.MajorGrid.IsZeroLine = False
        myPane.YAxis.Scale.Align = AlignP.Inside
        myPane.YAxis.Scale.Min = min
        myPane.YAxis.Scale.Max = max
        zg1.IsShowHScrollBar = True
        zg1.IsAutoScrollRange = True
        zg1.ScrollGrace = 0.05
        zg1.ScrollMinX = 0.0
        zg1.IsEnableHPan = True
        zg1.IsEnableHZoom = True
        zg1.IsEnableVPan = False
        zg1.IsEnableVZoom = False
        myPane.XAxis.Scale.Min = fins
        myPane.XAxis.Scale.Max = sitem
        zg1.IsShowPointValues = True
        zg1.AxisChange()
        zg1.Invalidate()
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
