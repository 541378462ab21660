' Draws the small summary chart on the results form's zg2 ZedGraph control as a single black line
' that starts from a fixed value and then follows a cumulative-profit array. The one routine,
' minigraph, takes no arguments and works entirely from shared state. excelwinarray decides
' whether anything is plotted at all. SuperTabControl2's selected tab picks the back, lay or EW
' family, and selectedback, selectedlay or ewlocknumber picks one series within that family. Every
' series becomes a PointPairList in the same way, then the pane is stripped of titles, axes,
' legend, grid and border, rescaled to excelwinarray's length, and repainted.
Option Explicit On
Option Strict On
Imports System.Math
Imports System.Drawing
Imports System.IO.StringReader
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.String
Imports System.Reflection
Imports ZedGraph
Imports DevComponents.DotNetBar.Charts
Imports DevComponents.DotNetBar
''' <summary>
''' Holds only minigraph, which reads the results form and the shared start values and cumulative
''' arrays directly, so it must run after those have been filled for the current selection.
''' </summary>
Module displayminigraph
'----------------------------------------------------------------------------------
' MINI GRAPH
'----------------------------------------------------------------------------------
    Public Sub minigraph()
        ' Every call first empties CurveList, so repeated calls replace the previous line rather
        ' than stacking curves. When excelwinarray is Nothing, no series is added: the pane is
        ' only restyled and redrawn, which leaves the mini graph blank.
        If excelwinarray Is Nothing Then


            'CLEAR THE GRAPH FOR NEW DATA PLOT
            results.zg2.GraphPane.CurveList.Clear()
            'create references to particular pane of the zgraph for legibility


            Dim myPane2 As ZedGraph.GraphPane = results.zg2.GraphPane

            'controls the title
            myPane2.Title.IsVisible = False

            ' Hides the grid lines drawn from the X axis; together with the hidden titles, axes
            ' and legend below, only the curve itself stays visible in the small control.
            myPane2.XAxis.MajorGrid.IsVisible = False


            ' Remove axis titles
            myPane2.XAxis.Title.IsVisible = False
            myPane2.YAxis.Title.IsVisible = False


            ' Turning off both axes also removes tick marks and scale labels, so the chart shows
            ' shape only; exact values are still available through the point-value tooltips
            ' enabled further down.
            myPane2.XAxis.IsVisible = False
            myPane2.YAxis.IsVisible = False


            'controls the title
            myPane2.Title.IsVisible = False

            ' Remove legend
            myPane2.Legend.IsVisible = False

            'Move margins away from frame
            myPane2.Margin.All = 5
            ' Margin.All first sets all four sides to 5, and these two lines then widen the bottom
            ' and right sides to 10. Reversing the order would let the All assignment put them
            ' back to 5.
            myPane2.Margin.Bottom = 10
            myPane2.Margin.Right = 10

            ' Without the border the pane has no frame line, which matches the bare look set up
            ' above.
            myPane2.Border.IsVisible = False


            ' IsShowPointValues makes ZedGraph show a tooltip with a point's values when the mouse
            ' hovers over it. AxisChange recomputes the axis scales from the current curves and
            ' has to come before Invalidate, which asks the control to repaint with the new
            ' settings.
            results.zg2.IsShowPointValues = True
            results.zg2.AxisChange()
            results.zg2.Invalidate()
        Else

            'CLEAR THE GRAPH FOR NEW DATA PLOT
            results.zg2.GraphPane.CurveList.Clear()
            'create references to particular pane of the zgraph for legibility


            Dim myPane2 As ZedGraph.GraphPane = results.zg2.GraphPane

            ' SelectedTabIndex picks the family: 0 reads selectedback, 1 reads selectedlay and 2
            ' reads ewlocknumber. These are three separate If tests, but only one index can be
            ' selected at a time, so at most one family is examined. Any other index adds no
            ' curve, leaving the pane empty after the clear above.
            If results.SuperTabControl2.SelectedTabIndex = 0 Then


                'BACK CHECKS
                If selectedback = "Level" Then

                    ' Each strategy block follows one pattern: a fresh PointPairList, a counter
                    ' running from 0 to UBound of that strategy's cumulative array, and one point
                    ' per counter value. The list and counter are declared inside their own If
                    ' block, so later blocks can reuse names such as Lxcount. Comparisons are
                    ' exact text matches, so a selectedback value equal to none of the labels adds
                    ' no curve.
                    Dim Lelist As New PointPairList
                    Dim Lxcount As Integer
                    Dim lex, ley As Double
                    ' The counter doubles as the X value, so points are spaced one unit apart
                    ' starting at 0. If excellevelcumprofitarray has UBound 3, the loop runs four
                    ' times and yields x = 0, 1, 2, 3. The array must already be allocated,
                    ' because UBound raises an exception on a Nothing array.
                    For Lxcount = 0 To UBound(excellevelcumprofitarray)
                        ' Counter 0 is reserved for the start value leveladvstarty, which gives
                        ' the line a fixed origin before any cumulative entry is shown.
                        If Lxcount = 0 Then
                            lex = 0
                            ley = leveladvstarty
                        Else
                            lex = Lxcount
                            ' Subtracting one shifts the array one place to the right under the
                            ' start point: counter 1 reads element 0, counter 2 reads element 1.
                            ' With leveladvstarty 100 and array {110, 95, 120, 130}, the points
                            ' are (0,100), (1,110), (2,95), (3,120).
                            ley = excellevelcumprofitarray(Lxcount - 1)
                        End If
                        ' Points are appended in counter order, so the list stays sorted by X and
                        ' the line is drawn left to right.
                        Lelist.Add(lex, ley)
                    Next Lxcount

                    ' Add a curve
                    Dim Lecurve As LineItem = myPane2.AddCurve("", Lelist, Color.Black, SymbolType.Plus)
                    ' Hiding the symbol leaves only the connecting black line, so the Plus symbol
                    ' passed to AddCurve never shows.
                    Lecurve.Symbol.IsVisible = False

                End If


                ' The 1326 series starts from onethreestart1 and reads
                ' excelonethreecumprofitarray, with the same one-element shift as the Level block.
                If selectedback = "1326" Then

                    Dim oelist As New PointPairList
                    Dim oxcount As Integer
                    Dim oex, oey As Double
                    For oxcount = 0 To UBound(excelonethreecumprofitarray)
                        If oxcount = 0 Then
                            oex = 0
                            oey = onethreestart1
                        Else
                            oex = oxcount
                            oey = excelonethreecumprofitarray(oxcount - 1)
                        End If
                        oelist.Add(oex, oey)
                    Next oxcount

                    ' Add a curve
                    Dim oecurve As LineItem = myPane2.AddCurve("", oelist, Color.Black, SymbolType.Plus)
                    oecurve.Symbol.IsVisible = False

                End If


                ' Dalembert series: x = 0 holds dalembertbank and later points come from
                ' dalembertcumprofitarray. With dalembertbank 50 and array {52, 51, 53}, UBound is
                ' 2 and the points are (0,50), (1,52), (2,51).
                If selectedback = "Dalembert" Then

                    Dim delist As New PointPairList
                    Dim dxcount As Integer
                    Dim dex, dey As Double
                    For dxcount = 0 To UBound(dalembertcumprofitarray)
                        If dxcount = 0 Then
                            dex = 0
                            dey = dalembertbank
                        Else
                            dex = dxcount
                            dey = dalembertcumprofitarray(dxcount - 1)
                        End If
                        delist.Add(dex, dey)
                    Next dxcount

                    ' Add a curve
                    Dim decurve As LineItem = myPane2.AddCurve("", delist, Color.Black, SymbolType.Plus)
                    decurve.Symbol.IsVisible = False

                End If

                ' Fibonacci series anchored at fibstart. If fibonaccicumprofitarray holds a single
                ' element, UBound is 0 and the loop runs once, so only the start point is plotted
                ' and no line segment appears.
                If selectedback = "Fibonacci" Then

                    Dim fiblist As New PointPairList
                    Dim fibxcount As Integer
                    Dim fibex, fibey As Double
                    For fibxcount = 0 To UBound(fibonaccicumprofitarray)
                        If fibxcount = 0 Then
                            fibex = 0
                            fibey = fibstart
                        Else
                            fibex = fibxcount
                            fibey = fibonaccicumprofitarray(fibxcount - 1)
                        End If
                        fiblist.Add(fibex, fibey)
                    Next fibxcount

                    ' Add a curve
                    Dim fibcurve As LineItem = myPane2.AddCurve("", fiblist, Color.Black, SymbolType.Plus)
                    fibcurve.Symbol.IsVisible = False

                End If


                ' Percentage series: percentagestart sits at x = 0, and percentagecumprofitarray
                ' follows, shifted one place right along X.
                If selectedback = "Percentage" Then

                    Dim perlist As New PointPairList
                    Dim perxcount As Integer
                    Dim perx, pery As Double
                    For perxcount = 0 To UBound(percentagecumprofitarray)
                        If perxcount = 0 Then
                            perx = 0
                            pery = percentagestart
                        Else
                            perx = perxcount
                            pery = percentagecumprofitarray(perxcount - 1)
                        End If
                        perlist.Add(perx, pery)
                    Next perxcount

                    ' Add a curve
                    Dim percurve As LineItem = myPane2.AddCurve("", perlist, Color.Black, SymbolType.Plus)
                    percurve.Symbol.IsVisible = False

                End If

                ' Parlay series anchored at parlaybank. The point at x = k shows element k - 1 of
                ' parlaycumprofitarray, so the X value counts entries drawn rather than matching
                ' array indexes.
                If selectedback = "Parlay" Then

                    Dim parlist As New PointPairList
                    Dim parxcount As Integer
                    Dim parx, pary As Double
                    For parxcount = 0 To UBound(parlaycumprofitarray)
                        If parxcount = 0 Then
                            parx = 0
                            pary = parlaybank
                        Else
                            parx = parxcount
                            pary = parlaycumprofitarray(parxcount - 1)
                        End If
                        parlist.Add(parx, pary)
                    Next parxcount

                    ' Add a curve
                    Dim parcurve As LineItem = myPane2.AddCurve("", parlist, Color.Black, SymbolType.Plus)
                    parcurve.Symbol.IsVisible = False

                End If


                ' Pro series: start value proadvancedbank, data from procumprofitarray. The number
                ' of points equals UBound(procumprofitarray) + 1, which is the array's length for
                ' a zero-based array.
                If selectedback = "Pro" Then

                    Dim prolist As New PointPairList
                    Dim proxcount As Integer
                    Dim prox, proy As Double
                    For proxcount = 0 To UBound(procumprofitarray)
                        If proxcount = 0 Then
                            prox = 0
                            proy = proadvancedbank
                        Else
                            prox = proxcount
                            proy = procumprofitarray(proxcount - 1)
                        End If
                        prolist.Add(prox, proy)
                    Next proxcount

                    ' Add a curve
                    Dim procurve As LineItem = myPane2.AddCurve("", prolist, Color.Black, SymbolType.Plus)
                    procurve.Symbol.IsVisible = False

                End If

                ' secstart and seccumprofitarray feed this curve. As in every block, the start
                ' value is plotted as given rather than read from the array, so the two can differ
                ' freely.
                If selectedback = "Secure" Then

                    Dim seclist As New PointPairList
                    Dim secxcount As Integer
                    Dim secx, secy As Double
                    For secxcount = 0 To UBound(seccumprofitarray)
                        If secxcount = 0 Then
                            secx = 0
                            secy = secstart
                        Else
                            secx = secxcount
                            secy = seccumprofitarray(secxcount - 1)
                        End If
                        seclist.Add(secx, secy)
                    Next secxcount

                    ' Add a curve
                    Dim seccurve As LineItem = myPane2.AddCurve("", seclist, Color.Black, SymbolType.Plus)
                    seccurve.Symbol.IsVisible = False

                End If


                ' Fixed series starts from advfixed2 and reads fixcumprofitarray. With advfixed2
                ' 200 and array {190, 210}, the points are (0,200), (1,190).
                If selectedback = "Fixed" Then

                    Dim fixlist As New PointPairList
                    Dim fixxcount As Integer
                    Dim fixx, fixy As Double
                    For fixxcount = 0 To UBound(fixcumprofitarray)
                        If fixxcount = 0 Then
                            fixx = 0
                            fixy = advfixed2
                        Else
                            fixx = fixxcount
                            fixy = fixcumprofitarray(fixxcount - 1)
                        End If
                        fixlist.Add(fixx, fixy)
                    Next fixxcount

                    ' Add a curve
                    Dim fixcurve As LineItem = myPane2.AddCurve("", fixlist, Color.Black, SymbolType.Plus)
                    fixcurve.Symbol.IsVisible = False

                End If

                ' Kelly series from kellystart and kellycumprofitarray. No Y limits are set in
                ' this routine, so the vertical range comes from AxisChange and the values in the
                ' list.
                If selectedback = "Kelly" Then

                    Dim kellist As New PointPairList
                    Dim kelxcount As Integer
                    Dim kelx, kely As Double
                    For kelxcount = 0 To UBound(kellycumprofitarray)
                        If kelxcount = 0 Then
                            kelx = 0
                            kely = kellystart
                        Else
                            kelx = kelxcount
                            kely = kellycumprofitarray(kelxcount - 1)
                        End If
                        kellist.Add(kelx, kely)
                    Next kelxcount

                    ' Add a curve
                    Dim kelcurve As LineItem = myPane2.AddCurve("", kellist, Color.Black, SymbolType.Plus)
                    kelcurve.Symbol.IsVisible = False

                End If


                ' The label contains a space, so the selection text has to read "Square Root"
                ' exactly. The curve starts at rootstart and then reads rootcumprofitarray.
                If selectedback = "Square Root" Then

                    Dim rootlist As New PointPairList
                    Dim rootxcount As Integer
                    Dim rootx, rooty As Double
                    For rootxcount = 0 To UBound(rootcumprofitarray)
                        If rootxcount = 0 Then
                            rootx = 0
                            rooty = rootstart
                        Else
                            rootx = rootxcount
                            rooty = rootcumprofitarray(rootxcount - 1)
                        End If
                        rootlist.Add(rootx, rooty)
                    Next rootxcount

                    ' Add a curve
                    Dim rootcurve As LineItem = myPane2.AddCurve("", rootlist, Color.Black, SymbolType.Plus)
                    rootcurve.Symbol.IsVisible = False

                End If

                ' Labouchere series: it starts at labstart and draws labocumprofitarray, using
                ' labocx and labocy, which exist only inside this block.
                If selectedback = "Labouchere" Then

                    Dim laboclist As New PointPairList
                    Dim labocxcount As Integer
                    Dim labocx, labocy As Double
                    For labocxcount = 0 To UBound(labocumprofitarray)
                        If labocxcount = 0 Then
                            labocx = 0
                            labocy = labstart
                        Else
                            labocx = labocxcount
                            labocy = labocumprofitarray(labocxcount - 1)
                        End If
                        laboclist.Add(labocx, labocy)
                    Next labocxcount

                    ' Add a curve
                    Dim labococurve As LineItem = myPane2.AddCurve("", laboclist, Color.Black, SymbolType.Plus)
                    labococurve.Symbol.IsVisible = False

                End If

                ' retirestartbank anchors x = 0. For a retirecumprofitarray of length 5 (UBound
                ' 4), the curve has five points, x = 0 to 4, using elements 0 to 3.
                If selectedback = "Retirement" Then

                    Dim retirelist As New PointPairList
                    Dim retirexcount As Integer
                    Dim retirex, retirey As Double
                    For retirexcount = 0 To UBound(retirecumprofitarray)
                        If retirexcount = 0 Then
                            retirex = 0
                            retirey = retirestartbank
                        Else
                            retirex = retirexcount
                            retirey = retirecumprofitarray(retirexcount - 1)
                        End If
                        retirelist.Add(retirex, retirey)
                    Next retirexcount

                    ' Add a curve
                    Dim retirecurve As LineItem = myPane2.AddCurve("", retirelist, Color.Black, SymbolType.Plus)
                    retirecurve.Symbol.IsVisible = False

                End If

                ' Matches only the exact text "Bookies Bank". "Bookies Bank V2" is a separate test
                ' further down with its own start value and array, so the two blocks never both
                ' run.
                If selectedback = "Bookies Bank" Then

                    Dim bookielist As New PointPairList
                    Dim bookiexcount As Integer
                    Dim bookiex, bookiey As Double
                    For bookiexcount = 0 To UBound(bookiecumprofitarray)
                        If bookiexcount = 0 Then
                            bookiex = 0
                            bookiey = bookiebank
                        Else
                            bookiex = bookiexcount
                            bookiey = bookiecumprofitarray(bookiexcount - 1)
                        End If
                        bookielist.Add(bookiex, bookiey)
                    Next bookiexcount

                    ' Add a curve
                    Dim bookiecurve As LineItem = myPane2.AddCurve("", bookielist, Color.Black, SymbolType.Plus)
                    bookiecurve.Symbol.IsVisible = False

                End If

                ' XYZ series: xyzstart, then xyzcumprofitarray. The lay tab has its own "Lay XYZ"
                ' block reusing these local names, which do not collide because each set is scoped
                ' to its If block.
                If selectedback = "XYZ" Then

                    Dim xyzlist As New PointPairList
                    Dim xyzxcount As Integer
                    Dim xyzx, xyzy As Double
                    For xyzxcount = 0 To UBound(xyzcumprofitarray)
                        If xyzxcount = 0 Then
                            xyzx = 0
                            xyzy = xyzstart
                        Else
                            xyzx = xyzxcount
                            xyzy = xyzcumprofitarray(xyzxcount - 1)
                        End If
                        xyzlist.Add(xyzx, xyzy)
                    Next xyzxcount

                    ' Add a curve
                    Dim xyzcurve As LineItem = myPane2.AddCurve("", xyzlist, Color.Black, SymbolType.Plus)
                    xyzcurve.Symbol.IsVisible = False

                End If


                ' This label draws infinitestartbank at x = 0 and infinitecumprofitarray after it;
                ' the label text must match "Up X Down Y" exactly, spaces included.
                If selectedback = "Up X Down Y" Then

                    Dim infilist As New PointPairList
                    Dim infixcount As Integer
                    Dim infix, infiy As Double
                    For infixcount = 0 To UBound(infinitecumprofitarray)
                        If infixcount = 0 Then
                            infix = 0
                            infiy = infinitestartbank
                        Else
                            infix = infixcount
                            infiy = infinitecumprofitarray(infixcount - 1)
                        End If
                        infilist.Add(infix, infiy)
                    Next infixcount

                    ' Add a curve
                    Dim inficurve As LineItem = myPane2.AddCurve("", infilist, Color.Black, SymbolType.Plus)
                    inficurve.Symbol.IsVisible = False

                End If


                ' LP 28 series starts at lp28startbank. It reuses the counter name Lxcount from
                ' the Level block, which is legal because that earlier declaration ended with its
                ' own If block.
                If selectedback = "LP 28" Then

                    Dim Llist As New PointPairList
                    Dim Lxcount As Integer
                    Dim Lx, Ly As Double
                    For Lxcount = 0 To UBound(lp28cumprofitarray)
                        If Lxcount = 0 Then
                            Lx = 0
                            Ly = lp28startbank
                        Else
                            Lx = Lxcount
                            Ly = lp28cumprofitarray(Lxcount - 1)
                        End If
                        Llist.Add(Lx, Ly)
                    Next Lxcount

                    ' Add a curve
                    Dim Lcurve As LineItem = myPane2.AddCurve("", Llist, Color.Black, SymbolType.Plus)
                    Lcurve.Symbol.IsVisible = False

                End If

                ' Recovery series: recstart, then reccumprofitarray. "Recovery Type 2" and
                ' "Recovery Type 3" are distinct exact strings handled by later blocks, so they do
                ' not trigger this one.
                If selectedback = "Recovery" Then

                    Dim reclist As New PointPairList
                    Dim recxcount As Integer
                    Dim recx, recy As Double
                    For recxcount = 0 To UBound(reccumprofitarray)
                        If recxcount = 0 Then
                            recx = 0
                            recy = recstart
                        Else
                            recx = recxcount
                            recy = reccumprofitarray(recxcount - 1)
                        End If
                        reclist.Add(recx, recy)
                    Next recxcount

                    ' Add a curve
                    Dim reccurve As LineItem = myPane2.AddCurve("", reclist, Color.Black, SymbolType.Plus)
                    reccurve.Symbol.IsVisible = False

                End If


                ' sawstart anchors the line. With sawstart 0 and sawcumprofitarray {5, -2, 4}, the
                ' points are (0,0), (1,5), (2,-2), so negative entries simply plot below the
                ' start.
                If selectedback = "SAW" Then

                    Dim sawlist As New PointPairList
                    Dim sawxcount As Integer
                    Dim sawx, sawy As Double
                    For sawxcount = 0 To UBound(sawcumprofitarray)
                        If sawxcount = 0 Then
                            sawx = 0
                            sawy = sawstart
                        Else
                            sawx = sawxcount
                            sawy = sawcumprofitarray(sawxcount - 1)
                        End If
                        sawlist.Add(sawx, sawy)
                    Next sawxcount

                    ' Add a curve
                    Dim sawcurve As LineItem = myPane2.AddCurve("", sawlist, Color.Black, SymbolType.Plus)
                    sawcurve.Symbol.IsVisible = False

                End If

                ' Rolling Doubles draws rollcumprofitarray after the start value rollbank, with
                ' element k - 1 at x = k.
                If selectedback = "Rolling Doubles" Then

                    Dim rolllist As New PointPairList
                    Dim rollxcount As Integer
                    Dim rollx, rolly As Double
                    For rollxcount = 0 To UBound(rollcumprofitarray)
                        If rollxcount = 0 Then
                            rollx = 0
                            rolly = rollbank
                        Else
                            rollx = rollxcount
                            rolly = rollcumprofitarray(rollxcount - 1)
                        End If
                        rolllist.Add(rollx, rolly)
                    Next rollxcount

                    ' Add a curve
                    Dim rollcurve As LineItem = myPane2.AddCurve("", rolllist, Color.Black, SymbolType.Plus)
                    rollcurve.Symbol.IsVisible = False

                End If

                ' Recovery Type 2 series: start value rt21 and data from rt2cumprofitarray, with
                ' the same counter - 1 offset as the other blocks.
                If selectedback = "Recovery Type 2" Then

                    Dim rt2list As New PointPairList
                    Dim rt2xcount As Integer
                    Dim rt2x, rt2y As Double
                    For rt2xcount = 0 To UBound(rt2cumprofitarray)
                        If rt2xcount = 0 Then
                            rt2x = 0
                            rt2y = rt21
                        Else
                            rt2x = rt2xcount
                            rt2y = rt2cumprofitarray(rt2xcount - 1)
                        End If
                        rt2list.Add(rt2x, rt2y)
                    Next rt2xcount

                    ' Add a curve
                    Dim rt2curve As LineItem = myPane2.AddCurve("", rt2list, Color.Black, SymbolType.Plus)
                    rt2curve.Symbol.IsVisible = False

                End If

                ' Bookies Bank V2 plots htcumprofitarray starting from ht1. Despite the similar
                ' label, it shares no data with the Bookies Bank block above.
                If selectedback = "Bookies Bank V2" Then

                    Dim htlist As New PointPairList
                    Dim htxcount As Integer
                    Dim htx, hty As Double
                    For htxcount = 0 To UBound(htcumprofitarray)
                        If htxcount = 0 Then
                            htx = 0
                            hty = ht1
                        Else
                            htx = htxcount
                            hty = htcumprofitarray(htxcount - 1)
                        End If
                        htlist.Add(htx, hty)
                    Next htxcount

                    ' Add a curve
                    Dim htcurve As LineItem = myPane2.AddCurve("", htlist, Color.Black, SymbolType.Plus)
                    htcurve.Symbol.IsVisible = False

                End If

                ' Recovery Type 3 series: it starts from recthreestart and reads
                ' rt3cumprofitarray. This is the last back-tab test, so a selectedback value still
                ' unmatched here leaves the pane without a curve.
                If selectedback = "Recovery Type 3" Then

                    Dim rt3list As New PointPairList
                    Dim rt3xcount As Integer
                    Dim rt3x, rt3y As Double
                    For rt3xcount = 0 To UBound(rt3cumprofitarray)
                        If rt3xcount = 0 Then
                            rt3x = 0
                            rt3y = recthreestart
                        Else
                            rt3x = rt3xcount
                            rt3y = rt3cumprofitarray(rt3xcount - 1)
                        End If
                        rt3list.Add(rt3x, rt3y)
                    Next rt3xcount

                    ' Add a curve
                    Dim rt3curve As LineItem = myPane2.AddCurve("", rt3list, Color.Black, SymbolType.Plus)
                    rt3curve.Symbol.IsVisible = False

                End If


            End If


            ' Lay tab: the same list-building pattern, keyed on selectedlay. Its labels carry
            ' their own text, such as "Lay Level" rather than "Level", so selectedback and
            ' selectedlay are matched against different sets of strings.
            If results.SuperTabControl2.SelectedTabIndex = 1 Then

                'LAY CHECKS
                If selectedlay = "Lay Level" Then

                    ' Lay Level series: laylevelstart at x = 0, then excellaylevelcumprofitarray.
                    ' The shape matches the back Level block, including the Lelist and Lxcount
                    ' names, which live only inside this If.
                    Dim Lelist As New PointPairList
                    Dim Lxcount As Integer
                    Dim lex, ley As Double
                    For Lxcount = 0 To UBound(excellaylevelcumprofitarray)
                        If Lxcount = 0 Then
                            lex = 0
                            ley = laylevelstart
                        Else
                            lex = Lxcount
                            ley = excellaylevelcumprofitarray(Lxcount - 1)
                        End If
                        Lelist.Add(lex, ley)
                    Next Lxcount

                    ' Add a curve
                    Dim Lecurve As LineItem = myPane2.AddCurve("", Lelist, Color.Black, SymbolType.Plus)
                    Lecurve.Symbol.IsVisible = False


                End If


                ' layliabstart anchors the line and layliabcumprofitarray supplies the rest. With
                ' layliabstart 100 and array {96, 99, 93}, the curve runs (0,100), (1,96), (2,99).
                If selectedlay = "Lay Liability" Then

                    Dim laylist As New PointPairList
                    Dim layxcount As Integer
                    Dim layx, layy As Double
                    For layxcount = 0 To UBound(layliabcumprofitarray)
                        If layxcount = 0 Then
                            layx = 0
                            layy = layliabstart
                        Else
                            layx = layxcount
                            layy = layliabcumprofitarray(layxcount - 1)
                        End If
                        laylist.Add(layx, layy)
                    Next layxcount

                    ' Add a curve
                    Dim laycurve As LineItem = myPane2.AddCurve("", laylist, Color.Black, SymbolType.Plus)
                    laycurve.Symbol.IsVisible = False

                End If

                ' Lay Mixed series from laymixstart and laymixedcumprofitarray. The start value is
                ' only read, once per call, at counter 0.
                If selectedlay = "Lay Mixed" Then

                    Dim laymixedlist As New PointPairList
                    Dim laymixedxcount As Integer
                    Dim laymixedx, laymixedy As Double
                    For laymixedxcount = 0 To UBound(laymixedcumprofitarray)
                        If laymixedxcount = 0 Then
                            laymixedx = 0
                            laymixedy = laymixstart
                        Else
                            laymixedx = laymixedxcount
                            laymixedy = laymixedcumprofitarray(laymixedxcount - 1)
                        End If
                        laymixedlist.Add(laymixedx, laymixedy)
                    Next laymixedxcount

                    ' Add a curve
                    Dim laymixedcurve As LineItem = myPane2.AddCurve("", laymixedlist, Color.Black, SymbolType.Plus)
                    laymixedcurve.Symbol.IsVisible = False

                End If

                ' This label has no "Lay" prefix but is tested only on the lay tab. It plots
                ' layperliabilitybank, then layperliabcumprofitarray.
                If selectedlay = "Percentage Liability" Then

                    Dim layperliablist As New PointPairList
                    Dim layperliabxcount As Integer
                    Dim layperliabx, layperliaby As Double
                    For layperliabxcount = 0 To UBound(layperliabcumprofitarray)
                        If layperliabxcount = 0 Then
                            layperliabx = 0
                            layperliaby = layperliabilitybank
                        Else
                            layperliabx = layperliabxcount
                            layperliaby = layperliabcumprofitarray(layperliabxcount - 1)
                        End If
                        layperliablist.Add(layperliabx, layperliaby)
                    Next layperliabxcount

                    ' Add a curve
                    Dim layperliabcurve As LineItem = myPane2.AddCurve("", layperliablist, Color.Black, SymbolType.Plus)
                    layperliabcurve.Symbol.IsVisible = False

                End If

                ' Reuses the perlist, perxcount, perx and pery names of the back Percentage block,
                ' but fills them from laypercentagestart and laypercentagecumprofitarray.
                If selectedlay = "Lay Percentage" Then

                    Dim perlist As New PointPairList
                    Dim perxcount As Integer
                    Dim perx, pery As Double
                    For perxcount = 0 To UBound(laypercentagecumprofitarray)
                        If perxcount = 0 Then
                            perx = 0
                            pery = laypercentagestart
                        Else
                            perx = perxcount
                            pery = laypercentagecumprofitarray(perxcount - 1)
                        End If
                        perlist.Add(perx, pery)
                    Next perxcount

                    ' Add a curve
                    Dim percurve As LineItem = myPane2.AddCurve("", perlist, Color.Black, SymbolType.Plus)
                    percurve.Symbol.IsVisible = False

                End If

                ' Maria plots laymariacumprofitarray after laymariabank. "Maria Liab" below is a
                ' separate exact match with its own start value and array.
                If selectedlay = "Maria" Then

                    Dim laymarialist As New PointPairList
                    Dim laymariaxcount As Integer
                    Dim laymariax, laymariay As Double
                    For laymariaxcount = 0 To UBound(laymariacumprofitarray)
                        If laymariaxcount = 0 Then
                            laymariax = 0
                            laymariay = laymariabank
                        Else
                            laymariax = laymariaxcount
                            laymariay = laymariacumprofitarray(laymariaxcount - 1)
                        End If
                        laymarialist.Add(laymariax, laymariay)
                    Next laymariaxcount

                    ' Add a curve
                    Dim laymariacurve As LineItem = myPane2.AddCurve("", laymarialist, Color.Black, SymbolType.Plus)
                    laymariacurve.Symbol.IsVisible = False

                End If

                ' Basic Lay Ladder series: it starts at layladderstart, then places element k - 1
                ' of layladdercumprofitarray at x = k.
                If selectedlay = "Basic Lay Ladder" Then

                    Dim labladderlist As New PointPairList
                    Dim labladderxcount As Integer
                    Dim labladderx, labladdery As Double
                    For labladderxcount = 0 To UBound(layladdercumprofitarray)
                        If labladderxcount = 0 Then
                            labladderx = 0
                            labladdery = layladderstart
                        Else
                            labladderx = labladderxcount
                            labladdery = layladdercumprofitarray(labladderxcount - 1)
                        End If
                        labladderlist.Add(labladderx, labladdery)
                    Next labladderxcount

                    ' Add a curve
                    Dim labladdercurve As LineItem = myPane2.AddCurve("", labladderlist, Color.Black, SymbolType.Plus)
                    labladdercurve.Symbol.IsVisible = False

                End If

                ' laykellybank anchors the Lay Kelly curve. If laykellycumprofitarray is empty
                ' (UBound -1), the For body never runs and a curve with no points is added.
                If selectedlay = "Lay Kelly" Then

                    Dim laykellylist As New PointPairList
                    Dim laykellyxcount As Integer
                    Dim laykellyx, layKellyy As Double
                    For laykellyxcount = 0 To UBound(laykellycumprofitarray)
                        If laykellyxcount = 0 Then
                            laykellyx = 0
                            layKellyy = laykellybank
                        Else
                            laykellyx = laykellyxcount
                            layKellyy = laykellycumprofitarray(laykellyxcount - 1)
                        End If
                        laykellylist.Add(laykellyx, layKellyy)
                    Next laykellyxcount

                    ' Add a curve
                    Dim laykellycurve As LineItem = myPane2.AddCurve("", laykellylist, Color.Black, SymbolType.Plus)
                    laykellycurve.Symbol.IsVisible = False

                End If

                ' The label contains a hyphen and must match "Lay 1-4" exactly. Data comes from
                ' lay14start and lay14cumprofitarray.
                If selectedlay = "Lay 1-4" Then

                    Dim lay14list As New PointPairList
                    Dim lay14xcount As Integer
                    Dim lay14x, lay14y As Double
                    For lay14xcount = 0 To UBound(lay14cumprofitarray)
                        If lay14xcount = 0 Then
                            lay14x = 0
                            lay14y = lay14start
                        Else
                            lay14x = lay14xcount
                            lay14y = lay14cumprofitarray(lay14xcount - 1)
                        End If
                        lay14list.Add(lay14x, lay14y)
                    Next lay14xcount

                    ' Add a curve
                    Dim lay14curve As LineItem = myPane2.AddCurve("", lay14list, Color.Black, SymbolType.Plus)
                    lay14curve.Symbol.IsVisible = False

                End If

                ' layhiprostartbank sits at x = 0 and layhiprocumprofitarray follows. With a
                ' three-element array, the curve ends at x = 2.
                If selectedlay = "Lay HiPro86 SP4" Then

                    Dim hiprolist As New PointPairList
                    Dim hiproxcount As Integer
                    Dim hiprox, hiproy As Double
                    For hiproxcount = 0 To UBound(layhiprocumprofitarray)
                        If hiproxcount = 0 Then
                            hiprox = 0
                            hiproy = layhiprostartbank
                        Else
                            hiprox = hiproxcount
                            hiproy = layhiprocumprofitarray(hiproxcount - 1)
                        End If
                        hiprolist.Add(hiprox, hiproy)
                    Next hiproxcount

                    ' Add a curve
                    Dim hiprocurve As LineItem = myPane2.AddCurve("", hiprolist, Color.Black, SymbolType.Plus)
                    hiprocurve.Symbol.IsVisible = False


                End If

                ' The percent sign is part of the compared string. layperrecstart and
                ' layperreccumprofitarray feed the points.
                If selectedlay = "Lay % Recovery" Then

                    Dim layperreclist As New PointPairList
                    Dim layperrecxcount As Integer
                    Dim layperrecx, layperrecy As Double
                    For layperrecxcount = 0 To UBound(layperreccumprofitarray)
                        If layperrecxcount = 0 Then
                            layperrecx = 0
                            layperrecy = layperrecstart
                        Else
                            layperrecx = layperrecxcount
                            layperrecy = layperreccumprofitarray(layperrecxcount - 1)
                        End If
                        layperreclist.Add(layperrecx, layperrecy)
                    Next layperrecxcount

                    ' Add a curve
                    Dim layperreccurve As LineItem = myPane2.AddCurve("", layperreclist, Color.Black, SymbolType.Plus)
                    layperreccurve.Symbol.IsVisible = False

                End If

                ' Lay Labouchere series: laylabstart and laylabocumprofitarray, built the same way
                ' as the back Labouchere block but from separate lay data.
                If selectedlay = "Lay Labouchere" Then

                    Dim laylabolist As New PointPairList
                    Dim laylaboxcount As Integer
                    Dim laylabox, laylaboy As Double
                    For laylaboxcount = 0 To UBound(laylabocumprofitarray)
                        If laylaboxcount = 0 Then
                            laylabox = 0
                            laylaboy = laylabstart
                        Else
                            laylabox = laylaboxcount
                            laylaboy = laylabocumprofitarray(laylaboxcount - 1)
                        End If
                        laylabolist.Add(laylabox, laylaboy)
                    Next laylaboxcount

                    ' Add a curve
                    Dim laylabocurve As LineItem = myPane2.AddCurve("", laylabolist, Color.Black, SymbolType.Plus)
                    laylabocurve.Symbol.IsVisible = False

                End If

                ' Same local names as the back XYZ block, but reading layxyzstart and
                ' layxyzcumprofitarray. Only one of the two blocks can run per call, since they
                ' sit under different tab indexes.
                If selectedlay = "Lay XYZ" Then

                    Dim xyzlist As New PointPairList
                    Dim xyzxcount As Integer
                    Dim xyzx, xyzy As Double
                    For xyzxcount = 0 To UBound(layxyzcumprofitarray)
                        If xyzxcount = 0 Then
                            xyzx = 0
                            xyzy = layxyzstart
                        Else
                            xyzx = xyzxcount
                            xyzy = layxyzcumprofitarray(xyzxcount - 1)
                        End If
                        xyzlist.Add(xyzx, xyzy)
                    Next xyzxcount

                    ' Add a curve
                    Dim xyzcurve As LineItem = myPane2.AddCurve("", xyzlist, Color.Black, SymbolType.Plus)
                    xyzcurve.Symbol.IsVisible = False

                End If

                ' layupdownstart and layupdowncumprofitarray feed this curve. With start 20 and
                ' array {22, 18}, the points are (0,20), (1,22).
                If selectedlay = "Lay % Up Down" Then

                    Dim updownlist As New PointPairList
                    Dim updownxcount As Integer
                    Dim updownx, updowny As Double
                    For updownxcount = 0 To UBound(layupdowncumprofitarray)
                        If updownxcount = 0 Then
                            updownx = 0
                            updowny = layupdownstart
                        Else
                            updownx = updownxcount
                            updowny = layupdowncumprofitarray(updownxcount - 1)
                        End If
                        updownlist.Add(updownx, updowny)
                    Next updownxcount

                    ' Add a curve
                    Dim updowncurve As LineItem = myPane2.AddCurve("", updownlist, Color.Black, SymbolType.Plus)
                    updowncurve.Symbol.IsVisible = False

                End If

                ' Maria Liab series: laymarialiabbank at x = 0, then laymarialiabcumprofitarray
                ' shifted one place right.
                If selectedlay = "Maria Liab" Then

                    Dim marialist As New PointPairList
                    Dim mariaxcount As Integer
                    Dim mariax, mariay As Double
                    For mariaxcount = 0 To UBound(laymarialiabcumprofitarray)
                        If mariaxcount = 0 Then
                            mariax = 0
                            mariay = laymarialiabbank
                        Else
                            mariax = mariaxcount
                            mariay = laymarialiabcumprofitarray(mariaxcount - 1)
                        End If
                        marialist.Add(mariax, mariay)
                    Next mariaxcount

                    ' Add a curve
                    Dim mariacurve As LineItem = myPane2.AddCurve("", marialist, Color.Black, SymbolType.Plus)
                    mariacurve.Symbol.IsVisible = False

                End If

                ' Lay Goff is the last lay-tab test. A selectedlay value still unmatched here
                ' leaves the pane empty.
                If selectedlay = "Lay Goff" Then

                    Dim goffelist As New PointPairList
                    Dim goffxcount As Integer
                    Dim goffx, goffey As Double
                    For goffxcount = 0 To UBound(laygoffcumprofitarray)
                        If goffxcount = 0 Then
                            goffx = 0
                            goffey = laygoffstart
                        Else
                            goffx = goffxcount
                            goffey = laygoffcumprofitarray(goffxcount - 1)
                        End If
                        goffelist.Add(goffx, goffey)
                    Next goffxcount

                    ' Add a curve
                    Dim goffecurve As LineItem = myPane2.AddCurve("", goffelist, Color.Black, SymbolType.Plus)
                    goffecurve.Symbol.IsVisible = False

                End If


            End If

            ' EW tab: the selection is the integer ewlocknumber rather than a label. 0 plots the
            ' ewlevel series and 1 the ewcombined series; any other value adds no curve.
            If results.SuperTabControl2.SelectedTabIndex = 2 Then

                'EW CHECKS
                If ewlocknumber = 0 Then

                    ' ewlocknumber 0: ewlevelstartbank at x = 0, then ewlevelcumprofitarray with
                    ' the usual one-element shift.
                    Dim ewlevellist As New PointPairList
                    Dim ewlevelxcount As Integer
                    Dim ewlevelx, ewlevely As Double
                    For ewlevelxcount = 0 To UBound(ewlevelcumprofitarray)
                        If ewlevelxcount = 0 Then
                            ewlevelx = 0
                            ewlevely = ewlevelstartbank
                        Else
                            ewlevelx = ewlevelxcount
                            ewlevely = ewlevelcumprofitarray(ewlevelxcount - 1)
                        End If
                        ewlevellist.Add(ewlevelx, ewlevely)
                    Next ewlevelxcount

                    ' Add a curve
                    Dim ewlevelcurve As LineItem = myPane2.AddCurve("", ewlevellist, Color.Black, SymbolType.Plus)
                    ewlevelcurve.Symbol.IsVisible = False

                End If

                If ewlocknumber = 1 Then

                    ' ewlocknumber 1: ewcombinedstart, then ewcombinedcumprofitarray. Both tests
                    ' are separate Ifs, but one integer can satisfy only one of them.
                    Dim ewcombinedlist As New PointPairList
                    Dim ewcombinedxcount As Integer
                    Dim ewcombinedx, ewcombinedy As Double
                    For ewcombinedxcount = 0 To UBound(ewcombinedcumprofitarray)
                        If ewcombinedxcount = 0 Then
                            ewcombinedx = 0
                            ewcombinedy = ewcombinedstart
                        Else
                            ewcombinedx = ewcombinedxcount
                            ewcombinedy = ewcombinedcumprofitarray(ewcombinedxcount - 1)
                        End If
                        ewcombinedlist.Add(ewcombinedx, ewcombinedy)
                    Next ewcombinedxcount

                    ' Add a curve
                    Dim ewcombinedcurve As LineItem = myPane2.AddCurve("", ewcombinedlist, Color.Black, SymbolType.Plus)
                    ewcombinedcurve.Symbol.IsVisible = False

                End If

            End If


            'controls the title
            myPane2.Title.IsVisible = False

            ' Once the curve is in place, the same styling as the blank branch is applied, so both
            ' paths produce the same stripped-down pane.
            myPane2.XAxis.MajorGrid.IsVisible = False


            ' Remove axis titles
            myPane2.XAxis.Title.IsVisible = False
            myPane2.YAxis.Title.IsVisible = False


            ' With both axes hidden, the X range set below changes the curve's horizontal stretch
            ' without showing any scale.
            myPane2.XAxis.IsVisible = False
            myPane2.YAxis.IsVisible = False

            'controls the title
            myPane2.Title.IsVisible = False
            ' Remove legend
            myPane2.Legend.IsVisible = False

            'Move margins away from frame
            myPane2.Margin.All = 5
            ' As in the blank branch, the side margins are widened after Margin.All so that
            ' assignment does not reset them.
            myPane2.Margin.Bottom = 10
            myPane2.Margin.Right = 10


            ' Removing the border keeps this path's frame consistent with the blank branch.
            myPane2.Border.IsVisible = False

            ' The X range is derived from the length of excelwinarray, not from the plotted
            ' series, so a series shorter than excelwinarray leaves empty space on the right.
            If excelwinarray Is Nothing Then
            Else
                ' A single-element excelwinarray (UBound 0) only sets Max to 1; Min keeps whatever
                ' value it already had.
                If UBound(excelwinarray) = 0 Then
                    results.zg2.GraphPane.XAxis.Scale.Max = UBound(excelwinarray) + 1
                ElseIf UBound(excelwinarray) > 0 Then
                    results.zg2.GraphPane.XAxis.Scale.Min = 0
                    ' With UBound n above 0, the axis is fixed from 0 to n + 1; UBound 9 gives a
                    ' range of 0 to 10. An empty array (UBound -1) matches neither test, so the
                    ' scale is not set here.
                    results.zg2.GraphPane.XAxis.Scale.Max = UBound(excelwinarray) + 1
                End If
            End If


            ' The same finishing order as the blank branch: tooltips on, scales recomputed by
            ' AxisChange, then Invalidate to repaint. Min and Max are assigned above, before
            ' AxisChange runs.
            results.zg2.IsShowPointValues = True
            results.zg2.AxisChange()
            results.zg2.Invalidate()
        End If
    End Sub


End Module
