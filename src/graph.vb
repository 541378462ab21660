Imports ZedGraph

''' <summary>
''' Back counterpart of laygraph: one cumulative-total curve per checked back plan, read from the
''' cum arrays that updateback fills.
''' </summary>
Public Class graph
    Dim widthline As Integer = 1
    ''' <summary>
    ''' One fixed colour per plan, in backplans() order.
    ''' </summary>
    Dim colours() As Color = {Color.LightGray, Color.Yellow, Color.Pink, Color.LightGreen, Color.DarkGreen, Color.LightBlue, _
        Color.DarkBlue, Color.Orange, Color.Purple, Color.Red, Color.DarkOrchid, Color.DarkRed, Color.Gray, Color.DarkKhaki, _
        Color.Crimson, Color.HotPink, Color.SandyBrown, Color.Black, Color.Plum, Color.MidnightBlue, Color.Teal, Color.Olive, Color.Sienna}

    Private Sub graph_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.bgraphcolour = backcolour
        My.Settings.blinewidth = widthline
        My.Settings.Save()
    End Sub

    Private Sub graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The plan list is built on the first Load of the session only, with the first plan checked.
        If graphfirst = False Then
            CheckedListBox1.Items.Clear()
            For i As Integer = 0 To custombackplans.Count - 1
                CheckedListBox1.Items.Add(custombackplans(i), i = 0)
            Next
        End If
        graphfirst = True
        backcolour = My.Settings.bgraphcolour
        widthline = My.Settings.blinewidth
        linewidth.Value = widthline
        ComboBox1.SelectedIndex = 0
        Button2.PerformClick()
        Refresh()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        CheckedListBox1.Items.Clear()
        For i As Integer = 0 To custombackplans.Count - 1
            CheckedListBox1.Items.Add(custombackplans(i), True)
        Next
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        CheckedListBox1.Items.Clear()
        For i As Integer = 0 To custombackplans.Count - 1
            CheckedListBox1.Items.Add(custombackplans(i), False)
        Next
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        zg1.ContextMenuStrip.Show()
    End Sub

    ''' <summary>
    ''' The running bank of a back plan, by its name in backplans(); index i holds the bank after
    ''' bet i + 1.
    ''' </summary>
    Function cumarray(ByVal plan As String) As Single()
        Select Case plan
            Case "Level" : Return excellevelcumprofitarray
            Case "Percentage" : Return percentagecumprofitarray
            Case "1326" : Return excelonethreecumprofitarray
            Case "Fibonacci" : Return fibonaccicumprofitarray
            Case "Dalembert" : Return dalembertcumprofitarray
            Case "Parlay" : Return parlaycumprofitarray
            Case "Pro" : Return procumprofitarray
            Case "Secure" : Return seccumprofitarray
            Case "Fixed" : Return fixcumprofitarray
            Case "Kelly" : Return kellycumprofitarray
            Case "Square Root" : Return rootcumprofitarray
            Case "Labouchere" : Return labocumprofitarray
            Case "Retirement" : Return retirecumprofitarray
            Case "Bookies Bank" : Return bookiecumprofitarray
            Case "Bookies Bank V2" : Return htcumprofitarray
            Case "XYZ" : Return xyzcumprofitarray
            Case "Up X Down Y" : Return infinitecumprofitarray
            Case "LP 28" : Return lp28cumprofitarray
            Case "Recovery" : Return reccumprofitarray
            Case "Recovery Type 2" : Return rt2cumprofitarray
            Case "Recovery Type 3" : Return rt3cumprofitarray
            Case "SAW" : Return sawcumprofitarray
            Case "Rolling Doubles" : Return rollcumprofitarray
        End Select
        Return Nothing
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A plan no longer chosen has no fresh run to show.
        drawcurves(zg1, ComboBox1.SelectedIndex, CheckedListBox1.CheckedItems.Cast(Of String)().Where(Function(p) custombackplans.IndexOf(p) <> -1), _
            AddressOf cumarray, Function(p) colours(Array.IndexOf(backplans, p)), widthline)
    End Sub

    ''' <summary>
    ''' Draws on zg1 one curve per plan, from its cum array, in its colour and width wide, over the slice of
    ''' bets that slice (the slice combo's index) picks: point x is the bank after bet x. The Y axis
    ''' is fixed to the values shown. ewgraph draws through it too.
    ''' </summary>
    Friend Shared Sub drawcurves(ByVal zg1 As ZedGraphControl, ByVal slice As Integer, ByVal plans As IEnumerable(Of String), ByVal cumarray As Func(Of String, Single()), ByVal colour As Func(Of String, Color), ByVal width As Integer)
        Dim n As Integer = UBound(excelwinarray) + 1
        Dim fins As Integer = 1
        Dim sitem As Integer = n
        ' From 10 bets up the quarters and halves apply. Each quotient goes into an Integer, so it
        ' is rounded half to even, and neighbouring slices share one bet.
        If n >= 10 Then
            Select Case slice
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
        For Each plan As String In plans
            Dim cum() As Single = cumarray(plan)
            Dim list As New PointPairList()
            For i As Integer = fins To sitem
                list.Add(i, cum(i - 1))
                If first Or cum(i - 1) > max Then max = cum(i - 1)
                If first Or cum(i - 1) < min Then min = cum(i - 1)
                first = False
            Next
            Dim myCurve As LineItem = myPane.AddCurve(plan, list, colour(plan), SymbolType.None)
            myCurve.Line.Width = width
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
        ' Only X pans and zooms, so the fixed Y range holds.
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
