' Draws a bar chart of how many odds values fall into each of 16 fixed ranges, using ZedGraph on
' the zed1 control. getdata counts every value of exceloddsarray into alloddsarray. getdata2 fills
' winoddsarray with counts for the same ranges, keeping only the entries whose outcome in
' excelwinarray counts as a win under the mode picked by results.SuperTabControl2 (tab 0, 1 or 2).
' CreateChart runs both counts, plots one or both series according to ComboBox1 and scales the
' axes to the data. Loading the form and every change of ComboBox1 end in CreateChart, so each
' redraw recounts from the current arrays and tab.
Imports ZedGraph
Imports System.Math
Public Class oddsfreq

    ''' <summary>
    ''' Count of all odds per range, 16 slots indexed like the labels in CreateChart; rebuilt from
    ''' scratch by every getdata call, and its upper bound sets the number of bars and the X axis
    ''' range.
    ''' </summary>
    Private alloddsarray() As Double
    Private xarray() As String
    ''' <summary>
    ''' Count of winning entries per range, the same 16 slots as alloddsarray; its meaning of a win
    ''' depends on the tab index at the time getdata2 ran.
    ''' </summary>
    Private winoddsarray() As Single

    ''' <summary>
    ''' Fills the chart-type list and draws the first chart as soon as the form opens.
    ''' </summary>
    Private Sub oddsfreq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ComboBox1
        Me.ComboBox1.Items.Clear()
        ' The order of these three items matters: CreateChart tests SelectedIndex 0, 1 and 2 to
        ' pick all odds, winning odds, or both series.
        Me.ComboBox1.Items.Add("Frequency Of All Odds")
        Me.ComboBox1.Items.Add("Frequency Winning Odds")
        Me.ComboBox1.Items.Add("Frequency of All Odds & Winning Odds")
        ' Items.Clear leaves the index at -1, so setting it to 0 raises SelectedIndexChanged,
        ' which runs CreateChart; the explicit call below then builds the same chart again.
        ComboBox1.SelectedIndex = 0
        CreateChart()
    End Sub

    ''' <summary>
    ''' Recounts both series, then rebuilds the whole pane: title from the current tab, bars for the
    ''' chosen ComboBox1 entry, Y axis sized to the tallest bar, and one text label per range on the
    ''' X axis.
    ''' </summary>
    Public Sub CreateChart()
        ' Removes the bars of the previous draw, because AddBar only appends and repeated calls
        ' would otherwise stack old and new series.
        zed1.GraphPane.CurveList.Clear()

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        'labels for bar
        Dim labels As String() = _
            New String(15) {"<=1.5", "1.5> <=2.0", "2.0> <=2.5", "2.5> <=3.0", _
                             "3.0> <=3.5", "3.5> <=4.0", "4.0> <=4.5", "4.5> <=5.0", _
                             "5.0> <=5.5", "5.5> <=6.0", "6.0> <=6.5", "6.5> <=7.0", _
                             "7.0> <=8.0", "8.0> <=9.0", "9.0> <=10", ">10"}

        ' Both counts must run before the point lists are built, because the loop below reads
        ' alloddsarray and winoddsarray directly.
        getdata()
        ' winoddsarray is only resized and refilled when the tab index is 0, 1 or 2; with any
        ' other index it keeps whatever the last call left in it.
        getdata2()
        'get data into array
        Dim g As GraphPane = zed1.GraphPane

        ' CreateBarLabels adds its value texts to GraphObjList, so clearing it here stops labels
        ' from earlier draws from piling up over the new bars.
        g.GraphObjList.Clear()

        ' A tab index other than 0, 1 or 2 leaves the title text from the previous draw.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            g.Title.Text = "Odds Frequency - BACK MODE"
        ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
            g.Title.Text = "Odds Frequency - LAY MODE"
        ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
            g.Title.Text = "Odds Frequency - EW MODE"
        End If

        g.XAxis.Title.Text = "Odds Range"
        g.YAxis.Title.Text = "Frequency"

        ' list1 holds the all-odds counts and list2 the winning counts, with the same X positions
        ' so the two series line up range by range.
        Dim list1 As New PointPairList
        Dim list2 As New PointPairList


        ' X runs from 1 to 16 rather than 0 to 15, because a text axis places its first label at
        ' position 1; range i therefore sits under labels(i).
        For i = 0 To UBound(alloddsarray)
            Dim xval As Double = i + 1
            Dim yval As Double = alloddsarray(i)
            ' Reads winoddsarray at the same index as alloddsarray, so it relies on getdata2
            ' having sized it to at least 16 slots.
            Dim yval2 As Double = winoddsarray(i)


            list1.Add(xval, yval)
            list2.Add(xval, yval2)
        Next


        Dim curve As BarItem
        Dim curve2 As BarItem
        Dim curve3 As BarItem
        Dim curve4 As BarItem

        ' Only the entry for the current index is added; with index 2 the two series share each X
        ' slot and ZedGraph draws them side by side.
        If ComboBox1.SelectedIndex = 0 Then
            curve = g.AddBar("All Odds Frequency", list1, Color.Blue)
        End If

        If ComboBox1.SelectedIndex = 1 Then
            curve = g.AddBar("Winning Odds Frequency", list2, Color.Red)
        End If

        If ComboBox1.SelectedIndex = 2 Then
            curve = g.AddBar("All Odds Frequency", list1, Color.Blue)
            curve2 = g.AddBar("Winning Odds Frequency", list2, Color.Red)
        End If

        ' b ends up as the largest count among the series being shown; a is not read afterwards.
        Dim a As Integer = 0
        Dim b As Integer = 0
        ' With one series shown only that array is scanned, so a hidden series with larger counts
        ' does not stretch the Y axis.
        If ComboBox1.SelectedIndex = 0 Then

            For i = 0 To UBound(alloddsarray)
                If b < alloddsarray(i) Then
                    b = alloddsarray(i)
                End If
            Next
        ElseIf ComboBox1.SelectedIndex = 1 Then
            For i = 0 To UBound(winoddsarray)
                If b < winoddsarray(i) Then
                    b = winoddsarray(i)
                End If
            Next
        ElseIf ComboBox1.SelectedIndex = 2 Then

            ' With both series shown the maximum is taken over both arrays, so neither series'
            ' tallest bar is cut off.
            For i = 0 To UBound(alloddsarray)
                If b < alloddsarray(i) Then
                    b = alloddsarray(i)
                End If
            Next

            For i = 0 To UBound(winoddsarray)
                If b < winoddsarray(i) Then
                    b = winoddsarray(i)
                End If
            Next
        End If

        g.YAxis.Scale.Min = 0
        ' Adds about ten percent headroom, rounded down, so bar labels fit above the tallest bar.
        ' Example: b = 47 gives 47 + Int(4.7) = 51; b = 5 gives 5 + Int(0.5) = 5, so a small
        ' maximum gets no headroom and the tallest bar reaches the top.
        g.YAxis.Scale.Max = b + Int((b / 100) * 10)  'find highest y-zed range of data in array

        g.XAxis.Scale.Min = 0
        ' With 16 ranges UBound is 15, so the axis spans 0 to 17 and bars at positions 1 to 16
        ' keep a one-unit gap at each end.
        g.XAxis.Scale.Max = UBound(alloddsarray) + 2
        ' A text axis shows TextLabels at ordinal positions instead of numeric ticks, which is why
        ' the X values above are 1-based.
        g.XAxis.Type = AxisType.Text

        ' The labels array has one string per range in the same order as the getdata bins; adding
        ' or changing a bin means editing this array and both count methods together.
        g.XAxis.Scale.TextLabels = labels

        ' The range labels are rotated upright and kept small so all 16 fit along the axis without
        ' overlapping.
        g.XAxis.Scale.FontSpec.Angle = 90
        g.XAxis.Scale.FontSpec.IsBold = False
        g.XAxis.Scale.FontSpec.Size = 10
        ' Fills the plot area with a gradient from white to a pale yellow at a 45 degree angle.
        g.Chart.Fill = New Fill(Color.White, Color.FromArgb(255, 255, 166), 45.0F)

        ' Puts each bar's count above it rather than inside (False), formatted with "f0" as a
        ' whole number.
        BarItem.CreateBarLabels(g, False, "f0")
        ' Calculate the Axis Scale Ranges
        zed1.AxisChange()
        ' AxisChange recomputes the layout from the scales set above, and Invalidate makes the
        ' control repaint with the new pane.
        zed1.Invalidate()

    End Sub

    ''' <summary>
    ''' Sorts every value of exceloddsarray into 16 ranges and stores the counts in alloddsarray,
    ''' making one full pass over the array per range. An empty array gives UBound of -1, so every
    ''' loop is skipped and all counts stay 0.
    ''' </summary>
    Public Sub getdata()

        'start getting frequency of odds given value
        Dim a As Integer = 0

        ' ReDim without Preserve makes a new 16-slot array of zeros, so counts from an earlier
        ' call never carry over.
        ReDim alloddsarray(15)

        ' The first range has no lower bound, so zero and negative values are counted here as
        ' well.
        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) <= 1.5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(0) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            ' Ranges are open below and closed above: 2.0 falls in slot 1 (over 1.5, up to 2.0),
            ' while 2.01 falls in slot 2.
            If exceloddsarray(i) > 1.5 And exceloddsarray(i) <= 2 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(1) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 2 And exceloddsarray(i) <= 2.5 Then
                a += 1
            Else
            End If

        Next

        alloddsarray(2) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 2.5 And exceloddsarray(i) <= 3 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(3) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 3 And exceloddsarray(i) <= 3.5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(4) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 3.5 And exceloddsarray(i) <= 4 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(5) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 4 And exceloddsarray(i) <= 4.5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(6) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 4.5 And exceloddsarray(i) <= 5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(7) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 5 And exceloddsarray(i) <= 5.5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(8) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 5.5 And exceloddsarray(i) <= 6 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(9) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 6 And exceloddsarray(i) <= 6.5 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(10) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 6.5 And exceloddsarray(i) <= 7 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(11) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            ' From 7 upward the ranges widen from 0.5 to 1.0, matching the labels "7.0> <=8.0",
            ' "8.0> <=9.0" and "9.0> <=10".
            If exceloddsarray(i) > 7 And exceloddsarray(i) <= 8 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(12) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 8 And exceloddsarray(i) <= 9 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(13) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            If exceloddsarray(i) > 9 And exceloddsarray(i) <= 10 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(14) = a
        a = 0

        For i = 0 To UBound(exceloddsarray)

            ' The last range has no upper bound, so every value above 10 lands in slot 15, however
            ' large.
            If exceloddsarray(i) > 10 Then
                a += 1
            Else
            End If

        Next
        alloddsarray(15) = a
        a = 0


    End Sub

    ''' <summary>
    ''' Counts winning entries per odds range for the mode selected on results.SuperTabControl2. It
    ''' uses the same 16 ranges as getdata and reads excelwinarray at the same index as
    ''' exceloddsarray, so the two arrays must be parallel and excelwinarray at least as long.
    ''' </summary>
    Public Sub getdata2()
        'start getting frequency of winning odds given value
        Dim a As Integer
        Dim b As String

        ' Tab 0: an entry counts when iswin applied to its outcome returns the string "1".
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            a = 0

            ' The array is rebuilt only inside the branch for the current tab, so the three blocks
            ' never add to each other's counts.
            ReDim winoddsarray(15)

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) <= 1.5 Then
                    ' The outcome is read only for entries already inside the current range, so
                    ' each slot holds a subset of the matching alloddsarray count.
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If

                Else
                End If

            Next

            winoddsarray(0) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 1.5 And exceloddsarray(i) <= 2 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(1) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2 And exceloddsarray(i) <= 2.5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(2) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2.5 And exceloddsarray(i) <= 3 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(3) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3 And exceloddsarray(i) <= 3.5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(4) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3.5 And exceloddsarray(i) <= 4 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(5) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4 And exceloddsarray(i) <= 4.5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(6) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4.5 And exceloddsarray(i) <= 5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(7) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5 And exceloddsarray(i) <= 5.5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(8) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5.5 And exceloddsarray(i) <= 6 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(9) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6 And exceloddsarray(i) <= 6.5 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(10) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6.5 And exceloddsarray(i) <= 7 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(11) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 7 And exceloddsarray(i) <= 8 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(12) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 8 And exceloddsarray(i) <= 9 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(13) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 9 And exceloddsarray(i) <= 10 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(14) = a
            a = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 10 Then
                    b = iswin(excelwinarray(i))
                    If b = "1" Then
                        a += 1
                    End If
                Else
                End If

            Next

            winoddsarray(15) = a
            a = 0
        End If


        'LAY bet
        Dim c As Integer
        Dim d As String
        ' Tab 1: the same range scan, but the outcome is checked with layiswin and the test is
        ' reversed.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then
            c = 0

            ReDim winoddsarray(15)

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) <= 1.5 Then
                    d = layiswin(excelwinarray(i))
                    ' Here the count is of entries whose layiswin result is anything other than
                    ' "1", including an empty or unexpected string.
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(0) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 1.5 And exceloddsarray(i) <= 2 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(1) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2 And exceloddsarray(i) <= 2.5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(2) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2.5 And exceloddsarray(i) <= 3 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(3) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3 And exceloddsarray(i) <= 3.5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(4) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3.5 And exceloddsarray(i) <= 4 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(5) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4 And exceloddsarray(i) <= 4.5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(6) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4.5 And exceloddsarray(i) <= 5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(7) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5 And exceloddsarray(i) <= 5.5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(8) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5.5 And exceloddsarray(i) <= 6 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(9) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6 And exceloddsarray(i) <= 6.5 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(10) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6.5 And exceloddsarray(i) <= 7 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(11) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 7 And exceloddsarray(i) <= 8 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(12) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 8 And exceloddsarray(i) <= 9 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(13) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 9 And exceloddsarray(i) <= 10 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(14) = c
            c = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 10 Then
                    d = layiswin(excelwinarray(i))
                    If d <> "1" Then
                        c += 1
                    End If
                Else
                End If

            Next

            winoddsarray(15) = c
            c = 0
        End If

        'EW bet
        Dim e As Integer
        Dim f As String
        ' Tab 2: the outcome is checked with ewiswin, and two different results both count.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then
            e = 0

            ReDim winoddsarray(15)

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) <= 1.5 Then
                    f = ewiswin(excelwinarray(i))
                    ' An entry counts when ewiswin returns either "W" or "P"; any other value,
                    ' lower-case letters included, is left out.
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If

                Else
                End If

            Next

            winoddsarray(0) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 1.5 And exceloddsarray(i) <= 2 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(1) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2 And exceloddsarray(i) <= 2.5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(2) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 2.5 And exceloddsarray(i) <= 3 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(3) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3 And exceloddsarray(i) <= 3.5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(4) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 3.5 And exceloddsarray(i) <= 4 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(5) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4 And exceloddsarray(i) <= 4.5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(6) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 4.5 And exceloddsarray(i) <= 5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(7) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5 And exceloddsarray(i) <= 5.5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(8) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 5.5 And exceloddsarray(i) <= 6 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(9) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6 And exceloddsarray(i) <= 6.5 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(10) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 6.5 And exceloddsarray(i) <= 7 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(11) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 7 And exceloddsarray(i) <= 8 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(12) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 8 And exceloddsarray(i) <= 9 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(13) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 9 And exceloddsarray(i) <= 10 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(14) = e
            e = 0

            For i = 0 To UBound(exceloddsarray)

                If exceloddsarray(i) > 10 Then
                    f = ewiswin(excelwinarray(i))
                    If f = "W" Or f = "P" Then
                        e += 1
                    End If
                Else
                End If

            Next

            winoddsarray(15) = e
            e = 0
        End If

    End Sub

    ''' <summary>
    ''' Every change of chart type recounts both arrays and redraws the pane, so it also picks up
    ''' any change to the source arrays or to the selected tab since the last draw.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        CreateChart()
    End Sub
End Class
