' Draws a single cumulative-profit line on the zg2 ZedGraph control when the form loads.
' createchart reads the selected tab of results.SuperTabControl2 and then a selector (selectedback
' on tab 0, selectedlay on tab 1, ewlocknumber on tab 2). The selector picks one cumulative-profit
' array and the starting bank that goes with it. That pair is turned into a PointPairList
' beginning at x = 0 and added as a black line. Titles, axes, grid, legend and border are then
' hidden, the X range is fitted to excelwinarray, and the control is rescaled and repainted. When
' excelwinarray is Nothing, only the bare, empty pane is styled.
Imports ZedGraph
''' <summary>
''' Form whose only job is the chart. The arrays, start values and selectors it reads are not
''' declared in this file. They are read as they stand when createchart runs, so they must already
''' hold finished results by then.
''' </summary>
Public Class biggraph

    ''' <summary>
    ''' Load fires before the form is first shown, so the chart reflects the data at that moment.
    ''' Later changes to the arrays or selectors are not drawn unless createchart is called again.
    ''' </summary>
    Private Sub biggraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        createchart()
    End Sub

    ''' <summary>
    ''' Rebuilds the pane on each call: clear the curves, add at most one, reapply the bare styling,
    ''' then AxisChange and Invalidate. Every selector literal within a tab's group is distinct, and
    ''' the tab index holds one value, so no call adds more than one curve.
    ''' </summary>
    Sub createchart()
        ' A Nothing excelwinarray is treated as "no results to show". The pane is styled and left
        ' empty, and none of the cumulative arrays or start values are read.
        If excelwinarray Is Nothing Then
            ' Clearing first stops a curve from an earlier call staying on the pane under the new
            ' styling.
            zg2.GraphPane.CurveList.Clear()
            ' myPane refers to the control's own GraphPane, so every setting below changes what
            ' zg2 draws directly.
            Dim myPane As GraphPane = zg2.GraphPane
            ' Turn off the Pane Title & Legend
            myPane.Title.IsVisible = False
            ' This styling block is repeated in the data branch, so the empty pane looks exactly
            ' like a filled one without its line.
            myPane.XAxis.MajorGrid.IsVisible = False

            myPane.XAxis.Title.IsVisible = False
            myPane.YAxis.Title.IsVisible = False

            ' With both axes hidden, no scale or tick labels are drawn. Values can only be read
            ' through the hover tooltips enabled below.
            myPane.XAxis.IsVisible = False
            myPane.YAxis.IsVisible = False
            myPane.Title.IsVisible = False

            myPane.Legend.IsVisible = False
            ' Margin.All sets every side to 5 before Bottom and Right are widened to 10. Reversing
            ' the order would reset those two sides back to 5.
            myPane.Margin.All = 5
            myPane.Margin.Bottom = 10
            myPane.Margin.Right = 10
            myPane.Border.IsVisible = False

            ' IsShowPointValues makes the control show a point's X and Y in a tooltip when the
            ' mouse rests on it. This is the only way to read numbers off this chart.
            zg2.IsShowPointValues = True
            ' AxisChange recomputes the axis ranges from the current curves, here none. Invalidate
            ' then asks the control to repaint with them.
            zg2.AxisChange()
            zg2.Invalidate()
        Else


            ' The data branch also starts by clearing, so switching tabs or selectors and calling
            ' again replaces the old line instead of adding a second one.
            zg2.GraphPane.CurveList.Clear()
            Dim myPane As GraphPane = zg2.GraphPane

            ' Tab 0 chooses among back-bet series by the exact text in selectedback. A value that
            ' matches none of these literals adds no curve, but the styling and X scaling below
            ' still run.
            If results.SuperTabControl2.SelectedTabIndex = 0 Then
                If selectedback = "Level" Then
                    ' Every series block follows this layout. Point 0 is (0, starting bank); point
                    ' x for x >= 1 is (x, array(x - 1)). For example, an array {5, 12, 9} has
                    ' UBound 2 and gives (0, leveladvstarty), (1, 5), (2, 12).
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    ' The loop runs from 0 to UBound inclusive, so it yields UBound + 1 points. A
                    ' one-element array gives only the starting point, and a zero-length array
                    ' (UBound -1) gives no points at all.
                    For x = 0 To UBound(excellevelcumprofitarray)
                        ' X = 0 holds the opening bank, so the line starts from the stake before
                        ' any result. Every array element is shifted one place to the right along
                        ' X.
                        If x = 0 Then
                            xp = 0
                            yp = leveladvstarty
                        Else
                            xp = x
                            ' Reading x - 1 keeps the array one index behind the X position. The
                            ' element at index UBound is therefore never read by this loop.
                            yp = excellevelcumprofitarray(x - 1)
                        End If
                        ' Points are appended in loop order, so X ascends by one per point and the
                        ' line is drawn left to right with even spacing.
                        myList.Add(xp, yp)
                    Next
                    ' AddCurve needs a symbol type, but the Plus markers are hidden on the next
                    ' line so only the connecting line shows. The empty label fits the hidden
                    ' legend.
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "1326" uses the same layout. onethreestart1 is the opening point, and later
                ' points read excelonethreecumprofitarray one index behind X.
                If selectedback = "1326" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(excelonethreecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = onethreestart1
                        Else
                            xp = x
                            yp = excelonethreecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Dalembert" opens at dalembertbank and follows dalembertcumprofitarray.
                If selectedback = "Dalembert" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(dalembertcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = dalembertbank
                        Else
                            xp = x
                            yp = dalembertcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Fibonacci" opens at fibstart and follows fibonaccicumprofitarray. Its point
                ' count comes from that array's UBound, not from excelwinarray's.
                If selectedback = "Fibonacci" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(fibonaccicumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = fibstart
                        Else
                            xp = x
                            yp = fibonaccicumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Percentage" pairs percentagestart with percentagecumprofitarray. The separate
                ' "Percentage Liability" literal is tested only on tab 1 and never reaches here.
                If selectedback = "Percentage" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(percentagecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = percentagestart
                        Else
                            xp = x
                            yp = percentagecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Parlay" opens at parlaybank and then plots parlaycumprofitarray.
                If selectedback = "Parlay" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(parlaycumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = parlaybank
                        Else
                            xp = x
                            yp = parlaycumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Pro" must match the whole string, so no longer selector that merely starts with
                ' these letters enters this block. It opens at proadvancedbank.
                If selectedback = "Pro" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(procumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = proadvancedbank
                        Else
                            xp = x
                            yp = procumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Secure" opens at secstart and plots seccumprofitarray.
                If selectedback = "Secure" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(seccumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = secstart
                        Else
                            xp = x
                            yp = seccumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Fixed" takes its opening value from advfixed2 and its points from
                ' fixcumprofitarray. The start variable's name does not follow the array's, so
                ' this pairing has to be kept by hand.
                If selectedback = "Fixed" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(fixcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = advfixed2
                        Else
                            xp = x
                            yp = fixcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Kelly" opens at kellystart and plots kellycumprofitarray. It is separate from
                ' "Lay Kelly", which is only tested on tab 1.
                If selectedback = "Kelly" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(kellycumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = kellystart
                        Else
                            xp = x
                            yp = kellycumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Square Root" opens at rootstart and plots rootcumprofitarray.
                If selectedback = "Square Root" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(rootcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = rootstart
                        Else
                            xp = x
                            yp = rootcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


                ' "Labouchere" pairs labstart with labocumprofitarray.
                If selectedback = "Labouchere" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(labocumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = labstart
                        Else
                            xp = x
                            yp = labocumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Retirement" opens at retirestartbank and plots retirecumprofitarray.
                If selectedback = "Retirement" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(retirecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = retirestartbank
                        Else
                            xp = x
                            yp = retirecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Bookies Bank" opens at bookiebank. Matching is on the whole string, so "Bookies
                ' Bank V2" skips this block and is handled further down.
                If selectedback = "Bookies Bank" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(bookiecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = bookiebank
                        Else
                            xp = x
                            yp = bookiecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "XYZ" opens at xyzstart and plots xyzcumprofitarray.
                If selectedback = "XYZ" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(xyzcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = xyzstart
                        Else
                            xp = x
                            yp = xyzcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Up X Down Y" reads infinitestartbank and infinitecumprofitarray. Those names do
                ' not echo the selector text, so this pairing is only recorded here.
                If selectedback = "Up X Down Y" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(infinitecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = infinitestartbank
                        Else
                            xp = x
                            yp = infinitecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "LP 28" opens at lp28startbank and plots lp28cumprofitarray.
                If selectedback = "LP 28" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(lp28cumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = lp28startbank
                        Else
                            xp = x
                            yp = lp28cumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Recovery" opens at recstart and plots reccumprofitarray. "Recovery Type 2" and
                ' "Recovery Type 3" are different literals and do not enter this block.
                If selectedback = "Recovery" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(reccumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = recstart
                        Else
                            xp = x
                            yp = reccumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "SAW" opens at sawstart and plots sawcumprofitarray.
                If selectedback = "SAW" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(sawcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = sawstart
                        Else
                            xp = x
                            yp = sawcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Rolling Doubles" opens at rollbank and plots rollcumprofitarray.
                If selectedback = "Rolling Doubles" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(rollcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = rollbank
                        Else
                            xp = x
                            yp = rollcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If
                ' "Recovery Type 2" takes its opening value from rt21 and its points from
                ' rt2cumprofitarray.
                If selectedback = "Recovery Type 2" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(rt2cumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = rt21
                        Else
                            xp = x
                            yp = rt2cumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Bookies Bank V2" opens at ht1 and plots htcumprofitarray. Its variable names
                ' share nothing with the "Bookies Bank" block above.
                If selectedback = "Bookies Bank V2" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(htcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = ht1
                        Else
                            xp = x
                            yp = htcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Recovery Type 3" opens at recthreestart and plots rt3cumprofitarray.
                If selectedback = "Recovery Type 3" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(rt3cumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = recthreestart
                        Else
                            xp = x
                            yp = rt3cumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

            End If


            ' Tab 1 chooses among lay series by the exact text in selectedlay. The points are
            ' built the same way as on tab 0: starting bank at X = 0, then the array one index
            ' behind X.
            If results.SuperTabControl2.SelectedTabIndex = 1 Then

                ' "Lay Level" opens at laylevelstart and plots excellaylevelcumprofitarray.
                If selectedlay = "Lay Level" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(excellaylevelcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laylevelstart
                        Else
                            xp = x
                            yp = excellaylevelcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Liability" opens at layliabstart and plots layliabcumprofitarray.
                If selectedlay = "Lay Liability" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layliabcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layliabstart
                        Else
                            xp = x
                            yp = layliabcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Mixed" opens at laymixstart and plots laymixedcumprofitarray.
                If selectedlay = "Lay Mixed" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laymixedcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laymixstart
                        Else
                            xp = x
                            yp = laymixedcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


                ' "Percentage Liability" opens at layperliabilitybank and plots
                ' layperliabcumprofitarray.
                If selectedlay = "Percentage Liability" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layperliabcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layperliabilitybank
                        Else
                            xp = x
                            yp = layperliabcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Percentage" opens at laypercentagestart and plots
                ' laypercentagecumprofitarray.
                If selectedlay = "Lay Percentage" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laypercentagecumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laypercentagestart
                        Else
                            xp = x
                            yp = laypercentagecumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


                ' "Maria" opens at laymariabank and plots laymariacumprofitarray. "Maria Liab" is
                ' a different literal with its own block below.
                If selectedlay = "Maria" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laymariacumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laymariabank
                        Else
                            xp = x
                            yp = laymariacumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Basic Lay Ladder" opens at layladderstart and plots layladdercumprofitarray.
                If selectedlay = "Basic Lay Ladder" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layladdercumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layladderstart
                        Else
                            xp = x
                            yp = layladdercumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Kelly" opens at laykellybank and plots laykellycumprofitarray.
                If selectedlay = "Lay Kelly" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laykellycumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laykellybank
                        Else
                            xp = x
                            yp = laykellycumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay 1-4" opens at lay14start and plots lay14cumprofitarray. The hyphen is part
                ' of the literal and must match exactly.
                If selectedlay = "Lay 1-4" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(lay14cumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = lay14start
                        Else
                            xp = x
                            yp = lay14cumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


                ' "Lay HiPro86 SP4" opens at layhiprostartbank and plots layhiprocumprofitarray.
                If selectedlay = "Lay HiPro86 SP4" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layhiprocumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layhiprostartbank
                        Else
                            xp = x
                            yp = layhiprocumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay % Recovery" opens at layperrecstart and plots layperreccumprofitarray.
                If selectedlay = "Lay % Recovery" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layperreccumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layperrecstart
                        Else
                            xp = x
                            yp = layperreccumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Labouchere" opens at laylabstart and plots laylabocumprofitarray.
                If selectedlay = "Lay Labouchere" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laylabocumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laylabstart
                        Else
                            xp = x
                            yp = laylabocumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay XYZ" opens at layxyzstart and plots layxyzcumprofitarray.
                If selectedlay = "Lay XYZ" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layxyzcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layxyzstart
                        Else
                            xp = x
                            yp = layxyzcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay % Up Down" opens at layupdownstart and plots layupdowncumprofitarray.
                If selectedlay = "Lay % Up Down" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(layupdowncumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = layupdownstart
                        Else
                            xp = x
                            yp = layupdowncumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


                ' "Maria Liab" opens at laymarialiabbank and plots laymarialiabcumprofitarray.
                If selectedlay = "Maria Liab" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laymarialiabcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laymarialiabbank
                        Else
                            xp = x
                            yp = laymarialiabcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If

                ' "Lay Goff" opens at laygoffstart and plots laygoffcumprofitarray.
                If selectedlay = "Lay Goff" Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(laygoffcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = laygoffstart
                        Else
                            xp = x
                            yp = laygoffcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False
                End If


            End If

            ' Tab 2 selects by the number in ewlocknumber rather than by text. Only 0 and 1 add a
            ' curve; any other value leaves the pane empty.
            If results.SuperTabControl2.SelectedTabIndex = 2 Then
                ' With ewlocknumber 0, the line opens at ewlevelstartbank and follows
                ' ewlevelcumprofitarray.
                If ewlocknumber = 0 Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(ewlevelcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = ewlevelstartbank
                        Else
                            xp = x
                            yp = ewlevelcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False

                End If


                ' With ewlocknumber 1, the line opens at ewcombinedstart and follows
                ' ewcombinedcumprofitarray.
                If ewlocknumber = 1 Then
                    Dim myList As New PointPairList()
                    Dim xp As Double
                    Dim yp As Double
                    For x = 0 To UBound(ewcombinedcumprofitarray)
                        If x = 0 Then
                            xp = 0
                            yp = ewcombinedstart
                        Else
                            xp = x
                            yp = ewcombinedcumprofitarray(x - 1)
                        End If
                        myList.Add(xp, yp)
                    Next
                    Dim myCurve As LineItem = myPane.AddCurve("", myList, Color.Black, SymbolType.Plus)
                    myCurve.Symbol.IsVisible = False

                End If

            End If

            ' The styling is reapplied after the curve is added and matches the empty branch, so
            ' both states of the form look the same.
            myPane.Title.IsVisible = False
            myPane.XAxis.MajorGrid.IsVisible = False

            myPane.XAxis.Title.IsVisible = False
            myPane.YAxis.Title.IsVisible = False

            myPane.XAxis.IsVisible = False
            myPane.YAxis.IsVisible = False
            myPane.Title.IsVisible = False

            ' The legend is hidden, so the empty labels given to AddCurve never appear.
            myPane.Legend.IsVisible = False
            myPane.Margin.All = 5
            myPane.Margin.Bottom = 10
            myPane.Margin.Right = 10
            myPane.Border.IsVisible = False

            ' The X range comes from excelwinarray, not from the array just plotted. A series
            ' whose array has the same length ends one unit before the right edge. Points of a
            ' longer series lie beyond Max, outside the visible range.
            If excelwinarray Is Nothing Then
            Else
                ' With one element (UBound 0), only Max is set, to 1, and Min is left to auto
                ' scaling. With 10 elements, UBound is 9 and the range is 0 to 10. A zero-length
                ' array (UBound -1) matches neither test, so both ends are left to AxisChange.
                If UBound(excelwinarray) = 0 Then
                    ' Assigning Scale.Max in ZedGraph turns off auto scaling for that end.
                    ' AxisChange below therefore keeps this value instead of replacing it.
                    zg2.GraphPane.XAxis.Scale.Max = UBound(excelwinarray) + 1
                Else
                    If UBound(excelwinarray) > 0 Then
                        ' Pinning Min to 0 keeps the opening-bank point at the left edge instead
                        ' of letting auto scaling choose a start.
                        zg2.GraphPane.XAxis.Scale.Min = 0
                        zg2.GraphPane.XAxis.Scale.Max = UBound(excelwinarray) + 1
                    End If
                End If
            End If
            ' Tooltips are re-enabled in the data branch too, since the hidden axes leave hover as
            ' the only way to read values.
            zg2.IsShowPointValues = True
            ' AxisChange must come after the manual Min and Max and before Invalidate, so the Y
            ' range is fitted to the new curve and the repaint uses the final ranges.
            zg2.AxisChange()
            zg2.Invalidate()
        End If
    End Sub

End Class
