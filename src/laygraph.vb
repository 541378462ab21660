' Plots the cumulative profit of each lay staking plan the user ticks as a ZedGraph line chart.
' The chart covers either the whole bet sequence or one half or quarter of it. Loading the form
' fills the tick list once, restores the saved background colour and line width, and presses the
' plot button. That button's handler rebuilds every curve, computes the Y range by hand and fixes
' the X range to the chosen slice. The plan list and profit arrays are shared values filled
' elsewhere; this form only reads them, and saves its two display settings when it closes.
Imports ZedGraph

Public Class laygraph
    ''' <summary>
    ''' Names of the ticked plans, rebuilt from the list box on every redraw; each plan block in the
    ''' plot handler draws only when its literal name is found here.
    ''' </summary>
    Dim laygrapharray As New ArrayList
    ''' <summary>
    ''' Set on load to the upper bound of the level-stake profit array, or 0 when reading that bound
    ''' fails.
    ''' </summary>
    Dim length As Integer
    ''' <summary>
    ''' Line width given to every curve on the next redraw; loaded from and saved to the application
    ''' settings.
    ''' </summary>
    Dim laywidthline As Integer = 1
    ''' <summary>
    ''' Fixed curve colours, used in the order the plan blocks appear in the plot handler, so a plan
    ''' keeps the same colour whatever else is ticked.
    ''' </summary>
    Dim colour1 As Color = Color.LightGray
    Dim colour2 As Color = Color.Yellow
    Dim colour3 As Color = Color.Pink
    Dim colour4 As Color = Color.LightGreen
    Dim colour5 As Color = Color.DarkGreen
    Dim colour6 As Color = Color.LightBlue
    Dim colour7 As Color = Color.DarkBlue
    Dim colour8 As Color = Color.Orange
    Dim colour9 As Color = Color.Purple
    Dim colour10 As Color = Color.Red
    Dim colour11 As Color = Color.DarkOrchid
    Dim colour12 As Color = Color.DarkRed
    Dim colour13 As Color = Color.Gray
    Dim colour14 As Color = Color.DarkKhaki
    Dim colour15 As Color = Color.Crimson
    Dim colour16 As Color = Color.HotPink
    Dim colour17 As Color = Color.SandyBrown
    Dim colour18 As Color = Color.Black
    Dim colour19 As Color = Color.Plum
    Dim colour20 As Color = Color.MidnightBlue

    ''' <summary>
    ''' Only the background colour and line width are persisted; tick state and the chosen range are
    ''' not saved.
    ''' </summary>
    Private Sub laygraph_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.laybgraphcolour = laybackcolour
        My.Settings.llinewidth = laywidthline
        My.Settings.Save()
    End Sub

    Private Sub laygraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared flag keeps the list from being rebuilt on later openings, so ticks made
        ' earlier in the session survive closing and reopening the form.
        If laygraphfirst = False Then
            Dim i As Integer = 0

            CheckedListBox1.Items.Clear()
            For i = 0 To customlayplans.Count - 1
                ' On the first fill only the first plan is ticked, so the first plot shows a
                ' single curve.
                If i = 0 Then
                    CheckedListBox1.Items.Add(customlayplans(i), True)
                Else
                    CheckedListBox1.Items.Add(customlayplans(i), False)
                End If
            Next
        End If

        ' Set after the list step so that only the first load in a session fills the list.
        laygraphfirst = True
        ' Settings are read on every load, so a colour or width saved at the last close is in
        ' place before the first plot.
        laybackcolour = My.Settings.laybgraphcolour
        laywidthline = My.Settings.llinewidth
        linewidth.Value = laywidthline
        ' Index 0 selects the whole bet range, so each opening starts with the full chart whatever
        ' slice was chosen last time.
        ComboBox1.SelectedIndex = 0
        ' UBound throws when the array has not been created, and the Catch turns that into a zero
        ' length instead of stopping the load.
        Try
            length = UBound(excellevelcumprofitarray)
        Catch
            length = 0
        End Try
        ' Drawing goes through the plot button's handler, so opening the form and pressing the
        ' button produce the same chart.
        Button2.PerformClick()
        Refresh()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim i As Integer = 0

        ' Rebuilds the list with every item ticked; the chart does not change until the plot
        ' button is pressed again.
        CheckedListBox1.Items.Clear()
        For i = 0 To customlayplans.Count - 1
            CheckedListBox1.Items.Add(customlayplans(i), True)
        Next

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim i As Integer = 0

        ' Same rebuild with every item unticked; plotting with nothing ticked gives an empty chart
        ' whose Y limits stay at 0 and 0.
        CheckedListBox1.Items.Clear()
        For i = 0 To customlayplans.Count - 1
            CheckedListBox1.Items.Add(customlayplans(i), False)
        Next

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        ' Shows the context menu attached to the chart control from the toolbar, without a
        ' right-click on the chart.
        zg1.ContextMenuStrip.Show()
    End Sub

    ''' <summary>
    ''' Redraws the chart from scratch: collects the ticked names, picks the bet range from
    ''' ComboBox1, adds one curve per ticked plan, then scans the same range of each ticked plan for
    ''' the Y limits and fixes both axes.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sitem As Integer
        Dim fins As Integer
        laygrapharray.Clear()
        Dim i As Integer
        ' CheckedItems follows list order, but curves are added in the fixed order of the plan
        ' blocks below, not in tick order.
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            laygrapharray.Add(CheckedListBox1.CheckedItems(i))
        Next

        ' The loading screen is shown and DoEvents lets it paint before the point-building loops
        ' run on the UI thread.
        LoadingScreen2.Label1.Text = "Calculating Graph...."
        LoadingScreen2.Show()
        Application.DoEvents()
        ' Clearing the curve list first keeps curves from earlier redraws from piling up on the
        ' pane.
        zg1.GraphPane.CurveList.Clear()
        Dim myPane As GraphPane = zg1.GraphPane
        myPane.Title.IsVisible = False
        myPane.XAxis.Title.Text = "Bet Number"
        myPane.YAxis.Title.Text = "Cumaltive Total"
        ' A fill with the same start and end colour shows the chosen background as one flat
        ' colour.
        myPane.Chart.Fill = New Fill(laybackcolour, laybackcolour, 1.0F)
        ' sitem is the last bet number plotted and fins the first. With excelcumarray.Length = 101
        ' the indices give 0: 1 to 100, 1: 1 to 25, 2: 25 to 50, 3: 50 to 75, 4: 75 to 100, 5: 1
        ' to 50, 6: 50 to 100, so neighbouring slices share their boundary bet. An index outside 0
        ' to 6 leaves both at 0.
        If ComboBox1.SelectedIndex = 0 Then
            ' Every plan is sliced by the length of excelcumarray, which each lay plan of the run
            ' sizes as it sizes its own cumulative array. The plan arrays are read up to index
            ' sitem in the scans below, so each needs at least that many entries.
            sitem = excelcumarray.Length - 1
            fins = 1
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ' With ten or fewer entries every choice falls back to the whole range, so a slice
            ' never becomes a handful of points.
            If excelcumarray.Length > 10 Then
                ' The division yields a Double that is rounded to the nearest whole number on
                ' assignment, ties to even: Length 15 gives 14 / 4 = 3.5, so sitem = 4.
                sitem = (excelcumarray.Length - 1) / 4
                fins = 1
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If
        ElseIf ComboBox1.SelectedIndex = 2 Then
            If excelcumarray.Length > 10 Then
                sitem = (excelcumarray.Length - 1) / 2
                fins = (excelcumarray.Length - 1) / 4
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If
        ElseIf ComboBox1.SelectedIndex = 3 Then
            If excelcumarray.Length > 10 Then
                ' The quarter is multiplied before rounding: Length 15 gives 3.5 * 3 = 10.5, which
                ' rounds to 10, while Length 101 gives exactly 75.
                sitem = ((excelcumarray.Length - 1) / 4) * 3
                fins = (excelcumarray.Length - 1) / 2
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If
        ElseIf ComboBox1.SelectedIndex = 4 Then
            If excelcumarray.Length > 10 Then
                sitem = excelcumarray.Length - 1
                fins = ((excelcumarray.Length - 1) / 4) * 3
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If
        ElseIf ComboBox1.SelectedIndex = 5 Then
            If excelcumarray.Length > 10 Then
                sitem = (excelcumarray.Length - 1) / 2
                fins = 1
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If
        ElseIf ComboBox1.SelectedIndex = 6 Then
            If excelcumarray.Length > 10 Then
                sitem = excelcumarray.Length - 1
                fins = (excelcumarray.Length - 1) / 2
            Else
                sitem = excelcumarray.Length - 1
                fins = 1
            End If

       
        End If
        ' ArrayList.IndexOf compares with Equals, so a ticked item must match this literal text
        ' exactly, case and spacing included, or the plan is left out without any message.
        If laygrapharray.IndexOf("Lay Level") <> -1 Then
            Dim list32 As New PointPairList()
            ' Point x = i takes its value from array index i - 1, so bet number 1 shows entry 0
            ' and the loop reads up to index sitem - 1.
            For i = fins To sitem
                Dim x, y As Double
                ' Reached only when fins is 0, which happens only for a combo index outside 0 to
                ' 6; it pins the curve's start to the origin.
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = excellaylevelcumprofitarray(i - 1)
                End If
                list32.Add(x, y)
            Next

            ' Symbols are hidden so each plan draws as a plain line whose width follows the
            ' current line width setting.
            Dim myCurve32 As LineItem = myPane.AddCurve("Lay Level", list32, colour1, SymbolType.Plus)
            myCurve32.Symbol.IsVisible = False
            myCurve32.Line.Width = laywidthline
        End If
        ' Each block from here repeats the same pattern for one more plan, differing only in its
        ' name, its profit array and its colour field.
        If laygrapharray.IndexOf("Lay Liability") <> -1 Then
            Dim list33 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layliabcumprofitarray(i - 1)
                End If
                list33.Add(x, y)
            Next
            Dim myCurve33 As LineItem = myPane.AddCurve("Lay Liability", list33, colour2, SymbolType.Plus)
            myCurve33.Symbol.IsVisible = False
            myCurve33.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay Mixed") <> -1 Then
            Dim list34 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laymixedcumprofitarray(i - 1)
                End If
                list34.Add(x, y)
            Next
            Dim myCurve34 As LineItem = myPane.AddCurve("Lay Mixed", list34, colour3, SymbolType.Plus)
            myCurve34.Symbol.IsVisible = False
            myCurve34.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Percentage Liability") <> -1 Then
            Dim list35 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layperliabcumprofitarray(i - 1)
                End If
                list35.Add(x, y)
            Next
            Dim myCurve35 As LineItem = myPane.AddCurve("Percentage Liability", list35, colour4, SymbolType.Plus)
            myCurve35.Symbol.IsVisible = False
            myCurve35.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay Percentage") <> -1 Then
            Dim list36 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laypercentagecumprofitarray(i - 1)
                End If
                list36.Add(x, y)
            Next
            Dim myCurve36 As LineItem = myPane.AddCurve("Lay Percentage", list36, colour5, SymbolType.Plus)
            myCurve36.Symbol.IsVisible = False
            myCurve36.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Maria") <> -1 Then
            Dim list37 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laymariacumprofitarray(i - 1)
                End If
                list37.Add(x, y)
            Next
            Dim myCurve37 As LineItem = myPane.AddCurve("Maria", list37, colour6, SymbolType.Plus)
            myCurve37.Symbol.IsVisible = False
            myCurve37.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Basic Lay Ladder") <> -1 Then
            Dim list38 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layladdercumprofitarray(i - 1)
                End If
                list38.Add(x, y)
            Next
            Dim myCurve38 As LineItem = myPane.AddCurve("Basic Lay Ladder", list38, colour7, SymbolType.Plus)
            myCurve38.Symbol.IsVisible = False
            myCurve38.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay Kelly") <> -1 Then
            Dim list39 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laykellycumprofitarray(i - 1)
                End If
                list39.Add(x, y)
            Next
            Dim myCurve39 As LineItem = myPane.AddCurve("Lay Kelly", list39, colour8, SymbolType.Plus)
            myCurve39.Symbol.IsVisible = False
            myCurve39.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay 1-4") <> -1 Then
            Dim list40 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = lay14cumprofitarray(i - 1)
                End If
                list40.Add(x, y)
            Next
            Dim myCurve40 As LineItem = myPane.AddCurve("Lay 1-4", list40, colour9, SymbolType.Plus)
            myCurve40.Symbol.IsVisible = False
            myCurve40.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay HiPro86 SP4") <> -1 Then
            Dim list41 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layhiprocumprofitarray(i - 1)
                End If
                list41.Add(x, y)
            Next
            Dim myCurve41 As LineItem = myPane.AddCurve("Lay HiPro86 SP4", list41, colour10, SymbolType.Plus)
            myCurve41.Symbol.IsVisible = False
            myCurve41.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay % Recovery") <> -1 Then
            Dim list42 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layperreccumprofitarray(i - 1)
                End If
                list42.Add(x, y)
            Next
            Dim myCurve42 As LineItem = myPane.AddCurve("Lay % Recovery", list42, colour11, SymbolType.Plus)
            myCurve42.Symbol.IsVisible = False
            myCurve42.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay Labouchere") <> -1 Then
            Dim list43 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laylabocumprofitarray(i - 1)
                End If
                list43.Add(x, y)
            Next
            Dim myCurve43 As LineItem = myPane.AddCurve("Lay Labouchere", list43, colour12, SymbolType.Plus)
            myCurve43.Symbol.IsVisible = False
            myCurve43.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay XYZ") <> -1 Then
            Dim list44 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layxyzcumprofitarray(i - 1)
                End If
                list44.Add(x, y)
            Next
            Dim myCurve44 As LineItem = myPane.AddCurve("Lay XYZ", list44, colour13, SymbolType.Plus)
            myCurve44.Symbol.IsVisible = False
            myCurve44.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay % Up Down") <> -1 Then
            Dim list45 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = layupdowncumprofitarray(i - 1)
                End If
                list45.Add(x, y)
            Next
            Dim myCurve45 As LineItem = myPane.AddCurve("Lay % Up Down", list45, colour14, SymbolType.Plus)
            myCurve45.Symbol.IsVisible = False
            myCurve45.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Maria Liab") <> -1 Then
            Dim list46 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laymarialiabcumprofitarray(i - 1)
                End If
                list46.Add(x, y)
            Next
            Dim myCurve46 As LineItem = myPane.AddCurve("Maria Liab", list46, colour15, SymbolType.Plus)
            myCurve46.Symbol.IsVisible = False
            myCurve46.Line.Width = laywidthline
        End If
        If laygrapharray.IndexOf("Lay Goff") <> -1 Then
            Dim list47 As New PointPairList()
            For i = fins To sitem
                Dim x, y As Double
                If i = 0 Then
                    x = 0
                    y = 0
                Else
                    x = i
                    y = laygoffcumprofitarray(i - 1)
                End If
                list47.Add(x, y)
            Next
            Dim myCurve47 As LineItem = myPane.AddCurve("Lay Goff", list47, colour16, SymbolType.Plus)
            myCurve47.Symbol.IsVisible = False
            myCurve47.Line.Width = laywidthline
        End If
        ' The pane is not recreated between redraws, so this styling is simply reapplied each
        ' time.
        myPane.XAxis.MajorGrid.IsVisible = True
        myPane.YAxis.Scale.FontSpec.FontColor = Color.Black
        myPane.YAxis.Title.FontSpec.FontColor = Color.Black
        myPane.YAxis.MajorTic.IsOpposite = False
        myPane.YAxis.MinorTic.IsOpposite = False
        myPane.YAxis.MajorGrid.IsZeroLine = False
        myPane.YAxis.Scale.Align = AlignP.Inside
        ' min and max start at 0, so unless the Lay Level scan resets them, the Y range always
        ' includes zero.
        Dim max As Single = 0
        Dim min As Single = 0
        ' Lowering fins by one makes the scans below start at the array index of the first plotted
        ' point, because point x = i takes its value from index i - 1. For the same reason they end
        ' at sitem - 1.
        If fins > 0 Then
            fins = fins - 1
        End If

        ' Only this scan resets the limits at its first point: at i = fins it sets min to that
        ' value and max to that value plus 10. For values 5, 12, 3, the first step gives min 5 and
        ' max 15. Then 12 leaves max at 15, and 3 lowers min to 3.
        If laygrapharray.IndexOf("Lay Level") <> -1 Then


            For i = fins To sitem - 1
                If excellaylevelcumprofitarray(i) > max Then
                    max = excellaylevelcumprofitarray(i)
                End If
                If i = fins Then
                    min = excellaylevelcumprofitarray(i)
                    max = excellaylevelcumprofitarray(i) + 10
                End If
                If excellaylevelcumprofitarray(i) < min Then
                    min = excellaylevelcumprofitarray(i)

                End If
            Next

        End If
        ' This scan and every later one only widen the limits found so far, so the axis spans all
        ' ticked plans within the slice.
        If laygrapharray.IndexOf("Lay Liability") <> -1 Then
            For i = fins To sitem - 1
                If layliabcumprofitarray(i) > max Then
                    max = layliabcumprofitarray(i)
                End If

                If layliabcumprofitarray(i) < min Then
                    min = layliabcumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay Mixed") <> -1 Then

            For i = fins To sitem - 1
                If laymixedcumprofitarray(i) > max Then
                    max = laymixedcumprofitarray(i)
                End If

                If laymixedcumprofitarray(i) < min Then
                    min = laymixedcumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Percentage Liability") <> -1 Then


            For i = fins To sitem - 1
                If layperliabcumprofitarray(i) > max Then
                    max = layperliabcumprofitarray(i)
                End If

                If layperliabcumprofitarray(i) < min Then
                    min = layperliabcumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay Percentage") <> -1 Then


            For i = fins To sitem - 1
                If laypercentagecumprofitarray(i) > max Then
                    max = laypercentagecumprofitarray(i)
                End If

                If laypercentagecumprofitarray(i) < min Then
                    min = laypercentagecumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Maria") <> -1 Then


            For i = fins To sitem - 1
                If laymariacumprofitarray(i) > max Then
                    max = laymariacumprofitarray(i)
                End If

                If laymariacumprofitarray(i) < min Then
                    min = laymariacumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Basic Lay Ladder") <> -1 Then
            For i = fins To sitem - 1
                If layladdercumprofitarray(i) > max Then
                    max = layladdercumprofitarray(i)
                End If

                If layladdercumprofitarray(i) < min Then
                    min = layladdercumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay Kelly") <> -1 Then
            For i = fins To sitem - 1
                If laykellycumprofitarray(i) > max Then
                    max = laykellycumprofitarray(i)
                End If

                If laykellycumprofitarray(i) < min Then
                    min = laykellycumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay 1-4") <> -1 Then


            For i = fins To sitem - 1
                If lay14cumprofitarray(i) > max Then
                    max = lay14cumprofitarray(i)
                End If

                If lay14cumprofitarray(i) < min Then
                    min = lay14cumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay HiPro86 SP4") <> -1 Then


            For i = fins To sitem - 1
                If layhiprocumprofitarray(i) > max Then
                    max = layhiprocumprofitarray(i)
                End If

                If layhiprocumprofitarray(i) < min Then
                    min = layhiprocumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay % Recovery") <> -1 Then

            For i = fins To sitem - 1
                If layperreccumprofitarray(i) > max Then
                    max = layperreccumprofitarray(i)
                End If

                If layperreccumprofitarray(i) < min Then
                    min = layperreccumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay Labouchere") <> -1 Then

            For i = fins To sitem - 1
                If laylabocumprofitarray(i) > max Then
                    max = laylabocumprofitarray(i)
                End If

                If laylabocumprofitarray(i) < min Then
                    min = laylabocumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay XYZ") <> -1 Then

            For i = fins To sitem - 1
                If layxyzcumprofitarray(i) > max Then
                    max = layxyzcumprofitarray(i)
                End If

                If layxyzcumprofitarray(i) < min Then
                    min = layxyzcumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay % Up Down") <> -1 Then

            For i = fins To sitem - 1
                If layupdowncumprofitarray(i) > max Then
                    max = layupdowncumprofitarray(i)
                End If

                If layupdowncumprofitarray(i) < min Then
                    min = layupdowncumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Maria Liab") <> -1 Then

            For i = fins To sitem - 1
                If laymarialiabcumprofitarray(i) > max Then
                    max = laymarialiabcumprofitarray(i)
                End If

                If laymarialiabcumprofitarray(i) < min Then
                    min = laymarialiabcumprofitarray(i)

                End If
            Next

        End If
        If laygrapharray.IndexOf("Lay Goff") <> -1 Then

            For i = fins To sitem - 1
                If laygoffcumprofitarray(i) > max Then
                    max = laygoffcumprofitarray(i)
                End If

                If laygoffcumprofitarray(i) < min Then
                    min = laygoffcumprofitarray(i)

                End If
            Next

        End If
        ' Assigning Min and Max turns off ZedGraph's automatic Y scaling, so the limits computed
        ' above survive AxisChange.
        myPane.YAxis.Scale.Min = min
        myPane.YAxis.Scale.Max = max
        ' Scrolling, panning and zooming work only horizontally; vertical pan and zoom are off so
        ' the view cannot drift from the computed Y limits.
        zg1.IsShowHScrollBar = True
        zg1.IsAutoScrollRange = True
        zg1.ScrollGrace = 0.05
        zg1.ScrollMinX = 0.0
        zg1.IsEnableHPan = True
        zg1.IsEnableHZoom = True
        zg1.IsEnableVPan = False
        zg1.IsEnableVZoom = False
        ' fins is 0 here for the whole range, the first quarter, the first half and any short
        ' array, where the axis starts at bet 1. Otherwise the axis starts one bet before the
        ' first plotted point, for example 24 for a second quarter plotted from 25.
        If fins = 0 Then
            zg1.GraphPane.XAxis.Scale.Min = 1
        Else
            zg1.GraphPane.XAxis.Scale.Min = fins

        End If

        ' The X maximum is the last plotted bet number, so the chosen slice fills the chart width.
        zg1.GraphPane.XAxis.Scale.Max = sitem
        zg1.IsShowPointValues = True
        ' AxisChange recalculates the scales from the settings above and Invalidate repaints the
        ' control with the new curves.
        zg1.AxisChange()
        zg1.Invalidate()
        ' The loading screen is closed only after the chart has been invalidated.
        LoadingScreen2.Close()

    End Sub

    Private Sub linewidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linewidth.ValueChanged
        ' Only stores the width; curves already drawn keep their width until the next redraw.
        laywidthline = linewidth.Value
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Preloading the dialog with the current colour means a cancelled dialog hands back the
        ' same colour, since the dialog result is not checked.
        ColorDialog1.Color = laybackcolour
        ColorDialog1.ShowDialog()
        laybackcolour = ColorDialog1.Color
        ' A redraw is needed because the background fill is only applied while plotting.
        Button2.PerformClick()
    End Sub

End Class
