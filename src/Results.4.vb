Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every chosen lay plan over the loaded entries, one DataTable per plan in one
    ''' DataSet. Each plan's stakes, profits, running banks and next stake go into its own arrays;
    ''' then the grids and the input list are bound. Plans run in a fixed order, and each block
    ''' re-dims the shared excelprofitarray and excelcumarray, so a block's results survive only in
    ''' its plan-specific copies.
    ''' </summary>
    Sub updatelay()

        ' back is set to 1 and the dutch control is disabled before any data check, so both hold
        ' even when the data turns out empty and every plan ends with a table that has columns but
        ' no rows.
        back = 1
        dutch.Enabled = False

        ' i is the data switch read by every plan block below. Each block tests it once before its
        ' entry loop and again when it chooses the next stake it reports, so its value must be
        ' settled before the first plan runs.
        Dim i As Integer

        ' i = 1 means the entries are processed. i = 2 means every plan skips its loop and takes
        ' its next stake from settings or a fixed value. A missing odds array always gives 2.
        If exceloddsarray Is Nothing Then
            i = 2
        Else
            i = 1
        End If

        ' nexttest holds the lower bound of the odds array. It is set only when that array exists,
        ' and it is read only under the same condition.
        Dim nexttest As Integer

        If i = 1 Then
            ' A first result of "0" would mark the list as empty, but the odds check below
            ' overrides it, so i ends as 2 only when the first odds value is also 0.
            If i = 1 And excelwinarray(0) = "0" Then
                i = 2
            End If
        End If

        If exceloddsarray Is Nothing Then
        Else
            ' LBound of a VB.NET array is 0, so the check below reads the first odds value.
            nexttest = LBound(exceloddsarray)
        End If

        If exceloddsarray Is Nothing Then
        Else
            ' Reading exceloddsarray(nexttest) assumes the odds array has at least one element.
            ' The Nothing test above is its only guard.
            If i = 2 And exceloddsarray(nexttest) <> 0 Then
                i = 1
            End If
        End If

        ' count ends as the number of entries (UBound + 1), or 0 when there is no data.
        Dim count As Integer = 0

        If i = 1 Then
            ' Counting runs to UBound of excelwinarray, not of the odds array. Every plan loop
            ' below also reads exceloddsarray(j) and excelhorsearray(j) for the same j, so those
            ' arrays need at least as many elements as the results list.
            For j As Integer = 0 To UBound(excelwinarray)
                count = count + 1
            Next
        ElseIf i = 2 Then
            count = 0
        End If

        ' laybfinalm is the slot each plan reads after its loop as its reported next stake. It
        ' stays 0 when i = 2, and in that case no plan reads it.
        Dim laybfinalm As Integer = 0
        ' lastvar5 becomes True only when the search below finds an entry equal to unfin. Several
        ' plans report −10 as their next stake when it stays False, while the rest read laybfinalm
        ' anyway.
        Dim lastvar5 As Boolean = False

        If i = 1 Then
            ' When some entry equals unfin, laybfinalm stops at the first match. When none
            ' matches, the For loop leaves its variable one past UBound, which equals count. That
            ' is the extra slot holding the stake forecast after the last entry. Example: five
            ' entries, none unfinished, gives laybfinalm = 5.
            For laybfinalm = 0 To UBound(excelwinarray)
                ' This is plain string equality, so only an exact match with unfin stops the
                ' search. A value with extra spaces or different case is treated as a finished
                ' entry.
                If excelwinarray(laybfinalm) = unfin Then
                    lastvar5 = True
                    Exit For
                End If
            Next
        End If

        ' Each chosen plan adds one table to this DataSet, in the order of the blocks below. The
        ' whole set is bound to DataGrid2 only after the last block.
        Dim layresults As New DataSet("Results")

        ' IndexOf returns −1 when the name is not found in customlayplans, so this block runs only
        ' when Lay Level is among the chosen plans. Every later block uses the same test with its
        ' own plan name.
        If Not customlayplans.IndexOf("Lay Level") = -1 Then

            ' ReDim gives upper bound count, one slot more than there are entries, so the loop can
            ' store the next stake at j + 1 without going out of range. ReDim without Preserve
            ' also clears what the previous plan left in the shared arrays.
            ReDim excelprofitarray(count)
            ' The plan's own profit, stake and running-bank arrays get the same upper bound as the
            ' shared ones. Slot j therefore means entry j in all of them, and the stake array's
            ' extra slot can hold the forecast.
            ReDim excellaylevelprofitarray(count)
            ReDim laylevelstakearray(count)
            ReDim excelcumarray(count)
            ReDim excellaylevelcumprofitarray(count)
            ' The table name is the plan name. ListBox2 also falls back to this exact string at
            ' the end when its saved selection is not found.
            Dim dt As New System.Data.DataTable("Lay Level")
            layresults.Tables.Add(dt)
            ' No. is an Int32 column filled with j + 1, so the grid numbers entries from 1 while
            ' every array here is indexed from 0.
            dt.Columns.Add("No.", GetType(System.Int32))
            ' hlabel is used as a column name, so it must differ from the other column names or
            ' Columns.Add throws.
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            ' With i = 2 the loop is skipped and the table has its columns but no rows.
            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    ' The row joins the table before any cell is set. Writes through dr go
                    ' straight into the added row, and a skipped entry keeps a row of empty cells.
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    ' A row is added for every entry so rows line up with entry numbers. Entries
                    ' with odds of zero or below get an empty row and leave their stake, profit
                    ' and running-bank slots at zero.
                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        ' dr(hlabel) addresses the column by the name used when the columns were
                        ' built. hlabel must keep the same value for the whole method, or these
                        ' writes name a column that does not exist.
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        Dim profitnum1 As Single
                        Dim tempstake As Single

                        ' The level stake is a fixed share of the starting bank and never follows
                        ' the running bank: start 1000 at 2% gives 20 for every entry, before
                        ' layminmax and setstake.
                        tempstake = laylevelstart / 100 * laylevelper
                        ' Same order as every other plan: layminmax with the entry's odds first,
                        ' then setstake with the entry's name.
                        tempstake = layminmax(tempstake, exceloddsarray(j))
                        tempstake = setstake(tempstake, excelhorsearray(j))
                        ' wtemp is a field reused by every plan. It is reloaded from
                        ' excelwinarray(j) and passed through layiswin before each use, so no plan
                        ' depends on the value another plan left in it.
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' After layiswin, "1" is the losing case for a lay, and the loss is the
                        ' liability, stake × (odds − 1): stake 10 at odds 4 loses 30. Any other
                        ' value is a won lay worth the stake and goes through profit(); losses go
                        ' through decplace() only.
                        If wtemp <> "1" Then
                            profitnum1 = tempstake
                            excelprofitarray(j) = profit(profitnum1)
                        Else
                            profitnum1 = -(exceloddsarray(j) * tempstake - tempstake)
                            excelprofitarray(j) = decplace(profitnum1)
                        End If
                        dr("Profit") = excelprofitarray(j)

                        ' The profit is copied into the plan's own array for the same reason as
                        ' the running bank below: the next chosen plan re-dims excelprofitarray.
                        excellaylevelprofitarray(j) = excelprofitarray(j)

                        ' The stored stake is the value after layminmax and setstake, the same
                        ' value the profit above was worked out from.
                        laylevelstakearray(j) = tempstake
                        dr("Stake") = laylevelstakearray(j)
                        'next stake
                        Try
                            ' Past the last entry exceloddsarray(j + 1) is out of range, so the
                            ' Catch stores the base stake, without layminmax, as the forecast. The
                            ' stake array itself has room for j + 1 because of the extra slot.
                            laylevelstakearray(j + 1) = layminmax(tempstake, exceloddsarray(j + 1))
                            ' laylevelnextstake is refreshed at each entry, but the block after
                            ' the loop always assigns it again when i = 1. Only that last
                            ' assignment is seen once this method returns.
                            laylevelnextstake = laylevelstakearray(j + 1)
                        Catch
                            laylevelstakearray(j + 1) = laylevelstart / 100 * laylevelper
                            laylevelnextstake = laylevelstakearray(j + 1)
                        End Try

                        If j = 0 Then
                            ' The first running bank starts from the plan's starting bank, so
                            ' excelcumarray holds the bank, not profit alone: start 1000 and a
                            ' first result of −30 give 970.
                            excelcumarray(j) = excelprofitarray(j) + laylevelstart
                            ' Both the first bank and every later bank pass through decplace
                            ' before takemoney sees them, so takemoney always receives the
                            ' decplace result.
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            ' Each bank after the first adds to excelcumarray(j − 1), so the banks
                            ' form a chain in loop order. Changing one entry's profit moves the
                            ' bank of every later entry.
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        ' takemoney's result is what later entries add to, so any change it makes
                        ' carries forward through the rest of the run.
                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        ' Copied here because the next plan's block re-dims excelcumarray.
                        excellaylevelcumprofitarray(j) = excelcumarray(j)
                    Else
                        ' Entries with odds of zero or below pass their index, this plan's
                        ' starting bank and its own running-bank array to carrybank. Every plan in
                        ' this method makes the same call for skipped entries, except Maria and
                        ' Maria Liab, which compute the bank for every entry.
                        carrybank(j, laylevelstart, excellaylevelcumprofitarray)
                    End If
                Next
            End If

            ' Both branches read the same slot: the first unfinished entry's stake, or the
            ' forecast slot past the last entry when none is unfinished.
            If i = 1 Then
                If lastvar5 = True Then
                    ' laybfinalm is never more than count, and count is the stake array's upper
                    ' bound, so this read always stays in range.
                    laylevelnextstake = laylevelstakearray(laybfinalm)
                Else
                    laylevelnextstake = laylevelstakearray(laybfinalm)
                End If
            Else
                ' With no data the next stake comes from the saved settings rather than the
                ' current laylevelstart and laylevelper.
                laylevelnextstake = My.Settings.laylevelstart / 100 * My.Settings.laylevelper
            End If

        End If
        '-------------------------------lay liability--------------------------------------------------------------------------------

        If Not customlayplans.IndexOf("Lay Liability") = -1 Then

            ' The sizing matches Lay Level: upper bound count, one past the last entry, and a
            ' fresh clear of the shared arrays.
            ReDim excelprofitarray(count)
            ReDim layliabprofitarray(count)
            ReDim layliabstakearray(count)
            ReDim excelcumarray(count)
            ReDim layliabcumprofitarray(count)
            ' The table is named "Lay liability", with a lower-case l.
            Dim dt As New System.Data.DataTable("Lay liability")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    ' As in every plan, the row is filled, the stake worked out and the bank
                    ' advanced only for positive odds.
                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        Dim profitnum1 As Single
                        Dim tempstake As Single

                        ' Fixed liability: the stake is liability / (odds − 1), so a loss costs
                        ' about the set liability before layminmax and setstake. Example:
                        ' liability 30 at odds 4 gives a stake of 10. Odds of exactly 1 divide by
                        ' zero, which with / gives infinity, not an exception.
                        tempstake = layliabilityvalue / (exceloddsarray(j) - 1)
                        tempstake = layminmax(tempstake, exceloddsarray(j))
                        tempstake = setstake(tempstake, excelhorsearray(j))

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' The j = 0 branches store the same stake and profit as the later-entry
                        ' branches. The result depends only on whether layiswin returned "1".
                        If j = 0 And wtemp <> "1" Then
                            layliabstakearray(j) = tempstake
                            profitnum1 = layliabstakearray(j)
                            excelprofitarray(j) = profit(profitnum1)
                        ElseIf j = 0 And wtemp = "1" Then
                            layliabstakearray(j) = tempstake
                            ' Example: a stake of 10 at odds 4 gives 4 × 10 − 10 = 30, stored as
                            ' −30 after decplace.
                            profitnum1 = -(exceloddsarray(j) * layliabstakearray(j) - layliabstakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)
                        ElseIf wtemp <> "1" Then
                            layliabstakearray(j) = tempstake
                            profitnum1 = layliabstakearray(j)
                            excelprofitarray(j) = profit(profitnum1)
                        Else
                            layliabstakearray(j) = tempstake
                            profitnum1 = -(exceloddsarray(j) * layliabstakearray(j) - layliabstakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)
                        End If

                        ' Comparing a String to Nothing with = is also true for an empty string,
                        ' so an entry with a blank result gets no forecast here.
                        If Not excelwinarray(j) = Nothing Then
                            ' The forecast uses the same liability rule with the next entry's
                            ' odds, then layminmax with those odds. setstake is not applied to it.
                            Try
                                tempstake = layliabilityvalue / (exceloddsarray(j + 1) - 1)
                                tempstake = layminmax(tempstake, exceloddsarray(j + 1))
                                ' The forecast goes into slot j + 1. The next processed entry
                                ' overwrites that slot with its actual stake, so a forecast
                                ' survives only where no later entry writes.
                                layliabstakearray(j + 1) = tempstake
                                layliabnextstake = tempstake
                            Catch
                                ' At the last entry the forecast is 0; the block after the loop
                                ' replaces it anyway.
                                layliabnextstake = 0
                            End Try
                        End If
                        ' The Stake cell is set after the forecast, and the forecast never touches
                        ' slot j, so the cell shows this entry's own stake.
                        dr("Stake") = layliabstakearray(j)
                        dr("Profit") = excelprofitarray(j)

                        layliabprofitarray(j) = excelprofitarray(j)

                        If j = 0 Then
                            ' The bank starts from layliabstart, this plan's own starting bank,
                            ' independent of the other plans' starting banks.
                            excelcumarray(j) = excelprofitarray(j) + layliabstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        layliabcumprofitarray(j) = excelcumarray(j)
                    Else
                        carrybank(j, layliabstart, layliabcumprofitarray)
                    End If
                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' laybfinalm is the first unfinished entry here, so this reports the stake
                    ' recorded or forecast for that entry.
                    layliabnextstake = layliabstakearray(laybfinalm)
                Else
                    ' When no entry matches unfin this plan reports −10, unlike Lay Level, which
                    ' reads the slot past the last entry.
                    layliabnextstake = -10
                End If
            Else
                ' With no data this plan also reports −10, rather than a value built from the
                ' saved settings as Lay Level does.
                layliabnextstake = -10
            End If
        End If

        '-------------------------------lay mixed liability--------------------------------------------------------------------------------

        If Not customlayplans.IndexOf("Lay Mixed") = -1 Then

            ' Sizing again leaves one slot past the entries for the forecast.
            ReDim excelprofitarray(count)
            ReDim laymixedprofitarray(count)
            ReDim laymixedstakearray(count)
            ReDim excelcumarray(count)
            ReDim laymixedcumprofitarray(count)
            Dim dt As New System.Data.DataTable("Lay Mixed")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        Dim profitnum1 As Single
                        Dim profitnum4 As Single
                        Dim tempstake As Single

                        ' The result is read once per entry, before the mode test, so both modes
                        ' and both bands see the same wtemp.
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' Normal mode: odds below laymixedcutoffvalue use a fixed liability,
                        ' laymixedliabvalue / (odds − 1), and odds at or above it use the fixed
                        ' stake laymixedstakevalue. Example, liability 30 and cutoff 5: odds 4
                        ' give a stake of 10; odds 6 give laymixedstakevalue.
                        If laymixedreverse = False Then
                            'lower odds
                            tempstake = laymixedliabvalue / (exceloddsarray(j) - 1)
                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            ' The liability stake computed above is used only below the cutoff; at
                            ' or above it, the next block replaces it.
                            If exceloddsarray(j) < laymixedcutoffvalue Then
                                If j = 0 And wtemp <> "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = laymixedstakearray(j)
                                    excelprofitarray(j) = profit(profitnum1)
                                ElseIf j = 0 And wtemp = "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = -(exceloddsarray(j) * laymixedstakearray(j) - laymixedstakearray(j))
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf wtemp <> "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = laymixedstakearray(j)
                                    excelprofitarray(j) = profit(profitnum1)
                                Else
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = -(exceloddsarray(j) * laymixedstakearray(j) - laymixedstakearray(j))
                                    excelprofitarray(j) = decplace(profitnum1)
                                End If

                                ' In this band the forecast always uses the liability rule with
                                ' the next entry's odds, even when those odds are at or above the
                                ' cutoff. The next iteration still works out its real stake from
                                ' its own odds and band.
                                If Not excelwinarray(j) = Nothing Then
                                    Try
                                        laymixednextstake = laymixedliabvalue / (exceloddsarray(j + 1) - 1)
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(j + 1))
                                        laymixedstakearray(j + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If

                                ' The Stake and Profit cells are set only inside the band that
                                ' applies, so each row shows exactly one band's result.
                                dr("Stake") = laymixedstakearray(j)
                                dr("Profit") = excelprofitarray(j)
                                laymixedprofitarray(j) = excelprofitarray(j)
                            End If

                            ' This test has no Else tie to the one above, but it reads the same
                            ' unchanged odds. An entry runs only one of the two blocks.
                            If exceloddsarray(j) >= laymixedcutoffvalue Then

                                ' The fixed stake replaces the liability stake worked out above
                                ' and gets its own pass through layminmax and setstake with this
                                ' entry's odds and name.
                                tempstake = laymixedstakevalue
                                tempstake = layminmax(tempstake, exceloddsarray(j))
                                tempstake = setstake(tempstake, excelhorsearray(j))

                                If wtemp <> "1" Then
                                    profitnum4 = tempstake
                                    ' A winning lay is worth the fixed stake through profit(). A
                                    ' losing one costs the liability, stake × (odds − 1). Example:
                                    ' a fixed stake of 10 lost at odds 6 costs 50.
                                    excelprofitarray(j) = profit(profitnum4)
                                Else
                                    profitnum4 = -(exceloddsarray(j) * tempstake - tempstake)
                                    excelprofitarray(j) = decplace(profitnum4)
                                End If
                                profitnum1 = excelprofitarray(j)

                                dr("Profit") = excelprofitarray(j)
                                laymixedprofitarray(j) = excelprofitarray(j)
                                laymixedstakearray(j) = tempstake
                                dr("Stake") = laymixedstakearray(j)

                                'next stake
                                If Not excelwinarray(j) = Nothing Then
                                    Try
                                        ' This forecast assumes the fixed stake whatever band the
                                        ' next odds fall in.
                                        laymixednextstake = laymixedstakevalue
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(j + 1))
                                        laymixedstakearray(j + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If

                            End If
                        End If
                        ' Reverse mode swaps the rules: the fixed stake below the cutoff, the
                        ' fixed liability at or above it. The two tests are complementary, so each
                        ' entry takes exactly one.
                        If laymixedreverse = True Then

                            ' In reverse mode the fixed stake applies below the cutoff. Example:
                            ' fixed stake 10 and cutoff 5 give a stake of 10 at odds 3, before
                            ' layminmax and setstake.
                            If exceloddsarray(j) < laymixedcutoffvalue Then
                                tempstake = laymixedstakevalue
                                tempstake = layminmax(tempstake, exceloddsarray(j))
                                tempstake = setstake(tempstake, excelhorsearray(j))
                                ' As in the other plans, the j = 0 branches match the later-entry
                                ' branches.
                                If j = 0 And wtemp <> "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = laymixedstakearray(j)
                                    excelprofitarray(j) = profit(profitnum1)
                                ElseIf j = 0 And wtemp = "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = -(exceloddsarray(j) * laymixedstakearray(j) - laymixedstakearray(j))
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf wtemp <> "1" Then
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = laymixedstakearray(j)
                                    excelprofitarray(j) = profit(profitnum1)
                                Else
                                    laymixedstakearray(j) = tempstake
                                    profitnum1 = -(exceloddsarray(j) * laymixedstakearray(j) - laymixedstakearray(j))
                                    excelprofitarray(j) = decplace(profitnum1)
                                End If

                                ' The forecast in this band assumes the fixed stake again, using
                                ' the next odds only for layminmax.
                                If Not excelwinarray(j) = Nothing Then
                                    Try
                                        laymixednextstake = laymixedstakevalue
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(j + 1))
                                        laymixedstakearray(j + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If

                                dr("Stake") = laymixedstakearray(j)
                                dr("Profit") = excelprofitarray(j)
                                laymixedprofitarray(j) = excelprofitarray(j)
                            End If

                            If exceloddsarray(j) >= laymixedcutoffvalue Then
                                ' At or above the cutoff, reverse mode uses the fixed liability.
                                ' Example: liability 30 at odds 7 gives a stake of 5.
                                tempstake = laymixedliabvalue / (exceloddsarray(j) - 1)
                                tempstake = layminmax(tempstake, exceloddsarray(j))
                                tempstake = setstake(tempstake, excelhorsearray(j))

                                If wtemp <> "1" Then
                                    profitnum4 = tempstake
                                    excelprofitarray(j) = profit(profitnum4)
                                Else
                                    profitnum4 = -(exceloddsarray(j) * tempstake - tempstake)
                                    excelprofitarray(j) = decplace(profitnum4)
                                End If
                                profitnum1 = profitnum4

                                dr("Profit") = excelprofitarray(j)
                                laymixedprofitarray(j) = excelprofitarray(j)

                                laymixedstakearray(j) = tempstake
                                dr("Stake") = laymixedstakearray(j)

                                ' The forecast here assumes the liability rule with the next odds,
                                ' matching this band rather than the next entry's band.
                                If Not excelwinarray(j) = Nothing Then
                                    Try
                                        laymixednextstake = laymixedliabvalue / (exceloddsarray(j + 1) - 1)
                                        laymixednextstake = layminmax(laymixednextstake, exceloddsarray(j + 1))
                                        laymixedstakearray(j + 1) = laymixednextstake
                                    Catch
                                        laymixednextstake = 0
                                    End Try
                                End If

                            End If
                        End If
                        ' The running bank is updated once, after whichever mode and band set
                        ' excelprofitarray(j). It starts from laymixstart.
                        If j = 0 Then
                            excelcumarray(j) = excelprofitarray(j) + laymixstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        ' Copied into the plan's own array before the next chosen plan re-dims
                        ' excelcumarray.
                        laymixedcumprofitarray(j) = excelcumarray(j)
                    Else
                        carrybank(j, laymixstart, laymixedcumprofitarray)
                    End If
                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' When an unfinished entry exists, this reports the stake stored for it, which
                    ' is either its forecast or its computed stake.
                    laymixednextstake = laymixedstakearray(laybfinalm)
                Else
                    laymixednextstake = -10
                End If
            Else
                laymixednextstake = -10
            End If
        End If

        '---------------------------lay percentage liability ---------------------------------------------------

        If Not customlayplans.IndexOf("Percentage Liability") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layperliabprofitarray(count)
            ReDim layperliabstakearray(count)
            ReDim excelcumarray(count)
            ReDim layperliabcumprofitarray(count)
            ' todaybank and yesterbank live outside the loop. Each entry's liability therefore
            ' comes from the base the previous entry left in yesterbank.
            Dim todaybank As Single = 0
            Dim yesterbank As Single = 0

            Dim dt As New System.Data.DataTable("Percentage Liability")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            ' Only this plan adds a Liability column, and it sits before Stake.
            dt.Columns.Add("Liability", GetType(Single))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        Dim profitnum1 As Single
                        Dim tempstake As Single

                        ' The liability is a percentage of the bank: the starting bank for the
                        ' first entry, then yesterbank as set below. Example: bank 500 at 2% gives
                        ' a liability of 10; at odds 6 the stake is 10 / 5 = 2.
                        If j = 0 Then
                            ' The first entry always uses the starting bank, whatever yesterbank
                            ' holds, since yesterbank is still 0 at that point.
                            todaybank = layperliabilitybank / 100 * layperliabilitypercent
                        Else
                            todaybank = yesterbank / 100 * layperliabilitypercent
                        End If

                        ' Dividing the liability by odds minus one turns it into a lay stake. Odds
                        ' of exactly 1 give infinity with /, not an exception.
                        tempstake = todaybank / (exceloddsarray(j) - 1)
                        tempstake = layminmax(tempstake, (exceloddsarray(j)))

                        ' Shows the liability of the stake after layminmax but before setstake,
                        ' rounded to whole units with halves going to even: stake 2 at odds 6
                        ' shows 10.
                        dr("Liability") = Math.Round(tempstake * exceloddsarray(j) - tempstake, 0)

                        tempstake = setstake(tempstake, excelhorsearray(j))

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        ' The four branches differ only in sign and formula. The j = 0 split
                        ' repeats the same work as the later-entry branches.
                        If j = 0 And wtemp <> "1" Then
                            layperliabstakearray(j) = tempstake
                            profitnum1 = layperliabstakearray(j)
                            excelprofitarray(j) = profit(profitnum1)
                        ElseIf j = 0 And wtemp = "1" Then
                            layperliabstakearray(j) = tempstake
                            profitnum1 = -(exceloddsarray(j) * layperliabstakearray(j) - layperliabstakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)
                        ElseIf wtemp <> "1" Then
                            layperliabstakearray(j) = tempstake
                            profitnum1 = layperliabstakearray(j)
                            excelprofitarray(j) = profit(profitnum1)
                        Else
                            layperliabstakearray(j) = tempstake
                            profitnum1 = -(exceloddsarray(j) * layperliabstakearray(j) - layperliabstakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)
                        End If

                        dr("Stake") = layperliabstakearray(j)
                        dr("Profit") = excelprofitarray(j)

                        layperliabprofitarray(j) = excelprofitarray(j)

                        ' cumulative
                        If j = 0 Then
                            ' The bank starts from layperliabilitybank, the same bank the first
                            ' liability was a percentage of.
                            excelcumarray(j) = excelprofitarray(j) + layperliabilitybank
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))

                        dr("Cum.Profit") = excelcumarray(j)

                        layperliabcumprofitarray(j) = excelcumarray(j)

                        'ratchet
                        If layperliabmanual = False Then
                            If layperliabratchet = True Then
                                ' yesterbank starts at 0, so at the first entry any positive
                                ' running bank replaces it.
                                If yesterbank < layperliabcumprofitarray(j) Then
                                    yesterbank = layperliabcumprofitarray(j)
                                End If
                            Else
                                yesterbank = layperliabcumprofitarray(j)
                            End If
                        Else
                            ' Manual mode re-reads the bank only at entries whose name holds
                            ' "<LB>". Other entries keep the previous base, and the first entry
                            ' falls back to the starting bank.
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                ' At a marked entry the same ratchet rule as automatic mode
                                ' applies to the running bank.
                                If layperliabratchet = True Then
                                    If yesterbank < layperliabcumprofitarray(j) Then
                                        yesterbank = layperliabcumprofitarray(j)
                                    End If
                                Else
                                    yesterbank = layperliabcumprofitarray(j)
                                End If
                            Else
                                yesterbank = yesterbank
                                If j = 0 Then
                                    yesterbank = layperliabilitybank
                                End If
                            End If
                        End If

                        ' An entry with a blank result gets no forecast, so layperliabnextstake
                        ' and slot j + 1 keep their earlier values.
                        If Not excelwinarray(j) = Nothing Then

                            ' todaybank here feeds only the forecast; the top of the next
                            ' iteration computes it again from yesterbank.
                            todaybank = yesterbank / 100 * layperliabilitypercent

                            Try
                                ' The forecast is the liability over the next odds minus one, then
                                ' layminmax with those odds. setstake is not applied.
                                layperliabnextstake = todaybank / (exceloddsarray(j + 1) - 1)
                                layperliabnextstake = layminmax(layperliabnextstake, exceloddsarray(j + 1))
                                layperliabstakearray(j + 1) = layperliabnextstake
                            Catch
                                ' When the next odds cannot be read, the forecast becomes 0 and
                                ' slot j + 1 is left as it was.
                                layperliabnextstake = 0
                            End Try

                        End If

                    Else
                        ' Skipped entries do not touch yesterbank, so the next processed entry
                        ' keeps the previous base.
                        carrybank(j, layperliabilitybank, layperliabcumprofitarray)
                    End If

                Next
            End If
            If i = 1 Then
                If lastvar5 = True Then
                    ' With an unfinished entry this reports its stored stake. Otherwise it reports
                    ' −10, and −10 is also the value with no data.
                    layperliabnextstake = layperliabstakearray(laybfinalm)
                Else
                    layperliabnextstake = -10
                End If
            Else
                layperliabnextstake = -10
            End If

        End If

        '------------------------------ lay percentage start------------------------

        If Not customlayplans.IndexOf("Lay Percentage") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laypercentageprofitarray(count)
            ReDim laypercentagestakearray(count)
            ReDim excelcumarray(count)
            ReDim laypercentagecumprofitarray(count)

            Dim dt As New System.Data.DataTable("Lay Percentage")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            ' laypercentagestartnew is the ratchet's high mark, and laypercentageexitnew is the
            ' base bank the stake is a percentage of.
            Dim laypercentagestartnew As Single
            Dim laypercentageexitnew As Single

            ' The high mark starts at the starting bank even when there is no data, but only the
            ' loop ever reads it.
            laypercentagestartnew = laypercentagestart

            If i = 1 Then
                ' The base is set only when there is data, since only the loop reads it.
                laypercentageexitnew = laypercentagestart
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        ' stake
                        Dim profitnum3 As Single
                        Dim tempstake As Single

                        ' The stake is a percentage of laypercentageexitnew, which starts at the
                        ' starting bank and is moved by the rules below. Example: bank 1000 at 2%
                        ' gives 20.
                        tempstake = laypercentageexitnew / 100 * laypercentagestakepercent

                        tempstake = layminmax(tempstake, exceloddsarray(j))
                        tempstake = setstake(tempstake, excelhorsearray(j))
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        ' All four branches store the same stake. They differ only in whether
                        ' profit() or the liability formula with decplace produces the result.
                        If j = 0 And wtemp <> "1" Then
                            profitnum3 = tempstake
                            excelprofitarray(j) = profit(profitnum3)
                            laypercentagestakearray(j) = tempstake
                        ElseIf j = 0 And wtemp = "1" Then
                            laypercentagestakearray(j) = tempstake
                            profitnum3 = -(exceloddsarray(j) * laypercentagestakearray(j) - laypercentagestakearray(j))
                            excelprofitarray(j) = decplace(profitnum3)
                        ElseIf wtemp <> "1" Then
                            profitnum3 = tempstake
                            excelprofitarray(j) = profit(profitnum3)
                            laypercentagestakearray(j) = tempstake
                        Else
                            laypercentagestakearray(j) = tempstake
                            profitnum3 = -(exceloddsarray(j) * laypercentagestakearray(j) - laypercentagestakearray(j))
                            excelprofitarray(j) = decplace(profitnum3)
                        End If

                        dr("Stake") = laypercentagestakearray(j)
                        dr("Profit") = excelprofitarray(j)

                        laypercentageprofitarray(j) = excelprofitarray(j)

                        ' cumulative
                        If j = 0 Then
                            ' The bank starts from laypercentagestart, the same value the base and
                            ' the 10% floor are built from.
                            excelcumarray(j) = excelprofitarray(j) + laypercentagestart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        laypercentagecumprofitarray(j) = excelcumarray(j)

                        ' laypercentmanual chooses between re-basing after every entry and
                        ' re-basing only at entries marked "<LB>".
                        If laypermanual = False Then
                            'makes sure the stake isnt less than the original 10% at the start
                            laypercentageexitnew = laypercentagecumprofitarray(j)

                            ' A running bank at or below 10% of the start restarts staking from
                            ' the full starting bank. Example: start 1000, bank 95, so stakes come
                            ' from 1000 again.
                            If laypercentageexitnew <= (laypercentagestart / 100 * 10) Then
                                laypercentageexitnew = laypercentagestart
                            End If
                            ' With the ratchet, laypercentagestartnew keeps the highest base
                            ' reached and the base is pulled back up to it after any fall, so
                            ' stakes never drop below that high's percentage.
                            If laypercentratchet = True Then
                                ' Example with the ratchet: a base of 1200 was reached earlier and
                                ' the bank is now 1100, so the base is pulled back to 1200 and the
                                ' next stake at 2% is 24, not 22.
                                If laypercentagestartnew < laypercentageexitnew Then
                                    laypercentagestartnew = laypercentageexitnew
                                Else
                                    laypercentageexitnew = laypercentagestartnew
                                End If
                            End If

                        Else

                            ' Manual mode re-bases only at entries whose name holds "<LB>";
                            ' elsewhere the previous base carries on, and the first entry uses the
                            ' starting bank.
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                ' At a marked entry the same 10% floor and ratchet rules as
                                ' automatic mode apply, in the same order.
                                laypercentageexitnew = laypercentagecumprofitarray(j)

                                If laypercentageexitnew <= (laypercentagestart / 100 * 10) Then
                                    laypercentageexitnew = laypercentagestart
                                End If

                                If laypercentratchet = True Then
                                    If laypercentagestartnew < laypercentageexitnew Then
                                        laypercentagestartnew = laypercentageexitnew
                                    Else
                                        laypercentageexitnew = laypercentagestartnew
                                    End If
                                End If

                            Else
                                laypercentageexitnew = laypercentageexitnew
                                If j = 0 Then
                                    laypercentageexitnew = laypercentagestart
                                End If
                            End If

                        End If

                        ' the exit bank is used instead of the start so the next stake reacts to the cumulative profit
                        Try
                            ' Unlike the liability plans, this forecast runs for every processed
                            ' entry, including one whose result is blank.
                            laypercentagenextstake = laypercentageexitnew / 100 * laypercentagestakepercent
                            laypercentagenextstake = layminmax(laypercentagenextstake, exceloddsarray(j + 1))
                            laypercentagestakearray(j + 1) = laypercentagenextstake
                        Catch
                            ' When the next odds cannot be read, the Catch stores the plain
                            ' percentage of the base with no layminmax.
                            laypercentagestakearray(j + 1) = laypercentageexitnew / 100 * laypercentagestakepercent
                            laypercentagenextstake = laypercentagestakearray(j + 1)
                        End Try

                    Else
                        ' Skipped entries leave laypercentageexitnew and the high mark unchanged.
                        carrybank(j, laypercentagestart, laypercentagecumprofitarray)
                    End If

                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read the same slot: the first unfinished entry's stake, or the
                    ' forecast slot past the last entry.
                    laypercentagenextstake = laypercentagestakearray(laybfinalm)
                Else
                    laypercentagenextstake = laypercentagestakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is laypercent1 / 100 × laypercent2 from the saved
                ' settings, the same shape as the stake formula in the loop.
                laypercentagenextstake = My.Settings.laypercent1 / 100 * My.Settings.laypercent2
            End If

        End If

        '--------------------------------maria----------------------------------------------------------------------------------------

        If Not customlayplans.IndexOf("Maria") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laymariaprofitarray(count)
            ReDim laymariastakearray(count)
            ReDim excelcumarray(count)
            ReDim laymariacumprofitarray(count)
            ' laymariacumulative tracks the highest running bank seen so far and is the source of
            ' the exit bank.
            Dim laymariacumulative As Single = 0
            ' todaybank is the base bank the band percentages apply to, and todaybankexit is the
            ' exit bank. The temp copies serve only the forecast after each entry.
            Dim todaybank As Single
            Dim todaybankexit As Single
            Dim todaybanktemp As Single
            Dim yesterbank As Single
            Dim yesterbanktemp As Single
            ' The bank is reviewed every laymariadaysbets entries, so this must be non-zero:
            ' Integer Mod by zero throws.
            Dim betnum As Integer = laymariadaysbets
            ' The table is named "Maria", which is also part of the name "Maria Liab" checked
            ' further down.
            Dim dt As New System.Data.DataTable("Maria")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            'mariastake
            If i = 1 Then

                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow

                    ' Automatic review runs at every betnum-th entry. The base rises to the
                    ' previous running bank if that is higher, drops to the exit bank if the bank
                    ' is at or below it, and otherwise stays. Example, base 1000 and peak 1200
                    ' (exit 780): bank 1100 gives base 1100; bank 700 gives 780; bank 900 keeps
                    ' 1000.
                    If laymariaman = False Then
                        ' At the first entry the base is the starting bank, whatever the mode.
                        If j = 0 Then
                            todaybank = laymariabank
                            yesterbank = todaybank
                        Else
                            ' Example with betnum 5: j Mod 5 is 0 at j = 5, 10 and so on. The base
                            ' is reviewed before the sixth, eleventh and later entries, using the
                            ' bank after the entry just before.
                            Dim reviewpos As Single = j Mod betnum

                            If reviewpos = 0 Then
                                ' The review reads the plan's own bank array at j − 1, which was
                                ' stored at the end of the previous iteration.
                                yesterbank = laymariacumprofitarray(j - 1)

                                If yesterbank > todaybank Then
                                    todaybank = yesterbank
                                ElseIf yesterbank <= todaybankexit Then
                                    todaybank = todaybankexit
                                End If
                            End If
                        End If
                    End If

                    ' Manual mode reviews the bank only when the previous entry's name holds
                    ' "<LB>", using the same rise and exit-bank rule.
                    If laymariaman = True Then
                        If j = 0 Then
                            todaybank = laymariabank
                            yesterbank = todaybank
                        Else
                            ' The marker is read from the previous entry's name, so an "<LB>" on
                            ' entry j changes the base from entry j + 1 on.
                            firststring = excelhorsearray(j - 1)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                yesterbank = laymariacumprofitarray(j - 1)

                                If yesterbank > todaybank Then
                                    todaybank = yesterbank
                                ElseIf yesterbank <= todaybankexit Then
                                    todaybank = todaybankexit
                                End If
                            End If
                        End If
                    End If

                    ' The review above runs before the row is added, so it happens even for an
                    ' entry whose odds are zero or below.
                    dr = dt.NewRow
                    dt.Rows.Add(dr)
                    ' Unlike most plans, the running bank below is updated even when odds are zero
                    ' or below: the profit stays 0 and the bank carries forward.
                    If exceloddsarray(j) > 0 Then

                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        Dim profitnum1 As Single
                        Dim tempstake As Single

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' Bands are tested in order, and the first limit the odds do not exceed
                        ' picks the percentage of the base bank, so a limit lower than an earlier
                        ' one is never reached. Example: base 1000 with a band percentage of 2
                        ' gives 20.
                        If exceloddsarray(j) <= laymarial1 Then
                            tempstake = todaybank / 100 * laymariap1

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            ' As in other plans, the j = 0 branches repeat the later-entry
                            ' branches exactly.
                            If j = 0 And wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymariastakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymariaprofitarray(j) = excelprofitarray(j)

                        ElseIf exceloddsarray(j) <= laymarial2 Then
                            tempstake = todaybank / 100 * laymariap2

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            If j = 0 And wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymariastakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymariaprofitarray(j) = excelprofitarray(j)

                        ElseIf exceloddsarray(j) <= laymarial3 Then
                            tempstake = todaybank / 100 * laymariap3

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            If j = 0 And wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymariastakearray(j) = tempstake
                                profitnum1 = laymariastakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymariastakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymariastakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymariaprofitarray(j) = excelprofitarray(j)

                        Else

                            ' Above the third limit, bands 4 to 6 apply only when laymariabands is
                            ' on. Odds above the last band in use get a zero stake and zero
                            ' profit, but the entry still gets a row.
                            If laymariabands = True Then

                                If exceloddsarray(j) <= laymarial4 Then
                                    tempstake = todaybank / 100 * laymariap4

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymariastakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymariaprofitarray(j) = excelprofitarray(j)
                                ElseIf exceloddsarray(j) <= laymarial5 Then
                                    tempstake = todaybank / 100 * laymariap5

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymariastakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymariaprofitarray(j) = excelprofitarray(j)
                                ElseIf exceloddsarray(j) <= laymarial6 Then
                                    tempstake = todaybank / 100 * laymariap6

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymariastakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymariastakearray(j) - laymariastakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymariastakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymariaprofitarray(j) = excelprofitarray(j)

                                Else
                                    ' Odds above the last band in use get stake 0 and profit 0, so
                                    ' this entry changes the bank below only through takemoney.
                                    If j = 0 And wtemp <> "1" Then
                                        laymariastakearray(j) = 0
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymariastakearray(j) = 0
                                        profitnum1 = 0
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymariastakearray(j) = 0
                                        profitnum1 = laymariastakearray(j)
                                        excelprofitarray(j) = decplace(profitnum1)
                                    Else
                                        laymariastakearray(j) = 0
                                        profitnum1 = 0
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymariastakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymariaprofitarray(j) = excelprofitarray(j)

                                End If
                            Else

                                If j = 0 And wtemp <> "1" Then
                                    laymariastakearray(j) = 0
                                    profitnum1 = laymariastakearray(j)
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf j = 0 And wtemp = "1" Then
                                    laymariastakearray(j) = 0
                                    profitnum1 = 0
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf wtemp <> "1" Then
                                    laymariastakearray(j) = 0
                                    profitnum1 = laymariastakearray(j)
                                    excelprofitarray(j) = decplace(profitnum1)
                                Else
                                    laymariastakearray(j) = 0
                                    profitnum1 = 0
                                    excelprofitarray(j) = decplace(profitnum1)
                                End If

                                dr("Stake") = laymariastakearray(j)
                                dr("Profit") = excelprofitarray(j)
                                laymariaprofitarray(j) = excelprofitarray(j)

                            End If
                        End If

                    End If

                    ' cumulative
                    If j = 0 Then
                        ' The running bank is updated for every entry here. For a skipped entry
                        ' excelprofitarray(j) is still the 0 left by ReDim, so the bank carries
                        ' over.
                        excelcumarray(j) = excelprofitarray(j) + laymariabank
                        excelcumarray(j) = decplace(excelcumarray(j))
                    Else
                        excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                        excelcumarray(j) = decplace(excelcumarray(j))
                    End If

                    ' takemoney's result is stored and becomes the bank the next entry adds to and
                    ' the next review reads.
                    excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))

                    dr("Cum.Profit") = excelcumarray(j)

                    laymariacumprofitarray(j) = excelcumarray(j)

                    'exit bank
                    If laymariacumulative < laymariacumprofitarray(j) Then
                        laymariacumulative = laymariacumprofitarray(j)
                    End If

                    ' The exit bank is 65% of the highest running bank so far: a peak of 1200
                    ' gives 780. It is updated after each entry so the next review sees the new
                    ' peak.
                    todaybankexit = laymariacumulative / 100 * 65

                    If laymariaman = False Then

                        ' todaybanktemp is a copy so the forecast can apply the review without
                        ' changing todaybank, which the top of the next iteration updates on its
                        ' own.
                        todaybanktemp = todaybank
                        ' At the first entry the forecast base is the starting bank, the same
                        ' value the top of the loop used.
                        If j = 0 Then
                            todaybanktemp = laymariabank
                            yesterbanktemp = todaybanktemp
                        Else
                            ' Example with betnum 5 at j = 4: (4 + 1) Mod 5 is 0, the same entry
                            ' the top of the loop reviews at j = 5. The forecast therefore uses
                            ' the base that entry will get.
                            Dim reviewpos As Single = (j + 1) Mod betnum

                            If reviewpos = 0 Then
                                ' The review for the forecast uses this entry's just-stored bank
                                ' and the exit bank just recomputed, the same values the next
                                ' iteration's review will read.
                                yesterbanktemp = laymariacumprofitarray(j)
                                If yesterbanktemp > todaybanktemp Then
                                    todaybanktemp = yesterbanktemp
                                ElseIf yesterbanktemp <= todaybankexit Then
                                    todaybanktemp = todaybankexit
                                End If
                            End If
                        End If

                        ' An entry with a blank result gets no forecast, so slot j + 1 keeps
                        ' whatever it held.
                        If Not excelwinarray(j) = Nothing Then
                            Try
                                ' The forecast picks its band from the next entry's odds, with the
                                ' same limits in the same order as the stake, but applies only
                                ' layminmax.
                                If exceloddsarray(j + 1) <= laymarial1 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap1
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                ElseIf exceloddsarray(j + 1) <= laymarial2 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap2
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                ElseIf exceloddsarray(j + 1) <= laymarial3 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap3
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                Else
                                    If laymariabands = True Then
                                        If exceloddsarray(j + 1) <= laymarial4 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap4
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarial5 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap5
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarial6 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap6
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) > laymarial6 Then
                                            laymariastakearray(j + 1) = 0
                                        End If
                                    Else
                                        If exceloddsarray(j + 1) > laymarial3 Then
                                            laymariastakearray(j + 1) = 0
                                        End If
                                    End If
                                End If
                            Catch
                                laymarianextstake = 0
                            End Try
                        End If
                    End If

                    If laymariaman = True Then

                        todaybanktemp = todaybank
                        If j = 0 Then
                            todaybanktemp = laymariabank
                            yesterbanktemp = todaybanktemp
                        Else
                            ' The manual forecast reads this entry's name, the same name the next
                            ' iteration will check as entry j − 1, so the forecast base matches
                            ' the base that entry will use.
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                yesterbanktemp = laymariacumprofitarray(j)
                                If yesterbanktemp > todaybanktemp Then
                                    todaybanktemp = yesterbanktemp
                                ElseIf yesterbanktemp <= todaybankexit Then
                                    todaybanktemp = todaybankexit
                                End If
                            End If
                        End If

                        If Not excelwinarray(j) = Nothing Then
                            Try
                                If exceloddsarray(j + 1) <= laymarial1 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap1
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                ElseIf exceloddsarray(j + 1) <= laymarial2 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap2
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                ElseIf exceloddsarray(j + 1) <= laymarial3 Then
                                    laymarianextstake = todaybanktemp / 100 * laymariap3
                                    laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                    laymariastakearray(j + 1) = laymarianextstake
                                Else
                                    If laymariabands = True Then
                                        If exceloddsarray(j + 1) <= laymarial4 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap4
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarial5 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap5
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarial6 Then
                                            laymarianextstake = todaybanktemp / 100 * laymariap6
                                            laymarianextstake = layminmax(laymarianextstake, exceloddsarray(j + 1))
                                            laymariastakearray(j + 1) = laymarianextstake
                                        ElseIf exceloddsarray(j + 1) > laymarial6 Then
                                            laymariastakearray(j + 1) = 0
                                        End If
                                    Else
                                        If exceloddsarray(j + 1) > laymarial3 Then
                                            laymariastakearray(j + 1) = 0
                                        End If
                                    End If
                                End If
                            Catch
                                laymarianextstake = 0
                            End Try
                        End If
                    End If

                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' With an unfinished entry this reports the stake stored for it. Otherwise, as
                    ' with no data, it reports −10.
                    laymarianextstake = laymariastakearray(laybfinalm)
                Else
                    laymarianextstake = -10
                End If
            Else
                laymarianextstake = -10
            End If
        End If

        '---------------------END OF MARIASTAKE

        '---------------------BASIC LAY LADDER---------------------------------------------
        If Not customlayplans.IndexOf("Basic Lay Ladder") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layladderprofitarray(count)
            ReDim layladderstakearray(count)
            ReDim excelcumarray(count)
            ReDim layladdercumprofitarray(count)

            ' stake
            Dim layladderstake As Single
            ' The base stake is a fixed share of layladderstart. Recovery amounts are added on top
            ' of it, and nothing here scales it by the running bank.
            layladderstake = layladderstart / 100 * layladderper
            ' layladdererror is the sum of losses since the last reset, as a negative number.
            ' layladdercounter counts losses in a row toward layladdercutoff.
            Dim layladdererror As Single = 0
            Dim layladdercounter As Integer = 0
            ' The commission switch is copied once, so it stays the same for the whole run.
            Dim layladderrev As Boolean = layladderreccom
            Dim dt As New System.Data.DataTable("Basic Lay Ladder")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow

                    ' stake is set before the error stake
                    ' as errors reset it to 0, so we first initiate stake regardless
                    If layladdercounter = 0 Then
                        layladderstake = layladderstart / 100 * layladderper
                    ElseIf layladdercounter > 0 Then
                        ' recovering stake from previous losses
                        layladderstake = layladderstart / 100 * layladderper + (-1 * layladdererror)
                    End If

                    ' recovercommission is applied to the whole stake, recovery included, before
                    ' layminmax and setstake.
                    If layladderrev = True Then layladderstake = recovercommission(layladderstake)

                    ' layminmax and setstake run before the odds test, so a skipped entry still
                    ' passes its odds and name to them, though its stake is never stored.
                    layladderstake = layminmax(layladderstake, exceloddsarray(j))
                    layladderstake = setstake(layladderstake, excelhorsearray(j))

                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        Dim profitnum1 As Single

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' At j = 0 the counter and error are both 0, so the first stake is always
                        ' the base stake.
                        If j = 0 And wtemp <> "1" Then
                            profitnum1 = layladderstake
                            excelprofitarray(j) = profit(profitnum1)

                            layladderstakearray(j) = layladderstake

                            ' A winning first lay clears both values, as any later win does.
                            layladdererror = 0
                            layladdercounter = 0

                        ElseIf j = 0 And wtemp = "1" Then
                            layladderstakearray(j) = layladderstake
                            profitnum1 = -(exceloddsarray(j) * layladderstake - layladderstake)

                            excelprofitarray(j) = decplace(profitnum1)

                            ' layladdererror collects losses as a negative sum, and the next stake
                            ' adds it back. Example, base 10: a loss at odds 4 costs 30, so the
                            ' next stake is 40; losing that at odds 4 costs 120, so the next is 10
                            ' + 150 = 160.
                            layladdererror = layladdererror + profitnum1

                            ' Each loss adds one to the count of losses in a row.
                            layladdercounter = layladdercounter + 1
                            ' counter
                            If layladdercounter = layladdercutoff Then
                                layladdercounter = 0
                            End If

                        ElseIf wtemp <> "1" Then
                            profitnum1 = layladderstake
                            excelprofitarray(j) = profit(profitnum1)

                            layladderstakearray(j) = layladderstake

                            ' A winning lay clears the error, so the next stake is the base again.
                            layladdererror = 0
                            ' With the counter at 0, the next stake is the base, whatever the
                            ' error held.
                            layladdercounter = 0

                        Else
                            layladderstakearray(j) = layladderstake
                            profitnum1 = -(exceloddsarray(j) * layladderstake - layladderstake)

                            excelprofitarray(j) = decplace(profitnum1)

                            ' Example, base 10: losses of 30 and 120 leave layladdererror at −150.
                            layladdererror = layladdererror + profitnum1

                            layladdercounter = layladdercounter + 1
                            ' counter
                            If layladdercounter = layladdercutoff Then
                                ' After layladdercutoff losses in a row the counter and error both
                                ' clear and the ladder restarts from the base stake.
                                layladdercounter = 0
                                layladdererror = 0
                            End If
                        End If

                        dr("Stake") = layladderstakearray(j)
                        dr("Profit") = excelprofitarray(j)

                        ' Copied into the plan's own array before the next plan re-dims the shared
                        ' one.
                        layladderprofitarray(j) = excelprofitarray(j)

                        'Cumulative bank
                        If j = 0 Then
                            ' The bank starts from layladderstart, the same value the base stake
                            ' is a share of.
                            excelcumarray(j) = excelprofitarray(j) + layladderstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        layladdercumprofitarray(j) = excelcumarray(j)

                        ' layladderstake1 is the forecast. It uses the same base-plus-error rule
                        ' as the top of the loop, but neither recovercommission nor setstake.
                        Dim layladderstake1 As Single

                        ' next stake
                        If layladdercounter = 0 Then
                            layladderstake1 = layladderstart / 100 * layladderper
                        ElseIf layladdercounter > 0 Then
                            layladderstake1 = layladderstart / 100 * layladderper + (-1 * layladdererror)
                        End If

                        Try
                            layladderstake1 = layminmax(layladderstake1, exceloddsarray(j + 1))
                        Catch
                            ' At the last entry the next odds cannot be read, so layminmax gets
                            ' the current entry's odds instead.
                            layladderstake1 = layminmax(layladderstake1, exceloddsarray(j))
                        End Try
                        ' Slot j + 1 is written for every processed entry. The next processed
                        ' entry overwrites it with its actual stake, so only the slot past the
                        ' last entry keeps a forecast.
                        layladderstakearray(j + 1) = layladderstake1
                        layladdernextstake = layladderstakearray(j + 1)

                    Else
                        ' Skipped entries leave the error and the counter as they were, so the
                        ' ladder resumes at the next processed entry.
                        carrybank(j, layladderstart, layladdercumprofitarray)
                    End If

                Next
            End If
            ' next stake.
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    layladdernextstake = layladderstakearray(laybfinalm)
                Else
                    layladdernextstake = layladderstakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is the base stake built from the saved layladderstart
                ' and layladderper.
                layladdernextstake = My.Settings.layladderstart / 100 * My.Settings.layladderper
            End If

        End If
        '---------------------KELLY STAKE ---------------------------------------------
        If Not customlayplans.IndexOf("Lay Kelly") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laykellyprofitarray(count)
            ReDim laykellystakearray(count)
            ReDim excelcumarray(count)
            ReDim laykellycumprofitarray(count)

            ' stake
            Dim laykellystake As Single
            ' laykellystake starts as the starting bank and is later set to each running bank. It
            ' is the base in non-fixed mode.
            laykellystake = laykellybank
            ' kostake holds this entry's stake from the Kelly fraction. It is declared outside the
            ' loop but set fresh for each processed entry.
            Dim kostake As Single

            Dim dt As New System.Data.DataTable("Lay Kelly")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        ' Both fractions are declared inside the loop, so each entry starts from
                        ' 0.
                        Dim laykellyfraction As Single = 0
                        Dim laykellyfraction2 As Single = 0

                        ' Here p = laykellyexpected / 100, and f = (1 − p − p(odds − 1)) / (odds −
                        ' 1) / laykellydivisor. Example: expected 70, odds 1.3, divisor 2 gives (1
                        ' − 0.7 − 0.21) / 0.3 / 2 = 0.15, or 150 from a bank of 1000. The
                        ' numerator equals 1 − p·odds, so once p·odds reaches 1 the recorded stake
                        ' is set to 0.
                        laykellyfraction2 = laykellyexpected / 100

                        laykellyfraction = 1 - laykellyfraction2 - laykellyfraction2 * (exceloddsarray(j) - 1)

                        laykellyfraction = laykellyfraction / (exceloddsarray(j) - 1)

                        laykellyfraction = laykellyfraction / laykellydivisor
                        ' The Basic Kelly Strategy
                        If laykellyfixed = True Then
                            kostake = laykellyfraction * laykellybank
                            If laykellyliab = True Then
                                kostake = kostake / (exceloddsarray(j) - 1)
                            End If
                        Else
                            kostake = laykellyfraction * laykellystake
                            If laykellyliab = True Then
                                kostake = kostake / (exceloddsarray(j) - 1)
                            End If
                        End If
                        ' layminmax and setstake run before the clamp to 0 below, so a negative
                        ' fraction still passes through them.
                        kostake = layminmax(kostake, exceloddsarray(j))
                        kostake = setstake(kostake, excelhorsearray(j))

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' All four branches store kostake, clamp a zero or negative stake to 0,
                        ' and only then work out the profit from the stored value.
                        If j = 0 And wtemp <> "1" Then
                            laykellystakearray(j) = kostake
                            If laykellystakearray(j) <= 0 Then
                                laykellystakearray(j) = 0
                            End If
                            Dim profitnum1 As Single
                            profitnum1 = laykellystakearray(j)
                            excelprofitarray(j) = profit(profitnum1)

                        ElseIf j = 0 And wtemp = "1" Then
                            laykellystakearray(j) = kostake
                            If laykellystakearray(j) <= 0 Then
                                laykellystakearray(j) = 0
                            End If
                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * laykellystakearray(j) - laykellystakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)

                        ElseIf wtemp <> "1" Then
                            laykellystakearray(j) = kostake
                            If laykellystakearray(j) <= 0 Then
                                laykellystakearray(j) = 0
                            End If
                            Dim profitnum1 As Single
                            profitnum1 = laykellystakearray(j)
                            excelprofitarray(j) = profit(profitnum1)

                        Else
                            laykellystakearray(j) = kostake
                            If laykellystakearray(j) <= 0 Then
                                laykellystakearray(j) = 0
                            End If
                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * laykellystakearray(j) - laykellystakearray(j))
                            excelprofitarray(j) = decplace(profitnum1)

                        End If

                        dr("Stake") = laykellystakearray(j)
                        dr("Profit") = excelprofitarray(j)

                        laykellyprofitarray(j) = excelprofitarray(j)

                        'Cumulative bank
                        If j = 0 Then
                            ' The bank starts from laykellybank, the same value fixed mode always
                            ' stakes from.
                            excelcumarray(j) = excelprofitarray(j) + laykellybank
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        laykellycumprofitarray(j) = excelcumarray(j)
                        ' The running bank becomes the base for the next entry in non-fixed mode;
                        ' entries with odds of zero or below leave it unchanged.
                        laykellystake = laykellycumprofitarray(j)

                    Else
                        ' A skipped entry leaves laykellystake unchanged, so the next entry stakes
                        ' from the last processed bank.
                        carrybank(j, laykellybank, laykellycumprofitarray)
                    End If

                    ' The forecast block sits outside the odds test, so it runs after skipped
                    ' entries too, using laykellystake as last set.
                    If Not excelwinarray(j) = Nothing Then
                        ' Any exception in this block, such as reading past the last odds value,
                        ' is swallowed and slot j + 1 keeps what it held. laykellynextstake itself
                        ' is set only after the loop.
                        Try
                            Dim laykellyfraction3 As Single = 0
                            Dim laykellyfraction4 As Single = 0

                            laykellyfraction4 = laykellyexpected / 100

                            laykellyfraction3 = 1 - laykellyfraction4 - laykellyfraction4 * (exceloddsarray(j + 1) - 1)
                            laykellyfraction3 = laykellyfraction3 / (exceloddsarray(j + 1) - 1)
                            laykellyfraction3 = laykellyfraction3 / laykellydivisor

                            Dim nextstake As Single
                            If laykellyfixed = True Then
                                nextstake = laykellyfraction3 * laykellybank
                                If laykellyliab = True Then
                                    nextstake = nextstake / (exceloddsarray(j + 1) - 1)
                                End If
                            Else
                                nextstake = laykellyfraction3 * laykellystake
                                If laykellyliab = True Then
                                    nextstake = nextstake / (exceloddsarray(j + 1) - 1)
                                End If
                            End If

                            ' The forecast gets layminmax with the next odds but not setstake, and
                            ' it is clamped to 0 the same way as the stake.
                            nextstake = layminmax(nextstake, exceloddsarray(j + 1))
                            laykellystakearray(j + 1) = nextstake

                            If laykellystakearray(j + 1) <= 0 Then
                                laykellystakearray(j + 1) = 0
                            End If

                        Catch
                        End Try
                    End If

                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' With an unfinished entry this reports its stored stake. Otherwise it reports
                    ' −10, as it does with no data.
                    laykellynextstake = laykellystakearray(laybfinalm)
                Else
                    laykellynextstake = -10
                End If
            Else
                laykellynextstake = -10
            End If

        End If
        '------------------------------------------------------ lay 14 start

        If Not customlayplans.IndexOf("Lay 1-4") = -1 Then

            ReDim excelprofitarray(count)
            ReDim lay14profitarray(count)
            ReDim lay14stakearray(count)
            ReDim excelcumarray(count)
            ReDim lay14cumprofitarray(count)

            'variables
            Dim lay14series As Single = lay14start
            ' lay14counter is the stake multiplier from 1 to 4. serieslose holds the open deficit
            ' as a negative number, or 0 when none is open, and starts at the default 0.
            Dim lay14counter As Integer

            ' profit
            Dim lay14profit As Single
            Dim serieslose As Single

            Dim lay14stake As Single

            Dim dt As New System.Data.DataTable("Lay 1-4")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            ' The column name is spelled "Series Defecit" and must match, letter for letter, the
            ' name used when each row is filled.
            dt.Columns.Add("Series Defecit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            ' Both values are set before the loop, so a run always starts with multiplier 1.
            lay14stake = 1
            lay14counter = 1

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        ' This first-entry stake is recomputed just below, where serieslose is
                        ' still 0, and gives the same value.
                        If j = 0 Then
                            lay14stake = lay14series / 100 * lay14per
                        End If

                        ' While a series is in deficit the base stake is multiplied by
                        ' lay14counter, which runs from 1 to 4. Example: series bank 1000 at 1%
                        ' gives 10, then 20, 30 and 40 after one, two and three losses, never more
                        ' than 40.
                        If serieslose < 0 Then
                            lay14stake = lay14counter * (lay14series / 100 * lay14per)
                        Else
                            lay14stake = lay14series / 100 * lay14per
                        End If

                        lay14stake = layminmax(lay14stake, exceloddsarray(j))
                        lay14stake = setstake(lay14stake, excelhorsearray(j))
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        ' A winning lay leaves the multiplier where it is. Only the deficit check
                        ' after this block returns it to 1.
                        If j = 0 And wtemp <> "1" Then
                            lay14profit = lay14stake
                            excelprofitarray(j) = profit(lay14profit)
                            lay14counter = lay14counter
                            If serieslose > 0 Then
                                serieslose = 0
                            Else
                                ' A winning lay adds its result to serieslose. Example: base 10, a
                                ' loss at odds 3 costs 20, so the deficit is −20 and the
                                ' multiplier 2. The next stake of 20 wins, and if that win is
                                ' worth 20 the deficit reaches 0 and the multiplier returns to 1.
                                serieslose = profit(lay14profit) + serieslose
                            End If

                        ElseIf j = 0 And wtemp = "1" Then
                            lay14profit = -(exceloddsarray(j) * lay14stake - lay14stake)
                            excelprofitarray(j) = decplace(lay14profit)
                            ' raise the stake multiplier, up to 4
                            If lay14counter < 4 Then
                                ' The multiplier stops at 4, so a long losing run keeps staking
                                ' four times the base.
                                lay14counter = lay14counter + 1
                            End If

                            ' serieslose sums the series' results, wins included. Once it reaches
                            ' zero or above the deficit clears and the multiplier returns to 1.
                            serieslose = decplace(lay14profit) + serieslose
                        ElseIf wtemp <> "1" Then
                            lay14profit = lay14stake
                            excelprofitarray(j) = profit(lay14profit)
                            lay14counter = lay14counter
                            If serieslose > 0 Then
                                serieslose = 0
                            Else
                                serieslose = profit(lay14profit) + serieslose
                            End If

                        Else
                            lay14profit = -(exceloddsarray(j) * lay14stake - lay14stake)
                            excelprofitarray(j) = decplace(lay14profit)
                            ' raise the stake multiplier, up to 4
                            If lay14counter < 4 Then
                                lay14counter = lay14counter + 1
                            End If

                            serieslose = decplace(lay14profit) + serieslose

                        End If
                        ' The reset runs after every processed entry, so a deficit that is made
                        ' up, exactly or with surplus, closes the series and returns the
                        ' multiplier to 1.
                        If serieslose >= 0 Then
                            serieslose = 0
                            lay14counter = 1
                        End If

                        ' This local shadows the form-level laymarianextstake, so the Maria
                        ' forecast is left untouched here; it only carries the rounded series
                        ' deficit to the grid.
                        Dim laymarianextstake As Single

                        laymarianextstake = serieslose

                        ' Math.Round with decimalplacevalue digits rounds halves to even by
                        ' default.
                        laymarianextstake = Math.Round(laymarianextstake, decimalplacevalue)

                        dr("Series Defecit") = laymarianextstake
                        dr("Profit") = excelprofitarray(j)
                        lay14profitarray(j) = excelprofitarray(j)
                        ' The stored stake is the value after layminmax and setstake, so it can
                        ' differ from counter × base.
                        lay14stakearray(j) = lay14stake
                        dr("Stake") = lay14stakearray(j)
                        'Cumulative bank

                        If j = 0 Then
                            ' The bank starts from lay14start, the same value the series bank
                            ' started from.
                            excelcumarray(j) = excelprofitarray(j) + lay14start
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        lay14cumprofitarray(j) = excelcumarray(j)
                    Else
                        ' Skipped entries leave the deficit and the multiplier as they were.
                        carrybank(j, lay14start, lay14cumprofitarray)
                    End If

                    ' The series bank is re-based to the running bank only when no deficit is
                    ' open. With lay14lastbet it happens only at entries whose name holds "<LB>";
                    ' the first entry never re-bases.
                    If serieslose < 0 Then
                        lay14series = lay14series
                    Else
                        If lay14lastbet = True And j > 0 Then
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                lay14series = lay14cumprofitarray(j)
                            Else
                                lay14series = lay14series
                            End If
                        Else
                            If j > 0 Then
                                lay14series = lay14cumprofitarray(j)
                            Else
                                lay14series = lay14series
                            End If
                        End If
                    End If

                    ' The forecast uses the same multiplier rule; past the last entry the Catch
                    ' only rounds it to two places.
                    If serieslose < 0 Then
                        lay14nextstake = (lay14counter * (lay14series / 100 * lay14per))

                        Try
                            lay14nextstake = layminmax(lay14nextstake, exceloddsarray(j + 1))
                        Catch
                            lay14nextstake = Math.Round(lay14nextstake, 2)
                        End Try

                        ' The forecast goes into slot j + 1, which the next processed entry
                        ' overwrites with its actual stake.
                        lay14stakearray(j + 1) = lay14nextstake

                    Else
                        lay14nextstake = lay14series / 100 * lay14per
                        Try
                            lay14nextstake = layminmax(lay14nextstake, exceloddsarray(j + 1))
                        Catch
                            lay14nextstake = Math.Round(lay14nextstake, 2)
                        End Try
                        lay14stakearray(j + 1) = lay14nextstake

                    End If

                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    lay14nextstake = lay14stakearray(laybfinalm)
                Else
                    lay14nextstake = lay14stakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is the base stake from the saved lay14start and
                ' lay14per.
                lay14nextstake = My.Settings.lay14start / 100 * My.Settings.lay14per
            End If

        End If

        '----------------------------- hipro86
        If Not customlayplans.IndexOf("Lay HiPro86 SP4") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layhiproprofitarray(count)
            ReDim layhiprostakearray(count)
            ReDim excelcumarray(count)
            ReDim layhiprocumprofitarray(count)

            Dim dt As New System.Data.DataTable("Lay HiPro86 SP4")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            ' These state variables sit outside the loop, so the recovery phase, its counters, the
            ' recorded loss and the bank base carry from one entry to the next.
            Dim multiply As Integer
            Dim winrun As Integer
            Dim dropits As Single
            Dim reversestake As Single
            Dim stake As Single
            Dim hiprobank As Single
            Dim layhiprocumprofitarray1 As Single
            Dim temporaryfirstbank As Single
            Dim profitnum1 As Single

            ' Both flags False is the normal state, bankrestart True is the first recovery phase,
            ' and settemporary True is the second.
            Dim bankrestart As Boolean = False
            Dim settemporary As Boolean = False

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        ' Normal state: both counters clear and the stake is layhipropercent of
                        ' the previous running bank. With layhiprolastbet it is a percentage of
                        ' hiprobank instead, which changes only at "<LB>" entries.
                        If bankrestart = False And settemporary = False Then
                            ' Entering the normal state clears both counters, so a later recovery
                            ' always counts from 0.
                            multiply = 0
                            winrun = 0
                            If layhiprolastbet = False Then
                                If j = 0 Then
                                    layhiprocumprofitarray1 = layhiprostartbank
                                    stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                Else
                                    layhiprocumprofitarray1 = layhiprocumprofitarray(j - 1)
                                    stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                End If
                            Else
                                If j = 0 Then
                                    temporaryfirstbank = layhiprostartbank
                                    hiprobank = layhiprostartbank
                                    stake = temporaryfirstbank / 100 * layhipropercent
                                Else
                                    ' In last-bet mode hiprobank changes only at a marked entry,
                                    ' so stakes stay level between markers whatever the running
                                    ' bank does.
                                    layhiprocumprofitarray1 = hiprobank
                                    stake = hiprobank / 100 * layhipropercent
                                End If
                            End If
                        End If

                        ' First recovery phase. Each stake is reversestake minus dropits, where
                        ' dropits is a quarter of the loss that opened recovery, as a negative
                        ' number. Example: stake 10 loses 40 at odds 5, so dropits is −10 and each
                        ' recovery stake is 20. After four such stakes (multiply reaches 4) the
                        ' next entry goes back to the percentage stake.
                        If bankrestart = True Then
                            ' multiply = 4 means four recovery stakes have already been placed, so
                            ' this entry returns to the percentage stake and both flags clear.
                            If multiply = 4 Then
                                If layhiprolastbet = False Then
                                    If j = 0 Then
                                        layhiprocumprofitarray1 = layhiprostartbank
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    Else
                                        layhiprocumprofitarray1 = layhiprocumprofitarray(j - 1)
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    End If
                                Else
                                    If j = 0 Then
                                        layhiprocumprofitarray1 = layhiprostartbank
                                        hiprobank = layhiprostartbank
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    Else
                                        layhiprocumprofitarray1 = hiprobank
                                        stake = hiprobank / 100 * layhipropercent
                                    End If
                                End If
                                bankrestart = False
                                settemporary = False
                                multiply = 0
                            Else
                                ' Each entry in the first phase, won or lost, counts once toward
                                ' the four recovery stakes.
                                multiply = multiply + 1
                                stake = (-1 * dropits) + reversestake
                            End If
                        End If

                        ' Second phase: same stake formula, counted by winrun. It ends and returns
                        ' to the percentage stake once multiply or winrun reaches 4.
                        If settemporary = True Then
                            ' The second phase ends on the same count as the first, or when winrun
                            ' reaches 4.
                            If multiply = 4 Or winrun = 4 Then
                                multiply = 0
                                winrun = 0
                                If layhiprolastbet = False Then
                                    If j = 0 Then
                                        layhiprocumprofitarray1 = layhiprostartbank
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    Else
                                        layhiprocumprofitarray1 = layhiprocumprofitarray(j - 1)
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    End If
                                Else
                                    If j = 0 Then
                                        layhiprocumprofitarray1 = layhiprostartbank
                                        hiprobank = layhiprostartbank
                                        stake = layhiprocumprofitarray1 / 100 * layhipropercent
                                    Else
                                        layhiprocumprofitarray1 = hiprobank
                                        stake = hiprobank / 100 * layhipropercent
                                    End If
                                End If

                                bankrestart = False
                                settemporary = False

                            Else
                                ' Each entry in the second phase counts once in winrun.
                                winrun = winrun + 1
                                stake = (-1 * dropits) + reversestake
                            End If
                        End If

                        ' With layhiprolastbet, an "<LB>" in the previous entry's name ends any
                        ' recovery and re-bases hiprobank on the running bank.
                        If layhiprolastbet = True Then
                            ' The first entry has no previous name, so the marker check starts at
                            ' j = 1.
                            If j > 0 Then
                                firststring = excelhorsearray(j - 1)
                                secondstring = "<LB>"
                                position = InStr(firststring, secondstring)
                                If position > 0 Then
                                    multiply = 0
                                    winrun = 0

                                    bankrestart = False
                                    settemporary = False

                                    ' The re-base reads the plan's own bank array at j − 1, stored
                                    ' at the end of the previous iteration.
                                    layhiprocumprofitarray1 = layhiprocumprofitarray(j - 1)
                                    stake = layhiprocumprofitarray1 / 100 * layhipropercent

                                    hiprobank = layhiprocumprofitarray1
                                End If
                            End If
                        End If

                        ' The stake passes through layminmax and setstake after every state rule
                        ' has run, so recovery stakes are adjusted the same way as normal ones.
                        stake = layminmax(stake, exceloddsarray(j))

                        stake = setstake(stake, excelhorsearray(j))
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        If j = 0 And wtemp <> "1" Then
                            profitnum1 = stake
                            excelprofitarray(j) = profit(profitnum1)

                        ElseIf j = 0 And wtemp = "1" Then
                            ' At j = 0 both flags start False, so the first If below is skipped
                            ' and a losing first entry always opens the first recovery phase with
                            ' a quarter of its loss.
                            profitnum1 = -(exceloddsarray(j) * stake - stake)
                            excelprofitarray(j) = decplace(profitnum1)

                            If bankrestart = True Then
                                bankrestart = False
                                settemporary = True
                                If winrun > 0 Then
                                    bankrestart = False
                                    settemporary = False
                                Else
                                    ' The second phase takes a quarter of this entry's loss, so
                                    ' its stakes add back that loss over four entries.
                                    dropits = profitnum1 / 4
                                    reversestake = stake
                                End If
                            End If
                            If bankrestart = False And settemporary = False Then
                                bankrestart = True
                                If multiply = 3 Then
                                    bankrestart = False
                                    settemporary = False
                                Else
                                    ' reversestake records the losing stake, and the recovery
                                    ' stake adds a quarter of the loss back on top of it.
                                    dropits = profitnum1 / 4
                                    reversestake = stake
                                End If
                            End If

                        ElseIf wtemp <> "1" Then
                            ' A winning lay changes no state. The counters at the top of the loop
                            ' decide when recovery ends.
                            profitnum1 = stake
                            excelprofitarray(j) = profit(profitnum1)

                        Else
                            profitnum1 = -(exceloddsarray(j) * stake - stake)
                            excelprofitarray(j) = decplace(profitnum1)

                            ' A loss during the first recovery phase moves to the second phase
                            ' with a quarter of the new loss, while reversestake keeps the stake
                            ' from before recovery.
                            If bankrestart = True Then
                                bankrestart = False
                                settemporary = True
                                If winrun > 0 Then
                                    bankrestart = False
                                    settemporary = False
                                Else
                                    dropits = profitnum1 / 4
                                End If
                            End If
                            ' From the normal state a loss opens the first recovery phase and
                            ' records the losing stake as reversestake.
                            If bankrestart = False And settemporary = False Then
                                bankrestart = True
                                If multiply = 4 Then
                                    bankrestart = False
                                    settemporary = False
                                Else
                                    ' Example: a stake of 20 lost at odds 3 costs 40, so dropits
                                    ' is −10 and the next stake is 30.
                                    dropits = profitnum1 / 4
                                    reversestake = stake
                                End If
                            End If
                            ' A loss after the second phase has counted entries ends recovery; the
                            ' next entry takes the percentage stake again.
                            If settemporary = True Then
                                If winrun > 0 Then
                                    winrun = 0
                                    bankrestart = False
                                    settemporary = False
                                End If
                            End If

                        End If

                        dr("Profit") = excelprofitarray(j)
                        layhiproprofitarray(j) = excelprofitarray(j)
                        ' The stored stake is the value after layminmax and setstake, the same
                        ' value the profit used.
                        layhiprostakearray(j) = stake
                        dr("Stake") = layhiprostakearray(j)

                        'cumulative bank
                        If j = 0 Then
                            ' The bank starts from layhiprostartbank, the same value the first
                            ' percentage stake came from.
                            excelcumarray(j) = excelprofitarray(j) + layhiprostartbank
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        ' The next entry's percentage stake and any marker re-base read this
                        ' stored bank.
                        layhiprocumprofitarray(j) = excelcumarray(j)

                    Else
                        ' Skipped entries leave the recovery state and counters unchanged.
                        carrybank(j, layhiprostartbank, layhiprocumprofitarray)
                    End If
                    ' The forecast follows the same state rules as the top of the loop, so it
                    ' matches the stake the next entry will compute.
                    If bankrestart = False And settemporary = False Then
                        If layhiprolastbet = False Then
                            ' In normal mode the forecast takes the percentage from this entry's
                            ' stored bank, which is the value the next entry reads at j − 1.
                            layhipronextstake = layhiprocumprofitarray(j) / 100 * layhipropercent
                        Else
                            layhipronextstake = hiprobank / 100 * layhipropercent
                        End If
                    End If

                    If bankrestart = True Then
                        If multiply = 4 Then
                            If layhiprolastbet = False Then
                                layhipronextstake = layhiprocumprofitarray(j) / 100 * layhipropercent
                            Else
                                layhipronextstake = hiprobank / 100 * layhipropercent
                            End If
                        Else
                            ' recovery stake if we lose
                            layhipronextstake = (-1 * dropits) + reversestake
                        End If
                    End If
                    If settemporary = True Then
                        If multiply = 4 Or winrun = 4 Then
                            If layhiprolastbet = False Then
                                layhipronextstake = layhiprocumprofitarray(j) / 100 * layhipropercent
                            Else
                                layhipronextstake = hiprobank / 100 * layhipropercent
                            End If
                        Else
                            layhipronextstake = (-1 * dropits) + reversestake
                        End If
                    End If
                    ' An "<LB>" on this entry forces the forecast back to a percentage of the
                    ' running bank, overriding any recovery stake.
                    If layhiprolastbet = True Then
                        firststring = excelhorsearray(j)
                        secondstring = "<LB>"
                        position = InStr(firststring, secondstring)
                        If position > 0 Then
                            layhipronextstake = layhiprocumprofitarray(j) / 100 * layhipropercent
                        End If
                    End If
                    ' layminmax uses the next odds. At the last entry that read fails, and the
                    ' Catch passes the forecast through decplace instead.
                    Try
                        layhipronextstake = layminmax(layhipronextstake, exceloddsarray(j + 1))
                        layhiprostakearray(j + 1) = layhipronextstake
                    Catch
                        layhipronextstake = decplace(layhipronextstake)
                        layhiprostakearray(j + 1) = layhipronextstake
                    End Try

                Next
            End If
            ' next stake
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    layhipronextstake = layhiprostakearray(laybfinalm)
                Else
                    layhipronextstake = layhiprostakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is hipro3 / 100 × hipro4 from the saved settings.
                layhipronextstake = My.Settings.hipro3 / 100 * My.Settings.hipro4
            End If
        End If
        '------------------------------------------------------------------------------------------------- layperrec start

        If Not customlayplans.IndexOf("Lay % Recovery") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layperrecprofitarray(count)
            ReDim layperrecstakearray(count)
            ReDim excelcumarray(count)
            ReDim layperreccumprofitarray(count)

            Dim dt As New System.Data.DataTable("Lay % Recovery")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Series Defecit", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            If i = 1 Then
                ' These locals copy the plan's settings for the run. Of them only layperrecstart1
                ' changes, when layperreclink re-bases it.
                Dim layperrecrel As Integer = layperrecbets
                Dim layperrecstart1 As Single = layperrecstart
                Dim layperrecper1 As Single = layperrecpercent

                Dim layperseries As Single
                ' layperrecacc counts losses in the open series, and layperrecloses counts wins
                ' since the last loss. Both at 0 means no series is open.
                Dim layperrecacc As Integer = 0
                Dim layperrecamount1 As Integer = layperrecamount
                ' layperrecseriesamount is the series result, negative while the series is in
                ' deficit.
                Dim layperrecseriesamount As Single = 0
                Dim layperrecloses As Integer = 0
                Dim layperrecreverse As Boolean = layperreccom
                Dim layperrecstake As Boolean = layperrecinitialstake

                ' layperrecfirststake is the series' base stake. With layperrecinitialstake on it
                ' is added to each recalculated stake.
                Dim layperrecfirststake As Single = 0
                Dim layperrecstrun As Single = 0

                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        ' stake

                        If j = 0 Then
                            'first stake
                            layperseries = layperrecstart1 / 100 * layperrecper1
                            layperrecfirststake = layperseries
                        Else
                            ' With no losses counted the stake is the base share of the current
                            ' base bank, which layperreclink may have moved.
                            If layperrecacc = 0 Then
                                layperseries = layperrecstart1 / 100 * layperrecper1
                                layperrecfirststake = layperseries
                            Else
                                ' While layperrecloses is non-zero the stake is held from the
                                ' previous entry; it is recalculated only after a loss.
                                If layperrecloses <> 0 Then
                                    layperseries = layperseries
                                Else
                                    ' Right after a loss the stake spreads the open deficit as
                                    ' deficit × layperrecamount% ÷ layperrecbets. Example: deficit
                                    ' −120, amount 100, bets 4 gives 30. layperrecamount1 is an
                                    ' Integer, so a fractional setting is rounded when copied.
                                    layperseries = layperrecseriesamount * -1 / 100 * layperrecamount1 / layperrecrel

                                    ' With layperrecinitialstake on, the first stake of the series
                                    ' is added on top of the recovery share.
                                    If layperrecstake = True Then
                                        ' Example: a recovery share of 30 and a first stake of 10
                                        ' give 40.
                                        layperseries = layperseries + layperrecfirststake
                                    End If
                                    If layperrecreverse = True Then
                                        ' check if there is a commission in the account.
                                        If comswitch = True Then
                                            Dim laypercomstake As Single

                                            ' Commission is added on the stake and once more on
                                            ' that commission: s + s·com/100 +
                                            ' (s·com/100)·com/100. Example: s 30, com 5 gives 30 +
                                            ' 1.5 + 0.075 = 31.575.
                                            laypercomstake = (layperseries / 100) * com
                                            laypercomstake = laypercomstake + ((laypercomstake / 100) * com)
                                            layperseries = layperseries + laypercomstake
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' layminmax and setstake run after any commission is added, so they see
                        ' the full stake.
                        layperseries = layminmax(layperseries, exceloddsarray(j))
                        layperseries = setstake(layperseries, excelhorsearray(j))

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        If j = 0 And wtemp <> "1" Then
                            Dim profitnum1 As Single

                            profitnum1 = layperseries
                            excelprofitarray(j) = profit(profitnum1)
                            ' reset
                            layperrecacc = 0
                            layperrecloses = 0
                            layperrecseriesamount = 0

                        ElseIf j = 0 And wtemp = "1" Then
                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * layperseries - layperseries)

                            excelprofitarray(j) = decplace(profitnum1)
                            layperrecstrun = excelprofitarray(j) * -1

                            ' The deficit grows by the full liability. Example: a stake of 10 lost
                            ' at odds 4 adds −30.
                            layperrecseriesamount = layperrecseriesamount + profitnum1

                            ' Each loss counts toward layperreccycle; reaching it abandons the
                            ' series and the next stake drops back to the base.
                            layperrecacc = layperrecacc + 1
                            ' layperrecloses is set to 0 so the next entry recalculates its stake
                            ' from the grown deficit.
                            layperrecloses = 0

                            ' counter
                            If layperrecacc = layperreccycle Then
                                'cancel the series and counter
                                layperrecacc = 0
                                layperrecloses = 0
                                layperrecseriesamount = 0
                            End If

                        ElseIf wtemp <> "1" Then
                            Dim profitnum1 As Single
                            profitnum1 = layperseries
                            excelprofitarray(j) = profit(profitnum1)

                            ' A winning lay reduces the deficit by its stake, counted before
                            ' commission. The series clears once layperrecbets wins have been made
                            ' in it, or at once if no series was open.
                            layperrecseriesamount = layperrecseriesamount + layperseries
                            If Not layperrecacc = 0 Then
                                ' Example with layperrecbets 3: the first win sets the count to 1
                                ' and the second to 2. The third clears the series because 2 + 1
                                ' is not below 3.
                                If layperrecloses + 1 < layperrecbets Then
                                    layperrecloses = layperrecloses + 1
                                    layperrecacc = layperrecacc
                                Else
                                    layperrecseriesamount = 0
                                    layperrecloses = 0
                                    layperrecacc = 0
                                End If
                            Else
                                layperrecseriesamount = 0
                                layperrecloses = 0
                                layperrecacc = 0
                            End If

                        Else

                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * layperseries - layperseries)

                            excelprofitarray(j) = decplace(profitnum1)

                            layperrecstrun = excelprofitarray(j) * -1

                            ' As in the first-entry branch, a later loss adds its liability to the
                            ' deficit.
                            layperrecseriesamount = layperrecseriesamount + profitnum1

                            layperrecacc = layperrecacc + 1

                            layperrecloses = 0
                            ' Example with layperreccycle 4: the fourth loss in one series clears
                            ' the deficit, and the next stake is the base again.
                            If layperrecacc = layperreccycle Then
                                layperrecacc = 0
                                layperrecloses = 0
                                layperrecseriesamount = 0
                            End If
                        End If

                        ' The deficit is rounded for display only. The unrounded value keeps
                        ' driving the stakes.
                        Dim layperrecdef As Single
                        layperrecdef = layperrecseriesamount
                        layperrecdef = Math.Round(layperrecdef, decimalplacevalue)

                        dr("Series Defecit") = layperrecdef

                        dr("Profit") = excelprofitarray(j)
                        layperrecprofitarray(j) = excelprofitarray(j)
                        layperrecstakearray(j) = layperseries

                        dr("Stake") = layperrecstakearray(j)

                        If j = 0 Then
                            ' The bank starts from layperrecstart, the setting, not the linked
                            ' copy.
                            excelcumarray(j) = excelprofitarray(j) + layperrecstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        layperreccumprofitarray(j) = excelcumarray(j)

                        ' With layperreclink the base bank follows the running bank whenever no
                        ' series is open; otherwise it stays at the starting bank.
                        If layperrecloses = 0 And layperrecacc = 0 Then
                            ' layperrecstart1 follows the running bank only at entries that leave
                            ' no series open.
                            If layperreclink = True Then
                                layperrecstart1 = layperreccumprofitarray(j)
                            Else
                                layperrecstart1 = layperrecstart1
                            End If
                        End If

                    Else
                        ' Skipped entries leave the series counters and the deficit unchanged.
                        carrybank(j, layperrecstart, layperreccumprofitarray)
                    End If
                    ' The forecast uses the same three cases as the stake at the top of the loop:
                    ' base, held, or recalculated from the deficit.
                    If layperrecacc = 0 Then
                        ' With no series open the forecast is the base share of layperrecstart1
                        ' after any re-base above.
                        layperrecnextstake = layperrecstart1 / 100 * layperrecper1
                    ElseIf layperrecloses <> 0 Then
                        ' While wins are being counted, the forecast repeats the held stake.
                        layperrecnextstake = layperseries
                    Else
                        ' Right after a loss the forecast uses the same deficit share and optional
                        ' first stake as the top of the loop.
                        layperrecnextstake = layperrecseriesamount * -1 / 100 * layperrecamount1 / layperrecrel

                        If layperrecstake = True Then
                            layperrecnextstake = layperrecnextstake + layperrecfirststake
                        End If
                        If layperrecreverse = True Then
                            If comswitch = True Then
                                Dim laypercomstake As Single

                                ' Commission is added the same way as in the stake rule, on the
                                ' stake and once more on that commission.
                                laypercomstake = layperrecnextstake / 100 * com
                                laypercomstake = laypercomstake + ((laypercomstake / 100) * com)
                                layperrecnextstake = layperrecnextstake + laypercomstake
                            End If
                        End If
                    End If

                    Try
                        layperrecnextstake = layminmax(layperrecnextstake, exceloddsarray(j + 1))
                    Catch
                        ' At the last entry the current odds stand in for the next entry's odds in
                        ' layminmax.
                        layperrecnextstake = layminmax(layperrecnextstake, exceloddsarray(j))
                    End Try

                    ' Slot j + 1 is written after every entry, including skipped ones, and the
                    ' next processed entry overwrites it.
                    layperrecstakearray(j + 1) = layperrecnextstake

                Next
            End If
            ' nextstake
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    layperrecnextstake = layperrecstakearray(laybfinalm)
                Else
                    layperrecnextstake = layperrecstakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is perrecstart / 100 × perrecpercent from the saved
                ' settings.
                layperrecnextstake = My.Settings.perrecstart / 100 * My.Settings.perrecpercent
            End If

        End If

        '----------------------------

        If Not customlayplans.IndexOf("Lay Labouchere") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laylaboprofitarray(count)
            ReDim laylabostakearray(count)
            ReDim excelcumarray(count)
            ReDim laylabocumprofitarray(count)

            Dim counter As Integer
            ' Assigning the stake settings to Integer rounds them, so the line holds only whole
            ' numbers.
            Dim laybomin As Integer = laylabostakevalue
            Dim laybohigh1 As Integer = laylabohighstakevalue
            ' set range
            Dim laybostartstake As Integer = laybohigh1 - laybomin

            Dim laybostakearray(laybostartstake) As Integer
            Dim laybostakecounter As Integer = laybomin
            For counter = 0 To laybostartstake
                laybostakearray(counter) = laybostakecounter
                laybostakecounter = laybostakecounter + 1
            Next

            Dim dt As New System.Data.DataTable("Lay Labouchere")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            ' laybostake123 holds the whole-number stake that a loss, or a win in reverse mode,
            ' appends to the line.
            Dim laybostake123 As Integer

            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        'stake

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' the stake is the first plus the last number of the line
                        Dim currentindex As Integer = UBound(laybostakearray)
                        Dim laybosecondstake As Single

                        ' With a single number left, that number alone is the stake.
                        If currentindex = 0 Then
                            ' With one number left, for example a line of just 7, the stake is 7,
                            ' not 14.
                            laybosecondstake = laybostakearray(0)
                        Else
                            laybosecondstake = laybostakearray(0) + laybostakearray(currentindex)
                        End If

                        ' layminmax and setstake adjust the stake for this entry only. The
                        ' appended whole number is taken from the adjusted value.
                        laybosecondstake = layminmax(laybosecondstake, exceloddsarray(j))
                        laybosecondstake = setstake(laybosecondstake, excelhorsearray(j))
                        ' Converting the Single stake to Integer rounds it, with halves going to
                        ' the even number. That whole number is what a loss appends to the line.
                        laybostake123 = laybosecondstake

                        ' The four branches follow the same win and loss rules as the other plans,
                        ' and the j = 0 branches repeat the later ones.
                        If j = 0 And wtemp <> "1" Then
                            Dim profitnum1 As Single
                            profitnum1 = laybosecondstake
                            excelprofitarray(j) = profit(profitnum1)

                        ElseIf j = 0 And wtemp = "1" Then
                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * laybosecondstake - laybosecondstake)
                            excelprofitarray(j) = decplace(profitnum1)

                        ElseIf wtemp <> "1" Then
                            Dim profitnum1 As Single
                            profitnum1 = laybosecondstake
                            excelprofitarray(j) = profit(profitnum1)

                        Else
                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * laybosecondstake - laybosecondstake)
                            excelprofitarray(j) = decplace(profitnum1)

                        End If

                        dr("Profit") = excelprofitarray(j)
                        laylaboprofitarray(j) = excelprofitarray(j)
                        ' The stake array gets layminmax again, applied with the same odds to the
                        ' stake that already passed layminmax and setstake.
                        laylabostakearray(j) = layminmax(laybosecondstake, exceloddsarray(j))

                        dr("Stake") = laylabostakearray(j)
                        'Cumulative bank
                        If j = 0 Then
                            ' The bank starts from laylabstart.
                            excelcumarray(j) = excelprofitarray(j) + laylabstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        laylabocumprofitarray(j) = excelcumarray(j)

                    Else
                        ' Skipped entries leave the line as it is, since both line updates below
                        ' require positive odds.
                        carrybank(j, laylabstart, laylabocumprofitarray)
                    End If

                    ' ash is recomputed from the line's bounds before each change, so it always
                    ' reflects the current length.
                    Dim ash As Integer
                    ash = 0

                    ' Normal mode: a winning lay strikes the first and last numbers and a losing
                    ' lay appends the stake; reverse mode swaps these. Example: from 1 to 5, a win
                    ' leaves 2, 3, 4 (next stake 6), while a loss gives 1 to 5 plus 6 (next stake
                    ' 7).
                    If laylabreverse = False And exceloddsarray(j) > 0 Then
                        If wtemp <> "1" Then
                            'decrease: strike out the first and last numbers
                            ash = UBound(laybostakearray) - LBound(laybostakearray)
                            ' ash is upper minus lower bound, so 0 or 1 means one or two numbers
                            ' are left. Striking them would empty the line, so it is rebuilt from
                            ' the starting range instead.
                            If ash = 0 Or ash = 1 Then
                                ' The rebuild uses the same laybomin-based range as the starting
                                ' line, so the line returns to its first state.
                                ReDim laybostakearray(laybostartstake)

                                Dim laybo121 As Integer
                                laybo121 = laybomin
                                Dim laybocounter0 As Integer
                                For laybocounter0 = 0 To laybostartstake
                                    laybostakearray(laybocounter0) = laybo121
                                    laybo121 = laybo121 + 1
                                Next
                            Else
                                ' Zero marks the two struck numbers and the copy below skips
                                ' zeros, so the line must hold no other zero. The temporary array
                                ' has room for exactly the line's length minus two.
                                laybostakearray(0) = 0
                                laybostakearray(ash) = 0

                                Dim laybotemparray(ash - 2) As Integer

                                Dim laybo678, laybo2345 As Integer
                                laybo678 = 0

                                ' Every nonzero number is copied in order, so the middle of the
                                ' line keeps its sequence.
                                For laybo2345 = 0 To UBound(laybostakearray)
                                    If Not laybostakearray(laybo2345) = 0 Then
                                        laybotemparray(laybo678) = laybostakearray(laybo2345)
                                        laybo678 = laybo678 + 1
                                    End If
                                Next

                                ' The line is resized to the temporary array's length and refilled
                                ' by CopyTo, so it ends two numbers shorter.
                                ReDim laybostakearray(laybotemparray.Length - 1)
                                laybotemparray.CopyTo(laybostakearray, 0)

                            End If
                        End If

                        If wtemp = "1" Then
                            ash = UBound(laybostakearray) - LBound(laybostakearray)

                            ' ReDim Preserve keeps the existing numbers and adds one slot at the
                            ' end. Example: losing a stake of 6 turns 1 to 5 into 1, 2, 3, 4, 5,
                            ' 6.
                            ReDim Preserve laybostakearray(ash + 1)
                            laybostakearray(ash + 1) = laybostake123
                        End If

                    End If

                    ' Reverse mode appends after a winning lay and strikes the ends after a losing
                    ' one, with the same rebuild when one or two numbers are left.
                    If laylabreverse = True And exceloddsarray(j) > 0 Then
                        If wtemp = "1" Then
                            ash = UBound(laybostakearray) - LBound(laybostakearray)
                            If ash = 0 Or ash = 1 Then
                                ReDim laybostakearray(laybostartstake)

                                Dim laybo12121 As Integer
                                laybo12121 = laybomin
                                Dim laybocounter01 As Integer
                                For laybocounter01 = 0 To laybostartstake
                                    laybostakearray(laybocounter01) = laybo12121
                                    laybo12121 = laybo12121 + 1
                                Next

                            Else
                                laybostakearray(0) = 0
                                laybostakearray(ash) = 0

                                Dim laybotemparray(ash - 2) As Integer

                                Dim laybo678, laybo2345 As Integer
                                laybo678 = 0

                                For laybo2345 = 0 To UBound(laybostakearray)
                                    If Not laybostakearray(laybo2345) = 0 Then
                                        laybotemparray(laybo678) = laybostakearray(laybo2345)
                                        laybo678 = laybo678 + 1
                                    End If
                                Next

                                ReDim laybostakearray(laybotemparray.Length - 1)
                                laybotemparray.CopyTo(laybostakearray, 0)

                            End If
                        End If

                        ' Any value other than "1" counts as the winning case here, so a win
                        ' appends the stake in reverse mode.
                        If Not wtemp = "1" Then
                            ash = UBound(laybostakearray) - LBound(laybostakearray)

                            ReDim Preserve laybostakearray(ash + 1)
                            laybostakearray(ash + 1) = laybostake123
                        End If

                    End If

                    ' The next stake is read from the line after this entry's change, with the
                    ' same first-plus-last rule as the stake.
                    Dim laybonumber As Integer
                    ' highest
                    laybonumber = UBound(laybostakearray)
                    Dim laybonextvalue As Single
                    If laybonumber = 0 Then
                        laybonextvalue = laybostakearray(0)
                    Else
                        laybonextvalue = laybostakearray(0) + laybostakearray(laybonumber)
                    End If

                    ' The raw first-plus-last value is stored before the Try, so it stays when
                    ' layminmax cannot read the next odds at the last entry.
                    laylabostakearray(j + 1) = laybonextvalue
                    Try
                        laylabostakearray(j + 1) = layminmax(laybonextvalue, exceloddsarray(j + 1))
                    Catch
                    End Try

                    ' laylabonextstake is read after the Try, so it holds the layminmax result
                    ' when the next odds exist and the raw value otherwise.
                    laylabonextstake = laylabostakearray(j + 1)

                    ' When the next stake reaches laylabostop, the line is rebuilt and the
                    ' forecast starts again from the first stake.
                    If laylabonextstake >= laylabostop Then

                        ' The rebuild replaces the whole line, so any numbers added by earlier
                        ' losses are dropped.
                        ReDim laybostakearray(laybostartstake)
                        Dim laybomin123 As Integer
                        laybomin123 = laybomin
                        Dim laybocounter123 As Integer
                        For laybocounter123 = 0 To laybostartstake
                            laybostakearray(laybocounter123) = laybomin123
                            laybomin123 = laybomin123 + 1
                        Next
                        Dim forward As Integer
                        forward = UBound(laybostakearray)
                        Dim laybostakereset As Single
                        If forward = 0 Then
                            laybostakereset = laybostakearray(0)
                        Else
                            laybostakereset = laybostakearray(0) + laybostakearray(forward)
                        End If

                        laylabostakearray(j + 1) = laybostakereset
                        Try
                            laylabostakearray(j + 1) = layminmax(laybostakereset, exceloddsarray(j + 1))
                        Catch
                        End Try

                        ' After a reset the reported next stake is the first stake of the rebuilt
                        ' line.
                        laylabonextstake = laylabostakearray(j + 1)
                    End If

                Next

            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    laylabonextstake = laylabostakearray(laybfinalm)
                Else
                    laylabonextstake = laylabostakearray(laybfinalm)
                End If
            Else
                ' With no data the next stake is laylabo1 plus laylabo2 from the saved settings,
                ' summed like the first and last numbers of a line.
                laylabonextstake = My.Settings.laylabo1 + My.Settings.laylabo2
            End If

        End If

        '--------------------------------------------------------------------------------------
        'lay xyz
        '--------------------------------------------

        If Not customlayplans.IndexOf("Lay XYZ") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layxyzprofitarray(count)
            ReDim layxyzstakearray(count)
            ReDim excelcumarray(count)
            ReDim layxyzcumprofitarray(count)

            ' layxyzseries is read only after this call.
            Call laybuildxyzarray()

            ' seriesl is the number of multiples, and the index is wrapped against it after every
            ' move. At least one multiple is needed, because the first processed entry reads
            ' layxyzseries(0).
            Dim seriesl As Integer = layxyzseries.Length

            'multiplier
            Dim xseries As Integer = 0

            ' The win and loss movement codes are copied once, so they stay the same for the whole
            ' run.
            xseries = layxyzwin

            Dim xyzlose As Integer = 0
            xyzlose = layxyzlose

            Dim layxyzpos As Integer
            ' The series index starts at 0, the first multiple.
            layxyzpos = 0

            ' Each stake is the current series multiple times this base unit. Example: multiples
            ' 1, 2, 3 with a base of 10 give stakes of 10, 20 or 30.
            Dim delaystart As Single = layxyzstart / 100 * layxyzper
            Dim dt As New System.Data.DataTable("Lay XYZ")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Multiple", GetType(Single))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))
            ' delaystake is this entry's stake: the multiple at layxyzpos times the base unit,
            ' then layminmax and setstake.
            Dim delaystake As Single
            If i = 1 Then
                delaystake = 0
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow

                    Dim profitnum1 As Single

                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        ' The Multiple column shows the series value used, before layminmax and
                        ' setstake change the stake.
                        dr("Multiple") = layxyzseries(layxyzpos)
                        delaystake = layxyzseries(layxyzpos) * delaystart
                        delaystake = layminmax(delaystake, exceloddsarray(j))
                        delaystake = setstake(delaystake, excelhorsearray(j))
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        ' Each branch stores the stake, works out the profit, then moves the index
                        ' by the code for a win or a loss. The j = 0 branches repeat the later
                        ' ones.
                        If j = 0 And wtemp <> "1" Then

                            profitnum1 = delaystake
                            excelprofitarray(j) = profit(profitnum1)
                            layxyzstakearray(j) = delaystake

                            ' The setting for a winning lay (layxyzwin) or a losing one
                            ' (layxyzlose) moves the index: 0 → +1, 1 → +2, 2 → +3, 3 → −1, 4 →
                            ' −2, 5 → −3, 6 stays, 7 back to the start. Any other value leaves the
                            ' index unchanged.
                            If xseries = 0 Then
                                layxyzpos = layxyzpos + 1
                            ElseIf xseries = 1 Then
                                layxyzpos = layxyzpos + 2
                            ElseIf xseries = 2 Then
                                layxyzpos = layxyzpos + 3
                            ElseIf xseries = 3 Then
                                layxyzpos = layxyzpos - 1
                            ElseIf xseries = 4 Then
                                layxyzpos = layxyzpos - 2
                            ElseIf xseries = 5 Then
                                layxyzpos = layxyzpos - 3
                            ElseIf xseries = 6 Then
                                layxyzpos = layxyzpos
                            ElseIf xseries = 7 Then
                                layxyzpos = 0
                            End If

                            ' The index is clamped at 0 below and wraps to 0 at or past the end,
                            ' so a forward step from near the end restarts the series. Example:
                            ' length 3, index 2, step +2 gives 4, which wraps to 0.
                            If layxyzpos < 0 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos >= seriesl Then
                                layxyzpos = 0
                            End If

                        ElseIf j = 0 And wtemp = "1" Then

                            profitnum1 = -(exceloddsarray(j) * delaystake - delaystake)

                            excelprofitarray(j) = decplace(profitnum1)
                            layxyzstakearray(j) = delaystake

                            ' A losing lay moves the index by layxyzlose, which uses the same
                            ' codes as the win setting.
                            If xyzlose = 0 Then
                                layxyzpos = layxyzpos + 1
                            ElseIf xyzlose = 1 Then
                                layxyzpos = layxyzpos + 2
                            ElseIf xyzlose = 2 Then
                                layxyzpos = layxyzpos + 3
                            ElseIf xyzlose = 3 Then
                                layxyzpos = layxyzpos - 1
                            ElseIf xyzlose = 4 Then
                                layxyzpos = layxyzpos - 2
                            ElseIf xyzlose = 5 Then
                                layxyzpos = layxyzpos - 3
                            ElseIf xyzlose = 6 Then
                                layxyzpos = layxyzpos
                            ElseIf xyzlose = 7 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos < 0 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos >= seriesl Then
                                layxyzpos = 0
                            End If

                        ElseIf wtemp <> "1" Then

                            profitnum1 = delaystake
                            excelprofitarray(j) = profit(profitnum1)
                            layxyzstakearray(j) = delaystake

                            If xseries = 0 Then
                                layxyzpos = layxyzpos + 1
                            ElseIf xseries = 1 Then
                                layxyzpos = layxyzpos + 2
                            ElseIf xseries = 2 Then
                                layxyzpos = layxyzpos + 3
                            ElseIf xseries = 3 Then
                                layxyzpos = layxyzpos - 1
                            ElseIf xseries = 4 Then
                                layxyzpos = layxyzpos - 2
                            ElseIf xseries = 5 Then
                                layxyzpos = layxyzpos - 3
                            ElseIf xseries = 6 Then
                                layxyzpos = layxyzpos
                            ElseIf xseries = 7 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos < 0 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos >= seriesl Then
                                layxyzpos = 0
                            End If
                        Else
                            profitnum1 = -(exceloddsarray(j) * delaystake - delaystake)

                            excelprofitarray(j) = decplace(profitnum1)
                            layxyzstakearray(j) = delaystake

                            If xyzlose = 0 Then
                                layxyzpos = layxyzpos + 1
                            ElseIf xyzlose = 1 Then
                                layxyzpos = layxyzpos + 2
                            ElseIf xyzlose = 2 Then
                                layxyzpos = layxyzpos + 3
                            ElseIf xyzlose = 3 Then
                                layxyzpos = layxyzpos - 1
                            ElseIf xyzlose = 4 Then
                                layxyzpos = layxyzpos - 2
                            ElseIf xyzlose = 5 Then
                                layxyzpos = layxyzpos - 3
                            ElseIf xyzlose = 6 Then
                                layxyzpos = layxyzpos
                            ElseIf xyzlose = 7 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos < 0 Then
                                layxyzpos = 0
                            End If

                            If layxyzpos >= seriesl Then
                                layxyzpos = 0
                            End If

                        End If

                        ' Stake and Profit are set once, after whichever branch ran.
                        dr("Stake") = layxyzstakearray(j)
                        dr("Profit") = excelprofitarray(j)
                        layxyzprofitarray(j) = excelprofitarray(j)

                        'cumulativebank
                        If j = 0 Then
                            ' The bank starts from layxyzstart, the same value the base unit is a
                            ' share of.
                            excelcumarray(j) = excelprofitarray(j) + layxyzstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        layxyzcumprofitarray(j) = excelcumarray(j)

                        ' The forecast is the multiple at the index as it stands after this
                        ' entry's move, times the base unit.
                        Try
                            'stake
                            layxyznextstake = layxyzseries(layxyzpos) * delaystart

                            Try
                                ' Reading the next odds fails at the last entry, and the empty
                                ' Catch then keeps the unadjusted forecast.
                                layxyznextstake = layminmax(layxyznextstake, exceloddsarray(j + 1))
                            Catch
                            End Try
                            ' The forecast goes into slot j + 1, which the next processed entry
                            ' overwrites with its actual stake.
                            layxyzstakearray(j + 1) = layxyznextstake
                        Catch
                            xyznextstake = 0
                        End Try

                    Else
                        ' Skipped entries leave the series index unchanged, so the next processed
                        ' entry uses the same multiple.
                        carrybank(j, layxyzstart, layxyzcumprofitarray)
                    End If

                Next
            End If
            ' nextstake
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    layxyznextstake = layxyzstakearray(laybfinalm)
                Else
                    layxyznextstake = layxyzstakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is layxyZ1 times a base unit built from the saved
                ' start and percentage.
                layxyznextstake = My.Settings.layxyZ1 * (My.Settings.layxyzstart / 100 * My.Settings.layxyzper)
            End If

        End If

        '---------------------------------Layud start------------------------------------
        If Not customlayplans.IndexOf("Lay % Up Down") = -1 Then

            ReDim excelprofitarray(count)
            ReDim layupdownprofitarray(count)
            ReDim layupdownstakearray(count)
            ReDim excelcumarray(count)
            ReDim layupdowncumprofitarray(count)
            Dim start As Single

            start = layupdownstart
            ' restartbank is reset at every entry where the marker setting is on, so it reflects
            ' only the current entry's name.
            Dim restartbank As Boolean = False
            ' The table is named "Lay UpDown", not "Lay % Up Down" as the plan is listed.
            Dim dt As New System.Data.DataTable("Lay UpDown")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))
            'firststake
            Dim FirstStake As Single

            ' FirstStake is the running stake carried from entry to entry. It starts as a share of
            ' layupdownstart and is then moved by each result.
            FirstStake = start / 100 * layupdownper
            If i = 1 Then
                ' LowestStake is the floor. It is set from entry 0's stake, and with the marker
                ' setting it can be re-based later.
                Dim LowestStake As Single = 0

                For j As Integer = 0 To UBound(excelwinarray)

                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)
                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1
                        Dim profitnum1 As Single

                        ' The layminmax result replaces FirstStake itself, so any change it makes
                        ' carries into every later stake.
                        FirstStake = layminmax(FirstStake, exceloddsarray(j))

                        ' The first entry's stake after layminmax becomes LowestStake, the floor
                        ' no later stake falls below.
                        If j = 0 Then
                            LowestStake = FirstStake
                        End If
                        ' The floor check runs before setstake, so setstake can still move this
                        ' entry's stake below the floor.
                        If FirstStake < LowestStake Then
                            FirstStake = LowestStake
                        End If

                        ' With layupdownlb, an "<LB>" entry re-bases the floor to layupdownper
                        ' percent of the previous running bank. The current stake is unchanged;
                        ' the new floor applies from the next stake.
                        If layupdownlb = True Then
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                restartbank = True
                            Else
                                restartbank = False
                            End If

                            If restartbank = True Then
                                ' A marker on the first entry re-bases from the starting bank,
                                ' since there is no earlier running bank.
                                If j = 0 Then
                                    start = layupdownstart
                                Else
                                    start = layupdowncumprofitarray(j - 1)
                                End If
                                LowestStake = start / 100 * layupdownper
                            End If
                        End If

                        ' setstake's result also replaces FirstStake and so carries into later
                        ' stakes.
                        FirstStake = setstake(FirstStake, excelhorsearray(j))
                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)
                        If j = 0 And wtemp <> "1" Then

                            profitnum1 = FirstStake
                            excelprofitarray(j) = profit(profitnum1)

                            layupdownstakearray(j) = FirstStake
                            ' After a winning lay the stake moves by layupdownwin percent of the
                            ' floor, after a losing one by layupdownlose percent, and it never
                            ' goes below the floor. Example: floor 10, stake 14: a setting of 20
                            ' gives 16; a setting of −50 gives 9, raised to 10.
                            FirstStake = FirstStake + (LowestStake / 100 * layupdownwin)

                            If FirstStake < LowestStake Then
                                FirstStake = LowestStake
                            End If

                        ElseIf j = 0 And wtemp = "1" Then

                            profitnum1 = -(exceloddsarray(j) * FirstStake - FirstStake)

                            excelprofitarray(j) = decplace(profitnum1)
                            layupdownstakearray(j) = FirstStake
                            ' After a losing first lay the stake moves by layupdownlose percent of
                            ' the floor and is then held at or above the floor.
                            FirstStake = FirstStake + (LowestStake / 100 * layupdownlose)

                            If FirstStake < LowestStake Then
                                FirstStake = LowestStake
                            End If

                        ElseIf wtemp <> "1" Then

                            profitnum1 = FirstStake
                            excelprofitarray(j) = profit(profitnum1)
                            layupdownstakearray(j) = FirstStake
                            ' Each later win follows the same rule as a winning first lay.
                            FirstStake = FirstStake + (LowestStake / 100 * layupdownwin)

                            If FirstStake < LowestStake Then
                                FirstStake = LowestStake
                            End If

                        Else

                            profitnum1 = -(exceloddsarray(j) * FirstStake - FirstStake)

                            excelprofitarray(j) = decplace(profitnum1)
                            layupdownstakearray(j) = FirstStake
                            ' Each later loss follows the same rule as a losing first lay.
                            FirstStake = FirstStake + (LowestStake / 100 * layupdownlose)

                            If FirstStake < LowestStake Then
                                FirstStake = LowestStake
                            End If

                        End If

                        dr("Stake") = layupdownstakearray(j)
                        dr("Profit") = excelprofitarray(j)
                        layupdownprofitarray(j) = excelprofitarray(j)
                        ' cumulative = profit money added
                        If j = 0 Then
                            ' The bank starts from layupdownstart.
                            excelcumarray(j) = excelprofitarray(j) + layupdownstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        ' A marker on the next entry re-bases the floor from this stored bank.
                        layupdowncumprofitarray(j) = excelcumarray(j)

                        'nextstake
                        Try
                            Try
                                ' The forecast is FirstStake after this entry's adjustment, passed
                                ' through layminmax with the next odds. At the last entry the
                                ' inner Catch keeps it unchanged.
                                layupdownnextstake = layminmax(FirstStake, exceloddsarray(j + 1))
                            Catch
                                layupdownnextstake = FirstStake
                            End Try
                            layupdownstakearray(j + 1) = layupdownnextstake
                        Catch
                            layupdownnextstake = 0
                        End Try
                    Else
                        ' Skipped entries leave FirstStake and the floor unchanged.
                        carrybank(j, layupdownstart, layupdowncumprofitarray)
                    End If

                Next
            End If
            ' nextstake
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    layupdownnextstake = layupdownstakearray(laybfinalm)
                Else
                    layupdownnextstake = layupdownstakearray(laybfinalm)
                End If
            Else
                ' With no data the forecast is the first stake built from the saved layupdownstart
                ' and layupdownper.
                layupdownnextstake = My.Settings.layupdownstart / 100 * My.Settings.layupdownper
            End If
        End If

        '----------------------------------------------------------------------------

        If Not customlayplans.IndexOf("Maria Liab") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laymarialiabprofitarray(count)
            ReDim laymarialiabstakearray(count)
            ReDim excelcumarray(count)
            ReDim laymarialiabcumprofitarray(count)
            ' The same locals as the Maria plan, kept separate so this plan's peak, base and exit
            ' bank start fresh.
            Dim laymariacumulative As Single = 0
            Dim todaybank As Single
            Dim todaybankexit As Single
            Dim todaybanktemp As Single
            Dim yesterbank As Single
            Dim yesterbanktemp As Single
            ' The review interval comes from laymarialiabdaysbets, this plan's own setting.
            Dim betnum As Integer = laymarialiabdaysbets
            Dim dt As New System.Data.DataTable("Maria Liab")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))

            'mariastake
            If i = 1 Then

                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow

                    ' The base review follows the Maria plan exactly, but it reads this plan's own
                    ' bank array.
                    If laymarialiabman = False Then
                        If j = 0 Then
                            todaybank = laymarialiabbank
                            yesterbank = todaybank
                        Else
                            ' Same review rule as the Maria plan; laymarialiabdaysbets must be
                            ' non-zero, since Integer Mod by zero throws.
                            Dim reviewpos As Single = j Mod betnum

                            If reviewpos = 0 Then
                                yesterbank = laymarialiabcumprofitarray(j - 1)

                                If yesterbank > todaybank Then
                                    todaybank = yesterbank
                                ElseIf yesterbank <= todaybankexit Then
                                    todaybank = todaybankexit
                                End If
                            End If
                        End If
                    End If

                    If laymarialiabman = True Then
                        If j = 0 Then
                            todaybank = laymarialiabbank
                            yesterbank = todaybank
                        Else
                            ' Manual mode reads the previous entry's name, so a marker on entry j
                            ' re-bases from entry j + 1 on.
                            firststring = excelhorsearray(j - 1)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                yesterbank = laymarialiabcumprofitarray(j - 1)

                                If yesterbank > todaybank Then
                                    todaybank = yesterbank
                                ElseIf yesterbank <= todaybankexit Then
                                    todaybank = todaybankexit
                                End If
                            End If
                        End If
                    End If

                    ' The review runs before the row is added, so it happens even for entries with
                    ' odds of zero or below.
                    dr = dt.NewRow
                    dt.Rows.Add(dr)
                    If exceloddsarray(j) > 0 Then

                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        Dim profitnum1 As Single
                        Dim tempstake As Single

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        ' Liability version: the band percentage of the base bank is the
                        ' liability, and the stake is that divided by (odds − 1). Example: base
                        ' 1000 at 3% gives 30; at odds 4 the stake is 10.
                        If exceloddsarray(j) <= laymarialiabl1 Then
                            tempstake = todaybank / 100 * laymarialiabp1
                            ' Example: a base of 1000 at 3% is a liability of 30, and at odds 2.5
                            ' the stake is 30 / 1.5 = 20.
                            tempstake = tempstake / (exceloddsarray(j) - 1)

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            If j = 0 And wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymarialiabstakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymarialiabprofitarray(j) = excelprofitarray(j)

                        ElseIf exceloddsarray(j) <= laymarialiabl2 Then
                            tempstake = todaybank / 100 * laymarialiabp2
                            tempstake = tempstake / (exceloddsarray(j) - 1)

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            If j = 0 And wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymarialiabstakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymarialiabprofitarray(j) = excelprofitarray(j)

                        ElseIf exceloddsarray(j) <= laymarialiabl3 Then
                            tempstake = todaybank / 100 * laymarialiabp3
                            tempstake = tempstake / (exceloddsarray(j) - 1)

                            tempstake = layminmax(tempstake, exceloddsarray(j))
                            tempstake = setstake(tempstake, excelhorsearray(j))

                            If j = 0 And wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            ElseIf j = 0 And wtemp = "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            ElseIf wtemp <> "1" Then
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = laymarialiabstakearray(j)
                                excelprofitarray(j) = profit(profitnum1)
                            Else
                                laymarialiabstakearray(j) = tempstake
                                profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                excelprofitarray(j) = decplace(profitnum1)
                            End If

                            dr("Stake") = laymarialiabstakearray(j)
                            dr("Profit") = excelprofitarray(j)
                            laymarialiabprofitarray(j) = excelprofitarray(j)

                        Else

                            If laymarialiabbands = True Then

                                If exceloddsarray(j) <= laymarialiabl4 Then
                                    tempstake = todaybank / 100 * laymarialiabp4
                                    tempstake = tempstake / (exceloddsarray(j) - 1)

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymarialiabstakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymarialiabprofitarray(j) = excelprofitarray(j)
                                ElseIf exceloddsarray(j) <= laymarialiabl5 Then
                                    tempstake = todaybank / 100 * laymarialiabp5
                                    tempstake = tempstake / (exceloddsarray(j) - 1)

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymarialiabstakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymarialiabprofitarray(j) = excelprofitarray(j)
                                ElseIf exceloddsarray(j) <= laymarialiabl6 Then
                                    tempstake = todaybank / 100 * laymarialiabp6
                                    tempstake = tempstake / (exceloddsarray(j) - 1)

                                    tempstake = layminmax(tempstake, exceloddsarray(j))
                                    tempstake = setstake(tempstake, excelhorsearray(j))

                                    If j = 0 And wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = profit(profitnum1)
                                    Else
                                        laymarialiabstakearray(j) = tempstake
                                        profitnum1 = -(exceloddsarray(j) * laymarialiabstakearray(j) - laymarialiabstakearray(j))
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymarialiabstakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymarialiabprofitarray(j) = excelprofitarray(j)

                                Else

                                    ' Odds above the last band in use get stake 0 and profit 0.
                                    If j = 0 And wtemp <> "1" Then
                                        laymarialiabstakearray(j) = 0
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf j = 0 And wtemp = "1" Then
                                        laymarialiabstakearray(j) = 0
                                        profitnum1 = 0
                                        excelprofitarray(j) = decplace(profitnum1)
                                    ElseIf wtemp <> "1" Then
                                        laymarialiabstakearray(j) = 0
                                        profitnum1 = laymarialiabstakearray(j)
                                        excelprofitarray(j) = decplace(profitnum1)
                                    Else
                                        laymarialiabstakearray(j) = 0
                                        profitnum1 = 0
                                        excelprofitarray(j) = decplace(profitnum1)
                                    End If

                                    dr("Stake") = laymarialiabstakearray(j)
                                    dr("Profit") = excelprofitarray(j)
                                    laymarialiabprofitarray(j) = excelprofitarray(j)

                                End If
                            Else

                                If j = 0 And wtemp <> "1" Then
                                    laymarialiabstakearray(j) = 0
                                    profitnum1 = laymarialiabstakearray(j)
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf j = 0 And wtemp = "1" Then
                                    laymarialiabstakearray(j) = 0
                                    profitnum1 = 0
                                    excelprofitarray(j) = decplace(profitnum1)
                                ElseIf wtemp <> "1" Then
                                    laymarialiabstakearray(j) = 0
                                    profitnum1 = laymarialiabstakearray(j)
                                    excelprofitarray(j) = decplace(profitnum1)
                                Else
                                    laymarialiabstakearray(j) = 0
                                    profitnum1 = 0
                                    excelprofitarray(j) = decplace(profitnum1)
                                End If

                                dr("Stake") = laymarialiabstakearray(j)
                                dr("Profit") = excelprofitarray(j)
                                laymarialiabprofitarray(j) = excelprofitarray(j)

                            End If
                        End If

                    End If

                    ' cumulative
                    If j = 0 Then
                        ' The bank is updated for every entry. A skipped entry adds the 0 left by
                        ' ReDim.
                        excelcumarray(j) = excelprofitarray(j) + laymarialiabbank
                        excelcumarray(j) = decplace(excelcumarray(j))
                    Else
                        excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                        excelcumarray(j) = decplace(excelcumarray(j))
                    End If

                    excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))

                    dr("Cum.Profit") = excelcumarray(j)

                    laymarialiabcumprofitarray(j) = excelcumarray(j)

                    'exit bank
                    If laymariacumulative < laymarialiabcumprofitarray(j) Then
                        ' The peak only rises, and it is the source of the exit bank.
                        laymariacumulative = laymarialiabcumprofitarray(j)
                    End If

                    ' The exit bank is 65% of the peak, recomputed after each entry for the next
                    ' review.
                    todaybankexit = laymariacumulative / 100 * 65

                    If laymarialiabman = False Then

                        ' The forecast works on a copy of the base, so todaybank changes only at
                        ' the top of the next iteration.
                        todaybanktemp = todaybank
                        If j = 0 Then
                            todaybanktemp = laymarialiabbank
                            yesterbanktemp = todaybanktemp
                        Else
                            ' (j + 1) Mod betnum anticipates the review the next iteration makes
                            ' at j + 1.
                            Dim reviewpos As Single = (j + 1) Mod betnum

                            If reviewpos = 0 Then
                                yesterbanktemp = laymarialiabcumprofitarray(j)
                                If yesterbanktemp > todaybanktemp Then
                                    todaybanktemp = yesterbanktemp
                                ElseIf yesterbanktemp <= todaybankexit Then
                                    todaybanktemp = todaybankexit
                                End If
                            End If
                        End If

                        If Not excelwinarray(j) = Nothing Then
                            Try
                                ' The forecast uses the liability rule too: the band percentage of
                                ' the reviewed base, over the next odds minus one, then layminmax.
                                If exceloddsarray(j + 1) <= laymarialiabl1 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp1
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(j + 1) <= laymarialiabl2 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp2
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(j + 1) <= laymarialiabl3 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp3
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                Else
                                    If laymarialiabbands = True Then
                                        If exceloddsarray(j + 1) <= laymarialiabl4 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp4
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarialiabl5 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp5
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarialiabl6 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp6
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) > laymarialiabl6 Then
                                            ' In the zero-stake forecast cases only slot j + 1 is
                                            ' set, and laymarialiabnextstake keeps its earlier
                                            ' value.
                                            laymarialiabstakearray(j + 1) = 0
                                        End If
                                    Else
                                        If exceloddsarray(j + 1) > laymarialiabl3 Then
                                            laymarialiabstakearray(j + 1) = 0
                                        End If
                                    End If
                                End If
                            Catch
                                ' When the next odds cannot be read, the forecast becomes 0 and
                                ' slot j + 1 is left as it was.
                                laymarialiabnextstake = 0
                            End Try
                        End If
                    End If

                    If laymarialiabman = True Then

                        todaybanktemp = todaybank
                        If j = 0 Then
                            todaybanktemp = laymarialiabbank
                            yesterbanktemp = todaybanktemp
                        Else
                            ' The manual forecast reads this entry's name, which the next
                            ' iteration checks as entry j − 1.
                            firststring = excelhorsearray(j)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                yesterbanktemp = laymarialiabcumprofitarray(j)
                                If yesterbanktemp > todaybanktemp Then
                                    todaybanktemp = yesterbanktemp
                                ElseIf yesterbanktemp <= todaybankexit Then
                                    todaybanktemp = todaybankexit
                                End If
                            End If
                        End If

                        If Not excelwinarray(j) = Nothing Then
                            Try
                                If exceloddsarray(j + 1) <= laymarialiabl1 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp1
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(j + 1) <= laymarialiabl2 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp2
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                ElseIf exceloddsarray(j + 1) <= laymarialiabl3 Then
                                    laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp3
                                    laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                    laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                    laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                Else
                                    If laymarialiabbands = True Then
                                        If exceloddsarray(j + 1) <= laymarialiabl4 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp4
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarialiabl5 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp5
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) <= laymarialiabl6 Then
                                            laymarialiabnextstake = todaybanktemp / 100 * laymarialiabp6
                                            laymarialiabnextstake = laymarialiabnextstake / (exceloddsarray(j + 1) - 1)
                                            laymarialiabnextstake = layminmax(laymarialiabnextstake, exceloddsarray(j + 1))
                                            laymarialiabstakearray(j + 1) = laymarialiabnextstake
                                        ElseIf exceloddsarray(j + 1) > laymarialiabl6 Then
                                            laymarialiabstakearray(j + 1) = 0
                                        End If
                                    Else
                                        If exceloddsarray(j + 1) > laymarialiabl3 Then
                                            laymarialiabstakearray(j + 1) = 0
                                        End If
                                    End If
                                End If
                            Catch
                                laymarialiabnextstake = 0
                            End Try
                        End If
                    End If

                Next
            End If

            If i = 1 Then
                If lastvar5 = True Then
                    ' With an unfinished entry this reports its stored stake. Otherwise it reports
                    ' −10, as it does with no data.
                    laymarialiabnextstake = laymarialiabstakearray(laybfinalm)
                Else
                    laymarialiabnextstake = -10
                End If
            Else
                laymarialiabnextstake = -10
            End If
        End If

        '----------------------------goff-----------------------------------------------------------------------------------

        If Not customlayplans.IndexOf("Lay Goff") = -1 Then

            ReDim excelprofitarray(count)
            ReDim laygoffprofitarray(count)
            ReDim laygoffstakearray(count)
            ReDim excelcumarray(count)
            ReDim laygoffcumprofitarray(count)

            ' goffarray is a stack of amounts still to win back; Nothing means none are pending.
            Dim goffarray() As Single = Nothing

            Dim dt As New System.Data.DataTable("Lay Goff")
            layresults.Tables.Add(dt)

            dt.Columns.Add("No.", GetType(System.Int32))
            dt.Columns.Add(hlabel, GetType(String))
            dt.Columns.Add("Odds", GetType(Single))
            dt.Columns.Add("WinLose", GetType(String))
            dt.Columns.Add("Stake", GetType(Single))
            dt.Columns.Add("Profit", GetType(Single))
            dt.Columns.Add("Cum.Profit", GetType(Single))
            If i = 1 Then
                For j As Integer = 0 To UBound(excelwinarray)
                    Dim dr As System.Data.DataRow
                    dr = dt.NewRow
                    dt.Rows.Add(dr)

                    If exceloddsarray(j) > 0 Then
                        dr("Odds") = exceloddsarray(j)
                        dr("WinLose") = excelwinarray(j)
                        dr(hlabel) = excelhorsearray(j)
                        dr("No.") = j + 1

                        ' laygoffstart1 is the base stake, and the pending-amount rule below adds
                        ' twice that value.
                        Dim laygoffstart1 As Single

                        laygoffstart1 = laygoffstart / 100 * laygoffpercent

                        'Stake
                        Dim stake1 As Single
                        ' The stake is the newest pending amount plus twice the base stake, or the
                        ' base alone when nothing is pending. Example: base 10 with 30 pending
                        ' gives 50.
                        If j = 0 Then
                            stake1 = laygoffstart / 100 * laygoffpercent
                        ElseIf goffarray Is Nothing Then
                            ' With nothing pending the stake is the base, as at the first entry.
                            stake1 = laygoffstart / 100 * laygoffpercent
                        Else
                            ' The newest pending amount is the last element, so amounts are won
                            ' back last in, first out.
                            Dim tempcount As Integer = goffarray.Length - 1
                            stake1 = goffarray(tempcount)
                            stake1 = stake1 + (laygoffstart1 * 2)
                        End If

                        ' Unlike the other plans, the current stake goes through setstake only.
                        ' layminmax is applied just to the forecast below.
                        stake1 = setstake(stake1, excelhorsearray(j))

                        wtemp = excelwinarray(j)
                        wtemp = layiswin(wtemp)

                        If j = 0 And wtemp <> "1" Then

                            Dim profitnum1 As Single

                            profitnum1 = stake1
                            ' A winning first lay leaves the stack as it is. The stack is still
                            ' Nothing at j = 0.
                            excelprofitarray(j) = profit(profitnum1)
                            laygoffstakearray(j) = stake1

                        ElseIf j = 0 And wtemp = "1" Then

                            Dim profitnum1 As Single
                            ' Example: a base stake of 10 lost at odds 4 costs 30, which is pushed
                            ' as one pending amount unless the split rule applies.
                            profitnum1 = -(exceloddsarray(j) * stake1 - stake1)

                            excelprofitarray(j) = decplace(profitnum1)
                            laygoffstakearray(j) = stake1

                            ' With laygoffswitch on, a loss above laygofflarge is split into
                            ' laygoffrecover equal amounts, so it is won back over several winning
                            ' lays. Example: loss 90 with recover 3 gives three amounts of 30.
                            If laygoffswitch = True Then
                                If excelprofitarray(j) * -1 > laygofflarge Then
                                    ' a large loss is spread over several entries
                                    Dim laygofftemp As Single = ((excelprofitarray(j) * -1) / laygoffrecover)

                                    ' At j = 0 goffarray is still Nothing, so this branch runs and
                                    ' creates the stack with laygoffrecover equal amounts.
                                    If goffarray Is Nothing Then
                                        ReDim goffarray(laygoffrecover - 1)
                                        Dim laygoffcount As Integer = 0
                                        For laygoffcount = 0 To (laygoffrecover - 1)
                                            goffarray(laygoffcount) = laygofftemp
                                        Next
                                    Else
                                        Dim laygofforigin As Integer = goffarray.Length
                                        ReDim Preserve goffarray(laygofforigin + laygoffrecover)
                                        Dim laygoffcount As Integer = laygofforigin
                                        For laygoffcount = laygofforigin To (laygofforigin + (laygoffrecover - 1))
                                            goffarray(laygoffcount) = laygofftemp
                                        Next
                                    End If
                                Else
                                    ' A loss at or below laygofflarge is pushed whole as one
                                    ' pending amount.
                                    If goffarray Is Nothing Then
                                        ReDim goffarray(0)
                                        goffarray(0) = excelprofitarray(j) * -1
                                    Else
                                        Dim laygoffcount As Integer = goffarray.Length
                                        ReDim Preserve goffarray(laygoffcount)
                                        goffarray(laygoffcount) = excelprofitarray(j) * -1
                                    End If
                                End If
                            Else
                                ' With laygoffswitch off, every loss is pushed whole.
                                If goffarray Is Nothing Then
                                    ReDim goffarray(0)
                                    goffarray(0) = excelprofitarray(j) * -1
                                Else
                                    Dim laygoffcount As Integer = goffarray.Length
                                    ReDim Preserve goffarray(laygoffcount)
                                    goffarray(laygoffcount) = excelprofitarray(j) * -1
                                End If
                            End If
                        ElseIf wtemp <> "1" Then

                            Dim profitnum1 As Single

                            profitnum1 = stake1
                            excelprofitarray(j) = profit(profitnum1)
                            laygoffstakearray(j) = stake1

                            ' A winning lay removes the newest pending amount; removing the last
                            ' one sets the stack back to Nothing, which returns the stake to the
                            ' base.
                            If goffarray Is Nothing Then
                            Else
                                Dim lastnumber As Integer = UBound(goffarray)
                                If lastnumber = 0 Then
                                    goffarray = Nothing
                                Else
                                    ' ReDim Preserve to one element fewer drops the newest pending
                                    ' amount and keeps the rest.
                                    ReDim Preserve goffarray(lastnumber - 1)
                                End If
                            End If

                        Else

                            Dim profitnum1 As Single
                            profitnum1 = -(exceloddsarray(j) * stake1 - stake1)

                            excelprofitarray(j) = decplace(profitnum1)
                            laygoffstakearray(j) = stake1

                            If laygoffswitch = True Then
                                ' A later loss uses the same large-loss test as the first entry.
                                If excelprofitarray(j) * -1 > laygofflarge Then
                                    ' a large loss is spread over several entries
                                    Dim laygofftemp As Single = ((excelprofitarray(j) * -1) / laygoffrecover)

                                    If goffarray Is Nothing Then
                                        ReDim goffarray(laygoffrecover - 1)
                                        Dim laygoffcount As Integer = 0
                                        For laygoffcount = 0 To (laygoffrecover - 1)
                                            goffarray(laygoffcount) = laygofftemp
                                        Next
                                    Else
                                        ' laygofforigin is the current upper bound, so the loop
                                        ' fills exactly laygoffrecover new slots after it.
                                        ' Example: two pending amounts and recover 3 give an upper
                                        ' bound of 4, with slots 2, 3 and 4 filled.
                                        Dim laygofforigin As Integer = goffarray.Length - 1

                                        ReDim Preserve goffarray(laygofforigin + laygoffrecover)
                                        Dim laygoffcount As Integer = 0
                                        For laygoffcount = laygofforigin + 1 To (laygofforigin + laygoffrecover)
                                            goffarray(laygoffcount) = laygofftemp
                                        Next
                                    End If
                                Else
                                    If goffarray Is Nothing Then
                                        ReDim goffarray(0)
                                        goffarray(0) = excelprofitarray(j) * -1
                                    Else
                                        ' A loss that is not split is added as one new last
                                        ' element, which becomes the next amount to win back.
                                        Dim laygoffcount As Integer = goffarray.Length
                                        ReDim Preserve goffarray(laygoffcount)
                                        goffarray(laygoffcount) = excelprofitarray(j) * -1
                                    End If
                                End If
                            Else
                                If goffarray Is Nothing Then
                                    ReDim goffarray(0)
                                    goffarray(0) = excelprofitarray(j) * -1
                                Else
                                    Dim laygoffcount As Integer = goffarray.Length
                                    ReDim Preserve goffarray(laygoffcount)
                                    goffarray(laygoffcount) = excelprofitarray(j) * -1
                                End If
                            End If

                        End If

                        dr("Stake") = laygoffstakearray(j)
                        dr("Profit") = excelprofitarray(j)
                        laygoffprofitarray(j) = excelprofitarray(j)
                        'cumulativebank
                        If j = 0 Then
                            ' The bank starts from laygoffstart, the same value the base stake is
                            ' a share of.
                            excelcumarray(j) = excelprofitarray(j) + laygoffstart
                            excelcumarray(j) = decplace(excelcumarray(j))
                        Else
                            excelcumarray(j) = excelprofitarray(j) + excelcumarray(j - 1)
                            excelcumarray(j) = decplace(excelcumarray(j))
                        End If

                        excelcumarray(j) = takemoney(excelcumarray(j), excelhorsearray(j))
                        dr("Cum.Profit") = excelcumarray(j)

                        laygoffcumprofitarray(j) = excelcumarray(j)

                        ' nextstake
                        If goffarray Is Nothing Then
                            ' The forecast uses the same rule as the stake at the top of the loop.
                            laygoffnextstake = laygoffstart / 100 * laygoffpercent
                        Else
                            ' The forecast reads the newest pending amount after this entry's push
                            ' or pop.
                            Dim goffarraytempcount As Integer = goffarray.Length - 1

                            laygoffnextstake = goffarray(goffarraytempcount)
                            laygoffnextstake = laygoffnextstake + (laygoffstart1 * 2)
                        End If

                        Try
                            ' layminmax is applied to the forecast with the next odds. At the last
                            ' entry the Catch stores the forecast unchanged.
                            laygoffstakearray(j + 1) = layminmax(laygoffnextstake, exceloddsarray(j + 1))
                            laygoffnextstake = laygoffstakearray(j + 1)
                        Catch
                            laygoffstakearray(j + 1) = laygoffnextstake
                        End Try

                    Else
                        ' Skipped entries leave the stack of pending amounts unchanged.
                        carrybank(j, laygoffstart, laygoffcumprofitarray)
                    End If

                Next

            End If
            If i = 1 Then
                If lastvar5 = True Then
                    ' Both branches read laybfinalm: the first unfinished entry's slot, or the
                    ' forecast slot past the last entry.
                    laygoffnextstake = laygoffstakearray(laybfinalm)
                Else
                    laygoffnextstake = laygoffstakearray(laybfinalm)
                End If
            Else
                ' With no data this plan uses the current laygoffstart and laygoffpercent rather
                ' than saved settings.
                laygoffnextstake = laygoffstart / 100 * laygoffpercent
            End If

        End If

        ' Runs only after every chosen plan has filled its arrays.
        bankruptcy.bankrupttest()
        ' Binding happens once, after every chosen table exists, so DataGrid2 sees the whole
        ' DataSet.
        DataGrid2.DataSource = layresults

        ' If the saved selection is not one of the list's items, SelectedItem stays Nothing, and
        ' Lay Level becomes both the selection and the saved setting.
        ListBox2.SelectedItem = selectedlay
        ' anal3 runs after the saved selection is applied and before the check for an empty
        ' selection.
        anal3()
        If ListBox2.SelectedItem = Nothing Then

            ListBox2.SelectedItem = "Lay Level"
            selectedlay = "Lay Level"
            ' The fallback is written to the settings, so the next call starts from Lay Level.
            My.Settings.selectedlay = selectedlay

        End If
        ' horseodds is built from globalhorse, globalodds and globalwinlose, which are separate
        ' from the excel arrays the plans used.
        Dim horseodds As New System.Data.DataTable

        horseodds.Columns.Add(hlabel, GetType(String))
        horseodds.Columns.Add("odds", GetType(Single))
        horseodds.Columns.Add("WinLose", GetType(String))

        Dim check As Integer

        ' When globalhorse holds entries, the input list gets one row per entry with name, odds
        ' and result, so globalodds and globalwinlose need at least as many entries. With none, an
        ' empty table is bound and masterl is shown.
        If globalhorse Is Nothing Then
            check = 2
        Else
            check = 1
        End If
        If check = 1 Then

            ' One row is added per globalhorse entry, and each row reads globalodds and
            ' globalwinlose at the same index.
            For p As Integer = 0 To UBound(globalhorse)
                Dim horserow As System.Data.DataRow = horseodds.NewRow()
                horseodds.Rows.Add(horserow)

                Dim tempview1 As Object
                tempview1 = globalhorse(p)
                horserow.Item(hlabel) = tempview1

                Dim view1 As Object
                view1 = globalodds(p)

                horserow.Item("odds") = view1

                Dim view2 As Object
                view2 = globalwinlose(p)
                horserow.Item("WinLose") = view2
            Next
            ' One BindingSource feeds both BindingNavigator1 and Ninput, so the navigator moves
            ' through the same rows the grid shows.
            Dim Bindhorseodds As BindingSource
            Bindhorseodds = New BindingSource

            Bindhorseodds.DataSource = horseodds.DefaultView
            BindingNavigator1.BindingSource = Bindhorseodds
            Ninput.DataSource = Bindhorseodds
            ' With entries present the placeholder masterl is hidden and RichTextBox2 is shown.
            masterl.Visible = False
            RichTextBox2.Visible = True

        End If

        If check = 2 Then
            Dim Bindhorseodds As BindingSource
            Bindhorseodds = New BindingSource

            Bindhorseodds.DataSource = horseodds.DefaultView
            BindingNavigator1.BindingSource = Bindhorseodds
            Ninput.DataSource = Bindhorseodds
            ' With no entries the empty table is still bound, so the grid shows its three columns
            ' with no rows.
            masterl.Visible = True

        End If

        ' Input2 gets an empty table with the same three columns as the input list.
        Dim datatableinput2 As System.Data.DataTable = New System.Data.DataTable()

        datatableinput2.Columns().Add(hlabel, GetType(String))
        datatableinput2.Columns().Add("odds", GetType(Single))
        datatableinput2.Columns().Add("WinLose", GetType(String))

        ' Input2 is bound through the table's DefaultView, as the input list is.
        Input2.DataSource = datatableinput2.DefaultView

        ' setdatatable and checklastbet run last, after every grid and list has been bound.
        setdatatable()
        checklastbet()

    End Sub

End Class
