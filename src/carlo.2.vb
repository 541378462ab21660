Imports DevComponents.DotNetBar
Partial Module carlo



    ''' <summary>
    ''' This routine back-tests every lay plan whose name customlayplans.IndexOf finds. Each plan
    ''' clears and refills the shared excelprofitarray and excelcumarray, then copies its own
    ''' figures into its own profit, stake and cumulative arrays. Because of that, the order in
    ''' which plans run does not change their results. Each plan ends by setting its next-stake
    ''' value.
    ''' </summary>
    Sub runlay()

        ' When there is data, count2 becomes the number of result rows; otherwise it stays 0.
        ' Every ReDim below uses count2 as the upper bound, which gives count2 + 1 slots: one per
        ' result plus one trailing slot for the stake of the bet after the last result. For
        ' example, 10 results give UBound 9, count2 10 and arrays indexed 0 to 10.
        Dim count2 As Integer = 0
        ' lbound1 is set only when the odds array exists, and it is read only inside a block with
        ' the same Nothing guard, so it is never read before it is set.
        Dim lbound1 As Integer
        Dim e As Integer
        ' i counts the rows in the loop below. It is reused later to fill the Labouchere list,
        ' both when the list is first built and when laylabostop forces a rebuild.
        Dim i As Integer
        ' e = 1 means there are rows to back-test and e = 2 means there are none. A missing odds
        ' array always gives 2.
        If exceloddsarray Is Nothing Then
            e = 2
        Else
            e = 1
        End If
        If e = 1 Then
            ' A first result of "0" marks the data as empty. The check below sets e back to 1 when
            ' the first odds value is nonzero. So e ends as 2 only when the odds array is missing,
            ' or when the first result is "0" and the first odds value is also 0.
            If e = 1 And excelwinarray(0) = "0" Then e = 2
        End If
        If exceloddsarray Is Nothing Then
        Else
            lbound1 = LBound(exceloddsarray)
        End If
        If exceloddsarray Is Nothing Then
        Else
            ' LBound of a Visual Basic array is 0, so this reads the first odds value. That value
            ' decides whether a first result of "0" really means there is no data.
            If e = 2 And exceloddsarray(lbound1) <> 0 Then e = 1
        End If
        If e = 1 Then
            ' This adds 1 for every index 0 to UBound, so count2 ends as UBound + 1.
            For i = 0 To UBound(excelwinarray)
                count2 = count2 + 1
            Next
        ElseIf e = 2 Then
            count2 = 0
        End If
        Dim recalcrow As Integer = 0

        ' recalc stays False when e is 2 or when no row's result equals unfin. Each plan's closing
        ' step then reads the trailing slot or stores its marker value.
        Dim recalc As Boolean = False

        ' This scan finds the first row whose result equals unfin. If no row matches, the For loop
        ' finishes with recalcrow at UBound + 1, which equals count2 and is the trailing slot of
        ' every stake array. So stakearray(recalcrow) gives the stake for the first open row when
        ' there is one. Otherwise it gives the stake worked out for the bet after the last result.
        ' For 10 rows with none open, recalcrow ends at 10.
        If e = 1 Then
            For recalcrow = 0 To UBound(excelwinarray)
                If excelwinarray(recalcrow) = unfin Then
                    recalc = True
                    ' Exit For leaves recalcrow on the matching row, so when several rows are open
                    ' the first one decides the next stake.
                    Exit For
                End If
            Next
        End If


        ' The ReDims below run before the e check. So with no data, each plan's arrays still exist
        ' with a single zeroed slot.
        If Not customlayplans.IndexOf("Lay Level") = -1 Then
            ' ReDim without Preserve zeroes the array. This discards figures left by an earlier
            ' plan in the shared excelprofitarray and excelcumarray.
            ReDim excelprofitarray(count2)
            ' The plan's own arrays are rebuilt too. Figures from an earlier call of runlay cannot
            ' linger past the new row count.
            ReDim excellaylevelprofitarray(count2)
            ReDim laylevelstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim excellaylevelcumprofitarray(count2)
            ' With no data this loop is skipped, and only the closing block below sets the next
            ' stake.
            If e = 1 Then
                ' Rows whose odds are 0 or less are skipped, so their profit, stake and bank slots
                ' stay at the zero left by ReDim.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        ' Lay Level stakes a fixed percentage of the starting bank on every row
                        ' and does not follow the running bank. For example, 1000 at 1 percent
                        ' stakes 10.
                        Dim layleveltemp As Single = (laylevelstart / 100) * laylevelper
                        ' The base stake goes through layminmax with this row's odds, then
                        ' setstake with this row's horse text. The result is both the amount bet
                        ' and the amount stored.
                        layleveltemp = layminmax(layleveltemp, exceloddsarray(reccount))
                        layleveltemp = setstake(layleveltemp, excelhorsearray(reccount))
                        ' After layiswin, a result of "1" means the liability is paid. Any other
                        ' value counts as a winning lay, and the stake goes through profit.
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If Not wtemp = "1" Then
                            Dim profittemp1 As Single = layleveltemp
                            excelprofitarray(reccount) = profit(profittemp1)
                        Else
                            ' A lost lay costs the liability, -(odds × stake − stake), which is
                            ' -(odds − 1) × stake. For example, a stake of 10 at 4.0 costs -30.
                            ' This figure goes through decplace, while the winning side goes
                            ' through profit.
                            Dim profittemp2 As Single = -((exceloddsarray(reccount) * layleveltemp) - layleveltemp)
                            excelprofitarray(reccount) = decplace(profittemp2)
                        End If
                        ' The copy into the plan's profit array happens after the shared slot is
                        ' final, so both hold the same figure for this row.
                        excellaylevelprofitarray(reccount) = excelprofitarray(reccount)
                        ' For a priced row, this write replaces the preview the previous row left
                        ' in this slot. A preview therefore survives only in the trailing slot or
                        ' in the slot of a row with no odds.
                        laylevelstakearray(reccount) = layleveltemp

                        ' The next slot always exists because of the trailing slot. The Try covers
                        ' exceloddsarray(reccount + 1), which throws when the odds array has no
                        ' entry after this row. In that case the Catch stores the base stake
                        ' without layminmax.
                        Try
                            ' The preview starts from this row's stake, which has already been
                            ' through layminmax and setstake. It then applies layminmax again with
                            ' the next row's odds.
                            laylevelstakearray(reccount + 1) = layminmax(layleveltemp, exceloddsarray(reccount + 1))
                            ' laylevelnextstake is rewritten on every priced row, and the closing
                            ' block after the loop sets it once more. Only that last assignment
                            ' remains when runlay returns.
                            laylevelnextstake = laylevelstakearray(reccount + 1)
                        Catch
                            laylevelstakearray(reccount + 1) = ((laylevelstart / 100) * laylevelper)
                            laylevelnextstake = laylevelstakearray(reccount + 1)
                        End Try
                        ' The first row's bank is the starting bank plus its profit, and every
                        ' later row adds its profit to the previous row's bank. For example, a
                        ' start of 1000 and a profit of -30 give 970.
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laylevelstart
                            ' Each running total is rounded before the next row adds to it, so
                            ' every row's bank starts from the rounded figure of the row before.
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        ' takemoney runs after rounding and before the copy into the plan's own
                        ' array. So both the stored bank and the next row's starting point carry
                        ' its adjustment.
                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        excellaylevelcumprofitarray(reccount) = excelcumarray(reccount)
                    Else
                        ' Rows with no odds pass the row index, the plan's starting bank and the
                        ' plan's own bank array to carrybank. The shared excelcumarray is not
                        ' passed.
                        carrybank(reccount, laylevelstart, excellaylevelcumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                ' Both branches read stakearray(recalcrow), so the result is the open row's stake
                ' or the trailing next-bet stake, as set by the scan above.
                If recalc Then laylevelnextstake = laylevelstakearray(recalcrow) Else laylevelnextstake = laylevelstakearray(recalcrow)
            Else
                ' With no data, the next stake comes from the saved settings instead of the
                ' current values. For example, a saved start of 1000 at 1 percent gives 10.
                laylevelnextstake = (My.Settings.laylevelstart / 100) * My.Settings.laylevelper
            End If


        End If


        ' Lay Liability sizes each stake so that a losing lay always costs layliabilityvalue.
        If Not customlayplans.IndexOf("Lay Liability") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim layliabprofitarray(count2)
            ReDim layliabstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim layliabcumprofitarray(count2)
            If e = 1 Then
                ' Each priced row sizes its stake from the fixed liability and its own odds, so
                ' results never change later stakes.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        ' The stake is the liability divided by (odds − 1), so a liability of 50
                        ' at 6.0 stakes 10. Odds must be above 1. At exactly 1, Single division
                        ' gives infinity rather than throwing, so no Catch sees it.
                        Dim layliabilitybankcal As Single = (layliabilityvalue / (exceloddsarray(reccount) - 1))
                        ' If layminmax or setstake changes the stake, a loss costs (odds − 1)
                        ' times the changed stake rather than layliabilityvalue.
                        layliabilitybankcal = layminmax(layliabilitybankcal, exceloddsarray(reccount))
                        layliabilitybankcal = setstake(layliabilitybankcal, excelhorsearray(reccount))
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        ' The four branches apply the same stake and profit rules. The reccount =
                        ' 0 test does not change the result here.
                        If reccount = 0 And Not wtemp = "1" Then
                            layliabstakearray(reccount) = layliabilitybankcal
                            Dim profittemp3 As Single = layliabstakearray(reccount)
                            excelprofitarray(reccount) = profit(profittemp3)
                        ElseIf reccount = 0 And wtemp = "1" Then
                            layliabstakearray(reccount) = layliabilitybankcal
                            Dim profittemp4 As Single = -((exceloddsarray(reccount) * layliabstakearray(reccount)) - layliabstakearray(reccount))
                            excelprofitarray(reccount) = decplace(profittemp4)
                        ElseIf Not wtemp = "1" Then
                            layliabstakearray(reccount) = layliabilitybankcal
                            Dim profittemp5 As Single = layliabstakearray(reccount)
                            excelprofitarray(reccount) = profit(profittemp5)
                        Else
                            layliabstakearray(reccount) = layliabilitybankcal
                            Dim profittemp6 As Single = -((exceloddsarray(reccount) * layliabstakearray(reccount)) - layliabstakearray(reccount))
                            excelprofitarray(reccount) = decplace(profittemp6)
                        End If

                        ' In Visual Basic, comparing a String with Nothing using = also matches
                        ' "". So the next stake is only previewed when this row's result is
                        ' non-empty. When it is empty, layliabnextstake and the next stake slot
                        ' keep whatever they held before.
                        If Not excelwinarray(reccount) = Nothing Then
                            Try
                                ' The preview divides the liability by the next row's odds minus
                                ' 1, then applies layminmax with those odds. setstake is not
                                ' applied.
                                layliabilitybankcal = (layliabilityvalue / (exceloddsarray(reccount + 1) - 1))
                                layliabilitybankcal = layminmax(layliabilitybankcal, exceloddsarray(reccount + 1))
                                layliabstakearray(reccount + 1) = layliabilitybankcal
                                layliabnextstake = layliabilitybankcal
                            Catch
                                ' When the odds array ends at this row, the division throws, so
                                ' the slot after this row keeps the 0 from ReDim. Only
                                ' layliabnextstake is set here, and the closing block replaces it.
                                layliabnextstake = 0
                            End Try
                        End If
                        layliabprofitarray(reccount) = excelprofitarray(reccount)
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layliabstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        End If
                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))

                        layliabcumprofitarray(reccount) = excelcumarray(reccount)
                    Else
                        carrybank(reccount, layliabstart, layliabcumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                ' When no row is open, -10 is stored in place of a stake. Any code reading
                ' layliabnextstake has to treat -10 as that case.
                If recalc Then layliabnextstake = layliabstakearray(recalcrow) Else layliabnextstake = -10
            Else
                layliabnextstake = -10
            End If
        End If

        ' Lay Mixed switches between liability staking and fixed staking at laymixedcutoffvalue,
        ' and laymixedreverse swaps which side of the cutoff uses which.
        If Not customlayplans.IndexOf("Lay Mixed") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim laymixedprofitarray(count2)
            ReDim laymixedstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laymixedcumprofitarray(count2)
            If e = 1 Then
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then


                        ' The result is mapped before the mode test because every branch in both
                        ' modes reads wtemp.
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)


                        ' When not reversed, odds below the cutoff stake laymixedliabvalue / (odds
                        ' − 1), and odds at or above it stake laymixedstakevalue.
                        If laymixedreverse = False Then
                            ' liabtemp is worked out for every row in this mode. When the odds are
                            ' at or above the cutoff, the fixed-stake branch overwrites it before
                            ' it is used.
                            Dim liabtemp As Single = laymixedliabvalue / (exceloddsarray(reccount) - 1)
                            liabtemp = layminmax(liabtemp, exceloddsarray(reccount))
                            liabtemp = setstake(liabtemp, excelhorsearray(reccount))
                            Dim laymixtemp3 As Single
                            ' For example, with a cutoff of 5 and a liability of 40, odds of 3.0
                            ' stake 20, while odds of 8.0 use the fixed stake.
                            If exceloddsarray(reccount) < laymixedcutoffvalue Then
                                If reccount = 0 And Not wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp3 = laymixedstakearray(reccount)
                                    excelprofitarray(reccount) = profit(laymixtemp3)
                                ElseIf reccount = 0 And wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp3 = -((exceloddsarray(reccount) * laymixedstakearray(reccount)) - laymixedstakearray(reccount))
                                    excelprofitarray(reccount) = decplace(laymixtemp3)
                                ElseIf Not wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp3 = laymixedstakearray(reccount)
                                    excelprofitarray(reccount) = profit(laymixtemp3)
                                Else
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp3 = -((exceloddsarray(reccount) * laymixedstakearray(reccount)) - laymixedstakearray(reccount))
                                    excelprofitarray(reccount) = decplace(laymixtemp3)
                                End If
                                If Not excelwinarray(reccount) = Nothing Then
                                    Try
                                        ' This preview always uses the liability formula with the
                                        ' next row's odds, even when those odds are above the
                                        ' cutoff. The next row's own pass replaces the slot with
                                        ' the stake its side of the cutoff calls for.
                                        laymixednextstake = laymixedliabvalue / (exceloddsarray(reccount + 1) - 1)
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(reccount + 1))
                                        laymixedstakearray(reccount + 1) = laymixednextstake
                                    Catch
                                        ' A missing next odds value sets laymixednextstake to 0
                                        ' and leaves the next slot as it was.
                                        laymixednextstake = 0
                                    End Try
                                End If

                                laymixedprofitarray(reccount) = excelprofitarray(reccount)
                            End If
                            ' The < and >= tests together cover every priced row, so
                            ' excelprofitarray is always set before the bank is added up.
                            If exceloddsarray(reccount) >= laymixedcutoffvalue Then
                                Dim laymixed3 As Single

                                ' The fixed stake goes through the same two adjustments, layminmax
                                ' with this row's odds and setstake with its horse text, as the
                                ' liability stake does.
                                liabtemp = laymixedstakevalue
                                liabtemp = layminmax(liabtemp, exceloddsarray(reccount))
                                liabtemp = setstake(liabtemp, excelhorsearray(reccount))
                                If Not wtemp = "1" Then
                                    laymixed3 = liabtemp
                                    excelprofitarray(reccount) = profit(laymixed3)
                                Else
                                    laymixed3 = -((exceloddsarray(reccount) * liabtemp) - liabtemp)
                                    excelprofitarray(reccount) = decplace(laymixed3)
                                End If


                                laymixedprofitarray(reccount) = excelprofitarray(reccount)
                                ' Here the stake is stored after the profit rather than before.
                                ' The stored values are the same because nothing in between
                                ' changes liabtemp.
                                laymixedstakearray(reccount) = liabtemp
                                If Not excelwinarray(reccount) = Nothing Then
                                    Try
                                        ' The fixed-side preview uses laymixedstakevalue with the
                                        ' next row's odds, whichever side of the cutoff those odds
                                        ' fall on.
                                        laymixednextstake = laymixedstakevalue
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(reccount + 1))
                                        laymixedstakearray(reccount + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If
                            End If
                        End If
                        ' When reversed, odds below the cutoff use the fixed stake and odds at or
                        ' above it use liability staking.
                        If laymixedreverse = True Then
                            ' This liabtemp is a separate local from the one in the non-reversed
                            ' block, and each block sets its own before using it.
                            Dim liabtemp As Single
                            If exceloddsarray(reccount) < laymixedcutoffvalue Then
                                ' In reverse mode the fixed stake serves odds below the cutoff.
                                ' For example, with a cutoff of 5, odds of 3.0 stake
                                ' laymixedstakevalue, while odds of 8.0 stake laymixedliabvalue /
                                ' 7.
                                liabtemp = laymixedstakevalue
                                liabtemp = layminmax(liabtemp, exceloddsarray(reccount))
                                liabtemp = setstake(liabtemp, excelhorsearray(reccount))
                                Dim laymixtemp2 As Single
                                If reccount = 0 And Not wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp2 = laymixedstakearray(reccount)
                                    excelprofitarray(reccount) = profit(laymixtemp2)
                                ElseIf reccount = 0 And wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp2 = -((exceloddsarray(reccount) * laymixedstakearray(reccount)) - laymixedstakearray(reccount))
                                    excelprofitarray(reccount) = decplace(laymixtemp2)
                                ElseIf Not wtemp = "1" Then
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp2 = laymixedstakearray(reccount)
                                    excelprofitarray(reccount) = profit(laymixtemp2)
                                Else
                                    laymixedstakearray(reccount) = liabtemp
                                    laymixtemp2 = -((exceloddsarray(reccount) * laymixedstakearray(reccount)) - laymixedstakearray(reccount))
                                    excelprofitarray(reccount) = decplace(laymixtemp2)
                                End If
                                If Not excelwinarray(reccount) = Nothing Then
                                    Try
                                        ' In reverse mode, the preview from the fixed side uses
                                        ' the fixed stake for the next row, whatever its odds.
                                        laymixednextstake = laymixedstakevalue
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(reccount + 1))
                                        laymixedstakearray(reccount + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If

                                laymixedprofitarray(reccount) = excelprofitarray(reccount)
                            End If
                            If exceloddsarray(reccount) >= laymixedcutoffvalue Then
                                ' Odds here are at least laymixedcutoffvalue, so the division
                                ' meets odds of exactly 1 only when the cutoff is 1 or lower.
                                liabtemp = laymixedliabvalue / (exceloddsarray(reccount) - 1)
                                liabtemp = layminmax(liabtemp, exceloddsarray(reccount))
                                liabtemp = setstake(liabtemp, excelhorsearray(reccount))


                                Dim laymixed3 As Single
                                If Not wtemp = "1" Then
                                    laymixed3 = liabtemp
                                    excelprofitarray(reccount) = profit(laymixed3)
                                Else
                                    laymixed3 = -((exceloddsarray(reccount) * liabtemp) - liabtemp)
                                    excelprofitarray(reccount) = decplace(laymixed3)
                                End If

                                laymixedprofitarray(reccount) = excelprofitarray(reccount)
                                laymixedstakearray(reccount) = liabtemp
                                If Not excelwinarray(reccount) = Nothing Then
                                    Try
                                        ' In reverse mode, the preview from the liability side
                                        ' divides laymixedliabvalue by the next odds minus 1.
                                        laymixednextstake = laymixedliabvalue / (exceloddsarray(reccount + 1) - 1)
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(reccount + 1))
                                        laymixedstakearray(reccount + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If
                            End If


                        End If


                        ' The bank is added up after whichever branch set the profit, so it is the
                        ' same for both modes.
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laymixstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        laymixedcumprofitarray(reccount) = excelcumarray(reccount)
                    Else
                        carrybank(reccount, laymixstart, laymixedcumprofitarray)
                    End If
                Next
            End If

            If e = 1 Then
                ' Like Lay Liability, this plan reports -10 when no row is open, whatever the
                ' trailing slot holds.
                If recalc Then laymixednextstake = laymixedstakearray(recalcrow) Else laymixednextstake = -10
            Else
                laymixednextstake = -10
            End If
        End If


        ' Percentage Liability risks layperliabilitypercent of a bank as liability. The bank
        ' starts at layperliabilitybank and is then moved by the rules below.
        If Not customlayplans.IndexOf("Percentage Liability") = -1 Then
            ReDim excelprofitarray(count2)

            ReDim layperliabprofitarray(count2)
            ReDim layperliabstakearray(count2)

            ReDim excelcumarray(count2)
            ReDim layperliabcumprofitarray(count2)
            ' The liability amount is recomputed on every priced row and again for each preview.
            Dim layperliabilityamount As Single = 0
            ' layperliabilitybank2 starts at 0 and is the bank that rows after the first size
            ' their liability from. If row 0 has no odds, it is not updated there, so row 1's
            ' liability amount is 0 before layminmax and setstake.
            Dim layperliabilitybank2 As Single = 0
            Dim profitnum1 As Single

            If e = 1 Then
                ' Each priced row sizes the liability from the current bank, settles the bet, adds
                ' up the bank, and then moves the bank by the mode rules.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        ' Only the first row uses the starting bank. Later rows use
                        ' layperliabilitybank2, which is updated after each row.
                        If reccount = 0 Then
                            layperliabilityamount = layperliabilitybank / 100 * layperliabilitypercent
                        Else
                            layperliabilityamount = layperliabilitybank2 / 100 * layperliabilitypercent
                        End If
                        ' The liability amount is divided by (odds − 1). For example, a bank of
                        ' 1000 at 2 percent gives a liability of 20, so odds of 5.0 stake 5.
                        Dim layperliabilityvalue As Single = (layperliabilityamount / (exceloddsarray(reccount) - 1))
                        ' layminmax and setstake act on the stake after the division, so the
                        ' liability actually risked can differ from the percentage amount.
                        layperliabilityvalue = layminmax(layperliabilityvalue, exceloddsarray(reccount))
                        layperliabilityvalue = setstake(layperliabilityvalue, excelhorsearray(reccount))
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then
                            layperliabstakearray(reccount) = layperliabilityvalue
                            profitnum1 = layperliabstakearray(reccount)
                            excelprofitarray(reccount) = profit(profitnum1)
                        ElseIf reccount = 0 And wtemp = "1" Then
                            layperliabstakearray(reccount) = layperliabilityvalue
                            profitnum1 = -((exceloddsarray(reccount) * layperliabstakearray(reccount)) - layperliabstakearray(reccount))
                            excelprofitarray(reccount) = decplace(profitnum1)
                        ElseIf Not wtemp = "1" Then
                            layperliabstakearray(reccount) = layperliabilityvalue
                            profitnum1 = layperliabstakearray(reccount)
                            excelprofitarray(reccount) = profit(profitnum1)
                        Else
                            layperliabstakearray(reccount) = layperliabilityvalue
                            profitnum1 = -((exceloddsarray(reccount) * layperliabstakearray(reccount)) - layperliabstakearray(reccount))
                            excelprofitarray(reccount) = decplace(profitnum1)
                        End If

                        layperliabprofitarray(reccount) = excelprofitarray(reccount)

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layperliabilitybank
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        End If
                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))

                        layperliabcumprofitarray(reccount) = excelcumarray(reccount)
                        ' In automatic mode the bank follows every row's running bank. With the
                        ' ratchet on it only ever rises, because a lower bank is ignored.
                        If Not layperliabmanual Then
                            If layperliabratchet Then
                                ' Because layperliabilitybank2 starts at 0, the first ratchet
                                ' comparison adopts row 0's bank whenever that bank is positive.
                                If layperliabilitybank2 < layperliabcumprofitarray(reccount) Then
                                    layperliabilitybank2 = layperliabcumprofitarray(reccount)
                                Else
                                End If
                            Else
                                layperliabilitybank2 = layperliabcumprofitarray(reccount)
                            End If
                        Else
                            ' Manual mode re-bases only on rows whose horse text holds "<LB>", and
                            ' it applies the same ratchet rule as automatic mode.
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            ' InStr is 1-based and returns 0 when the text is absent, so position
                            ' > 0 means this row's horse text carries "<LB>".
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                If layperliabratchet Then
                                    If layperliabilitybank2 < layperliabcumprofitarray(reccount) Then
                                        layperliabilitybank2 = layperliabcumprofitarray(reccount)
                                    Else
                                    End If
                                Else
                                    layperliabilitybank2 = layperliabcumprofitarray(reccount)
                                End If
                            Else
                                ' In manual mode, rows without "<LB>" leave the bank unchanged.
                                ' The exception is the first row, which seeds it from the starting
                                ' bank.
                                layperliabilitybank2 = layperliabilitybank2
                                ' Without this step, a manual plan whose first row lacks "<LB>"
                                ' would leave the bank at 0 for row 1.
                                If reccount = 0 Then
                                    layperliabilitybank2 = layperliabilitybank
                                End If
                            End If
                        End If
                        ' The preview uses the bank just updated, so the next stake reflects this
                        ' row's result.
                        If Not excelwinarray(reccount) = Nothing Then
                            layperliabilityamount = layperliabilitybank2 / 100 * layperliabilitypercent

                            Try
                                ' A missing next odds value throws here and sets
                                ' layperliabnextstake to 0 without writing the stake slot.
                                layperliabnextstake = (layperliabilityamount / (exceloddsarray(reccount + 1) - 1))
                                layperliabnextstake = layminmax(layperliabnextstake, exceloddsarray(reccount + 1))
                                layperliabstakearray(reccount + 1) = layperliabnextstake
                            Catch
                                layperliabnextstake = 0
                            End Try
                        End If


                    Else
                        carrybank(reccount, layperliabilitybank, layperliabcumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then layperliabnextstake = layperliabstakearray(recalcrow) Else layperliabnextstake = -10
            Else
                layperliabnextstake = -10
            End If
        End If

        ' Lay Percentage stakes laypercentagestakepercent of a bank that moves with results,
        ' subject to the floor and ratchet below.
        If Not customlayplans.IndexOf("Lay Percentage") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim laypercentageprofitarray(count2)

            ReDim laypercentagestakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laypercentagecumprofitarray(count2)
            ' laypercentagestart2 holds the high-water mark used by the ratchet, and it starts at
            ' the starting bank.
            Dim laypercentagestart2 As Single = (laypercentagestart)
            If e = 1 Then
                ' laypercentagebank is the bank each stake is sized from. It is declared inside
                ' the data branch, so every call starts it again at the starting bank.
                Dim laypercentagebank As Single = (laypercentagestart)
                ' Each priced row stakes a percentage of the current bank, settles the bet, adds
                ' up the bank, and then moves the bank by the floor, ratchet and mode rules.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then

                        ' For example, a bank of 500 at 2 percent stakes 10 before layminmax and
                        ' setstake.
                        Dim laypercentagestake3 As Single = (laypercentagebank / 100) * laypercentagestakepercent
                        laypercentagestake3 = layminmax(laypercentagestake3, exceloddsarray(reccount))
                        laypercentagestake3 = setstake(laypercentagestake3, excelhorsearray(reccount))
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        Dim profitnum1 As Single
                        If reccount = 0 And Not wtemp = "1" Then
                            profitnum1 = laypercentagestake3
                            excelprofitarray(reccount) = profit(profitnum1)
                            laypercentagestakearray(reccount) = laypercentagestake3
                        ElseIf reccount = 0 And wtemp = "1" Then
                            laypercentagestakearray(reccount) = laypercentagestake3
                            profitnum1 = -((exceloddsarray(reccount) * laypercentagestakearray(reccount)) - laypercentagestakearray(reccount))
                            excelprofitarray(reccount) = decplace(profitnum1)
                        ElseIf Not wtemp = "1" Then
                            profitnum1 = laypercentagestake3
                            excelprofitarray(reccount) = profit(profitnum1)
                            laypercentagestakearray(reccount) = laypercentagestake3
                        Else
                            laypercentagestakearray(reccount) = laypercentagestake3
                            profitnum1 = -((exceloddsarray(reccount) * laypercentagestakearray(reccount)) - laypercentagestakearray(reccount))
                            excelprofitarray(reccount) = decplace(profitnum1)
                        End If

                        laypercentageprofitarray(reccount) = excelprofitarray(reccount)

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laypercentagestart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        laypercentagecumprofitarray(reccount) = excelcumarray(reccount)
                        ' In manual mode the bank only moves on rows marked "<LB>". In automatic
                        ' mode it moves on every row.
                        If Not laypermanual Then
                            ' In automatic mode the bank takes this row's final figure, after
                            ' takemoney, before the floor and ratchet run.
                            laypercentagebank = laypercentagecumprofitarray(reccount)
                            ' The bank is reset to the starting bank once it falls to 10 percent
                            ' of the starting bank or below. For example, with a start of 500 the
                            ' floor is 50, so a bank of 40 goes back to 500.
                            If laypercentagebank <= (laypercentagestart / 100) * 10 Then
                                ' The floor runs before the ratchet, so a reset bank can be lifted
                                ' straight back to the high-water mark. For example, with a start
                                ' of 500 and a high of 600, a bank of 40 resets to 500 and is then
                                ' lifted to 600.
                                laypercentagebank = laypercentagestart
                            End If
                            ' With the ratchet on, laypercentagestart2 keeps the highest bank
                            ' seen, and a lower bank is lifted back up to it. For example, after a
                            ' high of 600 a bank of 550 stakes as 600.
                            If laypercentratchet Then
                                If laypercentagestart2 < laypercentagebank Then
                                    laypercentagestart2 = laypercentagebank
                                Else
                                    laypercentagebank = laypercentagestart2
                                End If
                            End If
                        Else
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                ' In manual mode the high-water mark moves only on marked rows, so
                                ' banks reached on unmarked rows never raise it.
                                laypercentagebank = laypercentagecumprofitarray(reccount)
                                If laypercentagebank <= (laypercentagestart / 100) * 10 Then
                                    laypercentagebank = laypercentagestart
                                End If
                                If laypercentratchet Then
                                    If laypercentagestart2 < laypercentagebank Then
                                        laypercentagestart2 = laypercentagebank
                                    Else
                                        laypercentagebank = laypercentagestart2
                                    End If
                                End If
                            Else
                                ' Without "<LB>", the bank stays where it was. The first row is
                                ' the exception and takes the starting bank.
                                laypercentagebank = laypercentagebank
                                If reccount = 0 Then
                                    laypercentagebank = laypercentagestart
                                End If
                            End If
                        End If

                        ' The preview uses the bank after the floor and ratchet. When there are no
                        ' odds after this row, the Catch stores the percentage stake without
                        ' layminmax.
                        Try

                            ' This preview runs for every priced row, even one whose result is
                            ' empty, because it has no empty-result check.
                            laypercentagenextstake = (laypercentagebank / 100) * laypercentagestakepercent
                            laypercentagenextstake = layminmax(laypercentagenextstake, exceloddsarray(reccount + 1))

                            laypercentagestakearray(reccount + 1) = laypercentagenextstake
                        Catch
                            laypercentagestakearray(reccount + 1) = (laypercentagebank / 100) * laypercentagestakepercent
                            laypercentagenextstake = laypercentagestakearray(reccount + 1)
                        End Try


                    Else
                        carrybank(reccount, laypercentagestart, laypercentagecumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then laypercentagenextstake = laypercentagestakearray(recalcrow) Else laypercentagenextstake = laypercentagestakearray(recalcrow)
            Else
                ' With no data, the next stake is laypercent2 percent of laypercent1 from the
                ' saved settings.
                laypercentagenextstake = ((My.Settings.laypercent1 / 100) * My.Settings.laypercent2)
            End If
        End If


        ' Maria stakes a percentage of a bank that is re-based on a schedule. The percentage
        ' depends on which odds band the row falls in.
        If Not customlayplans.IndexOf("Maria") = -1 Then
            ReDim excelprofitarray(count2)

            ReDim laymariaprofitarray(count2)
            ReDim laymariastakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laymariacumprofitarray(count2)
            ' laymariacumhigh is the highest bank seen so far in this run. It starts at 0, so row
            ' 0's bank becomes the first high whenever that bank is positive.
            Dim laymariacumhigh As Single = 0
            ' laymariacumhighstart holds 65 percent of that high. It stays 0 until row 0 has
            ' finished, and no re-basing reads it before then.
            Dim laymariacumhighstart As Single
            ' laymariadaysbets is the re-basing interval in rows, used in automatic mode.
            Dim laymariadaysbets2 As Integer = laymariadaysbets
            If e = 1 Then
                ' laymariabank1 is the bank every band percentage is applied to. laymariabank2
                ' only holds the candidate bank during a re-base.
                Dim laymariabank1 As Single
                Dim laymariabank2 As Single
                ' Each row first re-bases laymariabank1 if a re-base is due, then stakes by band,
                ' adds up the bank, and previews the next stake.
                For reccount As Integer = 0 To UBound(excelwinarray)

                    ' Re-basing runs at the top of every row, before the odds check, so a row with
                    ' no odds can still be a re-basing point.
                    If laymariaman = False Then
                        If reccount = 0 Then
                            ' Row 0 always stakes from laymariabank.
                            laymariabank1 = laymariabank
                            laymariabank2 = laymariabank1
                        Else
                            ' In automatic mode the bank is re-based only on rows whose index is a
                            ' multiple of laymariadaysbets2, using the previous row's bank. With
                            ' 5, that happens at rows 5, 10 and 15. Integer Mod by zero throws
                            ' DivideByZeroException, so laymariadaysbets must not be 0.
                            Dim laymariatemp As Single = reccount Mod laymariadaysbets2
                            If laymariatemp = 0 Then
                                ' Maria adds up its bank on every row, so
                                ' laymariacumprofitarray(reccount − 1) is always set here, even
                                ' when that row had no odds.
                                laymariabank2 = laymariacumprofitarray(reccount - 1)

                                ' A higher bank replaces laymariabank1. A bank at or below 65
                                ' percent of the best bank so far is lifted to that 65 percent
                                ' level; anything in between leaves the bank unchanged. For
                                ' example, a high of 1000 gives a floor of 650.
                                If laymariabank2 > laymariabank1 Then
                                    laymariabank1 = laymariabank2
                                Else
                                    If laymariabank2 <= laymariacumhighstart Then
                                        laymariabank1 = laymariacumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If
                        End If
                    End If

                    ' In manual mode re-basing happens on the row after one marked "<LB>", using
                    ' that marked row's bank.
                    If laymariaman Then
                        If reccount = 0 Then
                            laymariabank1 = laymariabank
                            laymariabank2 = laymariabank1
                        Else
                            firststring = excelhorsearray(reccount - 1)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                laymariabank2 = laymariacumprofitarray(reccount - 1)

                                If laymariabank2 > laymariabank1 Then
                                    laymariabank1 = laymariabank2
                                Else
                                    If laymariabank2 <= laymariacumhighstart Then
                                        laymariabank1 = laymariacumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If
                        End If
                    End If

                    ' Each band stakes laymariabank1 times its percentage. For example, a bank of
                    ' 1000 with a percentage of 2 stakes 20.
                    If exceloddsarray(reccount) > 0 Then

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        Dim laymariaodds1 As Single


                        ' Bands are tested in order, l1, l2, l3 and then l4 to l6, so a row takes
                        ' the first band whose limit it does not exceed.
                        If exceloddsarray(reccount) <= laymarial1 Then

                            ' The band percentage is applied to laymariabank1 rather than the
                            ' latest bank, so stakes change size only at re-basing points.
                            laymariaodds1 = (laymariabank1 / 100) * laymariap1

                            laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                            laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                            ' The four branches split only on row 0 and on win or loss. Row 0 uses
                            ' the same stake and profit rules as later rows.
                            If reccount = 0 And Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            ElseIf Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            Else
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            End If


                            laymariaprofitarray(reccount) = excelprofitarray(reccount)

                        ElseIf exceloddsarray(reccount) <= laymarial2 Then

                            laymariaodds1 = (laymariabank1 / 100) * laymariap2
                            laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                            laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                            If reccount = 0 And Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            ElseIf Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            Else
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            End If


                            laymariaprofitarray(reccount) = excelprofitarray(reccount)

                        ElseIf exceloddsarray(reccount) <= laymarial3 Then

                            laymariaodds1 = (laymariabank1 / 100) * laymariap3
                            laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                            laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                            If reccount = 0 And Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            ElseIf Not wtemp = "1" Then
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                excelprofitarray(reccount) = profit(laymariatemp)
                            Else
                                laymariastakearray(reccount) = laymariaodds1
                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymariatemp)
                            End If


                            laymariaprofitarray(reccount) = excelprofitarray(reccount)

                        Else

                            ' Bands 4 to 6 are only used when laymariabands is set. Otherwise any
                            ' odds above laymarial3 place no bet.
                            If laymariabands Then
                                If exceloddsarray(reccount) <= laymarial4 Then

                                    laymariaodds1 = (laymariabank1 / 100) * laymariap4

                                    laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                                    laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                                    If reccount = 0 And Not wtemp = "1" Then
                                        laymariastakearray(reccount) = laymariaodds1
                                        Dim laymariatemp As Single = laymariastakearray(reccount)
                                        excelprofitarray(reccount) = profit(laymariatemp)
                                    ElseIf reccount = 0 And wtemp = "1" Then
                                        laymariastakearray(reccount) = laymariaodds1
                                        Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                        excelprofitarray(reccount) = decplace(laymariatemp)
                                    ElseIf Not wtemp = "1" Then
                                        laymariastakearray(reccount) = laymariaodds1
                                        Dim laymariatemp As Single = laymariastakearray(reccount)
                                        excelprofitarray(reccount) = profit(laymariatemp)
                                    Else
                                        laymariastakearray(reccount) = laymariaodds1
                                        Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                        excelprofitarray(reccount) = decplace(laymariatemp)
                                    End If

                                    laymariaprofitarray(reccount) = excelprofitarray(reccount)

                                Else


                                    If exceloddsarray(reccount) <= laymarial5 Then

                                        laymariaodds1 = (laymariabank1 / 100) * laymariap5

                                        laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                                        laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                                        If reccount = 0 And Not wtemp = "1" Then
                                            laymariastakearray(reccount) = laymariaodds1
                                            Dim laymariatemp As Single = laymariastakearray(reccount)
                                            excelprofitarray(reccount) = profit(laymariatemp)
                                        ElseIf reccount = 0 And wtemp = "1" Then
                                            laymariastakearray(reccount) = laymariaodds1
                                            Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                            excelprofitarray(reccount) = decplace(laymariatemp)
                                        ElseIf Not wtemp = "1" Then
                                            laymariastakearray(reccount) = laymariaodds1
                                            Dim laymariatemp As Single = laymariastakearray(reccount)
                                            excelprofitarray(reccount) = profit(laymariatemp)
                                        Else
                                            laymariastakearray(reccount) = laymariaodds1
                                            Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                            excelprofitarray(reccount) = decplace(laymariatemp)
                                        End If

                                        laymariaprofitarray(reccount) = excelprofitarray(reccount)

                                    Else


                                        If exceloddsarray(reccount) <= laymarial6 Then

                                            laymariaodds1 = (laymariabank1 / 100) * laymariap6

                                            laymariaodds1 = layminmax(laymariaodds1, exceloddsarray(reccount))
                                            laymariaodds1 = setstake(laymariaodds1, excelhorsearray(reccount))
                                            If reccount = 0 And Not wtemp = "1" Then
                                                laymariastakearray(reccount) = laymariaodds1
                                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                                excelprofitarray(reccount) = profit(laymariatemp)
                                            ElseIf reccount = 0 And wtemp = "1" Then
                                                laymariastakearray(reccount) = laymariaodds1
                                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            ElseIf Not wtemp = "1" Then
                                                laymariastakearray(reccount) = laymariaodds1
                                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                                excelprofitarray(reccount) = profit(laymariatemp)
                                            Else
                                                laymariastakearray(reccount) = laymariaodds1
                                                Dim laymariatemp As Single = -((exceloddsarray(reccount) * laymariastakearray(reccount)) - laymariastakearray(reccount))
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            End If

                                            laymariaprofitarray(reccount) = excelprofitarray(reccount)

                                        Else
                                            ' Rows past the last active band record a stake of 0
                                            ' and a profit of 0, whatever the result.
                                            If reccount = 0 And Not wtemp = "1" Then
                                                laymariastakearray(reccount) = 0
                                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            ElseIf reccount = 0 And wtemp = "1" Then
                                                laymariastakearray(reccount) = 0
                                                Dim laymariatemp As Single = 0
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            ElseIf Not wtemp = "1" Then
                                                laymariastakearray(reccount) = 0
                                                Dim laymariatemp As Single = laymariastakearray(reccount)
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            Else
                                                laymariastakearray(reccount) = 0
                                                Dim laymariatemp As Single = 0
                                                excelprofitarray(reccount) = decplace(laymariatemp)
                                            End If


                                            laymariaprofitarray(reccount) = excelprofitarray(reccount)

                                        End If

                                    End If
                                End If
                            Else
                                ' Without the extra bands, odds above laymarial3 take the same
                                ' zero-stake path that odds above laymarial6 take with them.
                                If reccount = 0 And Not wtemp = "1" Then
                                    laymariastakearray(reccount) = 0
                                    Dim laymariatemp As Single = laymariastakearray(reccount)
                                    excelprofitarray(reccount) = decplace(laymariatemp)
                                ElseIf reccount = 0 And wtemp = "1" Then
                                    laymariastakearray(reccount) = 0
                                    Dim laymariatemp As Single = 0
                                    excelprofitarray(reccount) = decplace(laymariatemp)
                                ElseIf Not wtemp = "1" Then
                                    laymariastakearray(reccount) = 0
                                    Dim laymariatemp As Single = laymariastakearray(reccount)
                                    excelprofitarray(reccount) = decplace(laymariatemp)
                                Else
                                    laymariastakearray(reccount) = 0
                                    Dim laymariatemp As Single = 0
                                    excelprofitarray(reccount) = decplace(laymariatemp)
                                End If


                                laymariaprofitarray(reccount) = excelprofitarray(reccount)
                            End If
                        End If
                    End If
                    ' The bank here is added up for every row, priced or not. A skipped row
                    ' carries the previous bank forward, because its profit slot is still 0 from
                    ' ReDim.
                    If reccount = 0 Then
                        excelcumarray(reccount) = excelprofitarray(reccount) + laymariabank
                        excelcumarray(reccount) = decplace(excelcumarray(reccount))
                    Else
                        excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                        excelcumarray(reccount) = decplace(excelcumarray(reccount))
                    End If

                    excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                    laymariacumprofitarray(reccount) = excelcumarray(reccount)
                    ' laymariacumhigh is the best bank so far. Its 65 percent level is the floor
                    ' used by the next row's re-basing.
                    If laymariacumhigh < laymariacumprofitarray(reccount) Then laymariacumhigh = laymariacumprofitarray(reccount)
                    laymariacumhighstart = laymariacumhigh / 100 * 65

                    ' laymariabank3 starts as a copy of laymariabank1, so previewing the next
                    ' stake never moves the bank used for real stakes. The next pass repeats the
                    ' same re-basing on laymariabank1 at the top of the loop. That keeps the
                    ' preview and the real stake on the same rule, as long as both blocks are
                    ' changed together.
                    If Not laymariaman Then
                        Dim laymariabank3 As Single = laymariabank1
                        If reccount = 0 Then
                            ' On row 0 the preview bank is the starting bank, and laymariabank2 is
                            ' set to the same figure.
                            laymariabank3 = laymariabank
                            laymariabank2 = laymariabank3
                        Else
                            ' (reccount + 1) Mod matches the test the next pass makes with
                            ' reccount Mod. For example, with an interval of 5, row 4's preview
                            ' re-bases exactly as row 5 will, from row 4's bank.
                            Dim laymariatemp As Single = (reccount + 1) Mod laymariadaysbets2
                            If laymariatemp = 0 Then
                                laymariabank2 = laymariacumprofitarray(reccount)

                                If laymariabank2 > laymariabank3 Then
                                    laymariabank3 = laymariabank2
                                Else
                                    If laymariabank2 <= laymariacumhighstart Then
                                        laymariabank3 = laymariacumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If
                        End If


                        ' The next stake is previewed only when this row has a non-empty result.
                        If Not excelwinarray(reccount) = Nothing Then


                            Try
                                ' The preview picks its band from the next row's odds and applies
                                ' only layminmax, not setstake.
                                If exceloddsarray(reccount + 1) <= laymarial1 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap1
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarial2 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap2
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarial3 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap3
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                Else
                                    If laymariabands Then

                                        If exceloddsarray(reccount + 1) <= laymarial4 Then

                                            laymarianextstake = (laymariabank3 / 100) * laymariap4
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                            laymariastakearray(reccount + 1) = laymarianextstake
                                        Else

                                            If exceloddsarray(reccount + 1) <= laymarial5 Then

                                                laymarianextstake = (laymariabank3 / 100) * laymariap5
                                                laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                                laymariastakearray(reccount + 1) = laymarianextstake
                                            Else


                                                If exceloddsarray(reccount + 1) <= laymarial6 Then

                                                    laymarianextstake = (laymariabank3 / 100) * laymariap6
                                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                                    laymariastakearray(reccount + 1) = laymarianextstake
                                                Else
                                                    ' When the next odds are above laymarial6, the next
                                                    ' stake slot is set to 0.
                                                    If exceloddsarray(reccount + 1) > laymarial6 Then laymariastakearray(reccount + 1) = 0
                                                End If

                                            End If
                                        End If


                                    Else
                                        ' Without the extra bands, odds above laymarial3 set the
                                        ' next stake slot to 0.
                                        If exceloddsarray(reccount + 1) > laymarial3 Then laymariastakearray(reccount + 1) = 0
                                    End If
                                End If

                            Catch
                                ' When the odds array has no entry after this row, the preview
                                ' reports a next stake of 0.
                                laymarianextstake = 0
                            End Try

                        End If

                    End If

                    ' The manual preview checks this row for "<LB>", and the next pass checks the
                    ' same row as reccount − 1, so both re-base at the same point.
                    If laymariaman Then
                        Dim laymariabank3 As Single = laymariabank1
                        If reccount = 0 Then
                            laymariabank3 = laymariabank
                            laymariabank2 = laymariabank3
                        Else
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                laymariabank2 = laymariacumprofitarray(reccount)

                                If laymariabank2 > laymariabank3 Then
                                    laymariabank3 = laymariabank2
                                Else
                                    If laymariabank2 <= laymariacumhighstart Then
                                        laymariabank3 = laymariacumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If

                        End If
                        ' As in automatic mode, an empty result on this row leaves the next slot
                        ' unchanged.
                        If Not excelwinarray(reccount) = Nothing Then

                            Try
                                If exceloddsarray(reccount + 1) <= laymarial1 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap1
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarial2 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap2
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarial3 Then

                                    laymarianextstake = (laymariabank3 / 100) * laymariap3
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                    laymariastakearray(reccount + 1) = laymarianextstake
                                Else
                                    If laymariabands Then

                                        If exceloddsarray(reccount + 1) <= laymarial4 Then

                                            laymarianextstake = (laymariabank3 / 100) * laymariap4
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                            laymariastakearray(reccount + 1) = laymarianextstake
                                        Else

                                            If exceloddsarray(reccount + 1) <= laymarial5 Then

                                                laymarianextstake = (laymariabank3 / 100) * laymariap5
                                                laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                                laymariastakearray(reccount + 1) = laymarianextstake
                                            Else


                                                If exceloddsarray(reccount + 1) <= laymarial6 Then

                                                    laymarianextstake = (laymariabank3 / 100) * laymariap6
                                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(reccount + 1))

                                                    laymariastakearray(reccount + 1) = laymarianextstake
                                                Else
                                                    If exceloddsarray(reccount + 1) > laymarial6 Then laymariastakearray(reccount + 1) = 0
                                                End If

                                            End If
                                        End If


                                    Else
                                        If exceloddsarray(reccount + 1) > laymarial3 Then laymariastakearray(reccount + 1) = 0
                                    End If
                                End If

                            Catch
                                laymarianextstake = 0
                            End Try

                        End If
                    End If
                Next
            End If
            If e = 1 Then

                ' When no row is open, -10 is stored in place of a stake.
                If recalc Then laymarianextstake = laymariastakearray(recalcrow) Else laymarianextstake = -10
            Else
                laymarianextstake = -10
            End If
        End If

        ' Basic Lay Ladder adds the losses of the current losing run to a base stake, until a win
        ' or the cutoff ends the run.
        If Not customlayplans.IndexOf("Basic Lay Ladder") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim layladderprofitarray(count2)
            ReDim layladderstakearray(count2)
            ReDim excelcumarray(count2)

            ReDim layladdercumprofitarray(count2)
            ' The base stake is layladderper percent of layladderstart. For example, 1000 at 1
            ' percent gives 10.
            Dim layladdertempnext1 As Single = (layladderstart / 100) * layladderper
            ' layladderrectemp1 is the running total of losses in the current run, kept as a
            ' negative number.
            Dim layladderrectemp1 As Single = 0
            ' layladdercutofftemp counts the losses in the current run, and 0 means no run is
            ' open.
            Dim layladdercutofftemp As Integer = 0
            Dim layladderreccom1 As Boolean = layladderreccom
            If e = 1 Then

                ' Each row first sets its stake from the run state, then settles the bet and
                ' updates the run, and finally previews the next stake.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    ' The ladder stakes the base amount plus the total lost in the current run of
                    ' losses. layladderrectemp1 holds those losses as a negative sum, so it is
                    ' negated. For example, with a base of 10 and one loss of 30, the next stake
                    ' is 40.
                    If layladdercutofftemp = 0 Then
                        layladdertempnext1 = ((layladderstart / 100) * layladderper)
                    Else
                        ' The counter is never negative, so this inner test always passes when the
                        ' counter is not 0.
                        If layladdercutofftemp > 0 Then
                            layladdertempnext1 = ((layladderstart / 100) * layladderper) + (-1 * layladderrectemp1)
                        Else
                        End If
                    End If
                    ' With layladderreccom set, the whole stake, base plus losses, goes through
                    ' recovercommission.
                    If layladderreccom1 Then
                        ' recovercommission receives the full stake, losses included, before
                        ' layminmax and setstake.
                        layladdertempnext1 = recovercommission(layladdertempnext1)
                    Else
                    End If
                    ' These adjustments run before the odds check, so they also run for rows with
                    ' no odds, whose stake is then not stored.
                    layladdertempnext1 = layminmax(layladdertempnext1, exceloddsarray(reccount))
                    layladdertempnext1 = setstake(layladdertempnext1, excelhorsearray(reccount))
                    If exceloddsarray(reccount) > 0 Then

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)


                        If reccount = 0 And Not wtemp = "1" Then
                            Dim layladdertemp As Single = layladdertempnext1
                            excelprofitarray(reccount) = profit(layladdertemp)

                            layladderstakearray(reccount) = layladdertempnext1

                            ' A win on row 0 leaves both the loss total and the counter at 0.
                            layladderrectemp1 = 0
                            layladdercutofftemp = 0

                        ElseIf reccount = 0 And wtemp = "1" Then
                            layladderstakearray(reccount) = layladdertempnext1
                            Dim layladdertemp As Single = -((exceloddsarray(reccount) * layladdertempnext1) - layladdertempnext1)
                            excelprofitarray(reccount) = decplace(layladdertemp)
                            ' Losses add to layladderrectemp1 as negative amounts, and each one
                            ' advances the run counter.
                            layladderrectemp1 = layladderrectemp1 + layladdertemp
                            layladdercutofftemp = layladdercutofftemp + 1
                            ' After layladdercutoff losses in a row, the run counter returns to 0,
                            ' so the next stake drops back to the base.
                            If layladdercutofftemp = layladdercutoff Then
                                layladdercutofftemp = 0
                            End If
                        ElseIf Not wtemp = "1" Then
                            ' A win clears both the loss total and the run counter.
                            Dim layladdertemp As Single = layladdertempnext1
                            excelprofitarray(reccount) = profit(layladdertemp)
                            layladderstakearray(reccount) = layladdertempnext1
                            layladderrectemp1 = 0
                            layladdercutofftemp = 0

                        Else
                            layladderstakearray(reccount) = layladdertempnext1
                            Dim layladdertemp As Single = -((exceloddsarray(reccount) * layladdertempnext1) - layladdertempnext1)
                            excelprofitarray(reccount) = decplace(layladdertemp)
                            layladderrectemp1 = layladderrectemp1 + layladdertemp
                            layladdercutofftemp = layladdercutofftemp + 1
                            ' On later rows, reaching the cutoff also clears the loss total, so
                            ' the next run builds from nothing. For example, with a cutoff of 3
                            ' and a base of 10, the third loss in a row sends the next stake back
                            ' to 10.
                            If layladdercutofftemp = layladdercutoff Then
                                layladdercutofftemp = 0
                                layladderrectemp1 = 0
                            End If
                        End If
                        layladderprofitarray(reccount) = excelprofitarray(reccount)
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layladderstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If
                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        layladdercumprofitarray(reccount) = excelcumarray(reccount)

                        ' The preview applies the same base-plus-losses rule to the state left
                        ' after this row.
                        Dim layladder4 As Single
                        If layladdercutofftemp = 0 Then
                            layladder4 = ((layladderstart / 100) * layladderper)
                        Else
                            If layladdercutofftemp > 0 Then
                                layladder4 = (((layladderstart / 100) * layladderper) + (-1 * layladderrectemp1))
                            End If
                        End If
                        ' The preview skips recovercommission and setstake, and the next row's
                        ' pass recomputes its own stake with both. When there are no odds after
                        ' this row, the Catch applies layminmax with this row's odds.
                        Try
                            layladder4 = layminmax(layladder4, exceloddsarray(reccount + 1))
                        Catch
                            layladder4 = layminmax(layladder4, exceloddsarray(reccount))
                        End Try
                        layladderstakearray(reccount + 1) = layladder4
                        layladdernextstake = layladderstakearray(reccount + 1)
                    Else
                        carrybank(reccount, layladderstart, layladdercumprofitarray)
                    End If

                Next
            End If

            If e = 1 Then
                ' Both branches read stakearray(recalcrow), which is the open row's stake or the
                ' trailing next-bet stake.
                If recalc Then layladdernextstake = layladderstakearray(recalcrow) Else layladdernextstake = layladderstakearray(recalcrow)
            Else
                ' With no data, the next stake comes from the saved ladder settings instead of the
                ' current values.
                layladdernextstake = ((My.Settings.layladderstart / 100) * My.Settings.layladderper)
            End If
        End If

        'lay_kelly
        If Not customlayplans.IndexOf("Lay Kelly") = -1 Then
            ' Lay Kelly sizes each lay from an expected win percentage, the odds and a divisor.
            ReDim excelprofitarray(count2)
            ReDim laykellyprofitarray(count2)
            ReDim laykellystakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laykellycumprofitarray(count2)
            ' laykellybank1 is the running bank used when laykellyfixed is off, and it follows
            ' each priced row's bank.
            Dim laykellybank1 As Single = laykellybank
            If e = 1 Then
                ' Each priced row works out a Kelly fraction from its own odds, applies it to the
                ' fixed or running bank, and settles the bet. The preview then repeats the sizing
                ' for the next odds.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        Dim laykellybet As Single = 0

                        Dim laykellyexpectedtemp As Single = 0
                        ' laykellyexpected is a percentage, so 20 becomes p = 0.2.
                        laykellyexpectedtemp = laykellyexpected / 100
                        ' The Kelly fraction works out to (1 − p × odds) / (odds − 1), then
                        ' divided by laykellydivisor, where p is laykellyexpected / 100. For
                        ' example, p 0.2 at odds 4.0 gives 0.2 / 3 = 0.0667, halved to 0.0333, so
                        ' a bank of 1000 stakes 33.33. The fraction is zero or negative once p
                        ' reaches 1 / odds.
                        laykellybet = 1 - laykellyexpectedtemp - (laykellyexpectedtemp * (exceloddsarray(reccount) - 1))
                        laykellybet = laykellybet / (exceloddsarray(reccount) - 1)
                        ' Because the division is in Single, a laykellydivisor of 0, or odds of
                        ' exactly 1 above, gives infinity or NaN rather than an exception.
                        laykellybet = laykellybet / laykellydivisor
                        Dim laykellybettemp As Single
                        ' With laykellyfixed the fraction is applied to the starting bank every
                        ' time. Otherwise it is applied to the running bank.
                        If laykellyfixed Then
                            laykellybettemp = laykellybet * laykellybank
                            ' With laykellyliab the amount is treated as a liability and divided
                            ' by (odds − 1) to give the stake.
                            If laykellyliab Then
                                ' For example, an amount of 33.33 at odds of 4.0 becomes a stake
                                ' of 11.11 under laykellyliab.
                                laykellybettemp = laykellybettemp / (exceloddsarray(reccount) - 1)
                            End If
                        Else
                            laykellybettemp = laykellybet * laykellybank1
                            If laykellyliab Then
                                laykellybettemp = laykellybettemp / (exceloddsarray(reccount) - 1)
                            End If

                        End If

                        laykellybettemp = layminmax(laykellybettemp, exceloddsarray(reccount))
                        laykellybettemp = setstake(laykellybettemp, excelhorsearray(reccount))

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then


                            ' The zero clamp checks the value after layminmax and setstake have
                            ' run.
                            laykellystakearray(reccount) = laykellybettemp
                            ' A zero or negative Kelly amount is stored as a stake of 0.
                            If laykellystakearray(reccount) <= 0 Then
                                laykellystakearray(reccount) = 0
                            End If
                            Dim laykellytemp As Single = laykellystakearray(reccount)
                            excelprofitarray(reccount) = profit(laykellytemp)

                        ElseIf reccount = 0 And wtemp = "1" Then
                            laykellystakearray(reccount) = laykellybettemp
                            If laykellystakearray(reccount) <= 0 Then
                                laykellystakearray(reccount) = 0
                            End If
                            ' A losing row with a stake of 0 gives a profit of 0.
                            Dim laykellytemp As Single = -((exceloddsarray(reccount) * laykellystakearray(reccount)) - laykellystakearray(reccount))
                            excelprofitarray(reccount) = decplace(laykellytemp)

                        ElseIf Not wtemp = "1" Then

                            laykellystakearray(reccount) = laykellybettemp
                            If laykellystakearray(reccount) <= 0 Then
                                laykellystakearray(reccount) = 0

                            End If
                            Dim laykellytemp As Single = laykellystakearray(reccount)
                            excelprofitarray(reccount) = profit(laykellytemp)

                        Else

                            laykellystakearray(reccount) = laykellybettemp
                            If laykellystakearray(reccount) <= 0 Then
                                laykellystakearray(reccount) = 0

                            End If

                            Dim laykellytemp As Single = -((exceloddsarray(reccount) * laykellystakearray(reccount)) - laykellystakearray(reccount))
                            excelprofitarray(reccount) = decplace(laykellytemp)

                        End If

                        laykellyprofitarray(reccount) = excelprofitarray(reccount)


                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laykellybank
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))

                        End If
                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        laykellycumprofitarray(reccount) = excelcumarray(reccount)
                        ' The running bank follows every priced row's final bank, takemoney
                        ' included. Rows with no odds leave it as it was.
                        laykellybank1 = laykellycumprofitarray(reccount)
                    Else
                        carrybank(reccount, laykellybank, laykellycumprofitarray)
                    End If
                    ' This preview sits outside the odds check, so it also runs after rows with no
                    ' odds, using the running bank as it stands.
                    If Not excelwinarray(reccount) = Nothing Then
                        Try


                            Dim laykellybet As Single = 0

                            Dim laykellyexpectedtemp As Single = 0
                            laykellyexpectedtemp = laykellyexpected / 100
                            laykellybet = 1 - laykellyexpectedtemp - (laykellyexpectedtemp * (exceloddsarray(reccount + 1) - 1))
                            laykellybet = laykellybet / (exceloddsarray(reccount + 1) - 1)
                            laykellybet = laykellybet / laykellydivisor
                            Dim laykellybettemp As Single
                            If laykellyfixed Then
                                laykellybettemp = laykellybet * laykellybank
                                If laykellyliab Then
                                    laykellybettemp = laykellybettemp / (exceloddsarray(reccount + 1) - 1)
                                End If
                            Else
                                laykellybettemp = laykellybet * laykellybank1
                                If laykellyliab Then
                                    laykellybettemp = laykellybettemp / (exceloddsarray(reccount + 1) - 1)
                                End If
                            End If


                            laykellybettemp = layminmax(laykellybettemp, exceloddsarray(reccount + 1))
                            laykellystakearray(reccount + 1) = laykellybettemp

                            If laykellystakearray(reccount + 1) <= 0 Then
                                laykellystakearray(reccount + 1) = 0
                            End If
                        Catch
                        End Try
                    End If
                Next
            End If

            If e = 1 Then
                ' When no row is open, -10 is stored in place of a stake.
                If recalc Then laykellynextstake = laykellystakearray(recalcrow) Else laykellynextstake = -10
            Else
                laykellynextstake = -10
            End If
        End If

        '1-4 lay
        If Not customlayplans.IndexOf("Lay 1-4") = -1 Then
            ' Lay 1-4 multiplies a base stake by a count from 1 to 4 while it recovers a deficit.
            ReDim excelprofitarray(count2)
            ReDim lay14profitarray(count2)
            ReDim lay14stakearray(count2)
            ReDim excelcumarray(count2)

            ReDim lay14cumprofitarray(count2)
            ' lay14startbank1 is the bank the base stake is taken from. It moves only while no
            ' deficit is open.
            Dim lay14startbank1 As Single = lay14start
            Dim lay14newstartbank1 As Single = 1
            ' count is the stake multiplier. It grows by 1 per loss up to 4 and returns to 1 once
            ' the deficit is cleared.
            Dim count As Integer = 1
            ' lay14recbank is the open deficit. As an unassigned Single it starts at 0, which
            ' means no deficit.
            Dim lay14recbank As Single
            If e = 1 Then
                ' Each priced row stakes from the multiplier and the deficit, settles the bet, and
                ' updates both. The base bank and the preview then follow for every row.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        If reccount = 0 Then lay14newstartbank1 = lay14startbank1 / 100 * lay14per
                        ' While lay14recbank is in deficit, the stake is count times the base
                        ' percentage of the bank. For example, a base of 10 becomes 20 after one
                        ' loss and is capped at 40 after three or more.
                        If lay14recbank < 0 Then
                            lay14newstartbank1 = count * (lay14startbank1 / 100 * lay14per)
                        Else
                            lay14newstartbank1 = (lay14startbank1 / 100 * lay14per)
                        End If
                        lay14newstartbank1 = layminmax(lay14newstartbank1, exceloddsarray(reccount))

                        lay14newstartbank1 = setstake(lay14newstartbank1, excelhorsearray(reccount))


                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then
                            Dim lay14temp As Single = lay14newstartbank1
                            excelprofitarray(reccount) = profit(lay14temp)
                            ' A win keeps the multiplier as it is until the deficit has been fully
                            ' cleared below.
                            count = count

                            ' While in deficit, a win's profit is added to lay14recbank, which
                            ' moves it toward zero.
                            If lay14recbank > 0 Then
                                lay14recbank = 0
                            Else
                                ' When there was no deficit, this makes lay14recbank positive, and
                                ' the check below returns it to 0.
                                lay14recbank = profit(lay14temp) + lay14recbank
                            End If

                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim lay14temp As Single = -((exceloddsarray(reccount) * lay14newstartbank1) - lay14newstartbank1)
                            excelprofitarray(reccount) = decplace(lay14temp)
                            ' Each loss raises the multiplier, but never above 4, and adds the
                            ' loss to the deficit.
                            If count < 4 Then
                                count = count + 1
                            Else
                            End If
                            ' The rounded loss is added, which matches the figure stored as this
                            ' row's profit.
                            lay14recbank = decplace(lay14temp) + lay14recbank
                        ElseIf Not wtemp = "1" Then
                            Dim lay14temp As Single = lay14newstartbank1
                            excelprofitarray(reccount) = profit(lay14temp)
                            count = count

                            If lay14recbank > 0 Then
                                lay14recbank = 0
                            Else
                                lay14recbank = profit(lay14temp) + lay14recbank
                            End If


                        Else
                            Dim lay14temp As Single = -((exceloddsarray(reccount) * lay14newstartbank1) - lay14newstartbank1)
                            excelprofitarray(reccount) = decplace(lay14temp)
                            If count < 4 Then
                                count = count + 1
                            Else
                            End If
                            lay14recbank = decplace(lay14temp) + lay14recbank
                        End If

                        ' When wins have brought lay14recbank back to zero or above, the deficit
                        ' is cleared and the multiplier returns to 1. So lay14recbank only ever
                        ' carries a negative amount into the next row.
                        If lay14recbank >= 0 Then
                            lay14recbank = 0
                            count = 1
                        Else

                        End If




                        lay14profitarray(reccount) = excelprofitarray(reccount)

                        ' The stored stake is the one after layminmax and setstake.
                        lay14stakearray(reccount) = lay14newstartbank1

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + lay14start
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        lay14cumprofitarray(reccount) = excelcumarray(reccount)
                    Else
                        carrybank(reccount, lay14start, lay14cumprofitarray)
                    End If
                    ' The base bank only moves when there is no deficit. With lay14lastbet it
                    ' moves only on rows marked "<LB>"; without it, it moves on every row after
                    ' the first.
                    If (lay14recbank < 0) Then
                        lay14startbank1 = lay14startbank1

                    Else
                        ' Row 0 never re-bases, so the first base always comes from lay14start.
                        If (lay14lastbet) And reccount > 0 Then
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                lay14startbank1 = lay14cumprofitarray(reccount)
                            Else
                                lay14startbank1 = lay14startbank1
                            End If
                        Else
                            If reccount > 0 Then
                                lay14startbank1 = lay14cumprofitarray(reccount)
                            Else
                                lay14startbank1 = lay14startbank1
                            End If
                        End If
                    End If
                    ' The preview uses the multiplier while in deficit and the plain base
                    ' otherwise. When there are no odds after this row, it rounds to 2 places
                    ' instead of calling layminmax.
                    If (lay14recbank < 0) Then
                        ' The preview uses the multiplier already raised by this row's loss. For
                        ' example, after a first loss on a base of 10, it stores 20.
                        lay14nextstake = count * (lay14startbank1 / 100 * lay14per)
                        Try
                            lay14nextstake = layminmax(lay14nextstake, exceloddsarray(reccount + 1))
                        Catch
                            lay14nextstake = Math.Round(lay14nextstake, 2)
                        End Try
                        ' This preview runs for every row, priced or not.
                        lay14stakearray(reccount + 1) = lay14nextstake
                    Else
                        lay14nextstake = (lay14startbank1 / 100 * lay14per)
                        Try
                            lay14nextstake = layminmax(lay14nextstake, exceloddsarray(reccount + 1))
                        Catch
                            lay14nextstake = Math.Round(lay14nextstake, 2)
                        End Try
                        lay14stakearray(reccount + 1) = lay14nextstake
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then lay14nextstake = lay14stakearray(recalcrow) Else lay14nextstake = lay14stakearray(recalcrow)
            Else
                lay14nextstake = ((My.Settings.lay14start / 100) * My.Settings.lay14per)
            End If
        End If


        ' Lay HiPro86 SP4 stakes a bank percentage and, after a loss, adds a quarter of that
        ' liability to each of the next stakes for up to four bets.
        If Not customlayplans.IndexOf("Lay HiPro86 SP4") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim layhiproprofitarray(count2)
            ReDim layhiprostakearray(count2)
            ReDim excelcumarray(count2)

            ReDim layhiprocumprofitarray(count2)
            ' These two flags with their counters track the recovery state. With both flags False,
            ' the plain bank percentage is staked.
            Dim layhiprodidwin1 As Boolean = False
            Dim layhiprodidloose1 As Boolean = False
            ' layhipronextstake1 is the stake for the current row, while layhipronextstake is the
            ' preview for the next one.
            Dim layhipronextstake1 As Single
            ' lay86temp is the bank used with layhiprolastbet. It is seeded on row 0 and re-based
            ' only on rows that follow a "<LB>" mark.
            Dim lay86temp As Single
            ' lay86looseamount1 holds the stake that was lost, and lay86winamount1 holds a quarter
            ' of that loss as a negative number. Together they fix the recovery stake.
            Dim lay86looseamount1 As Single
            Dim lay86winamount1 As Single
            ' lay86winloosecount2 counts rows in the first recovery state and lay86winloosecount1
            ' counts rows in the second. Four rows in either state end recovery.
            Dim lay86winloosecount1 As Integer
            Dim lay86winloosecount2 As Integer
            If e = 1 Then

                ' Each row first picks its stake from the state flags, then applies any "<LB>"
                ' override, then settles the bet and updates the state for the next row.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        ' With both flags clear, the stake is layhipropercent of the previous
                        ' row's bank. With layhiprolastbet set, lay86temp is used instead, and it
                        ' only changes on rows marked "<LB>".
                        If layhiprodidwin1 = False And layhiprodidloose1 = False Then


                            lay86winloosecount2 = 0
                            lay86winloosecount1 = 0

                            If Not layhiprolastbet Then
                                ' Without layhiprolastbet, row 0 stakes from the starting bank and
                                ' later rows stake from the previous row's bank.
                                If reccount = 0 Then
                                    Dim layhiprostartbank1 As Single = layhiprostartbank
                                    layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                Else
                                    Dim tempoo1 As Single = layhiprocumprofitarray(reccount - 1)
                                    layhipronextstake1 = tempoo1 / 100 * layhipropercent
                                End If
                            Else
                                If reccount = 0 Then
                                    Dim layhiprostartbank1 As Single = layhiprostartbank
                                    lay86temp = layhiprostartbank
                                    layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                Else
                                    Dim lay86temp1 As Single = lay86temp
                                    layhipronextstake1 = lay86temp / 100 * layhipropercent
                                End If
                            End If
                        End If


                        ' Once lay86winloosecount2 reaches 4, recovery ends and the stake goes
                        ' back to the bank percentage. Until then each row adds 1 to the counter.
                        If layhiprodidwin1 Then
                            If lay86winloosecount2 = 4 Then
                                If Not layhiprolastbet Then
                                    If reccount = 0 Then
                                        Dim layhiprostartbank1 As Single = layhiprostartbank
                                        layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                    Else
                                        Dim tempoo1 As Single = layhiprocumprofitarray(reccount - 1)
                                        layhipronextstake1 = tempoo1 / 100 * layhipropercent
                                    End If
                                Else
                                    If reccount = 0 Then
                                        Dim layhiprostartbank1 As Single = layhiprostartbank
                                        lay86temp = layhiprostartbank
                                        layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                    Else
                                        Dim lay86temp1 As Single = lay86temp
                                        layhipronextstake1 = lay86temp / 100 * layhipropercent
                                    End If
                                End If

                                ' Ending recovery clears both flags and the counter, so the next
                                ' row starts from the plain percentage block above.
                                layhiprodidwin1 = False
                                layhiprodidloose1 = False
                                lay86winloosecount2 = 0

                            Else
                                lay86winloosecount2 = lay86winloosecount2 + 1

                                ' While recovering, the stake is the last stake plus a quarter of
                                ' the last liability, because lay86winamount1 holds that loss
                                ' divided by 4, as a negative number. For example, a stake of 10
                                ' lost at 5.0 costs 40, so lay86winamount1 is -10 and the next
                                ' stake is 10 + 10 = 20.
                                layhipronextstake1 = -1 * lay86winamount1 + lay86looseamount1
                            End If
                        End If

                        If layhiprodidloose1 Then
                            ' In the second recovery state, either counter reaching 4 ends
                            ' recovery and resets both counters.
                            If lay86winloosecount2 = 4 Or lay86winloosecount1 = 4 Then
                                lay86winloosecount2 = 0
                                lay86winloosecount1 = 0
                                If Not layhiprolastbet Then
                                    If reccount = 0 Then
                                        Dim layhiprostartbank1 As Single = layhiprostartbank
                                        layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                    Else
                                        Dim tempoo1 As Single = layhiprocumprofitarray(reccount - 1)
                                        layhipronextstake1 = tempoo1 / 100 * layhipropercent
                                    End If
                                Else
                                    If reccount = 0 Then
                                        Dim layhiprostartbank1 As Single = layhiprostartbank
                                        lay86temp = layhiprostartbank
                                        layhipronextstake1 = layhiprostartbank1 / 100 * layhipropercent
                                    Else
                                        Dim lay86temp1 As Single = lay86temp
                                        layhipronextstake1 = lay86temp / 100 * layhipropercent
                                    End If
                                End If
                                layhiprodidwin1 = False
                                layhiprodidloose1 = False
                            Else
                                lay86winloosecount1 = lay86winloosecount1 + 1

                                layhipronextstake1 = -1 * lay86winamount1 + lay86looseamount1

                            End If
                        End If

                        ' With layhiprolastbet, a previous row marked "<LB>" cancels any recovery
                        ' and re-bases lay86temp on that row's bank.
                        If layhiprolastbet Then
                            If reccount > 0 Then
                                firststring = excelhorsearray(reccount - 1)
                                secondstring = "<LB>"
                                position = InStr(firststring, secondstring)

                                If position > 0 Then
                                    lay86winloosecount2 = 0
                                    lay86winloosecount1 = 0
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                    ' A "<LB>" on the previous row also replaces any recovery
                                    ' stake chosen above with the plain percentage of that row's
                                    ' bank.
                                    Dim tempoo1 As Single = layhiprocumprofitarray(reccount - 1)
                                    layhipronextstake1 = tempoo1 / 100 * layhipropercent
                                    lay86temp = tempoo1
                                Else

                                End If
                            Else

                            End If
                        End If

                        ' Both adjustments apply to whichever stake the state blocks chose.
                        layhipronextstake1 = layminmax(layhipronextstake1, exceloddsarray(reccount))
                        layhipronextstake1 = setstake(layhipronextstake1, excelhorsearray(reccount))


                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then
                            Dim layhiprotemp As Single = layhipronextstake1
                            excelprofitarray(reccount) = profit(layhiprotemp)

                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim layhiprotemp As Single = -((exceloddsarray(reccount) * layhipronextstake1) - layhipronextstake1)
                            excelprofitarray(reccount) = decplace(layhiprotemp)
                            If layhiprodidwin1 Then
                                layhiprodidwin1 = False
                                layhiprodidloose1 = True
                                If lay86winloosecount1 > 0 Then
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                Else
                                    ' A quarter of this liability and the stake are kept, and they
                                    ' drive the recovery stakes that follow.
                                    lay86winamount1 = layhiprotemp / 4
                                    lay86looseamount1 = layhipronextstake1
                                End If
                            End If
                            ' From the clean state a loss starts recovery. The first flag is set,
                            ' and the amounts are recorded for the rows that follow.
                            If layhiprodidwin1 = False And layhiprodidloose1 = False Then


                                layhiprodidwin1 = True
                                ' On row 0 both counters are 0, so this branch always records the
                                ' amounts.
                                If lay86winloosecount2 = 3 Then
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                Else
                                    lay86winamount1 = layhiprotemp / 4
                                    lay86looseamount1 = layhipronextstake1
                                End If
                            End If
                        ElseIf Not wtemp = "1" Then
                            Dim layhiprotemp As Single = layhipronextstake1
                            excelprofitarray(reccount) = profit(layhiprotemp)

                        Else
                            Dim layhiprotemp As Single = -((exceloddsarray(reccount) * layhipronextstake1) - layhipronextstake1)
                            excelprofitarray(reccount) = decplace(layhiprotemp)
                            ' On later rows, a loss during the first recovery state moves to the
                            ' second state with a new quarter liability, while lay86looseamount1
                            ' keeps the stake from the loss that started recovery. If
                            ' lay86winloosecount1 is above 0, both flags clear instead, and the
                            ' block below starts a fresh recovery.
                            If layhiprodidwin1 Then
                                layhiprodidwin1 = False
                                layhiprodidloose1 = True
                                If lay86winloosecount1 > 0 Then
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                Else
                                    lay86winamount1 = layhiprotemp / 4

                                End If
                            End If

                            If layhiprodidwin1 = False And layhiprodidloose1 = False Then


                                layhiprodidwin1 = True
                                If lay86winloosecount2 = 4 Then
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                Else
                                    lay86winamount1 = layhiprotemp / 4
                                    lay86looseamount1 = layhipronextstake1
                                End If


                            End If

                            ' A loss while already in the second state, after its counter has
                            ' moved, clears both flags. Recovery then ends without a new one
                            ' starting.
                            If layhiprodidloose1 Then
                                If lay86winloosecount1 > 0 Then
                                    lay86winloosecount1 = 0
                                    layhiprodidwin1 = False
                                    layhiprodidloose1 = False
                                End If
                            End If
                        End If
                        layhiproprofitarray(reccount) = excelprofitarray(reccount)

                        ' The stored stake is the one after layminmax and setstake.
                        layhiprostakearray(reccount) = layhipronextstake1
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layhiprostartbank
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        layhiprocumprofitarray(reccount) = excelcumarray(reccount)

                    Else
                        carrybank(reccount, layhiprostartbank, layhiprocumprofitarray)
                    End If
                    ' The preview follows the same three states, so the next stake matches what
                    ' the next pass will stake.
                    If layhiprodidwin1 = False And layhiprodidloose1 = False Then
                        If Not layhiprolastbet Then
                            ' This preview sits outside the odds check. After a row with no odds,
                            ' it reads layhiprocumprofitarray for that row as it stands after
                            ' carrybank.
                            layhipronextstake = (layhiprocumprofitarray(reccount) / 100) * layhipropercent
                        Else
                            layhipronextstake = (lay86temp / 100) * layhipropercent
                        End If

                    End If
                    If layhiprodidwin1 Then
                        If lay86winloosecount2 = 4 Then
                            If Not layhiprolastbet Then
                                layhipronextstake = (layhiprocumprofitarray(reccount) / 100) * layhipropercent
                            Else
                                layhipronextstake = (lay86temp / 100) * layhipropercent
                            End If
                        Else
                            layhipronextstake = -1 * lay86winamount1 + lay86looseamount1
                        End If
                    End If
                    If layhiprodidloose1 Then
                        If lay86winloosecount2 = 4 Or lay86winloosecount1 = 4 Then
                            If Not layhiprolastbet Then
                                layhipronextstake = (layhiprocumprofitarray(reccount) / 100) * layhipropercent
                            Else
                                layhipronextstake = (lay86temp / 100) * layhipropercent
                            End If
                        Else
                            layhipronextstake = -1 * lay86winamount1 + lay86looseamount1
                        End If
                    End If
                    If layhiprolastbet Then
                        firststring = excelhorsearray(reccount)
                        secondstring = "<LB>"
                        position = InStr(firststring, secondstring)

                        If position > 0 Then
                            ' A "<LB>" mark on this row overrides the preview with the plain
                            ' percentage of this row's bank, which is what the next pass will
                            ' stake.
                            layhipronextstake = (layhiprocumprofitarray(reccount) / 100) * layhipropercent
                        Else
                        End If
                    Else
                    End If
                    ' When there are no odds after this row, the preview is passed through
                    ' decplace instead of layminmax.
                    Try
                        layhipronextstake = layminmax(layhipronextstake, exceloddsarray(reccount + 1))
                        layhiprostakearray(reccount + 1) = layhipronextstake
                    Catch
                        layhipronextstake = decplace(layhipronextstake)
                        layhiprostakearray(reccount + 1) = layhipronextstake
                    End Try
                Next
            End If
            If e = 1 Then
                If recalc Then layhipronextstake = layhiprostakearray(recalcrow) Else layhipronextstake = layhiprostakearray(recalcrow)
            Else
                ' With no data, the next stake is hipro4 percent of hipro3 from the saved
                ' settings.
                layhipronextstake = (My.Settings.hipro3 / 100) * My.Settings.hipro4
            End If
        End If


        'lay pecenentage

        If Not customlayplans.IndexOf("Lay % Recovery") = -1 Then
            ' Lay % Recovery spreads the losses of a losing run over a set number of later bets,
            ' on top of or instead of the base stake.
            ReDim excelprofitarray(count2)

            ReDim layperrecprofitarray(count2)
            ReDim layperrecstakearray(count2)

            ReDim excelcumarray(count2)
            ReDim layperreccumprofitarray(count2)
            If e = 1 Then
                ' Working copies keep the configured values unchanged while the loop moves its own
                ' state.
                Dim layperrecbets1 As Integer = layperrecbets
                Dim layperrecstart1 As Single = layperrecstart
                Dim layperrecpercent1 As Single = layperrecpercent
                ' layperreclosscount1 counts the losses since the last clear, and 0 means base
                ' staking.
                Dim layperreclosscount1 As Integer = 0
                Dim layperrecamount1 As Integer = layperrecamount
                ' layperrectemprec1 is the running deficit. Losses add negative amounts and
                ' recovery wins add their stakes.
                Dim layperrectemprec1 As Single = 0
                ' layperrectempbetcounter1 counts recovery wins, and 0 means the next recovery
                ' stake must be worked out afresh.
                Dim layperrectempbetcounter1 As Integer = 0
                Dim layperreccom1 As Boolean = layperreccom
                Dim layperrecinitialstake1 As Boolean = layperrecinitialstake
                ' The base stake is kept here so it can be added on top of recovery stakes.
                Dim layperrecinitialstakeamount As Single = 0
                Dim layperreclastloss As Single = 0
                Dim layperrectemp1 As Single
                ' Each priced row takes the base stake when no loss is pending and otherwise a
                ' recovery stake, then settles the bet and updates the deficit and counters.
                For reccount As Integer = 0 To UBound(excelwinarray)


                    If exceloddsarray(reccount) > 0 Then
                        ' With no losses pending, the stake is layperrecpercent1 of
                        ' layperrecstart1. That base is also kept so it can be added to recovery
                        ' stakes.
                        If reccount = 0 Then
                            ' For example, a start of 1000 at 1 percent gives a base of 10.
                            layperrectemp1 = layperrecstart1 / 100 * layperrecpercent1
                            layperrecinitialstakeamount = layperrectemp1
                        Else
                            If layperreclosscount1 = 0 Then
                                layperrectemp1 = layperrecstart1 / 100 * layperrecpercent1
                                layperrecinitialstakeamount = layperrectemp1
                            Else
                                ' A nonzero bet counter means a recovery stake is already running,
                                ' so the same stake is repeated.
                                If layperrectempbetcounter1 <> 0 Then
                                    ' The repeated stake is the previous row's value after
                                    ' layminmax and setstake, so those adjustments are already
                                    ' built into it.
                                    layperrectemp1 = layperrectemp1
                                Else
                                    ' The recovery stake spreads layperrecamount1 percent of the
                                    ' current deficit over layperrecbets1 bets. For example, a
                                    ' deficit of -40 with amount 100 and 4 bets gives 40 / 4 = 10
                                    ' per bet. That same stake is repeated while
                                    ' layperrectempbetcounter1 is nonzero.
                                    layperrectemp1 = (((layperrectemprec1 * -1) / 100) * layperrecamount1) / layperrecbets1
                                    ' With layperrecinitialstake set, the base stake is added on
                                    ' top of the recovery stake.
                                    If layperrecinitialstake1 Then
                                        layperrectemp1 = layperrectemp1 + layperrecinitialstakeamount
                                    End If
                                    If layperreccom1 Then
                                        If comswitch Then
                                            ' The commission charge is com percent of the stake,
                                            ' plus com percent of that charge again. For example,
                                            ' a stake of 10 with com 5 gives 0.5 + 0.025, so the
                                            ' stake becomes 10.525. Nothing is added unless both
                                            ' layperreccom and comswitch are set.
                                            Dim layperrectempcomcharge As Single = layperrectemp1 / 100 * com
                                            layperrectempcomcharge = layperrectempcomcharge + (layperrectempcomcharge / 100 * com)
                                            layperrectemp1 = layperrectemp1 + layperrectempcomcharge
                                        Else
                                        End If

                                    Else
                                    End If
                                End If
                            End If
                        End If
                        layperrectemp1 = layminmax(layperrectemp1, exceloddsarray(reccount))
                        layperrectemp1 = setstake(layperrectemp1, excelhorsearray(reccount))
                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then
                            Dim layperrectemp2 As Single = layperrectemp1
                            ' A win on row 0 clears all recovery state, since no loss was pending.
                            excelprofitarray(reccount) = profit(layperrectemp2)
                            layperreclosscount1 = 0
                            layperrectempbetcounter1 = 0
                            layperrectemprec1 = 0
                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim layperrectemp2 As Single = -((exceloddsarray(reccount) * layperrectemp1) - layperrectemp1)
                            excelprofitarray(reccount) = decplace(layperrectemp2)
                            ' Every loss deepens the deficit and restarts the recovery bet count.
                            ' The next priced row then works out a fresh recovery stake from the
                            ' larger deficit.
                            layperreclastloss = excelprofitarray(reccount) * -1
                            layperrectemprec1 = layperrectemprec1 + layperrectemp2
                            layperreclosscount1 = layperreclosscount1 + 1
                            layperrectempbetcounter1 = 0
                            ' Once the number of losses reaches layperreccycle, the deficit is
                            ' dropped and staking returns to the base.
                            If layperreclosscount1 = layperreccycle Then
                                layperreclosscount1 = 0
                                layperrectempbetcounter1 = 0
                                layperrectemprec1 = 0
                            End If
                        ElseIf Not wtemp = "1" Then
                            Dim layperrectemp2 As Single = layperrectemp1
                            excelprofitarray(reccount) = profit(layperrectemp2)

                            ' A win adds its stake, not the value returned by profit, to the
                            ' deficit.
                            layperrectemprec1 = layperrectemprec1 + layperrectemp1
                            If layperreclosscount1 <> 0 Then

                                ' After layperrecbets recovery wins, the deficit, bet counter and
                                ' loss count are all cleared.
                                If layperrectempbetcounter1 + 1 < layperrecbets Then
                                    layperrectempbetcounter1 = layperrectempbetcounter1 + 1
                                    layperreclosscount1 = layperreclosscount1
                                Else
                                    layperrectemprec1 = 0
                                    layperrectempbetcounter1 = 0
                                    layperreclosscount1 = 0
                                End If
                            Else
                                ' A win with no losses pending clears the deficit that the stake
                                ' was just added to.
                                layperrectemprec1 = 0
                                layperrectempbetcounter1 = 0
                                layperreclosscount1 = 0
                            End If

                        Else
                            ' On later rows a loss follows the same rules as on row 0.
                            Dim layperrectemp2 As Single = -((exceloddsarray(reccount) * layperrectemp1) - layperrectemp1)
                            excelprofitarray(reccount) = decplace(layperrectemp2)
                            layperreclastloss = excelprofitarray(reccount) * -1
                            layperrectemprec1 = layperrectemprec1 + layperrectemp2
                            layperreclosscount1 = layperreclosscount1 + 1
                            layperrectempbetcounter1 = 0
                            If layperreclosscount1 = layperreccycle Then
                                layperreclosscount1 = 0
                                layperrectempbetcounter1 = 0
                                layperrectemprec1 = 0
                            End If
                        End If


                        layperrecprofitarray(reccount) = excelprofitarray(reccount)

                        ' The stored stake is the one after layminmax and setstake.
                        layperrecstakearray(reccount) = layperrectemp1
                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layperrecstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        layperreccumprofitarray(reccount) = excelcumarray(reccount)

                        ' With layperreclink set, the base bank follows the running bank, but only
                        ' when no recovery is in progress.
                        If layperrectempbetcounter1 = 0 And layperreclosscount1 = 0 Then
                            If layperreclink Then
                                layperrecstart1 = layperreccumprofitarray(reccount)
                            Else
                                layperrecstart1 = layperrecstart1
                            End If
                        End If
                    Else
                        carrybank(reccount, layperrecstart, layperreccumprofitarray)
                    End If
                    ' The preview follows the same base and recovery rules for the bet after this
                    ' row.
                    If layperreclosscount1 = 0 Then
                        ' This preview runs for every row, priced or not, using the state left
                        ' after this row.
                        layperrecnextstake = layperrecstart1 / 100 * layperrecpercent1
                    Else
                        If layperrectempbetcounter1 <> 0 Then
                            ' During recovery the preview repeats the current recovery stake.
                            layperrecnextstake = layperrectemp1
                        Else
                            layperrecnextstake = (((layperrectemprec1 * -1) / 100) * layperrecamount1) / layperrecbets1
                            If layperrecinitialstake1 Then
                                layperrecnextstake = layperrecnextstake + layperrecinitialstakeamount
                            End If
                            If layperreccom1 Then
                                If comswitch Then
                                    Dim layperrectempcomcharge2 As Single = layperrecnextstake / 100 * com
                                    layperrectempcomcharge2 = layperrectempcomcharge2 + (layperrectempcomcharge2 / 100 * com)
                                    layperrecnextstake = layperrecnextstake + layperrectempcomcharge2
                                Else
                                End If

                            Else
                            End If
                        End If
                    End If

                    Try
                        layperrecnextstake = layminmax(layperrecnextstake, exceloddsarray(reccount + 1))
                    Catch
                        ' When there are no odds after this row, layminmax uses this row's odds
                        ' instead.
                        layperrecnextstake = layminmax(layperrecnextstake, exceloddsarray(reccount))
                    End Try

                    layperrecstakearray(reccount + 1) = layperrecnextstake

                Next
            End If
            If e = 1 Then
                If recalc Then layperrecnextstake = layperrecstakearray(recalcrow) Else layperrecnextstake = layperrecstakearray(recalcrow)
            Else
                ' With no data, the next stake is perrecpercent percent of perrecstart from the
                ' saved settings.
                layperrecnextstake = (My.Settings.perrecstart / 100) * My.Settings.perrecpercent
            End If
        End If

        ' Lay Labouchere works through a list of whole-number units. It stakes the first plus the
        ' last entry, and the list changes with each result.
        If Not customlayplans.IndexOf("Lay Labouchere") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim laylaboprofitarray(count2)
            ReDim laylabostakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laylabocumprofitarray(count2)
            ' CInt rounds to the nearest whole number, and a value exactly halfway goes to the
            ' even neighbour. So the list bounds are always integers.
            Dim laylabtempstake As Integer = CInt(laylabostakevalue)
            Dim laylabtemphighstake As Integer = CInt(laylabohighstakevalue)
            Dim laylabtempdiff As Integer = laylabtemphighstake - laylabtempstake
            Dim laylabtempadd As Integer
            ' The list holds every integer from the low value to the high value inclusive, so the
            ' high value must not be below the low one. For example, 2 and 5 give [2,3,4,5].
            Dim laylabtemplist((laylabtempdiff)) As Integer
            laylabtempadd = laylabtempstake

            ' The starting list is filled with consecutive integers from the low value upward,
            ' counted with i.
            For i = 0 To laylabtempdiff

                laylabtemplist(i) = laylabtempadd

                laylabtempadd = laylabtempadd + 1

            Next
            ' laylabtempstake3 holds the rounded stake that a loss appends, or a win appends in
            ' reverse mode.
            Dim laylabtempstake3 As Integer
            If e = 1 Then

                ' Each priced row stakes the first entry plus the last, settles the bet, and then
                ' changes the list according to the result.
                For reccount As Integer = 0 To UBound(excelwinarray)

                    If exceloddsarray(reccount) > 0 Then

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        Dim ubound_laylab As Integer
                        ubound_laylab = UBound(laylabtemplist)
                        Dim laylabtemp As Single
                        ' Labouchere stakes the first entry plus the last entry, or the only entry
                        ' when one is left. For example, [2,3,4,5] stakes 7.
                        If ubound_laylab = 0 Then
                            laylabtemp = laylabtemplist(0)
                        Else
                            laylabtemp = laylabtemplist(0) + laylabtemplist(ubound_laylab)
                        End If
                        laylabtemp = layminmax(laylabtemp, exceloddsarray(reccount))
                        laylabtemp = setstake(laylabtemp, excelhorsearray(reccount))

                        ' The stake after layminmax and setstake is rounded with CInt before it is
                        ' appended. So the list only ever holds whole numbers.
                        laylabtempstake3 = CInt(laylabtemp)

                        If reccount = 0 And Not wtemp = "1" Then
                            Dim profittemp7 As Single = laylabtemp
                            excelprofitarray(reccount) = profit(profittemp7)
                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim profittemp9 As Single = -((exceloddsarray(reccount) * laylabtemp) - laylabtemp)
                            excelprofitarray(reccount) = decplace(profittemp9)
                        ElseIf Not wtemp = "1" Then
                            Dim profittemp8 As Single = laylabtemp
                            excelprofitarray(reccount) = profit(profittemp8)
                        Else
                            Dim profittemp9 As Single = -((exceloddsarray(reccount) * laylabtemp) - laylabtemp)
                            excelprofitarray(reccount) = decplace(profittemp9)
                        End If

                        laylaboprofitarray(reccount) = excelprofitarray(reccount)

                        ' The stored stake goes through layminmax again. The profit above used the
                        ' value before that second call.
                        laylabostakearray(reccount) = layminmax(laylabtemp, exceloddsarray(reccount))

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laylabstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))

                        laylabocumprofitarray(reccount) = excelcumarray(reccount)
                    Else
                        carrybank(reccount, laylabstart, laylabocumprofitarray)
                    End If
                    Dim laylabtempcount As Integer = 0
                    ' In normal mode a win removes both ends of the list and a loss appends the
                    ' stake just used.
                    If Not laylabreverse And exceloddsarray(reccount) > 0 Then
                        If Not wtemp = "1" Then
                            ' UBound minus LBound is one less than the list length, so for
                            ' [2,3,4,5] it is 3.
                            laylabtempcount = UBound(laylabtemplist) - LBound(laylabtemplist)
                            ' A span of 0 or 1 means only one or two entries remain, and removing
                            ' both ends would empty the list. So the list is refilled from
                            ' laylabtempstake to laylabtemphighstake instead.
                            If laylabtempcount = 0 Or laylabtempcount = 1 Then
                                ' The refill rebuilds the full starting range, the same list the
                                ' plan began with.
                                ReDim laylabtemplist(laylabtempdiff)
                                Dim counter57 As Integer = laylabtempstake
                                For laylabi As Integer = 0 To laylabtempdiff
                                    laylabtemplist(laylabi) = counter57
                                    counter57 = counter57 + 1
                                Next
                            Else
                                ' Removal marks the first and last entries with Nothing, which is
                                ' 0 for Integer, and then copies every non-zero entry into a list
                                ' two shorter. This relies on no other entry being 0. For example,
                                ' [2,3,4,5,7] becomes [3,4,5].
                                laylabtemplist(0) = Nothing
                                laylabtemplist(laylabtempcount) = Nothing
                                ' For a list of n entries the span is n − 1, so this short list
                                ' has upper bound n − 3, which is n − 2 slots, two fewer than
                                ' before.
                                Dim laylabshortlist((laylabtempcount - 2)) As Integer
                                Dim laylabshortcount As Integer = 0
                                For laylabi As Integer = 0 To UBound(laylabtemplist)
                                    If Not laylabtemplist(laylabi) = Nothing Then
                                        laylabshortlist(laylabshortcount) = laylabtemplist(laylabi)
                                        laylabshortcount = laylabshortcount + 1
                                    End If
                                Next
                                ReDim laylabtemplist(laylabshortlist.Length - 1)

                                laylabshortlist.CopyTo(laylabtemplist, 0)
                            End If
                        End If
                        ' A loss appends the last stake. For example, [2,3,4,5] after losing 7
                        ' becomes [2,3,4,5,7].
                        If wtemp = "1" Then
                            laylabtempcount = UBound(laylabtemplist) - LBound(laylabtemplist)
                            ' ReDim Preserve keeps the existing entries and adds one slot at the
                            ' end, which then receives the stake.
                            ReDim Preserve laylabtemplist(laylabtempcount + 1)
                            laylabtemplist((laylabtempcount + 1)) = laylabtempstake3
                        End If
                    End If

                    ' Reverse mode swaps the two rules: a loss removes both ends and a win appends
                    ' the stake.
                    If laylabreverse And exceloddsarray(reccount) > 0 Then

                        If wtemp = "1" Then
                            laylabtempcount = UBound(laylabtemplist) - LBound(laylabtemplist)
                            If laylabtempcount = 0 Or laylabtempcount = 1 Then
                                ReDim laylabtemplist(laylabtempdiff)
                                Dim counter57 As Integer = laylabtempstake
                                For laylabi As Integer = 0 To laylabtempdiff
                                    laylabtemplist(laylabi) = counter57
                                    counter57 = counter57 + 1
                                Next
                            Else
                                laylabtemplist(0) = Nothing
                                laylabtemplist(laylabtempcount) = Nothing
                                Dim laylabshortlist((laylabtempcount - 2)) As Integer
                                Dim laylabshortcount As Integer = 0
                                For laylabi As Integer = 0 To UBound(laylabtemplist)
                                    If Not laylabtemplist(laylabi) = Nothing Then
                                        laylabshortlist(laylabshortcount) = laylabtemplist(laylabi)
                                        laylabshortcount = laylabshortcount + 1
                                    End If
                                Next
                                ReDim laylabtemplist(laylabshortlist.Length - 1)

                                laylabshortlist.CopyTo(laylabtemplist, 0)
                            End If
                        End If
                        If Not wtemp = "1" Then
                            laylabtempcount = UBound(laylabtemplist) - LBound(laylabtemplist)

                            ReDim Preserve laylabtemplist(laylabtempcount + 1)
                            laylabtemplist((laylabtempcount + 1)) = laylabtempstake3
                        End If

                    End If

                    Dim ubound_laylab2 As Integer
                    ' The list is read again after this row's change. On rows with no odds, the
                    ' list was not changed.
                    ubound_laylab2 = UBound(laylabtemplist)

                    Dim laylabtemp4 As Single

                    ' The preview takes first plus last from the list as it stands after this
                    ' row's change.
                    If ubound_laylab2 = 0 Then
                        laylabtemp4 = laylabtemplist(0)
                    Else
                        laylabtemp4 = laylabtemplist(0) + laylabtemplist(ubound_laylab2)
                    End If

                    ' The raw first-plus-last sum is stored before the Try, so it stays in the
                    ' slot when there are no next odds.
                    laylabostakearray(reccount + 1) = laylabtemp4
                    Try
                        laylabostakearray(reccount + 1) = layminmax(laylabtemp4, exceloddsarray(reccount + 1))
                    Catch


                    End Try

                    laylabonextstake = laylabostakearray(reccount + 1)
                    ' Once the next stake reaches laylabostop, the list is rebuilt from the
                    ' starting range and the next stake is worked out again from it. This caps how
                    ' far the list can grow.
                    If laylabonextstake >= laylabostop Then
                        ' The rebuild uses the same low and high values as the starting list.
                        ReDim laylabtemplist((laylabtempdiff))
                        laylabtempadd = laylabtempstake

                        For i = 0 To laylabtempdiff

                            laylabtemplist(i) = laylabtempadd

                            laylabtempadd = laylabtempadd + 1

                        Next

                        Dim ubound_laylab As Integer
                        ubound_laylab = UBound(laylabtemplist)
                        Dim laylabtemp As Single
                        If ubound_laylab = 0 Then
                            laylabtemp = laylabtemplist(0)
                        Else
                            laylabtemp = laylabtemplist(0) + laylabtemplist(ubound_laylab)
                        End If
                        laylabostakearray(reccount + 1) = laylabtemp


                        Try
                            laylabostakearray(reccount + 1) = layminmax(laylabtemp, exceloddsarray(reccount + 1))
                        Catch


                        End Try

                        laylabonextstake = laylabostakearray(reccount + 1)

                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then laylabonextstake = laylabostakearray(recalcrow) Else laylabonextstake = laylabostakearray(recalcrow)
            Else
                ' With no data, the next stake is the saved laylabo1 plus laylabo2.
                laylabonextstake = My.Settings.laylabo1 + My.Settings.laylabo2
            End If
        End If


        ' Lay XYZ steps through a multiplier series, moving by codes set separately for a win and
        ' for a loss.
        If Not customlayplans.IndexOf("Lay XYZ") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim layxyzprofitarray(count2)
            ReDim layxyzstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim layxyzcumprofitarray(count2)
            ' laybuildxyzarray is called before layxyzseries is read, so the series length used
            ' below matches it.
            Call laybuildxyzarray()


            Dim layxyzcount As Integer = layxyzseries.Length
            ' xyzwin and xyzlose are the move codes for a win and for a loss. Codes outside 0 to 7
            ' leave the position where it is.
            Dim xyzwin As Integer = 0
            xyzwin = layxyzwin
            Dim xyzlose As Integer = 0
            xyzlose = layxyzlose
            ' xyzcounter is the current position in layxyzseries, and it starts at the first
            ' entry.
            Dim xyzcounter As Integer = 0
            ' The base stake is layxyzper percent of layxyzstart. Every stake is a series entry
            ' times this base.
            Dim xyztemp As Single = ((layxyzstart / 100) * layxyzper)

            If e = 1 Then
                Dim layxyzbet As Single = 0

                ' Each priced row stakes the current series entry times the base, then moves the
                ' position by the win code or the loss code.
                For reccount As Integer = 0 To UBound(excelwinarray)


                    If exceloddsarray(reccount) > 0 Then
                        ' For example, a series entry of 3 on a base of 10 stakes 30 before
                        ' layminmax and setstake.
                        layxyzbet = layxyzseries(xyzcounter) * xyztemp
                        layxyzbet = layminmax(layxyzbet, exceloddsarray(reccount))
                        layxyzbet = setstake(layxyzbet, excelhorsearray(reccount))

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)

                        If reccount = 0 And Not wtemp = "1" Then
                            Dim profitnum1 As Single = layxyzbet
                            excelprofitarray(reccount) = profit(profitnum1)
                            layxyzstakearray(reccount) = layxyzbet
                            ' Codes 0, 1 and 2 move the position forward 1, 2 or 3, codes 3, 4 and
                            ' 5 move it back 1, 2 or 3, code 6 stays, and code 7 restarts at 0.
                            If xyzwin = 0 Then
                                xyzcounter = xyzcounter + 1
                            ElseIf xyzwin = 1 Then
                                xyzcounter = xyzcounter + 2
                            ElseIf xyzwin = 2 Then
                                xyzcounter = xyzcounter + 3
                            ElseIf xyzwin = 3 Then
                                xyzcounter = xyzcounter - 1
                            ElseIf xyzwin = 4 Then
                                xyzcounter = xyzcounter - 2
                            ElseIf xyzwin = 5 Then
                                xyzcounter = xyzcounter - 3
                            ElseIf xyzwin = 6 Then
                                xyzcounter = xyzcounter
                            ElseIf xyzwin = 7 Then
                                xyzcounter = 0
                            End If
                            ' The series position is clamped at 0 below and wraps back to 0 when
                            ' it passes the end. With a series of length 5, position 4 moved +2
                            ' reaches 6 and restarts at 0. This keeps layxyzseries(xyzcounter)
                            ' inside the array on the next bet.
                            If xyzcounter < 0 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter >= layxyzcount Then
                                xyzcounter = 0
                            End If
                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim profitnum1 As Single = -((exceloddsarray(reccount) * layxyzbet) - layxyzbet)
                            excelprofitarray(reccount) = decplace(profitnum1)
                            layxyzstakearray(reccount) = layxyzbet
                            If xyzlose = 0 Then
                                xyzcounter = xyzcounter + 1
                            ElseIf xyzlose = 1 Then
                                xyzcounter = xyzcounter + 2
                            ElseIf xyzlose = 2 Then
                                xyzcounter = xyzcounter + 3
                            ElseIf xyzlose = 3 Then
                                xyzcounter = xyzcounter - 1
                            ElseIf xyzlose = 4 Then
                                xyzcounter = xyzcounter - 2
                            ElseIf xyzlose = 5 Then
                                xyzcounter = xyzcounter - 3
                            ElseIf xyzlose = 6 Then
                                xyzcounter = xyzcounter
                            ElseIf xyzlose = 7 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter < 0 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter >= layxyzcount Then
                                xyzcounter = 0
                            End If
                        ElseIf Not wtemp = "1" Then
                            Dim profitnum1 As Single = layxyzbet
                            excelprofitarray(reccount) = profit(profitnum1)
                            layxyzstakearray(reccount) = layxyzbet

                            If xyzwin = 0 Then
                                xyzcounter = xyzcounter + 1
                            ElseIf xyzwin = 1 Then
                                xyzcounter = xyzcounter + 2
                            ElseIf xyzwin = 2 Then
                                xyzcounter = xyzcounter + 3
                            ElseIf xyzwin = 3 Then
                                xyzcounter = xyzcounter - 1
                            ElseIf xyzwin = 4 Then
                                xyzcounter = xyzcounter - 2
                            ElseIf xyzwin = 5 Then
                                xyzcounter = xyzcounter - 3
                            ElseIf xyzwin = 6 Then
                                xyzcounter = xyzcounter
                            ElseIf xyzwin = 7 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter < 0 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter >= layxyzcount Then
                                xyzcounter = 0
                            End If
                        Else
                            Dim profitnum1 As Single = -((exceloddsarray(reccount) * layxyzbet) - layxyzbet)
                            excelprofitarray(reccount) = decplace(profitnum1)
                            layxyzstakearray(reccount) = layxyzbet
                            If xyzlose = 0 Then
                                xyzcounter = xyzcounter + 1
                            ElseIf xyzlose = 1 Then
                                xyzcounter = xyzcounter + 2
                            ElseIf xyzlose = 2 Then
                                xyzcounter = xyzcounter + 3
                            ElseIf xyzlose = 3 Then
                                xyzcounter = xyzcounter - 1
                            ElseIf xyzlose = 4 Then
                                xyzcounter = xyzcounter - 2
                            ElseIf xyzlose = 5 Then
                                xyzcounter = xyzcounter - 3
                            ElseIf xyzlose = 6 Then
                                xyzcounter = xyzcounter
                            ElseIf xyzlose = 7 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter < 0 Then
                                xyzcounter = 0
                            End If
                            If xyzcounter >= layxyzcount Then
                                xyzcounter = 0
                            End If
                        End If
                        layxyzprofitarray(reccount) = excelprofitarray(reccount)

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layxyzstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        layxyzcumprofitarray(reccount) = excelcumarray(reccount)
                        Try
                            ' The preview uses the series position after this row's move.
                            layxyznextstake = layxyzseries(xyzcounter) * xyztemp

                            Try
                                ' When there are no next odds, the empty Catch keeps the
                                ' series-times-base value as the preview.
                                layxyznextstake = layminmax(layxyznextstake, exceloddsarray(reccount + 1))
                            Catch
                            End Try

                            layxyzstakearray(reccount + 1) = layxyznextstake
                        Catch
                            xyznextstake = 0
                        End Try
                    Else
                        carrybank(reccount, layxyzstart, layxyzcumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then layxyznextstake = layxyzstakearray(recalcrow) Else layxyznextstake = layxyzstakearray(recalcrow)
            Else
                ' With no data, the next stake is the saved layxyZ1 times the saved base stake.
                layxyznextstake = (My.Settings.layxyZ1 * ((My.Settings.layxyzstart / 100) * My.Settings.layxyzper))
            End If
        End If

        ' Lay % Up Down raises the stake by a percentage of the base after each loss and changes
        ' it by another percentage after wins, never going below the base.
        If Not customlayplans.IndexOf("Lay % Up Down") = -1 Then
            ReDim excelprofitarray(count2)
            ReDim layupdownprofitarray(count2)
            ReDim layupdownstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim layupdowncumprofitarray(count2)
            ' layupdowntempstart is the bank the base is taken from again when a "<LB>" row
            ' re-bases.
            Dim layupdowntempstart As Single = layupdownstart
            Dim lb As Boolean = False
            ' The base stake is layupdownper percent of the bank. For example, 1000 at 1 percent
            ' gives 10.
            Dim layupdownper1 As Single = layupdowntempstart / 100 * layupdownper
            If e = 1 Then
                Dim layupdooldtemp As Single = 0
                Dim oldtemp As Single
                ' Each priced row floors the running stake, applies any re-base, settles the bet,
                ' and then steps the stake for the next row.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then

                        ' layupdownper1 carries from row to row, and the value returned by
                        ' layminmax replaces it, so each adjustment feeds into the next step.
                        layupdownper1 = layminmax(layupdownper1, exceloddsarray(reccount))
                        ' The first priced row fixes oldtemp, the base that acts as the stake
                        ' floor and as the unit for the step sizes.
                        If reccount = 0 Then
                            ' Only row 0 sets oldtemp here. When row 0 has no odds, oldtemp keeps
                            ' its default of 0 until a "<LB>" row re-bases it.
                            oldtemp = layupdownper1
                        End If
                        ' The stake is lifted back to oldtemp whenever it has fallen below it.
                        If layupdownper1 < oldtemp Then layupdownper1 = oldtemp
                        ' With layupdownlb, a row marked "<LB>" re-bases oldtemp on the previous
                        ' row's bank, or on the start bank when it is the first row.
                        If layupdownlb Then
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                lb = True
                            Else
                                lb = False
                            End If
                            If lb Then
                                If reccount = 0 Then
                                    layupdowntempstart = layupdownstart
                                Else
                                    layupdowntempstart = layupdowncumprofitarray(reccount - 1)
                                End If
                                ' The new floor is set after this row's floor check, so it first
                                ' limits the stake at the win test below and on the next row.
                                oldtemp = layupdowntempstart / 100 * layupdownper
                            End If
                        End If
                        ' setstake also writes back into the running stake, so its effect carries
                        ' into later rows.
                        layupdownper1 = setstake(layupdownper1, excelhorsearray(reccount))

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        If reccount = 0 And Not wtemp = "1" Then
                            Dim layupdowntemp As Single = layupdownper1

                            excelprofitarray(reccount) = profit(layupdowntemp)
                            layupdownstakearray(reccount) = layupdownper1

                            ' A win leaves a stake that is already at the base unchanged.
                            ' Otherwise it adds layupdownwin percent of the base.
                            If layupdownper1 = oldtemp Then
                            Else
                                ' For example, a stake of 15 on a base of 10 with a layupdownwin
                                ' of -50 steps down to 10. The next row's floor stops it from
                                ' going lower.
                                layupdownper1 = layupdownper1 + oldtemp / 100 * layupdownwin
                            End If
                        ElseIf reccount = 0 And wtemp = "1" Then
                            Dim layupdowntemp As Single = -((exceloddsarray(reccount) * layupdownper1) - layupdownper1)
                            excelprofitarray(reccount) = decplace(layupdowntemp)
                            layupdownstakearray(reccount) = layupdownper1
                            ' A loss adds layupdownlose percent of the base. For example, a base
                            ' of 10 with 50 percent gives 15.
                            layupdownper1 = layupdownper1 + oldtemp / 100 * layupdownlose
                        ElseIf Not wtemp = "1" Then
                            Dim layupdowntemp As Single = layupdownper1

                            excelprofitarray(reccount) = profit(layupdowntemp)

                            layupdownstakearray(reccount) = layupdownper1
                            If layupdownper1 = oldtemp Then
                            Else
                                layupdownper1 = layupdownper1 + oldtemp / 100 * layupdownwin
                            End If
                        Else
                            Dim layupdowntemp As Single = -((exceloddsarray(reccount) * layupdownper1) - layupdownper1)
                            excelprofitarray(reccount) = decplace(layupdowntemp)
                            layupdownstakearray(reccount) = layupdownper1
                            layupdownper1 = layupdownper1 + oldtemp / 100 * layupdownlose
                        End If

                        layupdownprofitarray(reccount) = excelprofitarray(reccount)

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + layupdownstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        layupdowncumprofitarray(reccount) = excelcumarray(reccount)
                        ' When there are no odds after this row, the inner Catch keeps the
                        ' unadjusted stake as the preview.
                        Try
                            Try
                                ' The preview is the running stake after this row's step, passed
                                ' through layminmax with the next row's odds.
                                layupdownnextstake = layminmax(layupdownper1, exceloddsarray(reccount + 1))
                            Catch
                                layupdownnextstake = layupdownper1
                            End Try

                            layupdownstakearray(reccount + 1) = layupdownnextstake
                        Catch
                            layupdownnextstake = 0
                        End Try
                    Else
                        carrybank(reccount, layupdownstart, layupdowncumprofitarray)
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then layupdownnextstake = layupdownstakearray(recalcrow) Else layupdownnextstake = layupdownstakearray(recalcrow)
            Else
                layupdownnextstake = ((My.Settings.layupdownstart / 100) * My.Settings.layupdownper)
            End If
        End If
        'Maria Liab

        If Not customlayplans.IndexOf("Maria Liab") = -1 Then
            ' Maria Liab follows the same banding and re-basing as Maria, but each band percentage
            ' sets a liability rather than a stake.
            ReDim excelprofitarray(count2)

            ReDim laymarialiabprofitarray(count2)
            ReDim laymarialiabstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laymarialiabcumprofitarray(count2)
            ' These mirror the Maria high-water mark, floor and re-basing interval, but are kept
            ' separately for this plan.
            Dim laymarialiabcumhigh As Single = 0
            Dim laymarialiabcumhighstart As Single
            Dim laymarialiabdaysbets2 As Integer = laymarialiabdaysbets
            If e = 1 Then
                Dim laymarialiabbank1 As Single
                Dim laymarialiabbank2 As Single
                For reccount As Integer = 0 To UBound(excelwinarray)

                    If laymarialiabman = False Then
                        If reccount = 0 Then
                            laymarialiabbank1 = laymarialiabbank
                            laymarialiabbank2 = laymarialiabbank1
                        Else
                            ' Integer Mod by zero throws, so laymarialiabdaysbets must not be 0.
                            Dim laymarialiabtemp As Single = reccount Mod laymarialiabdaysbets2
                            If laymarialiabtemp = 0 Then
                                ' The bank is added up on every row below, so the previous row's
                                ' figure always exists here.
                                laymarialiabbank2 = laymarialiabcumprofitarray(reccount - 1)

                                If laymarialiabbank2 > laymarialiabbank1 Then
                                    laymarialiabbank1 = laymarialiabbank2
                                Else
                                    If laymarialiabbank2 <= laymarialiabcumhighstart Then
                                        laymarialiabbank1 = laymarialiabcumhighstart
                                    Else
                                    End If
                                End If
                            Else
                            End If
                        End If
                    End If

                    If laymarialiabman Then
                        If reccount = 0 Then
                            laymarialiabbank1 = laymarialiabbank
                            laymarialiabbank2 = laymarialiabbank1
                        Else
                            ' Manual mode checks the previous row's horse text for "<LB>", so a
                            ' mark on row k re-bases from row k + 1.
                            firststring = excelhorsearray(reccount - 1)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                laymarialiabbank2 = laymarialiabcumprofitarray(reccount - 1)

                                If laymarialiabbank2 > laymarialiabbank1 Then
                                    laymarialiabbank1 = laymarialiabbank2
                                Else
                                    If laymarialiabbank2 <= laymarialiabcumhighstart Then
                                        laymarialiabbank1 = laymarialiabcumhighstart
                                    Else
                                    End If
                                End If
                            Else
                            End If
                        End If
                    End If

                    If exceloddsarray(reccount) > 0 Then

                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)
                        Dim laymarialiabodds1 As Single

                        If exceloddsarray(reccount) <= laymarialiabl1 Then

                            ' The band percentage of the bank is a liability, divided by (odds −
                            ' 1) to give the stake. For example, 1000 at 3 percent is 30, so odds
                            ' of 4.0 stake 10.
                            laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp1
                            ' Odds of exactly 1 make this Single division give infinity rather
                            ' than throw.
                            laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                            laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                            laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                            If reccount = 0 And Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            ElseIf Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            Else
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            End If


                            laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                        ElseIf exceloddsarray(reccount) <= laymarialiabl2 Then

                            laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp2
                            laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                            laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                            laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                            If reccount = 0 And Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            ElseIf Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            Else
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            End If

                            laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                        ElseIf exceloddsarray(reccount) <= laymarialiabl3 Then

                            laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp3
                            laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                            laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                            laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                            If reccount = 0 And Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            ElseIf reccount = 0 And wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            ElseIf Not wtemp = "1" Then
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                            Else
                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                            End If


                            laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                        Else

                            If laymarialiabbands Then
                                If exceloddsarray(reccount) <= laymarialiabl4 Then

                                    laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp4
                                    laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                                    laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                                    laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                                    If reccount = 0 And Not wtemp = "1" Then
                                        laymarialiabstakearray(reccount) = laymarialiabodds1
                                        Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                        excelprofitarray(reccount) = profit(laymarialiabtemp)
                                    ElseIf reccount = 0 And wtemp = "1" Then
                                        laymarialiabstakearray(reccount) = laymarialiabodds1
                                        Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                        excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                    ElseIf Not wtemp = "1" Then
                                        laymarialiabstakearray(reccount) = laymarialiabodds1
                                        Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                        excelprofitarray(reccount) = profit(laymarialiabtemp)
                                    Else
                                        laymarialiabstakearray(reccount) = laymarialiabodds1
                                        Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                        excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                    End If


                                    laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                                Else

                                    If exceloddsarray(reccount) <= laymarialiabl5 Then

                                        laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp5
                                        laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                                        laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                                        laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                                        If reccount = 0 And Not wtemp = "1" Then
                                            laymarialiabstakearray(reccount) = laymarialiabodds1
                                            Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                            excelprofitarray(reccount) = profit(laymarialiabtemp)
                                        ElseIf reccount = 0 And wtemp = "1" Then
                                            laymarialiabstakearray(reccount) = laymarialiabodds1
                                            Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                            excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                        ElseIf Not wtemp = "1" Then
                                            laymarialiabstakearray(reccount) = laymarialiabodds1
                                            Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                            excelprofitarray(reccount) = profit(laymarialiabtemp)
                                        Else
                                            laymarialiabstakearray(reccount) = laymarialiabodds1
                                            Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                            excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                        End If

                                        laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                                    Else


                                        If exceloddsarray(reccount) <= laymarialiabl6 Then

                                            laymarialiabodds1 = (laymarialiabbank1 / 100) * laymarialiabp6
                                            laymarialiabodds1 = laymarialiabodds1 / (exceloddsarray(reccount) - 1)
                                            laymarialiabodds1 = layminmax(laymarialiabodds1, exceloddsarray(reccount))
                                            laymarialiabodds1 = setstake(laymarialiabodds1, excelhorsearray(reccount))
                                            If reccount = 0 And Not wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                                            ElseIf reccount = 0 And wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            ElseIf Not wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                                excelprofitarray(reccount) = profit(laymarialiabtemp)
                                            Else
                                                laymarialiabstakearray(reccount) = laymarialiabodds1
                                                Dim laymarialiabtemp As Single = -((exceloddsarray(reccount) * laymarialiabstakearray(reccount)) - laymarialiabstakearray(reccount))
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            End If

                                            laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                                        Else
                                            If reccount = 0 And Not wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = 0
                                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            ElseIf reccount = 0 And wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = 0
                                                Dim laymarialiabtemp As Single = 0
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            ElseIf Not wtemp = "1" Then
                                                laymarialiabstakearray(reccount) = 0
                                                Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            Else
                                                laymarialiabstakearray(reccount) = 0
                                                Dim laymarialiabtemp As Single = 0
                                                excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                            End If


                                            laymarialiabprofitarray(reccount) = excelprofitarray(reccount)

                                        End If

                                    End If
                                End If
                            Else
                                If reccount = 0 And Not wtemp = "1" Then
                                    laymarialiabstakearray(reccount) = 0
                                    Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                    excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                ElseIf reccount = 0 And wtemp = "1" Then
                                    laymarialiabstakearray(reccount) = 0
                                    Dim laymarialiabtemp As Single = 0
                                    excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                ElseIf Not wtemp = "1" Then
                                    laymarialiabstakearray(reccount) = 0
                                    Dim laymarialiabtemp As Single = laymarialiabstakearray(reccount)
                                    excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                Else
                                    laymarialiabstakearray(reccount) = 0
                                    Dim laymarialiabtemp As Single = 0
                                    excelprofitarray(reccount) = decplace(laymarialiabtemp)
                                End If


                                laymarialiabprofitarray(reccount) = excelprofitarray(reccount)
                            End If

                        End If

                    End If
                    ' The bank is added up for every row, priced or not, so a skipped row carries
                    ' the previous bank forward.
                    If reccount = 0 Then
                        excelcumarray(reccount) = excelprofitarray(reccount) + laymarialiabbank
                        excelcumarray(reccount) = decplace(excelcumarray(reccount))
                    Else
                        excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                        excelcumarray(reccount) = decplace(excelcumarray(reccount))
                    End If

                    excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                    laymarialiabcumprofitarray(reccount) = excelcumarray(reccount)
                    If laymarialiabcumhigh < laymarialiabcumprofitarray(reccount) Then laymarialiabcumhigh = laymarialiabcumprofitarray(reccount)

                    ' The best bank so far, reduced to 65 percent, becomes the floor for the next
                    ' re-basing.
                    laymarialiabcumhighstart = laymarialiabcumhigh / 100 * 65

                    ' laymarialiabbank3 is a copy, so previewing the next stake leaves the bank
                    ' used for real stakes unchanged.
                    If Not laymarialiabman Then
                        Dim laymarialiabbank3 As Single = laymarialiabbank1
                        If reccount = 0 Then
                            laymarialiabbank3 = laymarialiabbank
                            laymarialiabbank2 = laymarialiabbank3
                        Else
                            ' (reccount + 1) Mod matches the next pass's reccount Mod test, so the
                            ' preview re-bases at the same row.
                            Dim laymarialiabtemp As Single = (reccount + 1) Mod laymarialiabdaysbets2
                            If laymarialiabtemp = 0 Then
                                laymarialiabbank2 = laymarialiabcumprofitarray(reccount)

                                If laymarialiabbank2 > laymarialiabbank3 Then
                                    laymarialiabbank3 = laymarialiabbank2
                                Else
                                    If laymarialiabbank2 <= laymarialiabcumhighstart Then
                                        laymarialiabbank3 = laymarialiabcumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If
                        End If

                        If Not excelwinarray(reccount) = Nothing Then
                            Try


                                ' The preview picks its band from the next row's odds and applies
                                ' only layminmax, not setstake.
                                If exceloddsarray(reccount + 1) <= laymarialiabl1 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp1
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)

                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))

                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarialiabl2 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp2
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))

                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarialiabl3 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp3
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                Else
                                    If laymarialiabbands Then

                                        If exceloddsarray(reccount + 1) <= laymarialiabl4 Then


                                            laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp4
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                            laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                        Else

                                            If exceloddsarray(reccount + 1) <= laymarialiabl5 Then


                                                laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp5
                                                laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                                laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                                laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                            Else


                                                If exceloddsarray(reccount + 1) <= laymarialiabl6 Then


                                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp6
                                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                                Else
                                                    If exceloddsarray(reccount + 1) > laymarialiabl6 Then laymarialiabstakearray(reccount + 1) = 0
                                                End If

                                            End If
                                        End If


                                    Else
                                        If exceloddsarray(reccount + 1) > laymarialiabl3 Then laymarialiabstakearray(reccount + 1) = 0
                                    End If
                                End If
                            Catch
                                ' When there are no next odds, only laymarialiabnextstake is set
                                ' to 0, and the closing block after the loop replaces it.
                                laymarialiabnextstake = 0

                            End Try
                        End If
                    End If

                    If laymarialiabman Then
                        Dim laymarialiabbank3 As Single = laymarialiabbank1
                        If reccount = 0 Then
                            laymarialiabbank3 = laymarialiabbank
                            laymarialiabbank2 = laymarialiabbank3
                        Else
                            ' The manual preview checks this row's own mark, which the next pass
                            ' reads as the previous row.
                            firststring = excelhorsearray(reccount)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)

                            If position > 0 Then
                                laymarialiabbank2 = laymarialiabcumprofitarray(reccount)

                                If laymarialiabbank2 > laymarialiabbank3 Then
                                    laymarialiabbank3 = laymarialiabbank2
                                Else
                                    If laymarialiabbank2 <= laymarialiabcumhighstart Then
                                        laymarialiabbank3 = laymarialiabcumhighstart
                                    Else

                                    End If
                                End If
                            Else
                            End If
                        End If

                        If Not excelwinarray(reccount) = Nothing Then
                            Try


                                If exceloddsarray(reccount + 1) <= laymarialiabl1 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp1
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))

                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(reccount + 1) <= laymarialiabl2 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp2
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))

                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake

                                ElseIf exceloddsarray(reccount + 1) <= laymarialiabl3 Then

                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp3
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                Else
                                    If laymarialiabbands Then

                                        If exceloddsarray(reccount + 1) <= laymarialiabl4 Then

                                            laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp4
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                            laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                        Else

                                            If exceloddsarray(reccount + 1) <= laymarialiabl5 Then

                                                laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp5
                                                laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                                laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                                laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                            Else


                                                If exceloddsarray(reccount + 1) <= laymarialiabl6 Then

                                                    laymarialiabnextstake = (laymarialiabbank3 / 100) * laymarialiabp6
                                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(reccount + 1) - 1)
                                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(reccount + 1))
                                                    laymarialiabstakearray(reccount + 1) = laymarialiabnextstake
                                                Else
                                                    If exceloddsarray(reccount + 1) > laymarialiabl6 Then laymarialiabstakearray(reccount + 1) = 0
                                                End If

                                            End If
                                        End If


                                    Else
                                        If exceloddsarray(reccount + 1) > laymarialiabl3 Then laymarialiabstakearray(reccount + 1) = 0
                                    End If
                                End If

                            Catch
                                laymarialiabnextstake = 0
                            End Try
                        End If
                    End If
                Next
            End If
            If e = 1 Then
                If recalc Then laymarialiabnextstake = laymarialiabstakearray(recalcrow) Else laymarialiabnextstake = -10
            Else
                laymarialiabnextstake = -10
            End If

        End If

        ' Lay Goff keeps a stack of pending losses. Each stake clears the most recent loss plus
        ' twice the base, and a win pops that loss off the stack.
        If Not customlayplans.IndexOf("Lay Goff") = -1 Then
            ReDim excelprofitarray(count2)

            ReDim laygoffprofitarray(count2)
            ReDim laygoffstakearray(count2)
            ReDim excelcumarray(count2)
            ReDim laygoffcumprofitarray(count2)
            ' Nothing means no losses are pending, and staking uses the plain base.
            Dim laygoffarray() As Single = Nothing
            ' laygofftemp is the stake for the current row.
            Dim laygofftemp As Single


            If e = 1 Then
                ' Each priced row stakes from the top of the stack, then pushes its loss or pops
                ' an entry on a win, and previews the next stake from the stack.
                For reccount As Integer = 0 To UBound(excelwinarray)
                    If exceloddsarray(reccount) > 0 Then
                        ' The base stake is laygoffpercent of laygoffstart. For example, 1000 at 1
                        ' percent gives 10.
                        Dim laygofftemp2 As Single = (laygoffstart / 100) * laygoffpercent
                        ' Row 0, and any row with an empty stack, stakes the plain base.
                        If reccount = 0 Then
                            laygofftemp = ((laygoffstart / 100) * laygoffpercent)
                        ElseIf laygoffarray Is Nothing Then
                            laygofftemp = ((laygoffstart / 100) * laygoffpercent)
                        Else
                            ' The Goff stake is the last pending loss plus twice the base stake.
                            ' With a base of 10 and a pending loss of 30, the stake is 30 + 20 =
                            ' 50. When nothing is pending, the plain base stake is used.
                            Dim upper_limit As Integer = laygoffarray.Length - 1
                            laygofftemp = laygoffarray(upper_limit)
                            laygofftemp = laygofftemp + (laygofftemp2 * 2)
                        End If

                        ' Only setstake is applied to the stake for this row. layminmax is applied
                        ' to the next-stake preview.
                        laygofftemp = setstake(laygofftemp, excelhorsearray(reccount))


                        wtemp = excelwinarray(reccount)
                        wtemp = winlosestring.layiswin(wtemp)

                        If reccount = 0 And Not wtemp = "1" Then
                            Dim laygofftemp3 As Single = laygofftemp
                            excelprofitarray(reccount) = profit(laygofftemp3)
                            laygoffstakearray(reccount) = laygofftemp
                        ElseIf reccount = 0 And wtemp = "1" Then

                            Dim laygofftemp3 As Single = -((exceloddsarray(reccount) * laygofftemp) - laygofftemp)
                            excelprofitarray(reccount) = decplace(laygofftemp3)
                            laygoffstakearray(reccount) = laygofftemp
                            ' The split rule for large losses applies only with laygoffswitch on.
                            ' Otherwise every loss is pushed whole.
                            If laygoffswitch Then


                                ' With laygoffswitch on, a loss bigger than laygofflarge is split
                                ' into laygoffrecover equal entries instead of one. For example, a
                                ' loss of 90 with recover 3 adds three entries of 30. Each entry
                                ' is then worked off by a separate later bet.
                                If excelprofitarray(reccount) * -1 > laygofflarge Then
                                    Dim laygofftemp4 As Single = excelprofitarray(reccount) * -1 / laygoffrecover
                                    ' On row 0 the stack is always Nothing, because it was set to
                                    ' Nothing just before the loop, so only this first branch can
                                    ' run here.
                                    If laygoffarray Is Nothing Then
                                        ' ReDim to laygoffrecover − 1 gives exactly laygoffrecover
                                        ' entries.
                                        ReDim laygoffarray(laygoffrecover - 1)
                                        Dim array_count As Integer = 0
                                        For array_count = 0 To laygoffrecover - 1
                                            laygoffarray(array_count) = laygofftemp4

                                        Next
                                    Else
                                        Dim array_count As Integer
                                        Dim upper As Integer = laygoffarray.Length
                                        ReDim Preserve laygoffarray(upper + laygoffrecover)
                                        array_count = upper
                                        For array_count = upper To (upper + laygoffrecover - 1)
                                            laygoffarray(array_count) = laygofftemp4

                                        Next
                                    End If
                                Else

                                    ' Losses at or below laygofflarge, or any loss when the switch
                                    ' is off, are pushed as a single entry.
                                    If laygoffarray Is Nothing Then
                                        ReDim laygoffarray(0)

                                        laygoffarray(0) = excelprofitarray(reccount) * -1

                                    Else

                                        Dim upper As Integer = laygoffarray.Length

                                        ' ReDim Preserve to the old length adds one slot at the
                                        ' end. For example, [20] with a loss of 30 becomes
                                        ' [20,30].
                                        ReDim Preserve laygoffarray(upper)
                                        laygoffarray(upper) = excelprofitarray(reccount) * -1

                                    End If

                                End If
                            Else


                                If laygoffarray Is Nothing Then
                                    ReDim laygoffarray(0)

                                    laygoffarray(0) = excelprofitarray(reccount) * -1

                                Else

                                    Dim upper As Integer = laygoffarray.Length

                                    ReDim Preserve laygoffarray(upper)
                                    laygoffarray(upper) = excelprofitarray(reccount) * -1


                                End If
                            End If


                        ElseIf Not wtemp = "1" Then
                            Dim laygofftemp3 As Single = laygofftemp
                            excelprofitarray(reccount) = profit(laygofftemp3)
                            laygoffstakearray(reccount) = laygofftemp
                            ' A win removes the last pending loss. Removing the only entry sets
                            ' the stack back to Nothing.
                            If laygoffarray Is Nothing Then
                            Else

                                Dim upper As Integer = UBound(laygoffarray)
                                If upper = 0 Then
                                    laygoffarray = Nothing

                                Else

                                    ' ReDim Preserve to upper − 1 drops only the last entry, so
                                    ' [20,30] after a win becomes [20].
                                    ReDim Preserve laygoffarray(upper - 1)

                                End If
                            End If

                        Else

                            Dim laygofftemp3 As Single = -((exceloddsarray(reccount) * laygofftemp) - laygofftemp)
                            excelprofitarray(reccount) = decplace(laygofftemp3)
                            laygoffstakearray(reccount) = laygofftemp
                            If laygoffswitch Then


                                If excelprofitarray(reccount) * -1 > laygofflarge Then
                                    Dim laygofftemp4 As Single = excelprofitarray(reccount) * -1 / laygoffrecover
                                    If laygoffarray Is Nothing Then
                                        ReDim laygoffarray(laygoffrecover - 1)
                                        Dim array_count As Integer = 0
                                        For array_count = 0 To laygoffrecover - 1
                                            laygoffarray(array_count) = laygofftemp4

                                        Next
                                    Else

                                        ' upper is the old last index, so the new entries go into
                                        ' upper + 1 through upper + laygoffrecover. For example,
                                        ' [20] with a loss of 90 split 3 ways becomes
                                        ' [20,30,30,30].
                                        Dim upper As Integer = laygoffarray.Length - 1
                                        ReDim Preserve laygoffarray(upper + laygoffrecover)
                                        Dim array_count As Integer = 0
                                        For array_count = upper + 1 To (upper + laygoffrecover)
                                            laygoffarray(array_count) = laygofftemp4

                                        Next
                                    End If
                                Else
                                    If laygoffarray Is Nothing Then
                                        ReDim laygoffarray(0)
                                        laygoffarray(0) = excelprofitarray(reccount) * -1

                                    Else

                                        Dim upper As Integer = laygoffarray.Length

                                        ReDim Preserve laygoffarray(upper)
                                        laygoffarray(upper) = excelprofitarray(reccount) * -1


                                    End If
                                End If
                            Else

                                If laygoffarray Is Nothing Then
                                    ReDim laygoffarray(0)

                                    laygoffarray(0) = excelprofitarray(reccount) * -1

                                Else

                                    Dim upper As Integer = laygoffarray.Length

                                    ReDim Preserve laygoffarray(upper)
                                    laygoffarray(upper) = excelprofitarray(reccount) * -1

                                End If
                            End If
                        End If
                        laygoffprofitarray(reccount) = excelprofitarray(reccount)

                        If reccount = 0 Then
                            excelcumarray(reccount) = excelprofitarray(reccount) + laygoffstart
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        Else
                            excelcumarray(reccount) = excelprofitarray(reccount) + excelcumarray(reccount - 1)
                            excelcumarray(reccount) = decplace(excelcumarray(reccount))
                        End If

                        excelcumarray(reccount) = takemoney(excelcumarray(reccount), excelhorsearray(reccount))


                        laygoffcumprofitarray(reccount) = excelcumarray(reccount)
                        ' The preview uses the stack as it stands after this row, so it matches
                        ' the stake the next pass will work out.
                        If laygoffarray Is Nothing Then
                            laygoffnextstake = ((laygoffstart / 100) * laygoffpercent)
                        Else


                            Dim upper_limit As Integer = laygoffarray.Length - 1
                            laygoffnextstake = laygoffarray(upper_limit)
                            ' laygofftemp2 is this row's base, the same value the next pass will
                            ' use.
                            laygoffnextstake = laygoffnextstake + (laygofftemp2 * 2)


                        End If

                        ' When there are no odds after this row, the Catch stores the preview
                        ' without layminmax.
                        Try
                            laygoffstakearray(reccount + 1) = layminmax(laygoffnextstake, exceloddsarray(reccount + 1))
                            laygoffnextstake = laygoffstakearray(reccount + 1)
                        Catch
                            laygoffstakearray(reccount + 1) = laygoffnextstake
                        End Try


                    Else
                        carrybank(reccount, laygoffstart, laygoffcumprofitarray)
                    End If
                Next
            End If
            ' Both branches read stakearray(recalcrow). With no data, the current base stake is
            ' used rather than the saved settings.
            If e = 1 Then
                If recalc Then laygoffnextstake = laygoffstakearray(recalcrow) Else laygoffnextstake = laygoffstakearray(recalcrow)
            Else
                laygoffnextstake = ((laygoffstart / 100) * laygoffpercent)
            End If
        End If
    End Sub

End Module
