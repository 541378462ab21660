' Builds a bar chart of how often streaks of each length occur in the shared results in
' excelwinarray, under one of three betting modes. The mode comes from the tab selected on the
' results form: index 0 is back, 1 is lay and 2 is each-way, and each mode has its own rule for
' what counts as a win. CreateChart first calls getdata to fill winseqarray and getdata2 to fill
' loseseqarray. It then calls getdata3 to pad both arrays to one length and build the matching x
' positions in xarray. ComboBox1 picks whether the winning series, the losing series or both are
' drawn, and changing it rebuilds the chart.
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports ZedGraph
Public Class seq
    ''' <summary>
    ''' Entry x holds the count for streak length x+1. It is rebuilt by getdata on every chart build
    ''' and may be padded with zeros by getdata3.
    ''' </summary>
    Public winseqarray() As Integer
    ''' <summary>
    ''' Same layout as winseqarray, but counts losing streaks; it is filled by getdata2.
    ''' </summary>
    Public loseseqarray() As Integer
    ''' <summary>
    ''' X positions 1..n for the bars, one per streak length, sized by getdata3 to the longer of the
    ''' two count arrays.
    ''' </summary>
    Public xarray() As Integer
    ''' <summary>
    ''' The three combo entries are in the order that CreateChart tests by index: 0 is win only, 1
    ''' is lose only and 2 is both.
    ''' </summary>
    Private Sub seq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Winning Sequence Stats")
        ComboBox1.Items.Add("Losing Sequence Stats")
        ComboBox1.Items.Add("Winning and Losing Sequence Stats")
        ComboBox1.SelectedIndex = 0
        CreateChart()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole pane on each call, so it can run again whenever the combo selection
    ''' changes. The bar series and labels are cleared first so that old bars do not pile up.
    ''' </summary>
    Public Sub CreateChart()
        zed1.GraphPane.CurveList.Clear()
        ' get a reference to the GraphPane
        Dim myPane As GraphPane = zed1.GraphPane

        ' Set the Titles
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            ' The title follows the results form's tab index. Any index other than 0 to 2 leaves
            ' the previous title in place.
            myPane.Title.Text = "Winning and Losing Sequence Stats - BACK MODE"
        ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
            myPane.Title.Text = "Winning and Losing Sequence Stats - LAY MODE"
        ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
            myPane.Title.Text = "Winning and Losing Sequence Stats - EW MODE"
        End If
        myPane.XAxis.Title.Text = "Sequence Number"
        myPane.YAxis.Title.Text = "Frequency of Occurance"

        Dim list As New PointPairList
        Dim list2 As New PointPairList
        Dim cnt As Integer
        ' Order matters: getdata3 reads the upper bounds set by the first two calls and equalises
        ' them. After that, the loop below can index all three arrays with the bound of
        ' winseqarray alone.
        getdata()
        getdata2()
        getdata3()
        For cnt = 0 To UBound(winseqarray)
            Dim xs As Double = xarray(cnt)
            Dim q1 As Double = winseqarray(cnt)
            Dim q2 As Double = loseseqarray(cnt)
            ' Both lists are always built, whatever the combo selection. Only the series that is
            ' added to the pane becomes visible.
            list.Add(xs, q1)
            list2.Add(xs, q2)
        Next
        Dim bar As BarItem
        Dim bar2 As BarItem
        Dim barl1 As BarItem
        Dim barl2 As BarItem
        ' With index 2, both series are added to the pane and appear side by side at each sequence
        ' number.
        If ComboBox1.SelectedIndex = 0 Then
            bar = myPane.AddBar("Winning Seq Stats", _
               DirectCast(list, IPointList), _
               System.Drawing.Color.Blue)
        End If
        If ComboBox1.SelectedIndex = 1 Then
            bar2 = myPane.AddBar("Losing Seq Stats", _
               DirectCast(list2, IPointList), _
               System.Drawing.Color.Red)
        End If
        If ComboBox1.SelectedIndex = 2 Then
            barl1 = myPane.AddBar("Winning Seq Stats", _
               DirectCast(list, IPointList), _
               System.Drawing.Color.Blue)
            barl2 = myPane.AddBar("Losing Seq Stats", _
                           DirectCast(list2, IPointList), _
                           System.Drawing.Color.Red)
        End If

        ' Gradient chart background from white smoke to pale yellow, drawn at 45 degrees.
        myPane.Chart.Fill = New Fill(Color.WhiteSmoke, Color.FromArgb(255, 255, 166), 45.0F)

        myPane.YAxis.Scale.Max = myPane.YAxis.Scale.Max + myPane.YAxis.Scale.MajorStep
        ' CreateBarLabels adds text objects to GraphObjList. Clearing the list first removes the
        ' labels from the previous build.
        myPane.GraphObjList.Clear()
        ' Puts each bar's value above it as a whole number ("f0"), placed outside the bar because
        ' the second argument is False.
        BarItem.CreateBarLabels(myPane, False, "f0")

        Dim z As Integer = 0
        ' g ends as the largest count among the series being shown. It stays 0 when those arrays
        ' are empty.
        Dim g As Integer = 0
        If ComboBox1.SelectedIndex = 0 Then
            For z = 0 To UBound(winseqarray)
                If g < winseqarray(z) Then
                    g = winseqarray(z)
                End If
            Next
        End If
        If ComboBox1.SelectedIndex = 1 Then
            For z = 0 To UBound(loseseqarray)
                If g < loseseqarray(z) Then
                    g = loseseqarray(z)
                End If
            Next
        End If
        If ComboBox1.SelectedIndex = 2 Then
            For z = 0 To UBound(winseqarray)
                If g < winseqarray(z) Then
                    g = winseqarray(z)
                End If
            Next
            For z = 0 To UBound(loseseqarray)
                If g < loseseqarray(z) Then
                    g = loseseqarray(z)
                End If
            Next
        End If
        myPane.YAxis.Scale.Min = 0
        ' Adds about 10% headroom, truncated to a whole number. For example, g=45 gives 45 +
        ' Int(4.5) = 49, while any g below 10 gets no headroom (g=9 gives 9).
        myPane.YAxis.Scale.Max = g + Int((g / 100) * 10)
        myPane.XAxis.Scale.Min = 0
        ' With n bars at x = 1..n, the upper bound is n+1. This leaves one unit of space on each
        ' side (n=3 gives an axis from 0 to 4).
        myPane.XAxis.Scale.Max = UBound(xarray) + 2
        ' Make sure the Y axis is rescaled to accommodate actual data
        zed1.AxisChange()
        ' Force a redraw
        zed1.Invalidate()
    End Sub
    ''' <summary>
    ''' Fills winseqarray for the current mode. winseqarray(x) counts non-overlapping blocks of x+1
    ''' wins, so a run of r wins adds Int(r/(x+1)). Example: W W W L W W has runs of 3 and 2, giving
    ''' {5, 2, 1} for lengths 1, 2 and 3.
    ''' </summary>
    Sub getdata()
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            ' First pass: finds the longest winning run, which sets the array size. i1 has no
            ' initializer, so in VB it keeps its value from one loop iteration to the next and
            ' works as the running streak length.
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer
                If winlosestring.iswin(excelwinarray(ctr)) = "1" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next
            ' When no result counts as a win, maxwinarray stays 0 and the bounds become 0 To -1.
            ' That gives an empty array, and the counting loop below does not run.
            ReDim winseqarray(0 To maxwinarray - 1)
            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(y)) = "1" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    ' Resetting twincount after each hit is what makes the blocks non-overlapping.
                    ' For example, with length 2, a run of 5 scores at its 2nd and 4th items,
                    ' giving 2.
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                winseqarray(x) = winseqcounter
            Next x
        ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer

                ' In lay mode the win test is reversed: a result is a win when layiswin does not
                ' return "1".
                If winlosestring.layiswin(excelwinarray(ctr)) <> "1" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next
            ReDim winseqarray(0 To maxwinarray - 1)
            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(y)) <> "1" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                winseqarray(x) = winseqcounter
            Next x
        ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer
                ' In each-way mode, both "W" and "P" from ewiswin extend a winning streak. Any
                ' other value breaks it.
                If winlosestring.ewiswin(excelwinarray(ctr)) = "W" Or winlosestring.ewiswin(excelwinarray(ctr)) = "P" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next

            ReDim winseqarray(0 To maxwinarray - 1)
            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(y)) = "W" Or winlosestring.ewiswin(excelwinarray(y)) = "P" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                winseqarray(x) = winseqcounter
            Next x
        End If
    End Sub
    ''' <summary>
    ''' Mirror of getdata with each mode's test negated, so it fills loseseqarray using the same
    ''' block counting. A result counted as a win there breaks a losing streak here, and the
    ''' reverse.
    ''' </summary>
    Sub getdata2()
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer
                ' In back mode, any result for which iswin is not "1" counts as a loss.
                If winlosestring.iswin(excelwinarray(ctr)) <> "1" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next

            ReDim loseseqarray(0 To maxwinarray - 1)
            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(y)) <> "1" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                loseseqarray(x) = winseqcounter
            Next x
        ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer
                ' In lay mode, a loss is a result for which layiswin returns "1", which is the
                ' opposite of getdata's lay test.
                If winlosestring.layiswin(excelwinarray(ctr)) = "1" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next

            ReDim loseseqarray(0 To maxwinarray - 1)
            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(y)) = "1" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                loseseqarray(x) = winseqcounter
            Next x

        ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then
            Dim maxwinarray As Integer = 0
            Dim ctr As Integer = 0
            For ctr = 0 To UBound(excelwinarray)
                Dim i1 As Integer
                ' In each-way mode, a loss is any result that is neither "W" nor "P", so a placed
                ' result does not extend a losing streak.
                If winlosestring.ewiswin(excelwinarray(ctr)) <> "W" And winlosestring.ewiswin(excelwinarray(ctr)) <> "P" Then
                    i1 = i1 + 1
                Else
                    i1 = 0
                End If
                If i1 > maxwinarray Then
                    maxwinarray = i1
                End If
            Next

            ReDim loseseqarray(0 To maxwinarray - 1)

            Dim twincount As Integer = 0
            Dim winseqcounter As Integer = 0
            Dim y As Integer
            Dim x As Integer
            For x = 0 To maxwinarray - 1
                twincount = 0
                winseqcounter = 0
                For y = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(y)) <> "W" And winlosestring.ewiswin(excelwinarray(y)) <> "P" Then
                        twincount = twincount + 1
                    Else
                        twincount = 0
                    End If
                    If twincount = x + 1 Then
                        winseqcounter = winseqcounter + 1
                        twincount = 0
                    End If
                Next
                loseseqarray(x) = winseqcounter
            Next x
        End If
    End Sub
    ''' <summary>
    ''' Equalises the lengths of the two count arrays and numbers the sequence lengths in xarray
    ''' from 1. It must run after getdata and getdata2, because it reads their upper bounds.
    ''' </summary>
    Sub getdata3()
        Dim cnt As Integer = 0, max As Integer
        Dim max2 As Integer

        max = UBound(winseqarray)
        max2 = UBound(loseseqarray)

        ' Example: if winseqarray has bound 2 and loseseqarray has bound 1, then xarray becomes
        ' {1, 2, 3} and loseseqarray gains a third entry.
        If max > max2 Then
            ReDim xarray(0 To max)
            ' ReDim Preserve keeps the existing counts. The new trailing entries start at
            ' Integer's default of 0, so longer streak lengths show a zero losing count.
            ReDim Preserve loseseqarray(0 To max)
            For cnt = 0 To UBound(xarray)
                xarray(cnt) = cnt + 1
                If loseseqarray(cnt) = 0 Then
                    loseseqarray(cnt) = 0
                End If
            Next
        ElseIf max = max2 Then
            ' When the bounds are equal, no padding is needed and only xarray is built.
            ReDim xarray(0 To max)
            For cnt = 0 To UBound(xarray)
                xarray(cnt) = cnt + 1
            Next
        Else
            ReDim xarray(0 To max2)
            ' This is the reverse case, where the losing array is longer. winseqarray is padded
            ' with zeros up to max2 in the same way.
            ReDim Preserve winseqarray(0 To max2)
            For cnt = 0 To UBound(xarray)
                xarray(cnt) = cnt + 1
                If winseqarray(cnt) = 0 Then
                    winseqarray(cnt) = 0
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Any change of selection redraws the chart from freshly computed data rather than just
    ''' toggling the series.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        CreateChart()
    End Sub
End Class
