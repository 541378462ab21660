' Draws a drawdown chart for one staking plan's cumulative-profit series in a ZedGraph control. On
' load, the combo box is filled with plan names according to the tab chosen on the results form.
' Setting its index to 0 then raises SelectedIndexChanged, which calls showgraph. showgraph maps
' the selected name (or position, on the third tab) to a shared cumulative-profit array, converts
' it into a percentage drop below the running peak, and plots it as a filled line with horizontal
' pan and zoom. Hovering over a point asks MyPointValueEvent for the tooltip text.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Charts
Imports DevComponents.DotNetBar
Imports System.Drawing.Printing
Imports System.Drawing
Imports ZedGraph
Public Class drawdown
    ''' <summary>
    ''' Upper bound of excellevelcumprofitarray, captured in the Load handler, or 0 when that bound
    ''' cannot be read.
    ''' </summary>
    Dim length As Integer
    ''' <summary>
    ''' Line colour passed to AddCurve for the drawdown curve.
    ''' </summary>
    Dim colour1 As Color = Color.Blue

    Public Sub New()
        InitializeComponent()
        ' Hover tooltips are built by MyPointValueEvent once showgraph turns on IsShowPointValues.
        AddHandler zg1.PointValueEvent, AddressOf MyPointValueEvent
    End Sub

    Private Sub drawdown_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In every branch, setting SelectedIndex to 0 raises SelectedIndexChanged. This means the
        ' first graph is drawn here, before length is assigned further down.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            Dim i As Integer = 0
            ComboBox2.Items.Clear()
            For i = 0 To custombackplans.Count - 1
                ComboBox2.Items.Add(custombackplans.Item(i))
            Next
            ComboBox2.SelectedIndex = 0
        ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
            Dim i As Integer = 0
            ComboBox2.Items.Clear()
            For i = 0 To customlayplans.Count - 1
                ComboBox2.Items.Add(customlayplans.Item(i))
            Next
            ComboBox2.SelectedIndex = 0
        ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
            ComboBox2.Items.Clear()
            ComboBox2.Items.Add("EW Level")
            ComboBox2.Items.Add("EW Combined")
            ComboBox2.SelectedIndex = 0
        End If

        Try
            ' UBound throws when the array is Nothing, and the Catch turns that into a length of
            ' 0.
            length = UBound(excellevelcumprofitarray)
        Catch
            length = 0
        End Try


    End Sub
    Sub showgraph()
        loadingscreen2.Label1.Text = "Calculating Graph...."
        loadingscreen2.Show()
        ' DoEvents lets the loading screen paint before the blocking calculation starts.
        Application.DoEvents()
        'Create the graph using the items from the table
        zg1.GraphPane.CurveList.Clear()

        Dim pointcount As Integer

        With zg1.GraphPane

            ' Set the titles
            .Title.IsVisible = False
            .XAxis.Title.Text = "Bet Number"
            .YAxis.Title.Text = "Cumulative Drawdown %"
            'Set Graph Colour
            .Chart.Fill = New Fill(Color.White, Color.White, 1)
            ' Each branch below only points this reference at a shared array, and the loop
            ' afterwards reads it without changing it.
            Dim points() As Single = Nothing

            If results.SuperTabControl2.SelectedTabIndex = 0 Then
                ' On the first two tabs, the series is chosen by comparing the selected item's
                ' text with fixed plan names.
                If ComboBox2.SelectedItem = "Level" Then
                    points = excellevelcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Percentage" Then
                    points = percentagecumprofitarray
                ElseIf ComboBox2.SelectedItem = "1326" Then
                    points = excelonethreecumprofitarray
                ElseIf ComboBox2.SelectedItem = "Fibonacci" Then
                    points = fibonaccicumprofitarray
                ElseIf ComboBox2.SelectedItem = "Dalembert" Then
                    points = dalembertcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Parlay" Then
                    points = parlaycumprofitarray
                ElseIf ComboBox2.SelectedItem = "Pro" Then
                    points = procumprofitarray
                ElseIf ComboBox2.SelectedItem = "Secure" Then
                    points = seccumprofitarray
                ElseIf ComboBox2.SelectedItem = "Fixed" Then
                    points = fixcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Kelly" Then
                    points = kellycumprofitarray
                ElseIf ComboBox2.SelectedItem = "Square Root" Then
                    points = rootcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Labouchere" Then
                    points = labocumprofitarray
                ElseIf ComboBox2.SelectedItem = "Retirement" Then
                    points = retirecumprofitarray
                ElseIf ComboBox2.SelectedItem = "Bookies Bank" Then
                    points = bookiecumprofitarray
                ElseIf ComboBox2.SelectedItem = "Bookies Bank V2" Then
                    points = htcumprofitarray
                ElseIf ComboBox2.SelectedItem = "XYZ" Then
                    points = xyzcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Up X Down Y" Then
                    points = infinitecumprofitarray
                ElseIf ComboBox2.SelectedItem = "LP 28" Then
                    points = lp28cumprofitarray
                ElseIf ComboBox2.SelectedItem = "Recovery" Then
                    points = reccumprofitarray
                ElseIf ComboBox2.SelectedItem = "Recovery Type 2" Then
                    points = rt2cumprofitarray
                ElseIf ComboBox2.SelectedItem = "Recovery Type 3" Then
                    points = rt3cumprofitarray
                ElseIf ComboBox2.SelectedItem = "SAW" Then
                    points = sawcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Rolling Doubles" Then
                    points = rollcumprofitarray
                End If
            ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
                If ComboBox2.SelectedItem = "Lay Level" Then
                    points = excellaylevelcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Liability" Then
                    points = layliabcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Mixed" Then
                    points = laymixedcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Percentage Liability" Then
                    points = layperliabcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Percentage" Then
                    points = laypercentagecumprofitarray
                ElseIf ComboBox2.SelectedItem = "Maria" Then
                    points = laymariacumprofitarray
                ElseIf ComboBox2.SelectedItem = "Basic Lay Ladder" Then
                    points = layladdercumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Kelly" Then
                    points = laykellycumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay 1-4" Then
                    points = lay14cumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay HiPro86 SP4" Then
                    points = layhiprocumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay % Recovery" Then
                    points = layperreccumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Labouchere" Then
                    points = laylabocumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay XYZ" Then
                    points = layxyzcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay % Up Down" Then
                    points = layupdowncumprofitarray
                ElseIf ComboBox2.SelectedItem = "Maria Liab" Then
                    points = laymarialiabcumprofitarray
                ElseIf ComboBox2.SelectedItem = "Lay Goff" Then
                    points = laygoffcumprofitarray
                End If
            ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
                ' The third tab chooses by position, matching the two entries added in the Load
                ' handler.
                If ComboBox2.SelectedIndex = 0 Then
                    points = ewlevelcumprofitarray
                ElseIf ComboBox2.SelectedIndex = 1 Then
                    points = ewcombinedcumprofitarray
                End If
            End If

            ' pointcount is the full array length and later becomes the X axis maximum.
            pointcount = points.Length

            Dim high As Single
            ' The running peak is seeded from the first value, so drawdown is measured from the
            ' start of the series.
            high = points(0)

            ' low starts at 0, so the Y axis minimum set below is never above zero.
            Dim low As Single = 0

            Dim original1 As New PointPairList()
            Dim x As Double
            Dim y As Double
            Dim i As Integer
            ' The loop stops one index before the last element, so the plotted x values run from 0
            ' to pointcount minus 2.
            For i = 0 To UBound(points) - 1
                If points(i) > high Then
                    high = points(i)
                End If
                ' The first point is pinned at (0, 0) whatever its profit value.
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    ' This is the percentage distance below the highest value so far. For example,
                    ' with values 100, 120, 90, the peak reaches 120 at i = 1, giving y = 0, and
                    ' at i = 2 y = (90 - 120) / 120 * 100 = -25, which also becomes low.
                    y = ((points(i) - high) / high) * 100
                    If low > y Then
                        low = y
                    End If
                End If
                original1.Add(x, y)
            Next

            'Give curve names and assign point
            ' Add a curve
            Dim myCurve As LineItem
            ' The combo box text becomes the curve's label. Because CurveList was cleared above,
            ' this is the only curve on the pane.
            myCurve = .AddCurve(ComboBox2.Text, original1, colour1, ZedGraph.SymbolType.Plus)
            ' The line fill shades the area between the curve and the axis.
            myCurve.Line.Fill = New Fill(Color.Blue)
            myCurve.Symbol.IsVisible = False

            myCurve.Line.Width = 1.0F
            .XAxis.MajorGrid.IsVisible = True


            .YAxis.Scale.FontSpec.FontColor = Color.Black
            .YAxis.Title.FontSpec.FontColor = Color.Black
            .YAxis.MajorTic.IsOpposite = False
            .YAxis.MinorTic.IsOpposite = False
            .YAxis.MajorGrid.IsZeroLine = False

            .YAxis.Scale.Align = AlignP.Inside

            'Scale min & max
            Dim min As Single = 0
            ' The variable named max holds the deepest drawdown and becomes the axis minimum,
            ' while min (zero) becomes the axis maximum. As a result, the Y axis runs from the
            ' worst drawdown up to zero.
            Dim max As Single = low
            .YAxis.Scale.Min = max
            .YAxis.Scale.Max = min

        End With

        zg1.IsShowHScrollBar = True
        zg1.IsAutoScrollRange = True

        ' This is a pretty small value, so we can see the effect of the auto-scroll range
        zg1.ScrollGrace = 0.05
        '' But, limit the minimum scale value to 0
        zg1.ScrollMinX = 0

        ' Allow some scrolling and zooming
        zg1.IsEnableHPan = True
        zg1.IsEnableHZoom = True
        ' Vertical pan and zoom are off, so the Y range set above stays fixed while the user
        ' scrolls along the bets.
        zg1.IsEnableVPan = False
        zg1.IsEnableVZoom = False

        ' Initially, the graph will be scrolled to the MaxX value
        zg1.GraphPane.XAxis.Scale.Min = 0
        ' The range ends at the array length, slightly past the last plotted bet number.
        zg1.GraphPane.XAxis.Scale.Max = pointcount
        ' This enables the hover tooltips whose text comes from MyPointValueEvent.
        zg1.IsShowPointValues = True

        ' AxisChange recalculates the axis layout after the scale settings, and Invalidate then
        ' repaints the control with the new curve.
        zg1.AxisChange()
        zg1.Invalidate()

        ' The loading screen shown at the start is closed only after the redraw has been
        ' requested.
        loadingscreen2.Close()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The graph is redrawn on every selection change, including the one made programmatically
        ' in the Load handler.
        showgraph()
    End Sub

    ''' <summary>
    ''' Tooltip text for the point under the mouse: the bet number and its drawdown.
    ''' </summary>
    Private Function MyPointValueEvent(ByVal control As ZedGraphControl, ByVal pane As GraphPane, ByVal curve As CurveItem, ByVal iPt As Integer) As String
        ' iPt indexes the hovered curve's points. X is the bet number, and Y is the drawdown
        ' percentage, rounded to two decimals for display.
        Dim pt As PointPair = curve(iPt)
        Return "Bet " & pt.X & ": " & Math.Round(pt.Y, 2) & "%"
    End Function

End Class
