''' <summary>
''' Builds a results summary for a set of lay staking plans that were all run over one shared series
''' of odds and results. On Load, createtables defines three empty DataTables. Then, for each plan
''' named in customlayplans, newgetdata turns that plan's stake, profit and cumulative arrays into
''' statistics and appends one row to each table. Finally, finishtables binds the tables to the
''' three grids. The order createtables, then newgetdata, then finishtables is required, because the
''' later steps index columns by position. The toolbar buttons capture the form as a bitmap for
''' preview or printing, or write all three tables, joined row by row, to a delimited file.
''' </summary>
Public Class layanalysis
    ''' <summary>
    ''' Three result tables, filled in step by step: one row per plan in each table. A plan's rows
    ''' sit at the same index in all three, and the export joins them on that index.
    ''' </summary>
    Dim agrid As New DataTable
    Dim agrid2 As New DataTable
    Dim agrid3 As New DataTable
    ''' <summary>
    ''' Scratch reference reused by newgetdata for whichever table's row it is currently filling. It
    ''' holds no state between calls.
    ''' </summary>
    Dim newrow2 As DataRow
    ''' <summary>
    ''' Snapshot of the form taken by the print buttons. PrintPage draws it, so it must be set
    ''' before PrintDocument1 prints or previews.
    ''' </summary>
    Private Print_Image As Image

    ''' <summary>
    ''' Declares the GDI32 BitBlt block copy, which moves a pixel rectangle from a source device
    ''' context to a destination one. dwRop selects the raster operation that combines source and
    ''' destination pixels.
    ''' </summary>
    Public Declare Auto Function BitBlt Lib "GDI32.DLL" (ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, ByVal nYDest As Integer, _
    ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
    ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Reports whether a plan's liability on any row ever reached the money it had available just
    ''' before that row. It reads the global arrays for the plan named, not arrays passed in. The
    ''' rupt argument is ByVal, so only the return value carries the result. When no row trips the
    ''' test, or the plan name matches no branch, the function result is never assigned and comes
    ''' back as False.
    ''' </summary>
    Function checkbankrupt(ByVal plan As String, ByVal rupt As Boolean) As Boolean
        ' Every branch runs the same test on a different set of global arrays. The first-row
        ' threshold is the same start value that Load passes as startbank for that plan. The loop
        ' runs over exceloddsarray, so each plan's stake and cumulative arrays must be at least
        ' that long, or an index error escapes to the caller.
        If plan = "Lay Level" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    ' Liability on the first row is stake times odds minus stake. For example,
                    ' stake 10 at odds 3.5 gives 35 - 10 = 25. Against a start of 25, the
                    ' comparison 25 >= 25 counts as bankrupt, because equality trips the test, not
                    ' only excess.
                    If (laylevelstakearray(x) * exceloddsarray(x)) - laylevelstakearray(x) >= laylevelstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    ' After the first row, the threshold is the previous row's cumulative value
                    ' for this plan rather than the start amount. Each bet is therefore tested
                    ' against what had built up before it was placed.
                    If (laylevelstakearray(x) * exceloddsarray(x)) - laylevelstakearray(x) >= excellaylevelcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Liability" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layliabstakearray(x) * exceloddsarray(x)) - layliabstakearray(x) >= layliabstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layliabstakearray(x) * exceloddsarray(x)) - layliabstakearray(x) >= layliabcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Mixed" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laymixedstakearray(x) * exceloddsarray(x)) - laymixedstakearray(x) >= laymixstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laymixedstakearray(x) * exceloddsarray(x)) - laymixedstakearray(x) >= laymixedcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Percentage Liability" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layperliabstakearray(x) * exceloddsarray(x)) - layperliabstakearray(x) >= layperliabilitybank Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layperliabstakearray(x) * exceloddsarray(x)) - layperliabstakearray(x) >= layperliabcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Percentage" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laypercentagestakearray(x) * exceloddsarray(x)) - laypercentagestakearray(x) >= laypercentagestart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laypercentagestakearray(x) * exceloddsarray(x)) - laypercentagestakearray(x) >= laypercentagecumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Maria" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laymariastakearray(x) * exceloddsarray(x)) - laymariastakearray(x) >= laymariabank Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laymariastakearray(x) * exceloddsarray(x)) - laymariastakearray(x) >= laymariacumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Basic Lay Ladder" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layladderstakearray(x) * exceloddsarray(x)) - layladderstakearray(x) >= layladderstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layladderstakearray(x) * exceloddsarray(x)) - layladderstakearray(x) >= layladdercumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Kelly" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laykellystakearray(x) * exceloddsarray(x)) - laykellystakearray(x) >= laykellybank Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laykellystakearray(x) * exceloddsarray(x)) - laykellystakearray(x) >= laykellycumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay 1-4" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (lay14stakearray(x) * exceloddsarray(x)) - lay14stakearray(x) >= lay14start Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (lay14stakearray(x) * exceloddsarray(x)) - lay14stakearray(x) >= lay14cumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay HiPro86 SP4" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layhiprostakearray(x) * exceloddsarray(x)) - layhiprostakearray(x) >= layhiprostartbank Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layhiprostakearray(x) * exceloddsarray(x)) - layhiprostakearray(x) >= layhiprocumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay % Recovery" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layperrecstakearray(x) * exceloddsarray(x)) - layperrecstakearray(x) >= layperrecstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layperrecstakearray(x) * exceloddsarray(x)) - layperrecstakearray(x) >= layperreccumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Labouchere" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laylabostakearray(x) * exceloddsarray(x)) - laylabostakearray(x) >= laylabstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laylabostakearray(x) * exceloddsarray(x)) - laylabostakearray(x) >= laylabocumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay XYZ" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layxyzstakearray(x) * exceloddsarray(x)) - layxyzstakearray(x) >= layxyzstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layxyzstakearray(x) * exceloddsarray(x)) - layxyzstakearray(x) >= layxyzcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay % Up Down" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (layupdownstakearray(x) * exceloddsarray(x)) - layupdownstakearray(x) >= layupdownstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (layupdownstakearray(x) * exceloddsarray(x)) - layupdownstakearray(x) >= layupdowncumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Maria Liab" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laymarialiabstakearray(x) * exceloddsarray(x)) - laymarialiabstakearray(x) >= laymarialiabbank Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laymarialiabstakearray(x) * exceloddsarray(x)) - laymarialiabstakearray(x) >= laymarialiabcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        ElseIf plan = "Lay Goff" Then
            Dim x As Integer = 0
            For x = 0 To UBound(exceloddsarray)
                If x = 0 Then
                    If (laygoffstakearray(x) * exceloddsarray(x)) - laygoffstakearray(x) >= laygoffstart Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                Else
                    If (laygoffstakearray(x) * exceloddsarray(x)) - laygoffstakearray(x) >= laygoffcumprofitarray(x - 1) Then
                        rupt = True
                        checkbankrupt = rupt
                        Exit For
                    End If
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Rounds to two places through Math.Round. That widens the Single to Double, rounds with the
    ''' default midpoint-to-even rule, and narrows the result back into the Single parameter. With
    ''' no As clause on the function, the rounded value is returned as Object.
    ''' </summary>
    Function de(ByVal w As Single)
        w = Math.Round(w, 2)
        Return w
    End Function

    ''' <summary>
    ''' Resets and defines the three result tables. It must run before any newgetdata call, which
    ''' writes cells by these column names.
    ''' </summary>
    Sub createtables()
        ' Clearing first lets the method run again on the same instance. Re-adding a column whose
        ' name already exists would make Columns.Add throw a DuplicateNameException.
        agrid.Columns.Clear()
        agrid.Rows.Clear()
        agrid2.Columns.Clear()
        agrid2.Rows.Clear()
        agrid3.Columns.Clear()
        agrid3.Rows.Clear()
        ' Any sort that the bound grids applied through their column headers is dropped, so the
        ' views start again in the order rows were added.
        agrid.DefaultView.Sort = String.Empty
        agrid2.DefaultView.Sort = String.Empty
        agrid3.DefaultView.Sort = String.Empty


        ' Column order here is a contract. finishtables colours grid columns by index, and the CSV
        ' export reads each cell by index, so inserting or reordering a column shifts both.
        agrid.Columns.Add("Staking Plan", GetType(String))
        agrid.Columns.Add("Largest Single Stake", GetType(Single))
        agrid.Columns.Add("Smallest Single Stake", GetType(Single))
        agrid.Columns.Add("Average Liability", GetType(Single))
        agrid.Columns.Add("Largest Single Profit", GetType(Single))
        agrid.Columns.Add("Total of All Liability", GetType(Single))
        agrid.Columns.Add("Bankrupt", GetType(Boolean))
        agrid.Columns.Add("Cumulative Profit", GetType(Single))
        agrid.Columns.Add("Return On Investment", GetType(Single))

        ' The peak and trough table repeats the plan name, Cumulative Profit and ROI so it can be
        ' read on its own tab.
        agrid2.Columns.Add("Staking Plan", GetType(String))
        agrid2.Columns.Add("Highest Peak", GetType(Single))
        agrid2.Columns.Add("Lowest Trough", GetType(Single))
        agrid2.Columns.Add("Cumulative Profit", GetType(Single))
        agrid2.Columns.Add("Return On Investment", GetType(Single))

        ' Drawdown columns. The £ figures are stored as positive amounts and the % figures as
        ' negated percentages, as set at the end of newgetdata.
        agrid3.Columns.Add("Staking Plan", GetType(String))
        agrid3.Columns.Add("Largest Peak to Trough in  £", GetType(Single))
        agrid3.Columns.Add("Largest Peak to Trough in  %", GetType(Single))
        agrid3.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(Single))
        agrid3.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(Single))
        agrid3.Columns.Add("Cumulative Profit", GetType(Single))
        agrid3.Columns.Add("Return On Investment", GetType(Single))
    End Sub

    ''' <summary>
    ''' Computes one plan's summary from parallel arrays indexed like odds: stakes, profits,
    ''' cumulative values and results. It appends one row to each of the three tables, so each call
    ''' must be paired across all three and plans must not be repeated. The bankrupt flag comes from
    ''' checkbankrupt, which re-reads the global arrays for the plan name, so it can disagree with
    ''' the arrays passed here if they differ.
    ''' </summary>
    Public Sub newgetdata(ByVal plan As String, odds() As Single, win() As String, stakes() As Single, profits() As Single, cum() As Single, startbank As Double)
        Dim totalstakes As Single = 0
        Dim totalprofit As Single = 0
        Dim avstakes As Single = 0
        Dim highpeak As Single = 0
        Dim lowtrough As Single = 0
        Dim peaktrough As Single = 0
        Dim lospeak As Single = 0
        Dim lostrough As Single = 0
        Dim lossequence As Single = 0
        Dim lossequencepercent As Single
        Dim losprofit As Single
        Dim losstake As Single
        Dim bankrupt As Boolean = False
        Dim i As Integer
        Dim y As Integer
        For i = 0 To UBound(odds)
            ' Despite its name, totalstakes sums each row's lay liability, stake times odds minus
            ' stake. For example, stakes 10 at 3.5 and 5 at 4.0 give 25 + 15 = 40.
            totalstakes = totalstakes + (stakes(i) * odds(i)) - (stakes(i))
        Next
        For i = 0 To UBound(odds)
            totalprofit = totalprofit + profits(i)
        Next
        Dim roi As Single = 0
        Dim maxstake As Single = 0
        ' ROI is profit as a percentage of total liability. For example, profit -5 over liability
        ' 40 gives -12.5. In Single arithmetic, a zero total gives Infinity or NaN rather than an
        ' exception.
        roi = (totalprofit / (totalstakes) * 100)
        For i = 0 To UBound(odds)
            If i = 0 Then
                ' The first row seeds the maximum, so it is correct even when every stake is zero
                ' or negative.
                maxstake = stakes(i)
            End If
            If stakes(i) > maxstake Then
                maxstake = stakes(i)
            End If
        Next
        Dim minstake As Single = 0
        Dim maxprofit As Single = 0
        For i = 0 To UBound(odds)
            If i = 0 Then
                minstake = stakes(i)
            End If
            ' After the seed, only positive stakes can lower the minimum. If the first stake is 0,
            ' no later positive stake is below it, and the result stays 0.
            If stakes(i) < minstake And stakes(i) > 0 Then
                minstake = stakes(i)
            End If
        Next
        For i = 0 To UBound(odds)
            If i = 0 Then
                maxprofit = profits(i)
            End If
            If profits(i) > maxprofit Then
                maxprofit = profits(i)
            End If
        Next
        ' The average divides total liability by number2, a value held outside this method, not by
        ' the length of the odds array.
        avstakes = totalstakes / (number2)
        For i = 0 To UBound(odds)
            If i = 0 Then
                ' The first cumulative value seeds both the highest peak and the lowest trough,
                ' which then track the maximum and minimum over the whole series.
                highpeak = cum(i)
                lowtrough = cum(i)
            End If
            If highpeak < cum(i) Then
                highpeak = cum(i)
            End If
            If lowtrough > cum(i) Then
                lowtrough = cum(i)
            End If
            ' A losing sequence runs from the last win to the latest loss. When the first result
            ' is a loss, it runs from the start bank instead. A win resets both ends to that row's
            ' cumulative value; a loss moves only the trough. As in the lay plans, a row is a lost
            ' lay when layiswin returns "1".
            If i = 0 And winlosestring.layiswin(win(i)) <> "1" Then
                lospeak = cum(i)
                lostrough = cum(i)
            ElseIf i = 0 And winlosestring.layiswin(win(i)) = "1" Then
                lospeak = startbank
                lostrough = cum(i)
            ElseIf winlosestring.layiswin(win(i)) <> "1" Then
                lospeak = cum(i)
                lostrough = cum(i)
            ElseIf winlosestring.layiswin(win(i)) = "1" Then
                lostrough = cum(i)
            End If
            ' The drop is peak minus trough in most cases. For example, peak 20 and trough -10
            ' give 30 and 100/20*30 = 150%. Peak -5 and trough -20 give 15 and -300%, made
            ' positive below. Peak 50 and trough 30 give 20 and 40%. A trough above the peak gives
            ' a negative drop in the final branch. Since lossequence starts at 0 and only grows,
            ' such a drop is never recorded.
            If lospeak >= 0 And lostrough < 0 Then
                losstake = lospeak + -1 * lostrough
                losprofit = (100 / lospeak * losstake)
            ElseIf lospeak = lostrough Then
                losstake = 0
                losprofit = 0
            ElseIf (lostrough < lospeak) And lospeak < 0 Then
                losstake = -1 * lostrough - -1 * lospeak
                losprofit = (100 / lospeak * losstake)
            ElseIf lospeak < 0 And lostrough < 0 Then
                losstake = -1 * lospeak - -1 * lostrough
                losprofit = (100 / lospeak * losstake)
            Else
                losstake = lospeak - lostrough
                losprofit = (100 / lospeak * losstake)
            End If
            ' A zero peak makes 100 / lospeak divide by zero, which yields Infinity or NaN in
            ' Single arithmetic. The percentage is forced to 0 instead.
            If lospeak = 0 Then
                losprofit = 0
            End If
            ' The percentage is kept as a magnitude here. The sign is applied once, when the row
            ' is written.
            If losprofit < 0 Then
                losprofit = losprofit * -1
            End If
            ' The percentage is taken only when the £ drop sets a new maximum. The recorded
            ' percentage therefore belongs to the largest £ drop, and is not the largest
            ' percentage seen.
            If lossequence < losstake Then
                lossequence = losstake
                lossequencepercent = losprofit

            End If
        Next
        ' The overall drawdown reuses lospeak to hold its percentage. The peak and trough are the
        ' series maximum and minimum, whichever came first, so the result is highpeak minus
        ' lowtrough. For example, cumulative values 10, 40, -20 give 40 + 20 = 60, and 100/40*60 =
        ' 150%.
        If highpeak >= 0 And lowtrough < 0 Then
            peaktrough = highpeak + -1 * lowtrough
            lospeak = (100 / highpeak * peaktrough)
        ElseIf highpeak = lowtrough Then
            peaktrough = 0
            lospeak = 0
        Else
            If lowtrough < highpeak And highpeak < 0 Then
                peaktrough = -1 * lowtrough - -1 * highpeak
                lospeak = (100 / highpeak * peaktrough)
            ElseIf highpeak < 0 And lowtrough < 0 Then
                peaktrough = -1 * highpeak - -1 * lowtrough
                lospeak = (100 / highpeak * peaktrough)
            Else
                peaktrough = highpeak - lowtrough
                lospeak = (100 / highpeak * peaktrough)
            End If
        End If
        ' As in the loop, a zero peak would divide by zero, so its percentage is reported as 0.
        If highpeak = 0 Then
            lospeak = 0
        End If
        If lospeak < 0 Then
            lospeak = lospeak * -1
        End If
        Try
            ' Any exception raised inside checkbankrupt, such as a plan array shorter than
            ' exceloddsarray, is reported as not bankrupt rather than stopping the form from
            ' loading.
            bankrupt = checkbankrupt(plan, bankrupt)
        Catch
            bankrupt = False
        End Try

        ' The row is attached before its cells are filled, so it briefly holds nulls. Every column
        ' is then set, so no null reaches the grids or the export.
        newrow2 = agrid.NewRow
        agrid.Rows.Add(newrow2)
        newrow2("Staking Plan") = plan
        newrow2("Largest Single Stake") = decplace(maxstake)
        newrow2("Smallest Single Stake") = decplace(minstake)
        newrow2("Average Liability") = decplace(avstakes)
        newrow2("Largest Single Profit") = decplace(maxprofit)
        newrow2("Total of All Liability") = decplace(totalstakes)
        newrow2("Bankrupt") = bankrupt
        newrow2("Cumulative Profit") = decplace(totalprofit)
        newrow2("Return On Investment") = decplace(roi)

        newrow2 = agrid2.NewRow
        agrid2.Rows.Add(newrow2)
        newrow2("Staking Plan") = plan
        newrow2("Highest Peak") = decplace(highpeak)
        newrow2("Lowest Trough") = decplace(lowtrough)
        newrow2("Cumulative Profit") = decplace(totalprofit)
        newrow2("Return On Investment") = decplace(roi)

        newrow2 = agrid3.NewRow
        agrid3.Rows.Add(newrow2)
        newrow2("Staking Plan") = plan
        newrow2("Largest Peak to Trough in  £") = decplace(peaktrough)
        ' The stored magnitude is negated so drawdown percentages display as negative numbers (or
        ' 0). Their £ counterparts stay positive.
        newrow2("Largest Peak to Trough in  %") = decplace(-lospeak)
        newrow2("Largest Losing Sequence Peak to Trough in £") = decplace(lossequence)
        newrow2("Largest Losing Sequence Peak to Trough in %") = decplace(-lossequencepercent)
        newrow2("Cumulative Profit") = decplace(totalprofit)
        newrow2("Return On Investment") = decplace(roi)

    End Sub

    ''' <summary>
    ''' Leaves the tab control on its first tab after the form closes, matching the state Load sets.
    ''' </summary>
    Private Sub newanal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SuperTabControl1.SelectedTabIndex = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the captured snapshot at its own size, 10 units in from the page corner.
        ' HasMorePages is never set, so a print job is one page, and anything larger than the page
        ' is clipped.
        e.Graphics.DrawImage(Print_Image, 10, 10)
    End Sub

    Private Sub newlayanal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables must exist before any plan row is added. Rows are added in the fixed order of
        ' the checks below, not in the order of customlayplans.
        createtables()
        ' A plan is included when its exact name appears in customlayplans. Each call shares the
        ' odds and results arrays and passes that plan's own stake, profit and cumulative arrays
        ' and start amount.
        If customlayplans.IndexOf("Lay Level") <> -1 Then
            newgetdata("Lay Level", exceloddsarray, excelwinarray, laylevelstakearray, excellaylevelprofitarray, excellaylevelcumprofitarray, laylevelstart)
        End If
        If customlayplans.IndexOf("Lay Liability") <> -1 Then
            newgetdata("Lay Liability", exceloddsarray, excelwinarray, layliabstakearray, layliabprofitarray, layliabcumprofitarray, layliabstart)
        End If
        If customlayplans.IndexOf("Lay Mixed") <> -1 Then
            newgetdata("Lay Mixed", exceloddsarray, excelwinarray, laymixedstakearray, laymixedprofitarray, laymixedcumprofitarray, laymixstart)
        End If
        If customlayplans.IndexOf("Percentage Liability") <> -1 Then
            newgetdata("Percentage Liability", exceloddsarray, excelwinarray, layperliabstakearray, layperliabprofitarray, layperliabcumprofitarray, layperliabilitybank)
        End If
        If customlayplans.IndexOf("Lay Percentage") <> -1 Then
            newgetdata("Lay Percentage", exceloddsarray, excelwinarray, laypercentagestakearray, laypercentageprofitarray, laypercentagecumprofitarray, laypercentagestart)
        End If
        If customlayplans.IndexOf("Maria") <> -1 Then
            newgetdata("Maria", exceloddsarray, excelwinarray, laymariastakearray, laymariaprofitarray, laymariacumprofitarray, laymariabank)
        End If
        If customlayplans.IndexOf("Basic Lay Ladder") <> -1 Then
            newgetdata("Basic Lay Ladder", exceloddsarray, excelwinarray, layladderstakearray, layladderprofitarray, layladdercumprofitarray, layladderstart)
        End If
        If customlayplans.IndexOf("Lay Kelly") <> -1 Then
            newgetdata("Lay Kelly", exceloddsarray, excelwinarray, laykellystakearray, laykellyprofitarray, laykellycumprofitarray, laykellybank)
        End If
        If customlayplans.IndexOf("Lay 1-4") <> -1 Then
            newgetdata("Lay 1-4", exceloddsarray, excelwinarray, lay14stakearray, lay14profitarray, lay14cumprofitarray, lay14start)
        End If
        If customlayplans.IndexOf("Lay HiPro86 SP4") <> -1 Then
            newgetdata("Lay HiPro86 SP4", exceloddsarray, excelwinarray, layhiprostakearray, layhiproprofitarray, layhiprocumprofitarray, layhiprostartbank)
        End If
        If customlayplans.IndexOf("Lay % Recovery") <> -1 Then
            newgetdata("Lay % Recovery", exceloddsarray, excelwinarray, layperrecstakearray, layperrecprofitarray, layperreccumprofitarray, layperrecstart)
        End If
        If customlayplans.IndexOf("Lay Labouchere") <> -1 Then
            newgetdata("Lay Labouchere", exceloddsarray, excelwinarray, laylabostakearray, laylaboprofitarray, laylabocumprofitarray, laylabstart)
        End If
        If customlayplans.IndexOf("Lay XYZ") <> -1 Then
            newgetdata("Lay XYZ", exceloddsarray, excelwinarray, layxyzstakearray, layxyzprofitarray, layxyzcumprofitarray, layxyzstart)
        End If
        If customlayplans.IndexOf("Lay % Up Down") <> -1 Then
            newgetdata("Lay % Up Down", exceloddsarray, excelwinarray, layupdownstakearray, layupdownprofitarray, layupdowncumprofitarray, layupdownstart)
        End If
        If customlayplans.IndexOf("Maria Liab") <> -1 Then
            newgetdata("Maria Liab", exceloddsarray, excelwinarray, laymarialiabstakearray, laymarialiabprofitarray, laymarialiabcumprofitarray, laymarialiabbank)
        End If
        If customlayplans.IndexOf("Lay Goff") <> -1 Then
            newgetdata("Lay Goff", exceloddsarray, excelwinarray, laygoffstakearray, laygoffprofitarray, laygoffcumprofitarray, laygoffstart)
        End If
        ' Binding comes last, because finishtables styles grid columns by index, and those columns
        ' only exist once the tables are bound.
        finishtables()
        SuperTabControl1.SelectedTabIndex = 0
    End Sub

    Public Sub finishtables()
        ' Number format for every cell. For example, decimalplacevalue 2 gives "N2", so 1234.5
        ' shows as 1,234.50 with the current culture's separators.
        Dim gridformat As String = "N" + CStr(decimalplacevalue)
        Dim bsnew As New BindingSource
        bsnew.DataSource = agrid.DefaultView
        ' The grid binds to the table's DefaultView through a BindingSource. It generates its
        ' columns in table order, so the indices below match createtables.
        Me.grid.DataSource = bsnew
        grid.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid.Columns(5).DefaultCellStyle.BackColor = Color.White
        grid.Columns(6).DefaultCellStyle.BackColor = Color.White
        ' The plan name column is white on black, and the last two columns, Cumulative Profit and
        ' ROI, are highlighted in light yellow in each grid.
        grid.Columns(7).DefaultCellStyle.BackColor = Color.LightYellow
        grid.Columns(8).DefaultCellStyle.BackColor = Color.LightYellow
        grid.DefaultCellStyle.Format = gridformat

        Dim bsnew2 As New BindingSource
        bsnew2.DataSource = agrid2.DefaultView
        Me.grid2.DataSource = bsnew2
        grid2.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid2.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid2.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(3).DefaultCellStyle.BackColor = Color.LightYellow
        grid2.Columns(4).DefaultCellStyle.BackColor = Color.LightYellow
        grid2.DefaultCellStyle.Format = gridformat

        Dim bsnew3 As New BindingSource
        bsnew3.DataSource = agrid3.DefaultView
        Me.grid3.DataSource = bsnew3
        grid3.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid3.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid3.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(5).DefaultCellStyle.BackColor = Color.LightYellow
        grid3.Columns(6).DefaultCellStyle.BackColor = Color.LightYellow
        grid3.DefaultCellStyle.Format = gridformat
        grid.BackgroundColor = Color.White
        grid2.BackgroundColor = Color.White
        grid3.BackgroundColor = Color.White
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Pending paint messages are processed before and after the refresh, so the screen shows
        ' the finished form when its pixels are copied.
        Application.DoEvents()
        Me.Refresh()
        Application.DoEvents()

        Dim myGraphics As Graphics = Me.CreateGraphics()
        ' The bitmap is the full window size, but only the client area is copied from the screen.
        ' The rest of the bitmap stays blank.
        Dim memoryImage As New Bitmap(Me.Width, Me.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' CopyFromScreen copies whatever is visible at the form's position on screen, so anything
        ' overlapping the form at that moment appears in the snapshot.
        memoryGraphics.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)

        ' The clone keeps the image usable after memoryImage is disposed below.
        Print_Image = memoryImage.Clone
        myGraphics.Dispose()
        memoryGraphics.Dispose()
        memoryImage.Dispose()


        ' Landscape is set on the document's default page settings, so the preview, and any
        ' printing from it, use landscape pages.
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintPreviewDialog1.Document = PrintDocument1
        ' Mono's preview leaves its own controller on the document; it is set back so Print prints.
        Dim controller As Printing.PrintController = PrintDocument1.PrintController
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = controller

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Application.DoEvents()
        Me.Refresh()
        Application.DoEvents()

        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim memoryImage As New Bitmap(Me.Width, Me.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        memoryGraphics.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)

        Print_Image = memoryImage.Clone
        myGraphics.Dispose()
        memoryGraphics.Dispose()
        memoryImage.Dispose()
        ' A new dialog is made on each click and pointed at the same PrintDocument. The document
        ' prints only when the user confirms with OK.
        PrintDialog1 = New PrintDialog
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDialog1.Document = PrintDocument1
        Dim dr1 As DialogResult = PrintDialog1.ShowDialog()
        If dr1 = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub grid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid.SelectionChanged
        ' Every selection is cleared at once, so no cell ever stays highlighted. ClearSelection
        ' raises SelectionChanged again, and the count check stops that second call from
        ' recursing.
        If Me.grid.SelectedCells.Count > 0 Then
            Me.grid.ClearSelection()
        End If
    End Sub
    Private Sub grid2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid2.SelectionChanged
        If Me.grid2.SelectedCells.Count > 0 Then
            Me.grid2.ClearSelection()
        End If
    End Sub
    Private Sub grid3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid3.SelectionChanged
        If Me.grid3.SelectedCells.Count > 0 Then
            Me.grid3.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' Builds one flat table by joining the three grids' tables row by row by position. The
    ''' tables keep the plans in the order Load added them however the grids are sorted, and
    ''' customlayplans.Count must not exceed the number of rows added in Load.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        ' The filter only limits the file names offered. The separator written between fields
        ' comes from exportsepglobal, not from the extension.
        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
        Else
            ' An empty file name after a non-Cancel result is reported and nothing is written.
            If SaveFileDialog1.FileName <> "" Then
                ' StreamWriter on a path overwrites any existing file and writes UTF-8 by default.
                Dim sw As New System.IO.StreamWriter(SaveFileDialog1.FileName)
                Dim tables As DataTable = New DataTable()

                ' Export columns, all text. Their order fixes the order of fields in every line of
                ' the file.
                tables.Columns.Add("Staking Plan", GetType(String))
                tables.Columns.Add("Largest Single Stake", GetType(String))
                tables.Columns.Add("Smallest Single Stake", GetType(String))
                tables.Columns.Add("Average Stake", GetType(String))
                tables.Columns.Add("Largest Single Profit", GetType(String))
                tables.Columns.Add("Total of All Stakes", GetType(String))
                tables.Columns.Add("Highest Peak", GetType(String))
                tables.Columns.Add("Lowest Trough", GetType(String))
                tables.Columns.Add("Largest Peak to Trough in  £", GetType(String))
                tables.Columns.Add("Largest Peak to Trough in  %", GetType(String))
                tables.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(String))
                tables.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(String))
                tables.Columns.Add("Bankrupt", GetType(String))
                tables.Columns.Add("Cumulative Profit", GetType(String))
                tables.Columns.Add("ROI", GetType(String))

                Dim itera As Integer = 0
                For itera = 0 To customlayplans.Count - 1
                    Dim row() As Object
                    ' Cells are read as their stored values, not their formatted text. The file
                    ' therefore holds full Single precision in the current culture rather than the
                    ' grid's N format. Average Stake and Total of All Stakes come from the
                    ' liability columns, and Cumulative Profit and ROI come from agrid3.
                    row = New Object() {agrid.Rows(itera)(0), agrid.Rows(itera)(1), agrid.Rows(itera)(2), agrid.Rows(itera)(3), agrid.Rows(itera)(4), agrid.Rows(itera)(5), agrid2.Rows(itera)(1), agrid2.Rows(itera)(2), agrid3.Rows(itera)(1), agrid3.Rows(itera)(2), agrid3.Rows(itera)(3), agrid3.Rows(itera)(4), agrid.Rows(itera)(6), agrid3.Rows(itera)(5), agrid3.Rows(itera)(6)}
                    tables.Rows.Add(row)
                Next
                Dim columnsCount As Integer = tables.Columns.Count
                For i As Integer = 0 To columnsCount - 1
                    ' A DataColumn with no expression renders as its column name, so the first
                    ' line lists the 15 column names.
                    sw.Write(tables.Columns(i))
                    If i < columnsCount - 1 Then
                        ' When exportsepno is 4, exportsepglobal is treated as a character code
                        ' and converted with Chr. Otherwise it is written as it is.
                        If exportsepno = 4 Then
                            sw.Write(Chr(exportsepglobal))
                        Else
                            sw.Write(exportsepglobal)
                        End If
                    End If
                Next
                ' These two separators and the one after the title extend only the header line.
                ' The title lands in field 17, field 16 is left empty, and a trailing separator
                ' ends the line, while data lines have 15 fields.
                If exportsepno = 4 Then
                    sw.Write(Chr(exportsepglobal))
                Else
                    sw.Write(exportsepglobal)
                End If
                If exportsepno = 4 Then
                    sw.Write(Chr(exportsepglobal))
                Else
                    sw.Write(exportsepglobal)
                End If

                sw.Write("Lay Analysis Staking Plan Results")
                If exportsepno = 4 Then
                    sw.Write(Chr(exportsepglobal))
                Else
                    sw.Write(exportsepglobal)
                End If
                sw.Write(sw.NewLine)

                For Each row As DataRow In tables.Rows
                    For i As Integer = 0 To columnsCount - 1
                        ' A DBNull cell leaves an empty field. The separator that follows still
                        ' keeps later values in their columns.
                        If Not Convert.IsDBNull(row(i)) Then
                            ' Values are written as their ToString text with no quoting or
                            ' escaping.
                            sw.Write(row(i).ToString())
                        End If
                        If i < columnsCount - 1 Then
                            If exportsepno = 4 Then
                                sw.Write(Chr(exportsepglobal))
                            Else
                                sw.Write(exportsepglobal)
                            End If
                        End If
                    Next
                    sw.Write(sw.NewLine)
                Next
                ' Closing flushes the buffered text to disk, so the success message appears only
                ' after the file is complete.
                sw.Close()
                MessageBox.Show("Analysis Table Saved Succesfully !")
                If csvo = True Then
                    Try
                        ' Opening the file and minimising the results form share one Try. If
                        ' Process.Start throws, the results form is left as it was and the failure
                        ' message is shown instead.
                        Process.Start(SaveFileDialog1.FileName)
                        My.Forms.results.WindowState = FormWindowState.Minimized
                    Catch
                        MessageBox.Show("Unable To Open Saved File")
                    End Try
                End If
            Else : MessageBox.Show("No File Saved!")
            End If
        End If

    End Sub
End Class
