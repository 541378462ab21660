' Draws a frequency histogram of the total-profit values stored for one staking plan, using a
' ZedGraph control on the form. When the form loads it passes the plan name held in carloplan to
' createchart. createchart maps that name to a pair of shared lists and sorts the profit list. It
' then picks a bar count from the spread of values, counts how many values fall under each bar
' edge, and plots the counts as touching blue bars. The chart is cleared and rebuilt on each call,
' so createchart can be called again with another plan name.
Imports ZedGraph

Public Class carlograph

    Private Sub carlograph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        createchart(carloplan)
    End Sub

    Public Sub createchart(ByVal plan As String)

        Dim i As Integer
        Dim j As Integer
        Dim points As New ArrayList
        Dim returns As New ArrayList

        ' Names are compared with plain string equality, so case and spacing must match exactly.
        ' Only the first list of each pair is charted below.
        If plan = "Level" Then
            points = tLevel
            returns = rLevel
        ElseIf plan = "1326" Then
            points = t1326
            returns = r1326
        ElseIf plan = "Dalembert" Then
            points = tDalembert
            returns = rDalembert
        ElseIf plan = "Fibonacci" Then
            points = tFibonacci
            returns = rFibonacci
        ElseIf plan = "Percentage" Then
            points = tPercentage
            returns = rPercentage
        ElseIf plan = "Parlay" Then
            points = tParlay
            returns = rParlay
        ElseIf plan = "Pro" Then
            points = tPro
            returns = rPro
        ElseIf plan = "Secure" Then
            points = tSecure
            returns = rSecure
        ElseIf plan = "Fixed" Then
            points = tFixed
            returns = rFixed
        ElseIf plan = "Kelly" Then
            points = tKelly
            returns = rKelly
        ElseIf plan = "Square Root" Then
            points = tSquare
            returns = rSquare
        ElseIf plan = "Labouchere" Then
            points = tLabouchere
            returns = rLabouchere
        ElseIf plan = "Retirement" Then
            points = tRetirement
            returns = rRetirement
        ElseIf plan = "Bookies Bank" Then
            points = tBookiesBank
            returns = rBookiesBank
        ElseIf plan = "XYZ" Then
            points = tXYZ
            returns = rXYZ
        ElseIf plan = "Up X Down Y" Then
            points = tUpXDownY
            returns = rUpXDownY
        ElseIf plan = "LP 28" Then
            points = tLP28
            returns = rLP28
        ElseIf plan = "Recovery" Then
            points = tRecovery
            returns = rRecovery
        ElseIf plan = "SAW" Then
            points = tSAW
            returns = rSAW
        ElseIf plan = "Rolling Doubles" Then
            points = tRollingDoubles
            returns = rRollingDoubles
        ElseIf plan = "Recovery Type 2" Then
            points = tRecoveryType2
            returns = rRecoveryType2
        ElseIf plan = "Bookies Bank V2" Then
            points = tBookiesBankV2
            returns = rBookiesBankV2
        ElseIf plan = "Recovery Type 3" Then
            points = tRecoveryType3
            returns = rRecoveryType3
        ElseIf plan = "Lay Level" Then
            points = tLayLevel
            returns = rLayLevel
        ElseIf plan = "Lay Liability" Then
            points = tLayLiability
            returns = rLayLiability
        ElseIf plan = "Lay Mixed" Then
            points = tLayMixed
            returns = rLayMixed
        ElseIf plan = "Percentage Liability" Then
            points = tPercentageLiability
            returns = rPercentageLiability
        ElseIf plan = "Lay Percentage" Then
            points = tLayPercentage
            returns = rLayPercentage
        ElseIf plan = "Maria" Then
            points = tLayMaria
            returns = rLayMaria
        ElseIf plan = "Basic Lay Ladder" Then
            points = tLayBasicLayLadder
            returns = rLayBasicLayLadder
        ElseIf plan = "Lay Kelly" Then
            points = tLayKelly
            returns = rLayKelly
        ElseIf plan = "Lay 1-4" Then
            points = tLay14
            returns = rLay14
        ElseIf plan = "Lay HiPro86 SP4" Then
            points = tLayHiPro
            returns = rLayHiPro
        ElseIf plan = "Lay % Recovery" Then
            points = tLayPercentageRecovery
            returns = rLayPercentageRecovery
        ElseIf plan = "Lay Labouchere" Then
            points = tLayLabouchere
            returns = rLayLabouchere
        ElseIf plan = "Lay XYZ" Then
            points = tLayXYZ
            returns = rLayXYZ
        ElseIf plan = "Lay % Up Down" Then
            points = tLayPercentageUpDown
            returns = rLayPercentageUpDown
        ElseIf plan = "Maria Liab" Then
            points = tLayMariaLiab
            returns = rLayMariaLiab
        ElseIf plan = "Lay Goff" Then
            points = tLayGoff
            returns = rLayGoff
        End If


        Dim highest As Single = 0
        Dim lowest As Single = 0

        ' If no name matched, points is still the new empty list and indexing it here throws.
        lowest = points(0)
        highest = points(0)

        Dim tmp As New ArrayList
        ' Assignment copies the reference, not the list, so the Sort below reorders this plan's
        ' shared list in place. After it, index 0 holds the minimum and the last index holds the
        ' maximum.
        tmp = points

        tmp.Sort()

        lowest = tmp(0)
        highest = tmp(tmp.Count - 1)

        Dim x As Integer = 0
        Dim range As Single = 0

        range = highest - lowest

        Dim bars As Integer = 0

        ' The bar count grows with the spread. For example, a range of 37 passes the < 50 test and
        ' gives 10 bars. A range of 0, where every value is equal, gives 1 bar of width 0, so both
        ' edges equal that value and all points fall in the first bar.
        If range < 1 Then
            bars = 1
        ElseIf range < 10 Then
            bars = 3
        ElseIf range < 20 Then
            bars = 6
        ElseIf range < 50 Then
            bars = 10
        ElseIf range < 100 Then
            bars = 20
        Else
            bars = 50
        End If

        ' The bar width is the range shared out evenly. For example, 37 / 10 = 3.7.
        Dim m As Single = range / bars

        Dim prev As Single = 0
        Dim bar As New ArrayList

        ' This makes bars + 1 upper edges from lowest to highest, so every point lands in a bar.
        For x = 0 To bars

            If x = 0 Then
                bar.Add(lowest)
                prev = lowest
            Else
                ' The last edge is set to highest rather than prev + m, so rounding in the
                ' repeated Single additions cannot leave it just below the maximum and drop the
                ' top value.
                prev = If(x = bars, highest, prev + m)
                bar.Add(prev)
            End If

        Next

        ' VB sizes an array by its upper bound, so this gives bars + 1 counters, one per edge,
        ' each starting at 0.
        Dim barf(bars) As Integer
        i = 0

        ' Each point is counted at the first edge it does not exceed. Bin i therefore holds values
        ' above edge i - 1 up to edge i, and bin 0 holds only values equal to lowest. With edges
        ' -12, -8.3, -4.6, -0.9, 2.8, a profit of 0 stops at index 4.
        For x = 0 To points.Count - 1

            For i = 0 To bar.Count - 1
                If points(x) <= bar(i) Then
                    barf(i) = barf(i) + 1
                    Exit For
                End If
            Next

        Next

        
        ' Clearing first stops bars from an earlier call stacking on this chart.
        zg2.GraphPane.CurveList.Clear()

        Dim myPane As GraphPane = zg2.GraphPane

        Dim list As New PointPairList()

        ' Each bar is placed at its upper edge on the x axis, with its count as the height.
        For j = 0 To bar.Count - 1

            Dim a As Double = 0
            Dim b As Double = 0

            a = bar(j)
            b = barf(j)

            list.Add(a, b)

        Next

        Dim myCurve As BarItem = myPane.AddBar("", list, Color.Blue)

        ' A zero cluster gap makes neighbouring bars touch, as in a histogram.
        myPane.BarSettings.MinClusterGap = 0.0F

        myPane.Title.IsVisible = True
        myPane.Title.Text = plan & " Total Profit Frequency Distribution Graph"
        myPane.XAxis.MajorGrid.IsVisible = False
        myPane.YAxis.MajorGrid.IsVisible = True

        myPane.XAxis.Title.IsVisible = True
        myPane.XAxis.Title.Text = "Total Profit"
        myPane.YAxis.Title.IsVisible = True
        myPane.YAxis.Title.Text = "Frequency"

        myPane.XAxis.IsVisible = True
        myPane.YAxis.IsVisible = True

        myPane.Legend.IsVisible = False
        myPane.Margin.All = 1.0F
        myPane.Margin.Bottom = 1.0F
        myPane.Margin.Right = 1.0F

        myPane.Border.IsVisible = False

        ' The x axis extends 5 units past the lowest and highest edges, leaving room on both sides
        ' of the outermost bars.
        zg2.GraphPane.XAxis.Scale.Max = highest + 5
        zg2.GraphPane.XAxis.Scale.Min = lowest - 5

        ' Hovering over a bar then shows its edge and count.
        zg2.IsShowPointValues = True

        ' AxisChange recalculates the axes for the new data, and Invalidate makes the control
        ' repaint.
        zg2.AxisChange()
        zg2.Invalidate()

    End Sub

End Class
