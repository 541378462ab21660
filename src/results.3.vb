Partial Public Class results
    Inherits Form

    ''' <summary>
    ''' Replays every bet row under each staking plan named in Module1.custombackplans. Each
    ''' plan gets one DataTable in a single DataSet, plus its own stake, profit and cumulative
    ''' arrays in Module1 and a next-stake value. The method then rebinds the results grid and
    ''' both input grids. Every plan block shares excelprofitarray and excelcumarray and
    ''' re-dimensions them. When the method ends, those two arrays hold only the figures of the
    ''' last plan that ran.
    ''' </summary>
    Sub updateback()
        ' Module1.back is cleared at the start of every rebuild, before any plan runs. Nothing
        ' further down in this method reads it again.
        Module1.back = 0
        ' The dutch control is switched on each time the replay runs, whichever plans are selected
        ' and whether or not there are rows.
        dutch.Enabled = True

        ' dataset1, oRow and table are shared by every plan block. table gets a fresh DataTable
        ' for each plan, and oRow always points at the row most recently added to the current
        ' table, so one plan's cells never land in another plan's table.
        Dim dataset1 As DataSet
        Dim oRow As DataRow
        Dim table As DataTable

        ' indexo becomes the number of bet rows when there is data to replay, and 0 otherwise.
        ' Each per-plan array is ReDim'd to indexo, which gives indexo + 1 slots. That is one
        ' slot per row plus a spare slot at index indexo, which receives the stake worked out
        ' after the last row. Without that spare slot, the writes to stakearray(Counteri + 1)
        ' on the last row would fall outside the array.
        Dim indexo As Integer
        indexo = 0
        ' counteri2 has three jobs in turn: loop variable of the row count, position in the
        ' 1-3-2-6 sequence, and loop variable of the simulated losses in Bookies Bank V2. Each use
        ' sets it before reading it, so a leftover value never reaches the next use.
        Dim counteri2 As Integer
        ' indexo2 is the slot from which every plan reads its final next stake once its own loop
        ' has finished.
        Dim indexo2 As Integer

        ' bookierunning, bookieadjust and bookiepoints are only used by Bookies Bank, and samount
        ' only by D'Alembert. Each is given a value inside its own plan before it is read, so
        ' nothing carries over from an earlier plan.
        Dim bookierunning As Single
        Dim bookieadjust As Single
        Dim bookiepoints As Single
        Dim samount As Single
        ' tempnext is shared by Fibonacci, Square Root and SAW. Each of them assigns it near the
        ' top of every replayed row, before the stake is read, so one plan's last stake never
        ' becomes the next plan's first.
        Dim tempnext As Single
        Dim myinteger As Integer
        ' banktemp serves two plans. D'Alembert uses it as the bank its stake is a percentage of,
        ' and Bookies Bank uses it as the fixed opening bank. Each sets it from its own Module1
        ' setting before its loop starts.
        Dim banktemp As Single
        ' profittemp holds each row's raw profit or loss, before Module1.profit or decplace turns
        ' it into the stored figure. Retirement also reads it after its result branches, so there
        ' the raw value, not the stored one, moves the target.
        Dim profittemp As Single
        ' rootnegnext is used only by Labouchere, for the next stake read from the ends of the
        ' list.
        Dim rootnegnext As Single
        ' x chooses how the input grid is rebuilt at the end: 1 when globalhorse holds data, 2
        ' when it is Nothing.
        Dim x As Integer

        ' k = 1 means there are rows to replay. k = 2 means there is nothing to replay: every
        ' plan loop is skipped and each plan's next stake is taken from its saved settings
        ' instead.
        Dim k As Integer
        ' The Try covers excelwinarray being Nothing or empty. Either case throws on the index
        ' read below, and the Catch then leaves k at 2.
        Try
            ' k is first decided from the odds array alone. The result column is only examined
            ' when odds are present.
            If Module1.exceloddsarray Is Nothing Then
                k = 2
            Else
                k = 1
            End If
            If k = 1 Then
                ' A first result of "0" is read as no data. The odds check further down can
                ' still override this.
                If k = 1 And Module1.excelwinarray(0) = CStr(0) Then
                    k = 2
                End If
            End If
        Catch
            k = 2
        End Try

        ' LBound is used so the first odds value is read at whatever lower bound the array
        ' has.
        If Module1.exceloddsarray IsNot Nothing Then
            myinteger = LBound(Module1.exceloddsarray)
        End If

        If Module1.exceloddsarray IsNot Nothing Then
            ' A non-zero first odds value overrides an empty-looking result column, so odds
            ' alone are enough for the rows to be replayed.
            If k = 2 And Module1.exceloddsarray(myinteger) <> 0 Then
                k = 1
            End If
        End If

        If k = 1 Then
            ' Counts the rows. After this loop indexo equals UBound + 1, which is the row
            ' count.
            For counteri2 = 0 To UBound(Module1.excelwinarray)
                indexo = indexo + 1
            Next 'counteri2
        Else
            If k = 2 Then
                ' With k = 2, indexo stays 0. Every ReDim below then makes arrays with a single
                ' slot, every plan loop is skipped, and each plan's next stake comes from its
                ' fallback branch.
                indexo = 0
            End If
        End If

        ' A VB For loop that runs to completion leaves its counter one past the end. So if no
        ' unfinished row is found, indexo2 ends as UBound + 1, the index of the spare slot
        ' after the last row. When k = 2 the loop is not entered and indexo2 stays 0.
        indexo2 = 0
        ' winloseresult records whether the scan found an unfinished row. Most plans read the same
        ' slot whichever way it falls. Secure, Fixed, Kelly, SAW, Bookies Bank V2 and Recovery
        ' Type 3 use it to choose between the slot at indexo2 and the value -10.
        Dim winloseresult As Boolean = False
        If k = 1 Then
            For indexo2 = 0 To UBound(Module1.excelwinarray)
                ' The scan stops at the first row whose result equals winlosestring.unfin, and
                ' indexo2 keeps that index. Each plan's final next stake then becomes the
                ' stake worked out for that unfinished row, not the one after the last row.
                If Module1.excelwinarray(indexo2) = winlosestring.unfin Then
                    winloseresult = True
                    ' The GoTo jumps past Next, so indexo2 is not advanced after the matching row.
                    ' It is the only way this loop ends early.
                    GoTo hell8
                End If

            Next

        End If


' Target of the early exit from the scan above. Both paths reach here with indexo2 set.
hell8:

        ' profittemp is zeroed once here. Every plan writes it again on each row before reading
        ' it.
        profittemp = 0

        ' One DataSet holds a table per selected plan. DataGrid2 is bound to it at the end, so
        ' the table names given here are what the grid offers.
        dataset1 = New DataSet("Results")
        'LEVEL MODE
        If Not Module1.custombackplans.IndexOf("Level") = -1 Then


            ' ReDim throws away what the previous plan left in the shared profit and
            ' cumulative arrays, so each plan starts from zeros. This also clears the Level
            ' arrays whenever the Level block runs again.
            ReDim Module1.excelprofitarray(indexo)
            ' The Level plan stakes a percentage of a bank that is recalculated only every
            ' leveladvxy rows. Each row works out a stake, books the profit or loss, adds it to
            ' the running bank and previews the next row's stake in the slot after it. The Level
            ' copies of the profit, stake and bank arrays keep these figures after later plans
            ' reset the shared arrays.
            ReDim Module1.excellevelprofitarray(indexo)
            ReDim Module1.levelstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.excellevelcumprofitarray(indexo)

            ' LevelToRetain carries the stake between recalculation points. levelstakerunning
            ' is overwritten by the setstake result and by the next-stake preview during each
            ' row, so it cannot do this job.
            Dim LevelToRetain As Double
            Dim levelstakerunning As Single
            levelstakerunning = 0
            LevelToRetain = 0

            table = New DataTable("Level")
            dataset1.Tables.Add(table)

            ' Cells are filled by column name, so the names added here must match the strings used
            ' in the oRow assignments below. Module1.hlabel supplies the heading of the selection
            ' column, and every plan uses it the same way.
            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))

            ' With k = 2 the table is still added to the DataSet, with its columns but no rows,
            ' and the Level arrays stay at one zeroed slot.
            If k = 1 Then

                ' Every row is added to the table, including rows with odds of zero or less.
                ' Those rows stay blank. Their stake and profit slots keep 0, and their bank
                ' slots carry the previous bank forward.
                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    ' The row is added to the table before its cells are set. Assignments made
                    ' afterwards go straight into the table, so a row skipped for zero odds
                    ' appears with every cell empty.
                    table.Rows.Add(oRow)
                    If Module1.exceloddsarray(Counteri) > 0 Then
                        ' In dutch mode the row index is passed through Module1.leveli before
                        ' dutchall runs, so dutchall works on the row being replayed. This has
                        ' to happen before the row's odds are read below.
                        If Module1.dutchmode = True Then
                            Module1.leveli = Counteri
                            calculatingdutch.dutchall()
                        End If


                        oRow("Odds") = Module1.exceloddsarray(Counteri)
                        oRow("WinLose") = Module1.excelwinarray(Counteri)
                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)
                        ' No. is the one-based position of the row in the input, so the first bet
                        ' shows 1 although its index is 0.
                        oRow("No.") = Counteri + 1

                        ' Worked example: leveladvstarty 1000 and leveladvpery 2 give a first
                        ' stake of 20. The stake is recalculated every leveladvxy rows, as the
                        ' same percentage of the previous row's closing bank. Rows in between
                        ' reuse LevelToRetain.
                        If Counteri = 0 Then
                            levelstakerunning = Module1.leveladvstarty / 100 * Module1.leveladvpery
                            LevelToRetain = levelstakerunning
                        Else
                            ' Example with leveladvxy 5: indexes 5, 10 and 15 recalculate from the
                            ' previous row's closing bank, while indexes 1 to 4 and 6 to 9 reuse
                            ' LevelToRetain.
                            If Counteri Mod Module1.leveladvxy = 0 Then
                                ' The recalculation reads the Level bank array, which each
                                ' replayed row fills from excelcumarray after takemoney. A bank of
                                ' 1100 at leveladvpery 2 gives a stake of 22.
                                levelstakerunning = Module1.excellevelcumprofitarray(Counteri - 1) / 100 * Module1.leveladvpery
                                LevelToRetain = levelstakerunning
                            Else
                                levelstakerunning = LevelToRetain
                            End If

                        End If

                        ' LevelToRetain takes the minmax result but not the setstake result
                        ' that follows. A per-row adjustment made by setstake therefore does
                        ' not carry on to later rows.
                        levelstakerunning = Module1.minmax(levelstakerunning)
                        LevelToRetain = levelstakerunning

                        ' setstake receives the row's selection text as well as the stake, so any
                        ' adjustment it makes can depend on that row. The value it returns is the
                        ' one bet, recorded and shown.
                        levelstakerunning = Module1.setstake(levelstakerunning, Module1.excelhorsearray(Counteri))

                        ' winlosestring.wtemp is a shared field that each row reloads. It first
                        ' takes the raw result and is then replaced by what iswin returns, and
                        ' only that second value is tested below.
                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        ' iswin turns the result text into its normal form. "1" is the only
                        ' value treated as a win; anything else loses the whole stake.
                        If winlosestring.wtemp = "1" Then
                            ' Profit on a win is decimal odds times stake, minus the stake. A
                            ' stake of 20 at odds 3.5 gives 50 before Module1.profit is
                            ' applied to it.
                            profittemp = Module1.exceloddsarray(Counteri) * levelstakerunning - levelstakerunning
                            ' Only a winning profit passes through Module1.profit. In this plan a
                            ' loss is rounded with decplace instead, while most other plans store
                            ' the negative stake as it is.
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Else
                            profittemp = levelstakerunning * -1
                            Module1.excelprofitarray(Counteri) = Module1.decplace(profittemp)
                        End If 'profittemp

                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        ' The Level copy is taken from the stored figure, so it matches what the
                        ' table shows for the row.
                        Module1.excellevelprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        ' The stake recorded is the value after setstake. It can differ from
                        ' LevelToRetain when setstake adjusted it for this selection.
                        Module1.levelstakearray(Counteri) = levelstakerunning

                        oRow("Stake") = Module1.levelstakearray(Counteri)
                        ' The bank column starts at leveladvstarty plus the first row's
                        ' profit. Each later row adds its profit to the row before, and
                        ' decplace rounds the total every time.
                        If Counteri = 0 Then
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.leveladvstarty
                            Module1.excelcumarray(Counteri) = decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If
                        ' takemoney runs after the rounding. Its result is what the next row
                        ' builds on and what the next recalculation point reads.
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        ' This Level copy of the closing bank is the figure that the recalculation
                        ' points above and the preview below read.
                        Module1.excellevelcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)


                        ' This mirrors the recalculation rule above for the row that follows.
                        ' If the next row's index is a multiple of leveladvxy, its stake is
                        ' based on this row's closing bank.
                        If (Counteri + 1) Mod Module1.leveladvxy = 0 Then
                            ' Example with leveladvxy 5: after index 4, (4 + 1) Mod 5 is 0, so the
                            ' preview is leveladvpery percent of index 4's closing bank. After
                            ' index 5 the preview is LevelToRetain.
                            levelstakerunning = Module1.excellevelcumprofitarray(Counteri) / 100 * Module1.leveladvpery
                        Else
                            levelstakerunning = LevelToRetain
                        End If

                        Module1.levelnextstake = levelstakerunning
                        ' The raw preview is stored first and then replaced by the minmax result.
                        ' The preview does not pass through setstake, so it can differ from the
                        ' stake the next row actually bets.
                        Module1.levelnextstake = Module1.minmax(levelstakerunning)
                        ' The preview goes into the next slot. The loop overwrites it when
                        ' that row is processed, so the preview only survives in the spare
                        ' slot after the last row, or in a slot skipped for zero odds.
                        Module1.levelstakearray(Counteri + 1) = Module1.levelnextstake
                    Else
                        ' carrybank receives the row index, the plan's opening bank and the Level
                        ' bank array. The row already in the table keeps every cell empty.
                        Module1.carrybank(Counteri, Module1.leveladvstarty, Module1.excellevelcumprofitarray)
                    End If 'odds
                Next
            End If 'k

            ' indexo2 points at either the first unfinished row or the spare slot after the
            ' last row. Both branches read that same slot.
            If k = 1 Then
                If winloseresult = True Then
                    ' indexo2 is never above UBound + 1, the index of the spare slot, so this read
                    ' stays inside the array.
                    Module1.levelnextstake = Module1.levelstakearray(indexo2)
                Else
                    Module1.levelnextstake = Module1.levelstakearray(indexo2)
                End If

            Else
                ' With no rows to replay, the next stake comes from the saved settings rather
                ' than the working values in Module1.
                Module1.levelnextstake = Module1.minmax(My.Settings.sleveladvstart / 100 * My.Settings.sleveladvper)
            End If

        End If

        '1326 MODE
        If Not Module1.custombackplans.IndexOf("1326") = -1 Then


            ' The 1-3-2-6 plan stakes a percentage of a base bank times the current multiple of
            ' the sequence 1, 3, 2, 6. Each row moves the position by its result, books the profit
            ' or loss, adds it to the bank, updates the base by the ratchet or marker rules, and
            ' previews the next stake in the slot after it. Because the base only moves by those
            ' rules, the stake follows the bank only when they allow.
            ReDim Module1.excelprofitarray(indexo)
            ' The 1-3-2-6 copies of profit, stake and bank keep this plan's figures after later
            ' plans reset the shared profit and bank arrays.
            ReDim Module1.excelonethreeprofitarray(indexo)
            ReDim Module1.onethreestakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.excelonethreecumprofitarray(indexo)

            ' staketurnover is the bank that the 1-3-2-6 stake is a percentage of. It changes
            ' only through the ratchet and "<LB>" rules applied after each row.
            Dim onethreeunitstake As Single
            ' staketurnover is set from onethreestart1 on the first row, and every later stake is
            ' a percentage of it.
            Dim staketurnover As Single
            table = New DataTable("1326")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            ' Multiple is a String column, so the number taken from onethreeseries is shown as
            ' text.
            table.Columns.Add("Multiple", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then


                ' The multiples are indexed by counteri2, which cycles from 0 to 3.
                ' onethreeseries must already hold at least four slots.
                Module1.onethreeseries(0) = 1
                Module1.onethreeseries(1) = 3
                Module1.onethreeseries(2) = 2
                Module1.onethreeseries(3) = 6


                ' counteri2 is the method-level variable. VB names are case-insensitive, so
                ' the Bookies Bank V2 loop over Counteri2 reuses this same variable. That
                ' block runs after this one, so the two uses never overlap.
                counteri2 = 0
                ' Unlike Level, this loop has no odds test. Every row is staked and booked
                ' whatever its odds, and carrybank is never called.
                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)


                    oRow("Odds") = Module1.exceloddsarray(Counteri)

                    oRow("WinLose") = Module1.excelwinarray(Counteri)

                    oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                    oRow("No.") = Counteri + 1
                    ' The index wraps after the fourth multiple, so the sequence starts again
                    ' at 1.
                    If counteri2 = 4 Then

                        counteri2 = 0
                    End If
                    ' Multiple shows the step used for this row's stake. It is read before the
                    ' result moves counteri2.
                    oRow("Multiple") = Module1.onethreeseries(counteri2)
                    If Counteri = 0 Then

                        ' Worked example: onethreestart1 1000, onethreeper1 1 and multiple 3
                        ' give a stake of 30.
                        onethreeunitstake = (Module1.onethreestart1 / 100) * Module1.onethreeper1 * CInt(Module1.onethreeseries(counteri2))

                        ' staketurnover is set after the first stake has been worked out from the
                        ' same onethreestart1 figure, so both agree on the first row.
                        staketurnover = Module1.onethreestart1

                    Else
                        ' Example: a base of 1100, onethreeper1 1 and multiple 2 give 22. CInt
                        ' turns the sequence value into an Integer before it is multiplied.
                        onethreeunitstake = ((staketurnover) / 100 * Module1.onethreeper1) * CInt(Module1.onethreeseries(counteri2))

                    End If
                    onethreeunitstake = Module1.minmax(onethreeunitstake)
                    ' minmax runs before setstake, so setstake has the last word on the stake for
                    ' the row.
                    onethreeunitstake = Module1.setstake(onethreeunitstake, Module1.excelhorsearray(Counteri))


                    winlosestring.wtemp = Module1.excelwinarray(Counteri)
                    winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                    ' Whatever the previous result was, a win moves one step along the
                    ' sequence and a loss goes back to the first multiple. A loss on the first
                    ' row leaves counteri2 at 0, where it already is.
                    If Counteri = 0 And winlosestring.wtemp = "1" Then
                        profittemp = Module1.exceloddsarray(Counteri) * onethreeunitstake - onethreeunitstake
                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                        Module1.onethreestakearray(Counteri) = onethreeunitstake
                        ' Example of a full cycle: four wins in a row stake 1, 3, 2 and 6 units.
                        ' The fourth win moves counteri2 from 3 to 4, which wraps it to 0 for the
                        ' next bet.
                        counteri2 = counteri2 + 1
                        If counteri2 = 4 Then
                            counteri2 = 0

                        End If
                    Else
                        If Counteri = 0 And winlosestring.wtemp <> "1" Then
                            profittemp = onethreeunitstake * -1
                            ' In this plan a loss stores the negative stake as it is, without
                            ' decplace or Module1.profit.
                            Module1.excelprofitarray(Counteri) = profittemp
                            Module1.onethreestakearray(Counteri) = onethreeunitstake

                            If counteri2 = 4 Then

                                counteri2 = 0
                            End If

                        Else


                            ' From the second row on, these nested tests cover every pairing of
                            ' the previous and current results. The previous result is run through
                            ' iswin again rather than read from a stored value. Every win steps
                            ' forward, and every loss resets the position to 0.
                            If Not winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And winlosestring.wtemp = "1" Then

                                profittemp = Module1.exceloddsarray(Counteri) * onethreeunitstake - onethreeunitstake
                                Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                                Module1.onethreestakearray(Counteri) = onethreeunitstake
                                counteri2 = counteri2 + 1
                                If counteri2 = 4 Then

                                    counteri2 = 0
                                End If

                            Else
                                If Not winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And Not winlosestring.wtemp = "1" Then

                                    profittemp = onethreeunitstake * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.onethreestakearray(Counteri) = onethreeunitstake
                                    counteri2 = 0
                                    If counteri2 = 4 Then

                                        counteri2 = 0
                                    End If

                                Else


                                    If winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And winlosestring.wtemp = "1" Then

                                        profittemp = Module1.exceloddsarray(Counteri) * onethreeunitstake - onethreeunitstake
                                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                                        Module1.onethreestakearray(Counteri) = onethreeunitstake
                                        counteri2 = counteri2 + 1
                                        If counteri2 = 4 Then

                                            counteri2 = 0
                                        End If
                                    Else


                                        profittemp = onethreeunitstake * -1
                                        Module1.excelprofitarray(Counteri) = profittemp
                                        Module1.onethreestakearray(Counteri) = onethreeunitstake
                                        counteri2 = 0
                                        If counteri2 = 4 Then

                                            counteri2 = 0
                                        End If
                                    End If


                                End If
                            End If
                        End If
                    End If
                    ' The stake is read from the slot this row's branch has just written, which
                    ' replaces the preview the previous row left there.
                    oRow("Stake") = Module1.onethreestakearray(Counteri)
                    oRow("Profit") = Module1.excelprofitarray(Counteri)
                    Module1.excelonethreeprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                    If Counteri = 0 Then
                        ' The 1-3-2-6 bank starts from onethreestart1.
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.onethreestart1
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    Else
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    End If
                    Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))

                    oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                    ' This copy is the plan's bank history. Later plans reset excelcumarray but do
                    ' not touch it.
                    Module1.excelonethreecumprofitarray(Counteri) = Module1.excelcumarray(Counteri)


                    ' Ratchet mode only raises the base, and only to a new high closing bank,
                    ' so losses never shrink it. Without ratchet and with onethreelb1 set, the
                    ' base follows the closing bank only on rows whose selection text contains
                    ' "<LB>". With neither flag set, the base follows every row's closing
                    ' bank.
                    If Module1.onethreeratchet1 = True Then

                        ' Example in ratchet mode: with a base of 1000, closing banks of 1050 and
                        ' then 980 leave the base at 1050.
                        If staketurnover < Module1.excelcumarray(Counteri) Then
                            staketurnover = Module1.excelcumarray(Counteri)
                        Else

                        End If
                    Else
                        If Module1.onethreelb1 = True Then
                            Module1.firststring = Module1.excelhorsearray(Counteri)
                            Module1.secondstring = "<LB>"

                            ' InStr returns the one-based position of "<LB>" in the selection
                            ' text, or 0 when it is absent, so any positive result means the
                            ' marker is there. firststring, secondstring and position are Module1
                            ' fields, so afterwards they hold the last row tested.
                            Module1.position = InStr(Module1.firststring, Module1.secondstring)

                            If Module1.position > 0 Then
                                staketurnover = Module1.excelcumarray(Counteri)
                            Else

                            End If

                        Else
                            staketurnover = Module1.excelcumarray(Counteri)
                        End If
                    End If


                    ' This uses counteri2 after this row's step, so the preview uses the
                    ' multiple the next row will stake.
                    Module1.onethreenextstake = (staketurnover) / 100 * Module1.onethreeper1 * Module1.onethreeseries(counteri2)
                    ' The preview goes through minmax only. The next row works out its own stake,
                    ' with setstake as well, and overwrites this slot.
                    Module1.onethreenextstake = Module1.minmax(Module1.onethreenextstake)
                    Module1.onethreestakearray(Counteri + 1) = Module1.onethreenextstake


                Next Counteri

            End If

            If k = 1 Then
                If winloseresult = True Then
                    ' Whichever way winloseresult falls, the next stake is the slot at indexo2.
                    ' That is either the first unfinished row's stake or the preview after the
                    ' last row.
                    Module1.onethreenextstake = Module1.onethreestakearray(indexo2)
                Else
                    Module1.onethreenextstake = Module1.onethreestakearray(indexo2)
                End If

            Else
                ' With no rows to replay, the fallback stake uses the first multiple, 1, and
                ' the saved settings.
                Module1.onethreenextstake = Module1.minmax(My.Settings.adv1326start / 100 * My.Settings.adv1326per * 1)
            End If

        End If

        'D'ALEMBERT
        If Not Module1.custombackplans.IndexOf("Dalembert") = -1 Then


            ' D'Alembert stakes a percentage of a base bank times a unit count, the track. Every
            ' row is staked and booked whatever its odds. After the result moves the track, the
            ' row's bank is added up, the base may be refreshed, and the next stake is previewed
            ' from the new track and base.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.dalembertprofitarray(indexo)
            ReDim Module1.dalembertstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.dalembertcumprofitarray(indexo)

            ' dalemberttrack is the unit multiple. It starts at 1, goes up one after a loss
            ' and down one after a win, never drops below 1, and returns to 1 on reaching
            ' dalembertresetlevel.
            Dim dalemberttrack As Integer


            table = New DataTable("D'Alembert")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            ' D'Alembert No. shows the track used for this row's stake, written before the result
            ' moves it.
            table.Columns.Add("D'Alembert No.", GetType(System.Int32))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))

            If k = 1 Then

                ' The track starts at 1 and banktemp at dalembertbank on every replay. banktemp
                ' only changes afterwards when dalembertswitch is set.
                dalemberttrack = 1
                banktemp = Module1.dalembertbank

                For Counteri = 0 To UBound(Module1.excelwinarray)


                    oRow = table.NewRow()
                    table.Rows.Add(oRow)


                    oRow("Odds") = Module1.exceloddsarray(Counteri)

                    oRow("WinLose") = Module1.excelwinarray(Counteri)

                    oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                    oRow("No.") = Counteri + 1
                    oRow("D'Alembert No.") = dalemberttrack

                    ' Worked example: banktemp 500, dalembertper 1 and track 3 give a stake of
                    ' 15.
                    samount = (banktemp) / 100 * Module1.dalembertper * dalemberttrack

                    samount = Module1.minmax(samount)
                    samount = Module1.setstake(samount, Module1.excelhorsearray(Counteri))

                    winlosestring.wtemp = Module1.excelwinarray(Counteri)
                    winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                    ' A win on the first row leaves the track unchanged. On later rows the
                    ' previous result is tested, but every branch comes down to a win stepping
                    ' down and a loss stepping up.
                    If Counteri = 0 And winlosestring.wtemp = "1" Then
                        profittemp = Module1.exceloddsarray(Counteri) * samount - samount
                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                        Module1.dalembertstakearray(Counteri) = samount

                    Else
                        If Counteri = 0 And winlosestring.wtemp <> "1" Then
                            profittemp = samount * -1
                            Module1.excelprofitarray(Counteri) = profittemp

                            Module1.dalembertstakearray(Counteri) = samount
                            ' Example: a first-row loss moves the track from 1 to 2. With
                            ' dalembertresetlevel 2, the reset check then brings it straight back
                            ' to 1.
                            dalemberttrack = dalemberttrack + 1
                            If dalemberttrack = 0 Then
                                dalemberttrack = 1

                            End If

                            If dalemberttrack = Module1.dalembertresetlevel Then

                                dalemberttrack = 1
                            End If
                        Else


                            If winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And winlosestring.wtemp = "1" Then

                                profittemp = Module1.exceloddsarray(Counteri) * samount - samount
                                Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                                Module1.dalembertstakearray(Counteri) = samount
                                ' Example: two wins in a row from track 1 take it to 0, and the
                                ' floor check lifts it back to 1, so no row is staked on fewer
                                ' than one unit.
                                dalemberttrack = dalemberttrack - 1
                                If dalemberttrack = 0 Then
                                    dalemberttrack = 1

                                End If
                                If dalemberttrack = Module1.dalembertresetlevel Then

                                    dalemberttrack = 1
                                End If

                            Else
                                If winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And Not winlosestring.wtemp = "1" Then

                                    profittemp = samount * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.dalembertstakearray(Counteri) = samount
                                    ' Example: a loss after a win at track 3 moves the track to 4,
                                    ' unless dalembertresetlevel is 4, in which case it returns to
                                    ' 1.
                                    dalemberttrack = dalemberttrack + 1
                                    If dalemberttrack = 0 Then
                                        dalemberttrack = 1

                                    End If
                                    If dalemberttrack = Module1.dalembertresetlevel Then

                                        dalemberttrack = 1
                                    End If
                                Else

                                    If Not winlosestring.iswin(Module1.excelwinarray(Counteri - 1)) = "1" And winlosestring.wtemp = "1" Then

                                        profittemp = Module1.exceloddsarray(Counteri) * samount - samount
                                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                                        Module1.dalembertstakearray(Counteri) = samount
                                        dalemberttrack = dalemberttrack - 1
                                        If dalemberttrack = 0 Then
                                            dalemberttrack = 1

                                        End If
                                        If dalemberttrack = Module1.dalembertresetlevel Then

                                            dalemberttrack = 1
                                        End If
                                    Else
                                        profittemp = samount * -1
                                        Module1.excelprofitarray(Counteri) = profittemp
                                        Module1.dalembertstakearray(Counteri) = samount
                                        dalemberttrack = dalemberttrack + 1
                                        If dalemberttrack = 0 Then
                                            dalemberttrack = 1

                                        End If
                                        If dalemberttrack = Module1.dalembertresetlevel Then

                                            dalemberttrack = 1
                                        End If
                                    End If


                                End If
                            End If
                        End If
                    End If
                    ' The floor at 1 and the reset at dalembertresetlevel are applied again
                    ' here, so every path, including a first-row win, ends with a valid track.
                    If dalemberttrack = 0 Then
                        dalemberttrack = 1

                    End If

                    If dalemberttrack = Module1.dalembertresetlevel Then
                        dalemberttrack = 1
                    End If

                    ' The stake shown comes from the branch above, which replaces the preview the
                    ' previous row left in this slot.
                    oRow("Stake") = Module1.dalembertstakearray(Counteri)
                    oRow("Profit") = Module1.excelprofitarray(Counteri)
                    Module1.dalembertprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                    If Counteri = 0 Then
                        ' The D'Alembert bank starts from dalembertbank.
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.dalembertbank
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    Else
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    End If
                    Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                    oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                    Module1.dalembertcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    ' With dalembertswitch set, the base bank is refreshed from the closing
                    ' bank only when the track is back at 1. A run of unit changes is
                    ' therefore staked on the bank it started from.
                    If Module1.dalembertswitch = True Then

                        If dalemberttrack = 1 Then
                            ' The refreshed base is the bank after takemoney, the same figure the
                            ' table shows. Example: with the switch set, a track back at 1 and a
                            ' closing bank of 540, later stakes use 540 until the track next
                            ' returns to 1.
                            banktemp = Module1.dalembertcumprofitarray(Counteri)

                        Else

                        End If

                    Else
                        ' Without the switch, the base stays at dalembertbank for the whole
                        ' replay.
                        banktemp = Module1.dalembertbank
                    End If

                    ' The preview uses the track after this row's result and the base after the
                    ' refresh. Example: banktemp 500, dalembertper 1 and track 4 give 20 before
                    ' minmax.
                    Module1.dalembertnextstake = (banktemp) / 100 * Module1.dalembertper * dalemberttrack
                    Module1.dalembertnextstake = Module1.minmax(Module1.dalembertnextstake)

                    Module1.dalembertstakearray(Counteri + 1) = Module1.dalembertnextstake
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.dalembertnextstake = Module1.dalembertstakearray(indexo2)
                Else
                    Module1.dalembertnextstake = Module1.dalembertstakearray(indexo2)
                End If

            Else
                ' With no rows, the saved dalembert1 setting is used directly as the next
                ' stake.
                Module1.dalembertnextstake = Module1.minmax(My.Settings.dalembert1)
            End If

        End If


        ' FIBONACCI

        If Not Module1.custombackplans.IndexOf("Fibonacci") = -1 Then

            ' Fibonacci stakes a fixed unit taken from fibstart, times the value at fiblevel on
            ' the chosen ladder. Rows with odds of zero or less are skipped and do not move the
            ' level. The running bank is added up as in the other plans but never feeds back into
            ' the stake.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.fibonacciprofitarray(indexo)
            ReDim Module1.fibonaccistakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.fibonaccicumprofitarray(indexo)


            Dim fiblevel As Integer


            table = New DataTable("Fibonacci")
            dataset1.Tables.Add(table)


            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Fib No.", GetType(System.Int32))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then


                ' fibsequence picks the ladder. Sequence 1 starts 1, 2, 3 and has 9 entries;
                ' sequence 2 starts 1, 1, 2 and has 10 entries. Any other value leaves
                ' fibonacciseriesarray as it was.
                If Module1.fibsequence = 1 Then

                    ReDim Module1.fibonacciseriesarray(8)
                    Module1.fibonacciseriesarray(0) = 1
                    Module1.fibonacciseriesarray(1) = 2
                    Module1.fibonacciseriesarray(2) = 3
                    Module1.fibonacciseriesarray(3) = 5
                    Module1.fibonacciseriesarray(4) = 8
                    Module1.fibonacciseriesarray(5) = 13
                    Module1.fibonacciseriesarray(6) = 21
                    Module1.fibonacciseriesarray(7) = 34
                    Module1.fibonacciseriesarray(8) = 55


                End If
                If Module1.fibsequence = 2 Then
                    '0 = 1, 1 = 1, 2 = 2, 3=3, 4=5, 5=8, 6=13, 7=21, 8=34, 9=55
                    ReDim Module1.fibonacciseriesarray(9)
                    Module1.fibonacciseriesarray(0) = 1
                    Module1.fibonacciseriesarray(1) = 1
                    Module1.fibonacciseriesarray(2) = 2
                    Module1.fibonacciseriesarray(3) = 3
                    Module1.fibonacciseriesarray(4) = 5
                    Module1.fibonacciseriesarray(5) = 8
                    Module1.fibonacciseriesarray(6) = 13
                    Module1.fibonacciseriesarray(7) = 21
                    Module1.fibonacciseriesarray(8) = 34
                    Module1.fibonacciseriesarray(9) = 55


                End If


                ' fiblevel indexes the ladder. A loss moves up one and a win moves down two,
                ' never below 0. With fibresetonoff set, any win goes straight back to 0.
                fiblevel = 0

                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)
                    ' Zero-odds rows skip this whole block, so fiblevel does not move for them,
                    ' and the next replayed row stakes at the same level.
                    If Module1.exceloddsarray(Counteri) > 0 Then
                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1
                        ' Fib No. shows the ladder value for this row, not its index. Level 3 on
                        ' sequence 1 shows 5.
                        oRow("Fib No.") = Module1.fibonacciseriesarray(fiblevel)

                        ' The stake is always a percentage of fibstart times the ladder value,
                        ' never of the running bank. Example: fibstart 1000, fibper 1 and
                        ' ladder value 5 give 50.
                        tempnext = (Module1.fibstart / 100) * Module1.fibper * Module1.fibonacciseriesarray(fiblevel)
                        tempnext = Module1.minmax(tempnext)
                        tempnext = Module1.setstake(tempnext, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        ' A win on the first row does not step down. It only returns to 0 when
                        ' fibresetonoff is set.
                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            Module1.fibonaccistakearray(Counteri) = tempnext
                            If Module1.fibresetonoff = True Then
                                fiblevel = 0
                            End If
                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = tempnext * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.fibonaccistakearray(Counteri) = tempnext


                                ' A first-row loss moves straight to level 1 without the wrap
                                ' checks. One step up from 0 cannot reach the wrap point.
                                fiblevel = fiblevel + 1

                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    Module1.fibonaccistakearray(Counteri) = tempnext
                                    ' Example: a win at level 5 drops to 3, and a win at level 1
                                    ' reaches -1, which the next check lifts to 0.
                                    fiblevel = fiblevel - 2
                                    If fiblevel < 0 Then
                                        fiblevel = 0
                                    End If
                                    If Module1.fibresetonoff = True Then
                                        fiblevel = 0

                                    End If
                                Else

                                    profittemp = tempnext * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.fibonaccistakearray(Counteri) = tempnext


                                    ' Example on sequence 1: eight losses in a row from level 0
                                    ' stake 1, 2, 3, 5, 8, 13, 21 and 34 units. The eighth moves
                                    ' the level to 8, which wraps to 0, so the following stake is
                                    ' one unit again.
                                    fiblevel = fiblevel + 1
                                    If Module1.fibsequence = 1 Then
                                        ' The level wraps to 0 on reaching 8 for sequence 1,
                                        ' or 9 for sequence 2. The highest index staked is
                                        ' therefore 7 or 8, and the largest multiple used is
                                        ' 34.
                                        If fiblevel = 8 Then
                                            fiblevel = 0

                                        End If
                                        If fiblevel < 0 Then
                                            fiblevel = 0
                                        End If

                                    End If
                                    If Module1.fibsequence = 2 Then


                                        If fiblevel = 9 Then
                                            fiblevel = 0

                                        End If
                                        If fiblevel < 0 Then
                                            fiblevel = 0
                                        End If

                                    End If
                                End If
                            End If
                        End If
                        oRow("Stake") = Module1.fibonaccistakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.fibonacciprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        ' The next stake can be worked out before this row's bank is known,
                        ' because it depends only on fiblevel and fibstart.
                        Module1.fibonaccinextstake = (Module1.fibstart / 100) * Module1.fibper * Module1.fibonacciseriesarray(fiblevel)
                        Module1.fibonaccinextstake = Module1.minmax(Module1.fibonaccinextstake)

                        Module1.fibonaccistakearray(Counteri + 1) = Module1.fibonaccinextstake

                        If Counteri = 0 Then
                            ' The Fibonacci bank starts from fibstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.fibstart
                            Module1.excelcumarray(Counteri) = decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.fibonaccicumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.fibstart, Module1.fibonaccicumprofitarray)
                    End If
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.fibonaccinextstake = Module1.fibonaccistakearray(indexo2)
                Else
                    Module1.fibonaccinextstake = Module1.fibonaccistakearray(indexo2)
                End If

            Else
                ' With no rows, the fallback is the first ladder value, 1, times the saved
                ' percentage.
                Module1.fibonaccinextstake = Module1.minmax(My.Settings.fibstarts / 100 * My.Settings.fibpers) * 1
            End If

        End If

        'PERCENTAGE
        If Not Module1.custombackplans.IndexOf("Percentage") = -1 Then

            ' Percentage stakes percentagestakepercent percent of a base that normally follows the
            ' closing bank. Three switches shape that base: percentman limits updates to rows
            ' marked "<LB>", percentratchet stops the base from falling, and percentwd lets money
            ' taken by takemoney lower the ratchet mark. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.percentageprofitarray(indexo)
            ReDim Module1.percentagestakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.percentagecumprofitarray(indexo)


            ' percentagecumprofit2 keeps the bank as it was before takemoney, so the
            ' comparison below can tell whether takemoney changed it.
            Dim percentagecumprofit2 As Double
            ' cumtokeep is the bank after takemoney. Comparing it with percentagecumprofit2 shows
            ' whether takemoney changed this row's bank.
            Dim cumtokeep As Double
            Dim percentagestakerunning As Single

            ' resetpercentage is the ratchet high-water mark. resetpercentagenext is the bank
            ' the next stake is a percentage of.
            Dim resetpercentage As Single
            Dim resetpercentagenext As Single

            table = New DataTable("Percentage")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            resetpercentage = Module1.percentagestart
            If k = 1 Then

                ' resetpercentagenext starts at percentagestart on every replay, so the first row
                ' stakes from the opening bank.
                resetpercentagenext = Module1.percentagestart

                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)


                    If Module1.exceloddsarray(Counteri) > 0 Then
                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)


                        oRow("No.") = Counteri + 1
                        ' Worked example: a base of 2000 and percentagestakepercent 2 give a
                        ' stake of 40.
                        percentagestakerunning = resetpercentagenext / 100 * Module1.percentagestakepercent

                        percentagestakerunning = Module1.minmax(percentagestakerunning)
                        percentagestakerunning = Module1.setstake(percentagestakerunning, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        ' In this plan the previous result plays no part. Every branch only books
                        ' the win or loss and records the stake.
                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * percentagestakerunning - percentagestakerunning
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                            Module1.percentagestakearray(Counteri) = percentagestakerunning
                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = percentagestakerunning * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.percentagestakearray(Counteri) = percentagestakerunning

                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * percentagestakerunning - percentagestakerunning
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    Module1.percentagestakearray(Counteri) = percentagestakerunning
                                Else


                                    profittemp = percentagestakerunning * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.percentagestakearray(Counteri) = percentagestakerunning
                                End If
                            End If
                        End If
                        oRow("Stake") = Module1.percentagestakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.percentageprofitarray(Counteri) = Module1.excelprofitarray(Counteri)
                        If Counteri = 0 Then
                            ' The Percentage bank starts from percentagestart, the same figure the
                            ' first stake is a percentage of.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.percentagestart

                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        percentagecumprofit2 = Module1.excelcumarray(Counteri)
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        cumtokeep = Module1.excelcumarray(Counteri)

                        ' If takemoney changed the bank and percentwd is set, the ratchet
                        ' high-water mark drops to the reduced bank, so the ratchet does not
                        ' restore the amount taken.
                        If Not percentagecumprofit2 = cumtokeep Then
                            If Module1.percentwd = True Then
                                ' Example: if takemoney lowers a closing bank of 1200 to 1100
                                ' while the mark stands at 1250, percentwd moves the mark to 1100,
                                ' and the ratchet below then keeps the base at 1100 instead of
                                ' 1250.
                                resetpercentage = Module1.excelcumarray(Counteri)

                            End If
                        End If
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.percentagecumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                        ' Without percentman, the base follows every row's closing bank.
                        If Module1.percentman = False Then
                            resetpercentagenext = Module1.percentagecumprofitarray(Counteri)

                            ' A bank at or below a tenth of percentagestart is replaced by
                            ' percentagestart. With a start of 1000, any bank of 100 or less
                            ' is staked as if it were 1000.
                            If resetpercentagenext <= Module1.percentagestart / 100 * 10 Then
                                resetpercentagenext = Module1.percentagestart

                            End If
                            ' In ratchet mode the base never falls below the highest base
                            ' reached so far.
                            If Module1.percentratchet = True Then
                                ' Example with the ratchet on: against a mark of 1200, a closing
                                ' bank of 1150 is staked as 1200, and a closing bank of 1250
                                ' raises the mark to 1250.
                                If resetpercentage < resetpercentagenext Then
                                    resetpercentage = resetpercentagenext
                                Else
                                    resetpercentagenext = resetpercentage

                                End If
                            End If
                        Else

                            ' With percentman set, the base only moves on rows whose selection
                            ' text contains "<LB>". Other rows keep the previous base, except
                            ' the first row, which falls back to percentagestart.
                            Module1.firststring = Module1.excelhorsearray(Counteri)
                            Module1.secondstring = "<LB>"
                            Module1.position = InStr(Module1.firststring, Module1.secondstring)

                            If Module1.position > 0 Then
                                resetpercentagenext = Module1.percentagecumprofitarray(Counteri)

                                ' Marked rows get the same floor at a tenth of percentagestart,
                                ' and the same ratchet, as the unmarked path above.
                                If resetpercentagenext <= Module1.percentagestart / 100 * 10 Then
                                    resetpercentagenext = Module1.percentagestart

                                End If


                                If Module1.percentratchet = True Then
                                    If resetpercentage < resetpercentagenext Then
                                        resetpercentage = resetpercentagenext
                                    Else
                                        resetpercentagenext = resetpercentage

                                    End If
                                End If

                            Else

                                resetpercentagenext = resetpercentagenext
                                If Counteri = 0 Then
                                    resetpercentagenext = Module1.percentagestart
                                End If

                            End If


                        End If


                        ' The preview uses the base chosen for the next row, so it equals that
                        ' row's stake before setstake.
                        Module1.percentagenextstake = (resetpercentagenext) / 100 * Module1.percentagestakepercent

                        Module1.percentagenextstake = Module1.minmax(Module1.percentagenextstake)
                        Module1.percentagestakearray(Counteri + 1) = Module1.percentagenextstake
                    Else
                        Module1.carrybank(Counteri, Module1.percentagestart, Module1.percentagecumprofitarray)
                    End If 'odds

                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.percentagenextstake = Module1.percentagestakearray(indexo2)
                Else
                    Module1.percentagenextstake = Module1.percentagestakearray(indexo2)
                End If

            Else
                ' The fallback takes percent2 over 100 times percent1 from the saved settings.
                Module1.percentagenextstake = Module1.minmax(My.Settings.percent2 / 100 * My.Settings.percent1)
            End If

        End If

        '  PARLAY

        If Not Module1.custombackplans.IndexOf("Parlay") = -1 Then
            ' Parlay starts each run of bets with a percentage of a base bank and, after each win,
            ' stakes the previous stake plus its winnings. A loss, or parlayresetlevel wins, ends
            ' the run, and the next bet is sized from the bank again. There is no odds test here,
            ' so every row is staked and booked.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.parlayprofitarray(indexo)
            ReDim Module1.parlaystakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.parlaycumprofitarray(indexo)
            ' parlaycount counts the wins in a row within the current parlay. A value of 0
            ' means the next bet starts a new parlay from the bank.
            Dim parlaycount As Integer
            ' parlaybank2 is the base each new run's first stake is taken from. It starts at
            ' parlaybank and is reset after every row according to the link switch.
            Dim parlaybank2 As Single
            table = New DataTable("Parlay")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Parlay No.", GetType(System.Int32))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))


            If k = 1 Then
                parlaycount = 0
                parlaybank2 = Module1.parlaybank

                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    oRow("Odds") = Module1.exceloddsarray(Counteri)

                    oRow("WinLose") = Module1.excelwinarray(Counteri)

                    oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                    oRow("No.") = Counteri + 1


                    ' The Parlay No. column shows the count before this row's result is
                    ' applied.
                    oRow("Parlay No.") = parlaycount

                    ' While a parlay is running, parlayprofitcounter already holds the
                    ' previous stake plus its winnings, and that amount is staked again
                    ' unchanged.
                    If parlaycount = 0 Then
                        ' Example: parlaybank2 1000 and parlayper 1 give a first stake of 10.
                        Module1.parlayprofitcounter = (parlaybank2 / 100) * Module1.parlayper
                    Else

                    End If

                    ' minmax and setstake run on every row, including rolled-on stakes, and their
                    ' result is written back to parlayprofitcounter. The amount rolled on after a
                    ' win is therefore built on the adjusted stake.
                    Module1.parlayprofitcounter = Module1.minmax(Module1.parlayprofitcounter)
                    Module1.parlayprofitcounter = Module1.setstake(Module1.parlayprofitcounter, Module1.excelhorsearray(Counteri))


                    winlosestring.wtemp = Module1.excelwinarray(Counteri)
                    winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                    If Counteri = 0 And winlosestring.wtemp = "1" Then
                        profittemp = Module1.exceloddsarray(Counteri) * Module1.parlayprofitcounter - Module1.parlayprofitcounter
                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Module1.parlaystakearray(Counteri) = Module1.parlayprofitcounter
                        parlaycount = parlaycount + 1
                        ' The winnings roll into the next stake. A stake of 10 at odds 2.5
                        ' wins 15, so the next stake is 25 if Module1.profit leaves the 15
                        ' unchanged.
                        Module1.parlayprofitcounter = Module1.parlayprofitcounter + Module1.excelprofitarray(Counteri)
                    Else
                        If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                            ' A loss ends the parlay, and the next row restarts from the bank
                            ' percentage.
                            profittemp = Module1.parlayprofitcounter * -1
                            Module1.excelprofitarray(Counteri) = profittemp
                            Module1.parlaystakearray(Counteri) = Module1.parlayprofitcounter
                            parlaycount = 0
                        Else

                            If winlosestring.wtemp = "1" Then
                                profittemp = Module1.exceloddsarray(Counteri) * Module1.parlayprofitcounter - Module1.parlayprofitcounter
                                Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Module1.parlaystakearray(Counteri) = Module1.parlayprofitcounter

                                parlaycount = parlaycount + 1
                                Module1.parlayprofitcounter = Module1.parlayprofitcounter + Module1.excelprofitarray(Counteri)
                            Else


                                profittemp = Module1.parlayprofitcounter * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.parlaystakearray(Counteri) = Module1.parlayprofitcounter
                                parlaycount = 0
                            End If
                        End If
                    End If
                    ' Reaching parlayresetlevel wins banks the parlay, and the next row
                    ' restarts from the bank percentage.
                    If parlaycount = Module1.parlayresetlevel Then
                        ' Example with parlayresetlevel 3: the third win in a row sets parlaycount
                        ' back to 0, so the fourth bet is sized from the bank again.
                        parlaycount = 0

                    End If

                    oRow("Stake") = Module1.parlaystakearray(Counteri)
                    oRow("Profit") = Module1.excelprofitarray(Counteri)
                    Module1.parlayprofitarray(Counteri) = Module1.excelprofitarray(Counteri)
                    If Counteri = 0 Then
                        ' The Parlay bank starts from parlaybank.
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.parlaybank
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    Else
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    End If

                    Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                    oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                    Module1.parlaycumprofitarray(Counteri) = Module1.excelcumarray(Counteri)



                    ' With parlaylinkswitch set, the base bank follows the closing bank.
                    ' Otherwise every new parlay is sized from parlaybank.
                    If Module1.parlaylinkswitch = True Then
                        parlaybank2 = Module1.parlaycumprofitarray(Counteri)

                    Else

                        parlaybank2 = Module1.parlaybank
                    End If

                    ' The preview mirrors the rule at the top of the loop: the bank percentage
                    ' when no run is open, otherwise the rolled amount held in
                    ' parlayprofitcounter.
                    If parlaycount = 0 Then
                        Module1.parlaynextstake = (parlaybank2 / 100) * Module1.parlayper
                    Else

                        Module1.parlaynextstake = Module1.parlayprofitcounter

                    End If

                    Module1.parlaynextstake = Module1.minmax(Module1.parlaynextstake)

                    Module1.parlaystakearray(Counteri + 1) = Module1.parlaynextstake
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.parlaynextstake = Module1.parlaystakearray(indexo2)
                Else
                    Module1.parlaynextstake = Module1.parlaystakearray(indexo2)
                End If

            Else
                ' With no rows, the saved parlay1 setting is used directly as the next stake,
                ' after minmax.
                Module1.parlaynextstake = Module1.minmax(My.Settings.parlay1)
            End If

        End If

        ' PROFESSIONAL MODE
        If Not Module1.custombackplans.IndexOf("Pro") = -1 Then


            ' Pro stakes a running target divided by prodivisor, in whole numbers when proint is
            ' set. Each row updates the target from its result, ends the series when the target
            ' leaves its allowed range, and previews the next stake from what is left. Series
            ' Profit tracks the open series, and rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.proprofitarray(indexo)
            ReDim Module1.prostakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.procumprofitarray(indexo)


            ' proadvancedtarget is the opening target. proadvancedtarget2 is the running
            ' target used for later rows. proseriesprofitratchet is the running profit of the
            ' current series, shown in the Series Profit column.
            Dim proadvancedtarget As Single
            Dim proadvancedtarget2 As Single
            ' proadvancedbank2 is the ratchet bank. It starts at proadvancedbank and only changes
            ' in ratchet mode.
            Dim proadvancedbank2 As Single
            Dim lossbool As Boolean
            ' seriesprotemp holds the row's profit. After a loss it is made positive so it can be
            ' added to the target.
            Dim seriesprotemp As Single
            Dim proseriesprofitratchet As Single
            table = New DataTable("Pro")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Target", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            table.Columns.Add("Series Profit", GetType(System.Single))

            If k = 1 Then
                proadvancedbank2 = Module1.proadvancedbank
                ' Worked example: a bank of 1000 and proadvancedper 1 give a target of 10.
                ' With prodivisor 4, the stake is 2.5.
                proadvancedtarget = (Module1.proadvancedbank / 100) * Module1.proadvancedper
                lossbool = False

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    ' lossbool only marks the row on which a series ends, so it is cleared at
                    ' the start of every row.
                    lossbool = False

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1


                        If Counteri = 0 Then

                            ' On the first row proadvancedtarget2 is only set here when the
                            ' opening target exceeds prostoploss. Every result branch below
                            ' assigns it again before the next row reads it, and the first row
                            ' itself stakes on proadvancedtarget.
                            If proadvancedtarget > Module1.prostoploss Then

                                proadvancedtarget2 = (Module1.proadvancedbank / 100) * Module1.proadvancedper
                            End If
                            ' The target is rounded before it is divided into a stake, so the
                            ' rounded value is the one staked on.
                            proadvancedtarget = Math.Round(proadvancedtarget, Module1.decimalplacevalue)
                            oRow("Target") = proadvancedtarget
                        Else

                            ' Later rows round the running target in place, so the rounded figure
                            ' is what the stake, the table and the next row all use.
                            proadvancedtarget2 = Math.Round(proadvancedtarget2, Module1.decimalplacevalue)
                            oRow("Target") = proadvancedtarget2
                        End If
                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                        If Counteri = 0 Then
                            If Module1.proint = False Then
                                Module1.prostakearray(Counteri) = Module1.minmax(proadvancedtarget / Module1.prodivisor)

                            Else
                                ' CInt rounds halves to the nearest even number, so 2.5
                                ' becomes 2 and 3.5 becomes 4.
                                Module1.prostakearray(Counteri) = CInt(Module1.minmax(proadvancedtarget / Module1.prodivisor))
                            End If
                        Else
                            If Module1.proint = False Then
                                Module1.prostakearray(Counteri) = Module1.minmax(proadvancedtarget2 / Module1.prodivisor)
                            Else
                                Module1.prostakearray(Counteri) = CInt(Module1.minmax(proadvancedtarget2 / Module1.prodivisor))

                            End If


                        End If


                        ' setstake works on the value already in the array slot, so the slot holds
                        ' the stake actually bet before the result is tested.
                        Module1.prostakearray(Counteri) = Module1.setstake(Module1.prostakearray(Counteri), Module1.excelhorsearray(Counteri))

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * Module1.prostakearray(Counteri) - Module1.prostakearray(Counteri)
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                            seriesprotemp = Module1.excelprofitarray(Counteri)
                            proseriesprofitratchet = seriesprotemp
                            ' A win takes its profit off the target. If that takes the target
                            ' below zero, the series is complete.
                            proadvancedtarget2 = (proadvancedtarget) - (seriesprotemp)

                            ' A completed series restarts from the base percentage. In ratchet
                            ' mode this profit is first added to the bank, so the new target
                            ' grows with it. lossbool marks the end of the series, so Series
                            ' Profit is cleared after this row is shown.
                            If proadvancedtarget2 < 0 Then
                                If Module1.proratchetmode = True Then
                                    ' Example in ratchet mode: a ratchet bank of 1000 and a
                                    ' completing win of 12 make it 1012, so at proadvancedper 1
                                    ' the next target is 10.12.
                                    proadvancedbank2 = proadvancedbank2 + Module1.excelprofitarray(Counteri)
                                    proadvancedtarget2 = (proadvancedbank2 / 100) * Module1.proadvancedper

                                Else
                                    proadvancedtarget2 = (Module1.proadvancedbank / 100) * (Module1.proadvancedper)
                                End If

                                lossbool = True
                            Else
                                ' An unfinished series carries the remaining target forward
                                ' and adds one more base target on top of it.
                                proadvancedtarget2 = proadvancedtarget2 + ((Module1.proadvancedbank / 100) * (Module1.proadvancedper))

                            End If

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = Module1.prostakearray(Counteri) * -1

                                Module1.excelprofitarray(Counteri) = profittemp
                                seriesprotemp = Module1.excelprofitarray(Counteri)

                                ' The loss is negative for any positive stake, so this branch runs
                                ' whenever something was staked.
                                If seriesprotemp < 0 Then
                                    proseriesprofitratchet = seriesprotemp
                                    seriesprotemp = seriesprotemp * -1
                                    ' A loss adds the lost stake to the target, so the bets
                                    ' that follow must win it back.
                                    proadvancedtarget2 = proadvancedtarget + seriesprotemp

                                End If

                                ' A target that goes past prostoploss, or below zero, ends the
                                ' series, and the next target is the base percentage again.
                                If proadvancedtarget2 < 0 Or proadvancedtarget2 > Module1.prostoploss Then

                                    proadvancedtarget2 = (Module1.proadvancedbank / 100) * Module1.proadvancedper
                                    lossbool = True
                                Else

                                    proadvancedtarget2 = proadvancedtarget2 + ((Module1.proadvancedbank / 100) * (Module1.proadvancedper))
                                End If

                            Else
                                If winlosestring.wtemp = "1" Then

                                    profittemp = Module1.exceloddsarray(Counteri) * Module1.prostakearray(Counteri) - Module1.prostakearray(Counteri)
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    seriesprotemp = Module1.excelprofitarray(Counteri)
                                    ' Later wins add to the series profit instead of replacing it,
                                    ' so Series Profit is the running total of the open series.
                                    proseriesprofitratchet = proseriesprofitratchet + seriesprotemp

                                    proadvancedtarget2 = proadvancedtarget2 - seriesprotemp
                                    If proadvancedtarget2 < 0 Then


                                        If Module1.proratchetmode = True Then
                                            ' The ratchet bank here is the previous row's
                                            ' closing bank plus this row's profit.
                                            proadvancedbank2 = Module1.excelcumarray(Counteri - 1) + Module1.excelprofitarray(Counteri)
                                            proadvancedtarget2 = (proadvancedbank2 / 100) * Module1.proadvancedper

                                        Else
                                            proadvancedtarget2 = (Module1.proadvancedbank / 100) * (Module1.proadvancedper)
                                        End If



                                        lossbool = True

                                    Else
                                        proadvancedtarget2 = proadvancedtarget2 + ((Module1.proadvancedbank / 100) * (Module1.proadvancedper))

                                    End If

                                Else
                                    profittemp = Module1.prostakearray(Counteri) * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    seriesprotemp = Module1.excelprofitarray(Counteri)

                                    If seriesprotemp < 0 Then
                                        proseriesprofitratchet = proseriesprofitratchet + seriesprotemp
                                        seriesprotemp = seriesprotemp * -1
                                        ' Each later loss adds its stake to the running target,
                                        ' and the test that follows may then end the series.
                                        proadvancedtarget2 = proadvancedtarget2 + seriesprotemp

                                    End If


                                    If proadvancedtarget2 < 0 Or proadvancedtarget2 > Module1.prostoploss Then
                                        proadvancedtarget2 = (Module1.proadvancedbank / 100) * Module1.proadvancedper
                                        lossbool = True
                                    Else

                                        proadvancedtarget2 = proadvancedtarget2 + ((Module1.proadvancedbank / 100) * (Module1.proadvancedper))

                                    End If
                                End If

                            End If


                        End If
                        ' Series Profit is shown before it is cleared, so the row that ends a
                        ' series shows that series' total.
                        proseriesprofitratchet = Math.Round(proseriesprofitratchet, Module1.decimalplacevalue)
                        oRow("Series Profit") = proseriesprofitratchet

                        If lossbool = True Then
                            proseriesprofitratchet = 0
                        End If

                        ' This check runs after the row's own checks, so a target pushed past
                        ' prostoploss by this row is reset before the next stake is worked
                        ' out.
                        If proadvancedtarget2 > Module1.prostoploss Then


                            If Module1.proratchetmode = True Then
                                ' In ratchet mode the row's profit is added to the ratchet bank
                                ' before the new target is taken from it.
                                proadvancedbank2 = proadvancedbank2 + Module1.excelprofitarray(Counteri)
                                proadvancedtarget2 = (proadvancedbank2 / 100) * Module1.proadvancedper

                            Else
                                proadvancedtarget2 = (Module1.proadvancedbank / 100) * (Module1.proadvancedper)
                            End If

                        End If


                        ' The preview follows the same whole-number rule as the row stake and
                        ' uses the target left after this row.
                        If Module1.proint = False Then
                            Module1.pronextstake = Module1.minmax(proadvancedtarget2 / Module1.prodivisor)
                        Else
                            Module1.pronextstake = CInt(Module1.minmax(proadvancedtarget2 / Module1.prodivisor))
                        End If

                        Module1.prostakearray(Counteri + 1) = Module1.pronextstake

                        ' The row's stake is read back after the preview, which writes only the
                        ' next slot, so this slot still holds the stake that was bet.
                        oRow("Stake") = Module1.prostakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.proprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The Pro bank starts from proadvancedbank, the same figure the
                            ' opening target is a percentage of.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.proadvancedbank
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))

                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.procumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.proadvancedbank, Module1.procumprofitarray)
                    End If 'odds
                Next Counteri
            End If
            If k = 1 Then
                If winloseresult = True Then
                    Module1.pronextstake = Module1.prostakearray(indexo2)
                Else
                    Module1.pronextstake = Module1.prostakearray(indexo2)
                End If

            Else
                ' Example: a bank of 1000, proadvancedper 1 and prodivisor 4 give 2.5 before
                ' decplace and minmax.
                Module1.pronextstake = Module1.proadvancedbank / 100 * Module1.proadvancedper / Module1.prodivisor
                Module1.pronextstake = Module1.minmax(Module1.decplace(Module1.pronextstake))
            End If

        End If


        '  SECURE
        If Not Module1.custombackplans.IndexOf("Secure") = -1 Then


            ' Secure stakes a fixed percentage scaled by a multiplier chosen from the row's odds
            ' band. The stake depends neither on earlier results nor on the bank, so the result
            ' branches below only book the win or loss. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.secprofitarray(indexo)
            ReDim Module1.secstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.seccumprofitarray(indexo)


            ' securemultiplier is declared once for the whole loop, and the band tests below
            ' assign it on every replayed row before it is read.
            Dim securemultiplier As Single
            table = New DataTable("Secure")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))


            If k = 1 Then


                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)


                        oRow("No.") = Counteri + 1


                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        ' securemultiplier depends only on the odds band. Odds below so1 use
                        ' one, from so1 up to so2 use two, and so on up to twelve below so12;
                        ' odds of so12 and above use thirteen. The so thresholds must be in
                        ' ascending order for the bands to hold.
                        If Module1.exceloddsarray(Counteri) < Module1.so1 Then
                            ' Module1.one to Module1.thirteen hold the multiplier for each band,
                            ' from the lowest odds to the highest.
                            securemultiplier = Module1.one
                        Else
                            ' Each Else is reached only when the odds are at or above the previous
                            ' threshold. The innermost test, odds at or above so12, therefore
                            ' always holds, and securemultiplier is always set.
                            If Module1.exceloddsarray(Counteri) >= Module1.so1 And Module1.exceloddsarray(Counteri) < Module1.so2 Then
                                securemultiplier = Module1.two
                            Else
                                If Module1.exceloddsarray(Counteri) >= Module1.so2 And Module1.exceloddsarray(Counteri) < Module1.so3 Then
                                    securemultiplier = Module1.three
                                Else
                                    If Module1.exceloddsarray(Counteri) >= Module1.so3 And Module1.exceloddsarray(Counteri) < Module1.so4 Then
                                        securemultiplier = Module1.four
                                    Else
                                        If Module1.exceloddsarray(Counteri) >= Module1.so4 And Module1.exceloddsarray(Counteri) < Module1.so5 Then
                                            securemultiplier = Module1.five
                                        Else
                                            If Module1.exceloddsarray(Counteri) >= Module1.so5 And Module1.exceloddsarray(Counteri) < Module1.so6 Then
                                                securemultiplier = Module1.six
                                            Else
                                                If Module1.exceloddsarray(Counteri) >= Module1.so6 And Module1.exceloddsarray(Counteri) < Module1.so7 Then
                                                    securemultiplier = Module1.seven
                                                Else
                                                    If Module1.exceloddsarray(Counteri) >= Module1.so7 And Module1.exceloddsarray(Counteri) < Module1.so8 Then
                                                        securemultiplier = Module1.eight
                                                    Else
                                                        If Module1.exceloddsarray(Counteri) >= Module1.so8 And Module1.exceloddsarray(Counteri) < Module1.so9 Then
                                                            securemultiplier = Module1.nine
                                                        Else
                                                            If Module1.exceloddsarray(Counteri) >= Module1.so9 And Module1.exceloddsarray(Counteri) < Module1.so10 Then
                                                                securemultiplier = Module1.ten
                                                            Else
                                                                If Module1.exceloddsarray(Counteri) >= Module1.so10 And Module1.exceloddsarray(Counteri) < Module1.so11 Then
                                                                    securemultiplier = Module1.eleven
                                                                Else
                                                                    If Module1.exceloddsarray(Counteri) >= Module1.so11 And Module1.exceloddsarray(Counteri) < Module1.so12 Then
                                                                        securemultiplier = Module1.twelve
                                                                    Else
                                                                        If Module1.exceloddsarray(Counteri) >= Module1.so12 Then
                                                                            securemultiplier = Module1.thirteen
                                                                        End If

                                                                    End If


                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If


                        ' The stake is secmaxstake percent scaled by the band multiple:
                        ' secmaxstake 10 with multiplier 5 gives 0.5.
                        Module1.secstakearray(Counteri) = Module1.minmax(Module1.secmaxstake / 100 * securemultiplier)

                        ' setstake may change the stake for this selection after minmax, and the
                        ' profit below uses the adjusted value.
                        Module1.secstakearray(Counteri) = Module1.setstake(Module1.secstakearray(Counteri), Module1.excelhorsearray(Counteri))

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * Module1.secstakearray(Counteri) - Module1.secstakearray(Counteri)
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = Module1.secstakearray(Counteri) * -1
                                Module1.excelprofitarray(Counteri) = profittemp

                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * Module1.secstakearray(Counteri) - Module1.secstakearray(Counteri)
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Else

                                    profittemp = Module1.secstakearray(Counteri) * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                End If
                            End If

                        End If

                        ' The next row's odds are not used here, so the preview repeats this
                        ' row's band.
                        Module1.secnextstake = Module1.minmax(Module1.secmaxstake / 100 * securemultiplier)
                        Module1.secstakearray(Counteri + 1) = Module1.secnextstake


                        oRow("Stake") = Module1.secstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.secprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The Secure bank starts from secstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.secstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.seccumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.secstart, Module1.seccumprofitarray)
                    End If 'odds
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    ' When an unfinished row was found, Secure reports that row's stake. Otherwise
                    ' the value -10 is stored.
                    Module1.secnextstake = Module1.secstakearray(indexo2)
                Else
                    Module1.secnextstake = -10
                End If

            Else
                Module1.secnextstake = -10

            End If

        End If


        'FIXED
        If Not Module1.custombackplans.IndexOf("Fixed") = -1 Then

            ' Fixed aims to win the same target on every bet, by dividing the target by the odds
            ' minus one. The target is a percentage of the bank, refreshed from the previous row's
            ' bank on every row, or only after marked rows when advfixed4 is set. When setstake
            ' changes a stake, the shown target is worked out again from the adjusted stake. Rows
            ' with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.fixprofitarray(indexo)
            ReDim Module1.fixstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.fixcumprofitarray(indexo)
            Dim fixedprofit2 As Single
            Dim fixedtarget As Single
            Dim bankrunning As Single
            Dim levelstakerunning As Single
            ' levelstakerunning2 keeps the stake after minmax but before setstake, so the code can
            ' tell whether setstake changed it. This levelstakerunning belongs to this block;
            ' Level and Kelly declare their own.
            Dim levelstakerunning2 As Single

            fixedprofit2 = 0
            fixedtarget = 0
            bankrunning = 0

            table = New DataTable("Fixed")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Target", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then


                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        ' DataRow lookup by column name falls back to a case-insensitive
                        ' match, so "winlose" reaches the WinLose column.
                        oRow("winlose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1



                        If Counteri = 0 Then
                            ' Fixed aims for the same profit on every bet. The target is
                            ' advfixed3 percent of advfixed2, rounded to 2 places, and the
                            ' stake is target / (odds - 1), so a win returns the target.
                            ' Example: a bank of 500 at 1% gives a target of 5, which at odds
                            ' 3 needs a stake of 2.5. Odds must be above 1: at exactly 1 the
                            ' divisor is 0, and Single division gives infinity rather than an
                            ' exception.
                            fixedtarget = Math.Round((Module1.advfixed2 / 100) * Module1.advfixed3, 2)
                            levelstakerunning = fixedtarget / (Module1.exceloddsarray(Counteri) - 1)

                            fixedprofit2 = levelstakerunning
                            bankrunning = fixedtarget
                            ' On the first row there is no comparison with levelstakerunning2, so
                            ' the shown target stays at fixedtarget even if setstake changed the
                            ' stake.
                            levelstakerunning = Module1.minmax(levelstakerunning)
                            levelstakerunning = Module1.setstake(levelstakerunning, Module1.excelhorsearray(Counteri))
                            oRow("Target") = fixedtarget
                        Else

                            ' With advfixed4 set, the target is refreshed from the bank only
                            ' after a row whose selection text contains "<LB>"; other rows
                            ' keep the last target. Without advfixed4, the target follows the
                            ' previous row's bank on every row.
                            If Module1.advfixed4 = True Then

                                ' The marker is read from the previous row's selection, the same
                                ' row whose bank a refreshed target is taken from.
                                Module1.firststring = Module1.excelhorsearray(Counteri - 1)
                                Module1.secondstring = "<LB>"
                                Module1.position = InStr(Module1.firststring, Module1.secondstring)
                                If Module1.position > 0 Then
                                    ' Example: a previous bank of 520 at advfixed3 1 gives a
                                    ' target of 5.2.
                                    fixedtarget = Math.Round(((Module1.fixcumprofitarray(Counteri - 1)) / 100) * Module1.advfixed3, 2)

                                Else
                                    fixedtarget = fixedtarget

                                End If


                            Else

                                fixedtarget = Math.Round(((Module1.fixcumprofitarray(Counteri - 1)) / 100) * Module1.advfixed3, 2)

                            End If


                            ' Example: a target of 5.2 at odds 2.3 needs a stake of 4, since 5.2 /
                            ' 1.3 is 4.
                            levelstakerunning = fixedtarget / (Module1.exceloddsarray(Counteri) - 1)
                            levelstakerunning = Module1.minmax(levelstakerunning)
                            levelstakerunning2 = levelstakerunning
                            levelstakerunning = Module1.setstake(levelstakerunning, Module1.excelhorsearray(Counteri))

                            ' If setstake changed the stake, the shown target becomes what the
                            ' adjusted stake would win at these odds.
                            If Not levelstakerunning = levelstakerunning2 Then

                                ' Example: if setstake returns 5 for a stake of 4 at odds 2.3, the
                                ' shown target becomes 2.3 times 5 minus 5, which is 6.5.
                                fixedtarget = Math.Round(((Module1.exceloddsarray(Counteri) * levelstakerunning) - levelstakerunning), 2)
                            End If
                            oRow("Target") = fixedtarget
                        End If

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then

                            ' In this plan the stake is recorded inside each result branch, before
                            ' the profit is worked out.
                            Module1.fixstakearray(Counteri) = levelstakerunning

                            profittemp = ((Module1.exceloddsarray(Counteri) * levelstakerunning) - levelstakerunning)
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                Module1.fixstakearray(Counteri) = levelstakerunning
                                profittemp = levelstakerunning * -1

                                Module1.excelprofitarray(Counteri) = profittemp

                            Else
                                If winlosestring.wtemp = "1" Then
                                    Module1.fixstakearray(Counteri) = levelstakerunning
                                    profittemp = Module1.exceloddsarray(Counteri) * levelstakerunning - levelstakerunning
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Else

                                    Module1.fixstakearray(Counteri) = levelstakerunning
                                    profittemp = levelstakerunning * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                End If
                            End If

                        End If

                        ' In VB, comparing a string with Nothing using = is also true for an
                        ' empty string. Rows with a blank result therefore skip the preview.
                        If Not Module1.excelwinarray(Counteri) = Nothing Then

                            Try


                                ' There is no next row after the last one, so the preview is
                                ' 0. Any error while reading the next row's odds is caught and
                                ' also gives 0.
                                If Counteri + 1 = Module1.exceloddsarray.Length Then
                                    Module1.fixnextstake = 0
                                Else
                                    If Module1.advfixed4 = True Then
                                        Module1.firststring = Module1.excelhorsearray(Counteri)
                                        Module1.secondstring = "<LB>"
                                        Module1.position = InStr(Module1.firststring, Module1.secondstring)


                                        If Module1.position > 0 Then

                                            fixedtarget = Math.Round(Module1.fixcumprofitarray(Counteri) / 100 * Module1.advfixed3, 2)
                                            ' The preview uses the next row's odds, so the next
                                            ' stake is known before that row is replayed.
                                            Module1.fixnextstake = Module1.minmax(fixedtarget / (Module1.exceloddsarray(Counteri + 1) - 1))
                                        Else
                                            fixedtarget = fixedtarget
                                            Module1.fixnextstake = Module1.minmax(fixedtarget / (Module1.exceloddsarray(Counteri + 1) - 1))

                                        End If
                                    Else
                                        fixedtarget = Math.Round(Module1.fixcumprofitarray(Counteri) / 100 * Module1.advfixed3, 2)


                                        Module1.fixnextstake = Module1.minmax(fixedtarget / (Module1.exceloddsarray(Counteri + 1) - 1))
                                    End If

                                    ' When the odds array ends at this row, nothing is written
                                    ' here, so the spare slot keeps its zero from the ReDim.
                                    Module1.fixstakearray(Counteri + 1) = Module1.fixnextstake
                                End If
                            Catch
                                ' Any exception while reading the next row leaves fixnextstake at
                                ' 0 and the next slot as it was.
                                Module1.fixnextstake = 0
                            End Try
                        End If


                        oRow("Stake") = Module1.fixstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.fixprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The Fixed bank starts from advfixed2, the same figure the first
                            ' target is a percentage of.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.advfixed2
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.fixcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.advfixed2, Module1.fixcumprofitarray)
                    End If 'odds
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.fixnextstake = Module1.fixstakearray(indexo2)
                Else
                    Module1.fixnextstake = -10
                End If

            Else
                Module1.fixnextstake = -10

            End If

        End If

        'KELLY
        If Not Module1.custombackplans.IndexOf("Kelly") = -1 Then

            ' Kelly stakes a fraction of kellystart worked out from each row's odds and the win
            ' chance in kellypercent, divided by kellydivisor. A zero or negative fraction stakes
            ' nothing. The stake never depends on earlier results or on the running bank, which is
            ' only added up for the table. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.kellyprofitarray(indexo)
            ReDim Module1.kellystakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.kellycumprofitarray(indexo)

            ' This levelstakerunning belongs to the Kelly block. It holds the stake after minmax
            ' and setstake but before the zero check.
            Dim levelstakerunning As Single

            table = New DataTable("Kelly")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then


                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1


                        ' Kelly fraction: with p = kellypercent / 100, the stake is (odds × p
                        ' - 1) / (odds - 1) of kellystart, divided by kellydivisor. Example:
                        ' odds 3 and p 0.5 give 0.25; kellystart 100 and divisor 2 then give
                        ' 12.5. The base is always kellystart, never the running bank.
                        levelstakerunning = (((Module1.exceloddsarray(Counteri) * (Module1.kellypercent / 100) - 1) / (Module1.exceloddsarray(Counteri) - 1)) * Module1.kellystart) / Module1.kellydivisor

                        levelstakerunning = Module1.minmax(levelstakerunning)

                        levelstakerunning = Module1.setstake(levelstakerunning, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        ' Every branch sets the stake from levelstakerunning and then applies the
                        ' zero check, so the check has the last word after minmax and setstake.
                        ' Example: odds 1.8 with kellypercent 50 give (0.9 - 1) / 0.8, which is
                        ' negative, so the row stakes 0.
                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            Module1.kellystakearray(Counteri) = levelstakerunning
                            ' A negative fraction means there is no edge at these odds. The
                            ' stake becomes 0, so the row books no profit or loss.
                            If Module1.kellystakearray(Counteri) <= 0 Then
                                Module1.kellystakearray(Counteri) = 0

                            End If

                            profittemp = (Module1.exceloddsarray(Counteri) * Module1.kellystakearray(Counteri)) - (Module1.kellystakearray(Counteri))
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                Module1.kellystakearray(Counteri) = levelstakerunning
                                If Module1.kellystakearray(Counteri) <= 0 Then
                                    Module1.kellystakearray(Counteri) = 0

                                End If

                                profittemp = Module1.kellystakearray(Counteri) * -1

                                Module1.excelprofitarray(Counteri) = profittemp

                            Else
                                If winlosestring.wtemp = "1" Then
                                    Module1.kellystakearray(Counteri) = levelstakerunning
                                    If Module1.kellystakearray(Counteri) <= 0 Then
                                        Module1.kellystakearray(Counteri) = 0

                                    End If

                                    profittemp = (Module1.exceloddsarray(Counteri) * Module1.kellystakearray(Counteri)) - (Module1.kellystakearray(Counteri))
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Else
                                    Module1.kellystakearray(Counteri) = levelstakerunning
                                    If Module1.kellystakearray(Counteri) <= 0 Then
                                        Module1.kellystakearray(Counteri) = 0

                                    End If

                                    profittemp = Module1.kellystakearray(Counteri) * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                End If
                            End If

                        End If

                        If Not Module1.excelwinarray(Counteri) = Nothing Then

                            Try
                                ' On the last row of the odds array the empty Then leaves the next
                                ' slot as it was.
                                If Counteri + 1 = Module1.exceloddsarray.Length Then

                                Else


                                    ' This preview is overwritten when the next row sets its
                                    ' own stake. It only stays in place for a row skipped for
                                    ' zero odds.
                                    Module1.kellystakearray(Counteri + 1) = ((((Module1.exceloddsarray(Counteri + 1) * (Module1.kellypercent / 100) - 1) / (Module1.exceloddsarray(Counteri + 1) - 1)) * Module1.kellystart) / Module1.kellydivisor)

                                    ' The preview goes through minmax and the zero check but not
                                    ' through setstake.
                                    Module1.kellystakearray(Counteri + 1) = Module1.minmax(Module1.kellystakearray(Counteri + 1))
                                    If Module1.kellystakearray(Counteri + 1) <= 0 Then
                                        Module1.kellystakearray(Counteri + 1) = 0

                                    End If
                                End If
                            Catch
                            End Try
                        End If

                        oRow("Stake") = Module1.kellystakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.kellyprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The Kelly bank starts from kellystart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.kellystart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.kellycumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.kellystart, Module1.kellycumprofitarray)
                    End If 'odds
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.kellynextstake = Module1.kellystakearray(indexo2)
                Else
                    Module1.kellynextstake = -10
                End If

            Else
                Module1.kellynextstake = -10

            End If

        End If

        'SQUARE ROOT  
        If Not Module1.custombackplans.IndexOf("Square Root") = -1 Then


            ' Square Root stakes a fixed part from rootstart plus a square-root part, taken from
            ' the bank, or from the profit above rootstart, as it stood after the previous row.
            ' Rows with zero odds are not staked, but the square-root part is still worked out
            ' after them.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.rootprofitarray(indexo)
            ReDim Module1.rootstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.rootcumprofitarray(indexo)

            Dim rootnegnow As Single
            rootnegnow = 0
            Dim rootadditional As Single
            ' rootadditional is the fixed part of every stake: rootstart 1000 and rootper 1
            ' give 10.
            rootadditional = Math.Round(Module1.rootstart / 100 * Module1.rootper, 2)

            table = New DataTable("Square Root")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)


                        oRow("No.") = Counteri + 1

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                        ' The stake is the fixed part plus the square-root part worked out
                        ' after the previous row. rootnegnow is 0 on the first row.
                        tempnext = rootadditional + rootnegnow


                        tempnext = Module1.minmax(tempnext)

                        tempnext = Module1.setstake(tempnext, Module1.excelhorsearray(Counteri))

                        If Counteri = 0 And winlosestring.wtemp = "1" Then

                            profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            Module1.rootstakearray(Counteri) = tempnext

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = tempnext * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.rootstakearray(Counteri) = tempnext

                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    Module1.rootstakearray(Counteri) = tempnext
                                Else

                                    profittemp = tempnext * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.rootstakearray(Counteri) = tempnext

                                End If
                            End If
                        End If
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.rootprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        oRow("Stake") = Module1.rootstakearray(Counteri)


                        If Counteri = 0 Then
                            ' The Square Root bank starts from rootstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.rootstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.rootcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                    Else
                        Module1.carrybank(Counteri, Module1.rootstart, Module1.rootcumprofitarray)
                    End If

                    ' squareglobal 1 takes the square root of the profit above rootstart;
                    ' squareglobal 2 takes it of the whole bank. A value of zero or below
                    ' gives 0. Example: in mode 1 with a start of 1000 and a bank of 1100, the
                    ' root of 100 is 10, so the next stake is 20.
                    If Module1.squareglobal = 1 Then


                        ' The two tests are complementary, so exactly one of them sets rootnegnow.
                        ' Any squareglobal other than 1 or 2 leaves rootnegnow at 0 for the whole
                        ' replay. This update sits outside the odds test, so it also runs after a
                        ' zero-odds row, reading whatever rootcumprofitarray holds for that row.
                        If Module1.rootcumprofitarray(Counteri) - Module1.rootstart > 0 Then
                            rootnegnow = Math.Sqrt(Module1.rootcumprofitarray(Counteri) - Module1.rootstart)
                        End If

                        If Module1.rootcumprofitarray(Counteri) - Module1.rootstart <= 0 Then
                            rootnegnow = 0
                        End If

                    End If
                    If Module1.squareglobal = 2 Then

                        If Module1.rootcumprofitarray(Counteri) > 0 Then
                            ' Example in mode 2: a bank of 900 gives a root of 30, so with a fixed
                            ' part of 10 the next stake is 40.
                            rootnegnow = Math.Sqrt(Module1.rootcumprofitarray(Counteri))
                        End If

                        If Module1.rootcumprofitarray(Counteri) <= 0 Then
                            rootnegnow = 0
                        End If


                    End If

                    ' The preview is the same sum the next row starts from, so it equals that
                    ' row's stake before setstake. rootnextstake follows each row and is replaced
                    ' after the loop by the final choice.
                    Module1.rootstakearray(Counteri + 1) = Module1.minmax(rootadditional + rootnegnow)
                    Module1.rootnextstake = Module1.rootstakearray(Counteri + 1)

                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.rootnextstake = Module1.rootstakearray(indexo2)
                Else
                    Module1.rootnextstake = Module1.rootstakearray(indexo2)
                End If

            Else
                ' The fallback reads rootstart and rootper from the saved settings, not from
                ' Module1.
                Module1.rootnextstake = Module1.minmax(My.Settings.rootstart / 100 * My.Settings.rootper)
            End If


        End If


        ' LABOUCHERE  
        If Not Module1.custombackplans.IndexOf("Labouchere") = -1 Then

            ' Labouchere keeps a list of whole numbers and stakes the first plus the last. One
            ' result crosses numbers off and the other appends the stake. When one or two numbers
            ' are left and a cross-off would empty the list, the list is rebuilt from the start,
            ' and a next stake at or above labostop also rebuilds it. Rows with zero odds are
            ' skipped and leave the list unchanged.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.laboprofitarray(indexo)
            ReDim Module1.labostakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.labocumprofitarray(indexo)

            Dim lowargs1 As Integer
            Dim higargs1 As Integer
            ' resettime1 is the highest index of the starting list, one less than its length: 1 to
            ' 4 gives 3.
            Dim resettime1 As Integer

            ' The Labouchere list is every whole number from labostakevalue to
            ' labohighstakevalue, so 1 to 4 gives [1, 2, 3, 4]. Both bounds pass through CInt,
            ' so fractional settings are rounded first.
            lowargs1 = CInt(Module1.labostakevalue)
            higargs1 = CInt(Module1.labohighstakevalue)
            resettime1 = CInt(higargs1 - lowargs1)
            ' The list only has entries when labohighstakevalue is not below labostakevalue.
            Dim reseterarray(resettime1) As Integer
            Dim setterarray As Integer
            setterarray = lowargs1

            For co1 = 0 To resettime1
                reseterarray(co1) = setterarray
                setterarray = setterarray + 1


            Next
            table = New DataTable("Labouchere")

            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            ' recordt is the list's highest index, newdarray the stake as a whole number, and
            ' rootnegnow, here an Integer, the highest index during the list update. unitstake and
            ' rootnegnow are declared in this block and are separate from the variables of the
            ' same names in other plans.
            Dim recordt As Integer
            Dim unitstake As Single
            Dim newdarray As Integer
            Dim rootnegnow As Integer
            If k = 1 Then
                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then
                        ' As in Level, dutch mode passes the row index through Module1.leveli
                        ' before dutchall runs, ahead of reading the row's odds.
                        If Module1.dutchmode = True Then
                            Module1.leveli = Counteri
                            calculatingdutch.dutchall()
                        End If
                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1


                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)
                        ' recordt is read from the list as the previous row left it, before this
                        ' row's result changes it.
                        recordt = UBound(reseterarray)


                        ' The stake is the first number plus the last, or the only number when
                        ' one is left. [1, 2, 3, 4] stakes 5.
                        If recordt = 0 Then
                            unitstake = reseterarray(0)
                        Else
                            unitstake = reseterarray(0) + reseterarray(recordt)

                        End If

                        unitstake = Module1.minmax(unitstake)


                        unitstake = Module1.setstake(unitstake, Module1.excelhorsearray(Counteri))
                        ' newdarray holds the stake as an Integer, so the number added to the
                        ' list on a loss is the stake rounded to a whole number.
                        newdarray = unitstake


                        ' Converting a Single to an Integer rounds halves to the even number, so a
                        ' stake of 2.5 is appended as 2 and a stake of 3.5 as 4.
                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * unitstake - unitstake
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)


                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = unitstake * -1
                                Module1.excelprofitarray(Counteri) = profittemp


                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * unitstake - unitstake
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)


                                Else

                                    profittemp = unitstake * -1
                                    Module1.excelprofitarray(Counteri) = profittemp


                                End If
                            End If
                        End If
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.laboprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        ' The stake is recorded after the profit here. This write also replaces
                        ' the preview the previous row left in the slot.
                        Module1.labostakearray(Counteri) = unitstake
                        oRow("Stake") = Module1.labostakearray(Counteri)




                        If Counteri = 0 Then
                            ' The Labouchere bank starts from labstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.labstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.labocumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                    Else
                        Module1.carrybank(Counteri, Module1.labstart, Module1.labocumprofitarray)
                    End If
                    ' rootnegnow is cleared on every row, including zero-odds rows, before the
                    ' list update reuses it.
                    rootnegnow = 0
                    ' In normal mode, a win crosses off both ends of the list and a loss
                    ' appends the stake. labreverse swaps these two actions.
                    If Module1.labreverse = False And Module1.exceloddsarray(Counteri) > 0 Then


                        If winlosestring.wtemp = "1" Then

                            ' For a list starting at index 0, rootnegnow is the highest index, one
                            ' less than the count: 0 for one number, 1 for two.
                            rootnegnow = UBound(reseterarray) - LBound(reseterarray)

                            ' With one or two numbers left, a win would empty the list, so it
                            ' is rebuilt from the starting numbers instead.
                            If rootnegnow = 0 Or rootnegnow = 1 Then

                                ' ReDim without Preserve throws the current list away before it is
                                ' refilled with the starting numbers.
                                ReDim reseterarray(resettime1)

                                setterarray = lowargs1
                                For co1 = 0 To resettime1
                                    reseterarray(co1) = setterarray
                                    setterarray = setterarray + 1

                                Next co1


                            Else

                                ' Crossed-off ends are marked with 0, and only non-zero
                                ' entries are copied across. A genuine 0 in the list would be
                                ' dropped in the same way. Example: [1, 2, 3] becomes [2].
                                reseterarray(0) = 0
                                reseterarray(rootnegnow) = 0
                                Dim lasttemp As Integer = 0
                                ' The upper bound is rootnegnow - 2, so the new list is two
                                ' entries shorter than the old one.
                                Dim reseterarray2(rootnegnow - 2) As Integer

                                For Counteri3 = 0 To UBound(reseterarray)
                                    If reseterarray(Counteri3) = 0 Then
                                    Else
                                        reseterarray2(lasttemp) = reseterarray(Counteri3)
                                        lasttemp = lasttemp + 1
                                    End If
                                Next
                                ' ReDim throws the old list away, and CopyTo then fills the new
                                ' one from index 0 with the numbers that were kept.
                                ReDim reseterarray(reseterarray2.Length - 1)
                                reseterarray2.CopyTo(reseterarray, 0)

                            End If
                        End If


                        ' This is a separate If rather than an Else, but the win branch above does
                        ' not change wtemp, so only one of the two runs for a row.
                        If Not winlosestring.wtemp = "1" Then

                            rootnegnow = UBound(reseterarray) - LBound(reseterarray)


                            ' ReDim Preserve grows the list by one and keeps the existing
                            ' numbers. [2, 3] after a loss staking 5 becomes [2, 3, 5].
                            ReDim Preserve reseterarray(rootnegnow + 1)
                            reseterarray(rootnegnow + 1) = newdarray


                        End If
                    End If

                    If Module1.labreverse = True And Module1.exceloddsarray(Counteri) > 0 Then


                        ' Example in reverse mode: [1, 2, 3, 4] after a loss becomes [2, 3], and
                        ' after a win staking 5 it becomes [1, 2, 3, 4, 5].
                        If Not winlosestring.wtemp = "1" Then
                            rootnegnow = UBound(reseterarray) - LBound(reseterarray)


                            If rootnegnow = 0 Or rootnegnow = 1 Then

                                ReDim reseterarray(resettime1)

                                setterarray = lowargs1
                                For co1 = 0 To resettime1
                                    reseterarray(co1) = setterarray
                                    setterarray = setterarray + 1

                                Next co1


                            Else

                                reseterarray(0) = 0
                                reseterarray(rootnegnow) = 0
                                Dim lasttemp As Integer = 0
                                Dim reseterarray2(rootnegnow - 2) As Integer

                                For Counteri3 = 0 To UBound(reseterarray)
                                    If reseterarray(Counteri3) = 0 Then
                                    Else
                                        reseterarray2(lasttemp) = reseterarray(Counteri3)
                                        lasttemp = lasttemp + 1
                                    End If
                                Next
                                ReDim reseterarray(reseterarray2.Length - 1)
                                reseterarray2.CopyTo(reseterarray, 0)

                            End If

                        End If

                        If winlosestring.wtemp = "1" Then


                            rootnegnow = UBound(reseterarray) - LBound(reseterarray)


                            ReDim Preserve reseterarray(rootnegnow + 1)
                            reseterarray(rootnegnow + 1) = newdarray


                        End If


                    End If


                    ' The next stake is read from the list as this row left it. Rows with zero
                    ' odds leave the list untouched, so their preview repeats the previous one.
                    recordt = UBound(reseterarray)
                    If recordt = 0 Then
                        rootnegnext = reseterarray(0)

                    Else
                        rootnegnext = reseterarray(0) + reseterarray(recordt)
                    End If


                    Module1.labostakearray(Counteri + 1) = Module1.minmax(rootnegnext)
                    Module1.labonextstake = Module1.labostakearray(Counteri + 1)

                    ' Once the next stake reaches labostop, the list is rebuilt, and the next
                    ' stake is worked out again from the fresh list.
                    If Module1.labonextstake >= Module1.labostop Then

                        ' Example with labostop 10: a list of [3, 4, 7] gives 10, so the list is
                        ' rebuilt, and with starting numbers 1 to 4 the next stake becomes 5.
                        ReDim reseterarray(resettime1)

                        setterarray = lowargs1
                        For co1 = 0 To resettime1
                            reseterarray(co1) = setterarray
                            setterarray = setterarray + 1

                        Next co1
                        recordt = UBound(reseterarray)
                        If recordt = 0 Then
                            rootnegnext = reseterarray(0)

                        Else
                            rootnegnext = reseterarray(0) + reseterarray(recordt)
                        End If
                        Module1.labostakearray(Counteri + 1) = Module1.minmax(rootnegnext)
                        Module1.labonextstake = Module1.labostakearray(Counteri + 1)
                    End If
                Next

            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.labonextstake = Module1.labostakearray(indexo2)
                Else
                    Module1.labonextstake = Module1.labostakearray(indexo2)
                End If

            Else
                ' The fallback is labo1 plus labo2 from the saved settings, passed through minmax.
                Module1.labonextstake = Module1.minmax(My.Settings.labo1 + My.Settings.labo2)
            End If

        End If


        'RETIREMENT MODE

        If Not Module1.custombackplans.IndexOf("Retirement") = -1 Then


            ' Retirement sets a target equal to the opening stake times a base divisor, then
            ' stakes the remaining target divided by the current divisor. Losses raise the target
            ' and wins lower it, and a result that brings it back under the starting target resets
            ' both target and divisor. The starting target rises in steps as the bank grows, and a
            ' long run of losses spreads the target over more bets. Rows with zero odds are not
            ' staked.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.retireprofitarray(indexo)
            ReDim Module1.retirestakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.retirecumprofitarray(indexo)
            ReDim Module1.retiretargetarray(indexo)


            ' retirebetarray records the divisor used on each row. A later win can then return
            ' to the divisor that applied when the target was at a similar level.
            Dim retirebetarray(indexo) As Single
            ' retirebookies sums the raw profits of the rows that moved the target since the last
            ' reset.
            Dim retirebookies As Single
            Dim retiretargetstart As Single
            Dim lossame As Single
            Dim lossave As Single

            Dim retirebankstart As Single
            Dim retiretarget As Single
            Dim divisor As Integer
            Dim retiretotal As Single
            Dim lossdivider As Single
            Dim tempprofit1 As Single
            Dim tempprofit2 As Single
            Dim rangesize As Single
            ' lossame is the bank level above which the targets are raised in steps of 200; it
            ' starts at the opening bank. lossave holds retireodds and is used once, for the base
            ' divisor.
            lossame = Module1.retirestartbank
            lossave = Module1.retireodds
            retirebankstart = Module1.retirebankpercent
            ' retiredivisor is the base divisor and retireranking the divisor in use. A reset puts
            ' retireranking back to retiredivisor.
            Dim retireranking As Single
            Dim retiredivisor As Single
            retiretargetstart = 0
            retiretarget = 0
            retiredivisor = 0
            retireranking = 0
            retiretotal = 0
            retirebookies = 0
            ' profitbool marks a reset on this row, so retirebookies is cleared when the next
            ' replayed row starts.
            Dim profitbool As Boolean
            profitbool = False
            Dim profittemp2 As Single
            profittemp2 = 0
            ' retireextra counts rows since the last reset and decides when losses begin to raise
            ' the divisor.
            Dim retireextra As Integer
            retireextra = 0
            rangesize = 0

            table = New DataTable("Retirement")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Target", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            table.Columns.Add("Divisor", GetType(System.Single))
            ' The base divisor is twice retireodds, so odds of 3 give 6. With a bank of 1000
            ' and retirebankpercent 1, the first stake is 10 and the target is 60.
            retiredivisor = lossave * 2
            retireranking = retiredivisor

            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1

                        If Counteri = 0 Then

                            retirebookies = 0


                        Else
                            ' retirebookies sums the profits since the last reset. It is
                            ' cleared on the row after a reset.
                            If profitbool = True Then


                                retirebookies = 0
                                profitbool = False

                            End If

                        End If


                        If Counteri = 0 Then
                            ' The first stake is retirebankpercent percent of the opening bank:
                            ' 1000 at 1 gives 10.
                            retiretotal = (lossame / 100) * Module1.retirebankpercent

                        End If


                        If Counteri = 0 Then

                            retiretarget = retiredivisor * retiretotal


                            ' retiretargetstart is the target that resets return to. It is raised
                            ' later as the bank grows.
                            retiretargetstart = retiretarget

                        End If

                        ' The target is rounded with decplace before it is stored and shown, so
                        ' later rows work from the rounded figure.
                        retiretarget = decplace(retiretarget)
                        Module1.retiretargetarray(Counteri) = retiretarget
                        oRow("Target") = Module1.retiretargetarray(Counteri)
                        If Counteri = 0 Then

                            retiretotal = (lossame / 100) * Module1.retirebankpercent
                        Else

                            ' After the first row, the stake is the remaining target spread
                            ' over retireranking bets.
                            retiretotal = retiretarget / retireranking
                        End If

                        ' Example: a remaining target of 72 over divisor 6 gives a stake of 12
                        ' before minmax and setstake.
                        retiretotal = Module1.minmax(retiretotal)
                        retiretotal = Module1.setstake(retiretotal, Module1.excelhorsearray(Counteri))

                        retirebetarray(Counteri) = retireranking
                        ' Assigning the Single retireranking to the Integer divisor rounds it,
                        ' halves to even, so the Divisor column always shows a whole number.
                        divisor = retireranking

                        oRow("Divisor") = divisor

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)
                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * retiretotal - retiretotal
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = retiretotal * -1

                                Module1.excelprofitarray(Counteri) = profittemp
                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * retiretotal - retiretotal
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Else

                                    profittemp = retiretotal * -1

                                    Module1.excelprofitarray(Counteri) = profittemp
                                End If
                            End If

                        End If
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        tempprofit2 = Module1.excelprofitarray(Counteri)

                        ' Either test resets the target and divisor to their starting values
                        ' and sets profitbool. Otherwise the row's result moves the target: a
                        ' loss adds its size, and a win takes its profit off.
                        If profittemp > 0 And profittemp > retirebookies And (profittemp - retirebookies) < retiretargetstart Then
                            ' Example: after a loss of 10 has made retirebookies -10, a win of 30
                            ' gives 30 - (-10) = 40, below a starting target of 60, so the target
                            ' returns to 60.
                            retiretarget = retiretargetstart
                            profitbool = True
                            retireranking = retiredivisor
                        Else

                            ' Example: with target and starting target both at 60, a loss of 10
                            ' gives 60 + 10 = 70, which is not below 60. The target becomes 70 and
                            ' retirebookies drops by 10.
                            If (retiretarget - profittemp) < retiretargetstart Then
                                retiretarget = retiretargetstart
                                profitbool = True
                                retireranking = retiredivisor
                            Else

                                retirebookies = retirebookies + profittemp
                                If profittemp < 0 Then
                                    profittemp2 = profittemp * -1
                                    retiretarget = retiretarget + profittemp2
                                Else


                                    retiretarget = retiretarget - profittemp

                                End If
                            End If
                        End If
                        ' After a win while the divisor is raised, the divisor returns to the
                        ' one used on the earlier row whose target was closest to the current
                        ' target. Because the test uses <=, the latest of several equally
                        ' close rows is chosen.
                        If profittemp > 0 And retireranking > retiredivisor Then
                            Dim mindiff As Single
                            Dim howfar As Single
                            Dim lowesterror As Single
                            howfar = retiretarget
                            ' lowesterror starts at 1000000, so the first earlier row compared is
                            ' taken unless its target is further away than that.
                            lowesterror = 1000000
                            Dim sflag As Integer
                            ' Only earlier rows are searched, from the first row up to the one
                            ' before this.
                            For Counteri3 = 0 To Counteri - 1

                                mindiff = Module1.retiretargetarray(Counteri3) - howfar

                                If mindiff < 0 Then
                                    mindiff = mindiff * -1
                                End If

                                If mindiff <= lowesterror Then
                                    lowesterror = mindiff
                                    sflag = Counteri3
                                End If

                            Next
                            retireranking = retirebetarray(sflag)

                            ' retireextra is set to the restored divisor, so the count below
                            ' resumes from that value rather than from 0.
                            retireextra = retireranking
                        End If

                        Module1.retireprofitarray(Counteri) = Module1.excelprofitarray(Counteri)
                        ' The stake is recorded after the target and divisor updates, which do not
                        ' change retiretotal.
                        Module1.retirestakearray(Counteri) = retiretotal
                        oRow("Stake") = Module1.retirestakearray(Counteri)


                        If Counteri = 0 Then
                            ' The Retirement bank starts from retirestartbank.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.retirestartbank
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.retirecumprofitarray(Counteri) = Module1.excelcumarray(Counteri)


                    Else
                        Module1.carrybank(Counteri, Module1.retirestartbank, Module1.retirecumprofitarray)
                    End If

                    ' Each full 200 of bank above lossame raises both targets by 10 and moves
                    ' lossame up 200. Example: a bank of 1450 against 1000 gives 2 steps, so
                    ' the targets rise by 20 and lossame becomes 1400.
                    If Module1.retirecumprofitarray(Counteri) > lossame + 200 Then


                        ' This step sits outside the odds test, so a zero-odds row can also raise
                        ' the targets, using whatever retirecumprofitarray holds for that row.
                        tempprofit1 = Module1.retirecumprofitarray(Counteri) - lossame

                        rangesize = tempprofit1

                        lossdivider = rangesize / 200

                        lossdivider = Int(lossdivider)

                        retiretargetstart = retiretargetstart + (10 * lossdivider)
                        lossame = lossame + (200 * lossdivider)

                        retiretarget = retiretarget + (10 * lossdivider)

                    End If


                    ' retireextra counts rows since the last reset. Once it reaches the base
                    ' divisor, every further losing row raises the divisor by one, so the
                    ' target is spread over more bets.
                    If Not winlosestring.wtemp = "1" Then
                        ' For a zero-odds row, wtemp and tempprofit2 still hold the previous
                        ' replayed row's values, since both are only set inside the odds test.
                        retireextra = retireextra + 1
                    Else
                        If profitbool = False Then
                            retireextra = retireextra + 1

                        Else

                            If profitbool = True Then

                                ' A reset row clears the count, so the divisor cannot grow again
                                ' until retireextra has climbed back to the base divisor.
                                retireextra = 0


                            Else

                                If winlosestring.wtemp = "1" Then

                                    If tempprofit2 > 0 Then
                                        retireextra = retireextra + 0

                                    End If
                                End If
                            End If
                        End If
                    End If

                    If retireextra >= retiredivisor And tempprofit2 < 0 Then
                        ' Example with base divisor 6 and only losses after a reset: the sixth
                        ' loss brings retireextra to 6, so the divisor becomes 7, and each later
                        ' loss adds one more.
                        retireranking = retireranking + 1

                    End If
                    ' The next stake is the remaining target over the current divisor: a
                    ' target of 60 over 6 gives 10.
                    Module1.retirestakearray(Counteri + 1) = Module1.minmax(retiretarget / retireranking)
                    Module1.retirenextstake = Module1.retirestakearray(Counteri + 1)

                Next
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.retirenextstake = Module1.retirestakearray(indexo2)
                Else
                    Module1.retirenextstake = Module1.retirestakearray(indexo2)
                End If

            Else
                ' The fallback reads retirestartbank and retirebankpercent from Module1 rather
                ' than from saved settings.
                Module1.retirenextstake = Module1.minmax(Module1.retirestartbank / 100 * Module1.retirebankpercent)
            End If
        End If

        'bookies bank algo
        If Not Module1.custombackplans.IndexOf("Bookies Bank") = -1 Then


            ' Bookies Bank stakes bookiebet percent of a base plus the loss of the current losing
            ' series, so the stake grows with the outstanding loss. A series opens with the first
            ' loss and closes once wins lift its running total above zero. In linked mode each new
            ' series takes the bank at that moment as its base. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.bookieprofitarray(indexo)
            ReDim Module1.bookiestakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.bookiecumprofitarray(indexo)

            Dim bookiecalc As Single
            ' This local bookiebank is separate from Module1.bookiebank, which is always written
            ' here with its module prefix. The local one follows the closing bank row by row.
            Dim bookiebank As Single
            Dim bookiestorage As Single

            table = New DataTable("Bookies Bank")

            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Bookies P.", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then
                ' banktemp holds the fixed opening bank and bookiecalc the bookiebet percentage.
                ' Neither changes during the replay.
                banktemp = Module1.bookiebank
                bookiecalc = Module1.bookiebet
                bookieadjust = 0
                bookierunning = 0
                bookiebank = Module1.bookiebank
                bookiepoints = 0

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)


                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)
                        oRow("No.") = Counteri + 1

                        ' bookierunning is the loss of the current losing series, 0 or below.
                        ' While it is negative, the stake is bookiebet percent of the base
                        ' plus that loss. The base is bookiepoints, the bank when the series
                        ' began, if bookielinked is set, and the fixed opening bank otherwise.
                        ' Example: base 1000, loss 50 and bookiebet 1 give 10.5.
                        If bookierunning < 0 Then
                            If Module1.bookielinked = True Then
                                bookieadjust = (bookiepoints + (bookierunning * -1)) / 100 * bookiecalc
                            Else
                                bookieadjust = (banktemp + (bookierunning * -1)) / 100 * bookiecalc
                            End If
                        Else
                            ' With no loss outstanding, a new series starts. In linked mode,
                            ' the current bank becomes the new series base.
                            If Module1.bookielinked = True Then
                                ' bookiepoints records the bank at the start of the series and
                                ' stays fixed until the next series opens.
                                bookieadjust = (bookiebank / 100) * bookiecalc
                                bookiepoints = bookiebank
                                bookierunning = 0
                            Else
                                bookieadjust = (banktemp / 100) * bookiecalc
                                bookierunning = 0
                            End If

                        End If


                        bookieadjust = Module1.minmax(bookieadjust)
                        bookieadjust = Module1.setstake(bookieadjust, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * bookieadjust - bookieadjust
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            Module1.bookiestakearray(Counteri) = bookieadjust


                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = bookieadjust * -1

                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.bookiestakearray(Counteri) = bookieadjust
                                ' A first-row loss opens the series at the lost stake. A first-row
                                ' win leaves bookierunning at 0, so the second row starts a fresh
                                ' series.
                                bookierunning = bookieadjust * -1
                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * bookieadjust - bookieadjust
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    Module1.bookiestakearray(Counteri) = bookieadjust

                                    ' The running total only moves while it is at or below
                                    ' zero. Once wins lift it above zero, the next row starts
                                    ' a new series.
                                    If bookierunning <= 0 Then
                                        ' Example: a loss of 10 followed by a win of 15 gives -10
                                        ' + 15 = 5, above zero, so the next row opens a new
                                        ' series.
                                        bookierunning = bookierunning + Module1.excelprofitarray(Counteri)
                                    End If
                                Else

                                    profittemp = bookieadjust * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.bookiestakearray(Counteri) = bookieadjust
                                    If bookierunning <= 0 Then
                                        bookierunning = bookierunning + Module1.excelprofitarray(Counteri)
                                    End If
                                End If
                            End If

                        End If
                        oRow("Stake") = Module1.bookiestakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.bookieprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        ' The Bookies P. column shows the series loss as a positive figure.
                        bookiestorage = bookierunning * -1
                        bookiestorage = Math.Round(bookiestorage, Module1.decimalplacevalue)
                        oRow("Bookies P.") = bookiestorage
                        If Counteri = 0 Then
                            ' The Bookies Bank starts from bookiebank.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.bookiebank
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.bookiecumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                        ' bookiebank follows the closing bank, ready for the next series in
                        ' linked mode.
                        bookiebank = Module1.bookiecumprofitarray(Counteri)

                        ' The preview mirrors the rule at the top of the loop, using the series
                        ' total and bank left by this row.
                        If bookierunning < 0 Then
                            If Module1.bookielinked = True Then
                                Module1.bookienextstake = (bookiepoints + (bookierunning * -1)) / 100 * bookiecalc
                                Module1.bookiestakearray(Counteri + 1) = Module1.minmax(Module1.bookienextstake)

                            Else
                                Module1.bookienextstake = (banktemp + (bookierunning * -1)) / 100 * bookiecalc
                                Module1.bookiestakearray(Counteri + 1) = Module1.minmax(Module1.bookienextstake)

                            End If
                        Else
                            If Module1.bookielinked = True Then
                                Module1.bookienextstake = (bookiebank / 100) * bookiecalc
                                Module1.bookiestakearray(Counteri + 1) = Module1.minmax(Module1.bookienextstake)

                            Else
                                Module1.bookienextstake = (banktemp / 100) * bookiecalc
                                Module1.bookiestakearray(Counteri + 1) = Module1.minmax(Module1.bookienextstake)

                            End If
                        End If
                    Else
                        Module1.carrybank(Counteri, Module1.bookiebank, Module1.bookiecumprofitarray)
                    End If 'odds
                Next Counteri
            End If
            If k = 1 Then
                If winloseresult = True Then
                    Module1.bookienextstake = Module1.bookiestakearray(indexo2)
                Else
                    Module1.bookienextstake = Module1.bookiestakearray(indexo2)
                End If

            Else
                ' The fallback takes bookie1 over 100 times bookie2 from the saved settings.
                Module1.bookienextstake = Module1.minmax((My.Settings.bookie1 / 100) * My.Settings.bookie2)
            End If

        End If

        'XYZ Mode
        If Not Module1.custombackplans.IndexOf("XYZ") = -1 Then


            ' XYZ walks along a series of multiples built by buildxyzarray, staking the current
            ' multiple times a fixed unit taken from xyzstart. A win moves the position by the
            ' xyzwin step code and a loss by the xyzlose code. Rows with zero odds are skipped and
            ' do not move the position.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.xyzprofitarray(indexo)
            ReDim Module1.xyzstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.xyzcumprofitarray(indexo)

            Dim xyzlarge As Integer
            Dim extrabit As Integer
            Dim xyzextrabet As Integer
            Dim template As Single
            Dim xyzswitchtrue As Integer
            Dim xyztemp2 As Single

            ' buildxyzarray fills Module1.xyzseries. The series must hold at least one entry,
            ' because the first row reads index 0 outside any Try.
            buildxyzarray()

            ' xyzlarge is the number of entries, so valid positions run from 0 to xyzlarge - 1.
            xyzlarge = Module1.xyzseries.Length


            extrabit = 0
            ' xyzwin and xyzlose are step codes. Codes 0, 1 and 2 move forward 1, 2 and 3;
            ' codes 3, 4 and 5 move back 1, 2 and 3; 6 stays put; 7 returns to the start. Any
            ' other value leaves the position unchanged.
            extrabit = Module1.xyzwin


            xyzextrabet = 0
            xyzextrabet = Module1.xyzlose

            xyzswitchtrue = 0
            ' template is the unit stake from xyzstart and is fixed for the whole replay. Each
            ' stake is the current multiple times this unit.
            template = (Module1.xyzstart / 100) * Module1.xyzper

            table = New DataTable("XYZ")

            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Multiple", GetType(System.Single))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then
                xyztemp2 = 0
                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)
                        oRow("No.") = Counteri + 1
                        oRow("Multiple") = Module1.xyzseries(xyzswitchtrue)
                        ' Example: a unit of 10 and a multiple of 3 give 30 before minmax and
                        ' setstake.
                        xyztemp2 = Module1.xyzseries(xyzswitchtrue) * template

                        xyztemp2 = Module1.minmax(xyztemp2)
                        xyztemp2 = Module1.setstake(xyztemp2, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then

                            profittemp = (Module1.exceloddsarray(Counteri) * xyztemp2) - xyztemp2
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            Module1.xyzstakearray(Counteri) = xyztemp2


                            If extrabit = 0 Then
                                ' Example with xyzwin 1 in a five-entry series: a win at position
                                ' 2 moves to 4, and a further win would reach 6 and wrap to 0.
                                xyzswitchtrue = xyzswitchtrue + 1
                            ElseIf extrabit = 1 Then
                                xyzswitchtrue = xyzswitchtrue + 2
                            ElseIf extrabit = 2 Then
                                xyzswitchtrue = xyzswitchtrue + 3
                            ElseIf extrabit = 3 Then
                                xyzswitchtrue = xyzswitchtrue - 1
                            ElseIf extrabit = 4 Then
                                xyzswitchtrue = xyzswitchtrue - 2
                            ElseIf extrabit = 5 Then
                                xyzswitchtrue = xyzswitchtrue - 3
                            ElseIf extrabit = 6 Then
                                xyzswitchtrue = xyzswitchtrue
                            ElseIf extrabit = 7 Then
                                xyzswitchtrue = 0
                            End If


                            ' Stepping back past the start stops at 0. Stepping past the end
                            ' also wraps to 0, rather than staying on the last multiple.
                            If xyzswitchtrue < 0 Then
                                xyzswitchtrue = 0

                            End If
                            If xyzswitchtrue >= xyzlarge Then
                                xyzswitchtrue = 0
                            End If

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = xyztemp2 * -1

                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.xyzstakearray(Counteri) = xyztemp2
                                If xyzextrabet = 0 Then
                                    xyzswitchtrue = xyzswitchtrue + 1
                                ElseIf xyzextrabet = 1 Then
                                    xyzswitchtrue = xyzswitchtrue + 2
                                ElseIf xyzextrabet = 2 Then
                                    xyzswitchtrue = xyzswitchtrue + 3
                                ElseIf xyzextrabet = 3 Then
                                    xyzswitchtrue = xyzswitchtrue - 1
                                ElseIf xyzextrabet = 4 Then
                                    xyzswitchtrue = xyzswitchtrue - 2
                                ElseIf xyzextrabet = 5 Then
                                    xyzswitchtrue = xyzswitchtrue - 3
                                ElseIf xyzextrabet = 6 Then
                                    xyzswitchtrue = xyzswitchtrue
                                ElseIf xyzextrabet = 7 Then
                                    xyzswitchtrue = 0
                                End If

                                If xyzswitchtrue < 0 Then
                                    xyzswitchtrue = 0

                                End If
                                If xyzswitchtrue >= xyzlarge Then
                                    xyzswitchtrue = 0
                                End If
                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = (Module1.exceloddsarray(Counteri) * xyztemp2) - xyztemp2
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    Module1.xyzstakearray(Counteri) = xyztemp2

                                    If extrabit = 0 Then
                                        xyzswitchtrue = xyzswitchtrue + 1
                                    ElseIf extrabit = 1 Then
                                        xyzswitchtrue = xyzswitchtrue + 2
                                    ElseIf extrabit = 2 Then
                                        xyzswitchtrue = xyzswitchtrue + 3
                                    ElseIf extrabit = 3 Then
                                        xyzswitchtrue = xyzswitchtrue - 1
                                    ElseIf extrabit = 4 Then
                                        xyzswitchtrue = xyzswitchtrue - 2
                                    ElseIf extrabit = 5 Then
                                        xyzswitchtrue = xyzswitchtrue - 3
                                    ElseIf extrabit = 6 Then
                                        xyzswitchtrue = xyzswitchtrue
                                    ElseIf extrabit = 7 Then
                                        xyzswitchtrue = 0
                                    End If

                                    If xyzswitchtrue < 0 Then
                                        xyzswitchtrue = 0

                                    End If
                                    If xyzswitchtrue >= xyzlarge Then
                                        xyzswitchtrue = 0
                                    End If
                                Else
                                    profittemp = xyztemp2 * -1

                                    Module1.excelprofitarray(Counteri) = profittemp
                                    Module1.xyzstakearray(Counteri) = xyztemp2
                                    If xyzextrabet = 0 Then
                                        xyzswitchtrue = xyzswitchtrue + 1
                                    ElseIf xyzextrabet = 1 Then
                                        xyzswitchtrue = xyzswitchtrue + 2
                                    ElseIf xyzextrabet = 2 Then
                                        xyzswitchtrue = xyzswitchtrue + 3
                                    ElseIf xyzextrabet = 3 Then
                                        xyzswitchtrue = xyzswitchtrue - 1
                                    ElseIf xyzextrabet = 4 Then
                                        xyzswitchtrue = xyzswitchtrue - 2
                                    ElseIf xyzextrabet = 5 Then
                                        xyzswitchtrue = xyzswitchtrue - 3
                                    ElseIf xyzextrabet = 6 Then
                                        xyzswitchtrue = xyzswitchtrue
                                    ElseIf xyzextrabet = 7 Then
                                        xyzswitchtrue = 0
                                    End If

                                    If xyzswitchtrue < 0 Then
                                        xyzswitchtrue = 0

                                    End If
                                    If xyzswitchtrue >= xyzlarge Then
                                        xyzswitchtrue = 0
                                    End If
                                End If
                            End If

                        End If
                        oRow("Stake") = Module1.xyzstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.xyzprofitarray(Counteri) = Module1.excelprofitarray(Counteri)


                        If Counteri = 0 Then
                            ' The XYZ bank starts from xyzstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.xyzstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.xyzcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                        ' The Catch stops an out-of-range position or spare-slot write from
                        ' ending the replay. The next stake then reads 0.
                        Try
                            ' The preview reads the position left by this row's step, so it uses
                            ' the multiple the next row will stake.
                            Module1.xyznextstake = Module1.xyzseries(xyzswitchtrue) * template
                            Module1.xyznextstake = Module1.minmax(Module1.xyznextstake)
                            Module1.xyzstakearray(Counteri + 1) = Module1.xyznextstake
                        Catch
                            Module1.xyznextstake = 0
                        End Try
                    Else
                        Module1.carrybank(Counteri, Module1.xyzstart, Module1.xyzcumprofitarray)
                    End If 'odds
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.xyznextstake = Module1.xyzstakearray(indexo2)
                Else
                    Module1.xyznextstake = Module1.xyzstakearray(indexo2)
                End If

            Else
                ' The fallback multiplies the unit from the saved settings by xyZ1 instead of
                ' reading the series.
                Module1.xyznextstake = Module1.minmax((My.Settings.xyzstart / 100) * My.Settings.xyzper * My.Settings.xyZ1)

            End If

        End If

        'UP X DOWN Y
        If Not Module1.custombackplans.IndexOf("Up X Down Y") = -1 Then


            ' Up X Down Y stakes a percentage of a base bank times a multiple that moves by set
            ' points after each win and each loss. The base stays at the opening bank unless
            ' inflinkswitch makes it follow the closing bank. There is no odds test, so every row
            ' is staked and booked.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.infiniteprofitarray(indexo)
            ReDim Module1.infinitestakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.infinitecumprofitarray(indexo)

            Dim infinitekind As Single

            Dim infinitebankrunning As Single
            Dim infinitetemp2 As Single

            table = New DataTable("Up X Down Y")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Multiple", GetType(System.Single))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then

                ' infinitekind is the stake multiple. Each win adds or subtracts
                ' infwindopoints, depending on whether infwindo is 1, and each loss does the
                ' same with inflosedopoints and inflosedo. A subtraction that reaches 0 or
                ' below resets it to 1.
                infinitekind = 1
                ' infinitebankrunning starts at infinitestartbank on every replay and is reset
                ' after each row according to the link switch.
                infinitebankrunning = Module1.infinitestartbank
                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)



                    oRow("Odds") = Module1.exceloddsarray(Counteri)

                    oRow("WinLose") = Module1.excelwinarray(Counteri)

                    oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                    oRow("No.") = Counteri + 1
                    ' Multiple shows the multiple used for this row's stake, before the result
                    ' moves it.
                    oRow("Multiple") = infinitekind
                    ' With upxinteger False, Int truncates the percentage stake before the
                    ' multiple is applied; with it True, twodec is used. Example: a bank of
                    ' 1050 at 2% gives 21, and multiple 3 makes 63. A result under 1 is raised
                    ' to 1.
                    If Module1.upxinteger = False Then


                        infinitetemp2 = Int(infinitebankrunning / 100 * Module1.infinitepercent) * infinitekind
                    Else
                        infinitetemp2 = twodec(infinitebankrunning / 100 * Module1.infinitepercent) * infinitekind

                    End If
                    If infinitetemp2 < 1 Then
                        infinitetemp2 = 1
                    End If


                    infinitetemp2 = Module1.minmax(infinitetemp2)
                    infinitetemp2 = Module1.setstake(infinitetemp2, Module1.excelhorsearray(Counteri))
                    winlosestring.wtemp = Module1.excelwinarray(Counteri)
                    winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                    If Counteri = 0 And winlosestring.wtemp = "1" Then

                        profittemp = (Module1.exceloddsarray(Counteri) * infinitetemp2) - infinitetemp2
                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Module1.infinitestakearray(Counteri) = infinitetemp2

                        If Module1.infwindo = 1 Then
                            ' Example: with infwindo 1 and infwindopoints 2, a win moves the
                            ' multiple from 1 to 3. With any other infwindo the win subtracts 2
                            ' instead, reaching -1, and the multiple is reset to 1.
                            infinitekind = infinitekind + Module1.infwindopoints
                        Else
                            infinitekind = infinitekind - Module1.infwindopoints
                            If infinitekind <= 0 Then
                                infinitekind = 1
                            End If
                        End If

                    Else
                        If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                            profittemp = infinitetemp2 * -1
                            Module1.excelprofitarray(Counteri) = profittemp
                            Module1.infinitestakearray(Counteri) = infinitetemp2

                            If Module1.inflosedo = 1 Then
                                ' Losses follow the same rule with inflosedo and inflosedopoints:
                                ' a value of 1 adds the points, and anything else subtracts them.
                                infinitekind = infinitekind + Module1.inflosedopoints
                            Else
                                infinitekind = infinitekind - Module1.inflosedopoints
                                If infinitekind <= 0 Then
                                    infinitekind = 1
                                End If
                            End If
                        Else
                            If winlosestring.wtemp = "1" Then
                                profittemp = (Module1.exceloddsarray(Counteri) * infinitetemp2) - infinitetemp2
                                Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Module1.infinitestakearray(Counteri) = infinitetemp2

                                If Module1.infwindo = 1 Then
                                    infinitekind = infinitekind + Module1.infwindopoints
                                Else
                                    infinitekind = infinitekind - Module1.infwindopoints
                                    If infinitekind <= 0 Then
                                        infinitekind = 1
                                    End If
                                End If
                            Else
                                profittemp = infinitetemp2 * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.infinitestakearray(Counteri) = infinitetemp2
                                If Module1.inflosedo = 1 Then
                                    infinitekind = infinitekind + Module1.inflosedopoints
                                Else
                                    infinitekind = infinitekind - Module1.inflosedopoints
                                    If infinitekind <= 0 Then
                                        infinitekind = 1
                                    End If
                                End If
                            End If
                        End If

                    End If
                    oRow("Stake") = Module1.infinitestakearray(Counteri)
                    oRow("Profit") = Module1.excelprofitarray(Counteri)
                    Module1.infiniteprofitarray(Counteri) = Module1.excelprofitarray(Counteri)


                    If Counteri = 0 Then
                        ' The Up X Down Y bank starts from infinitestartbank.
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.infinitestartbank
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    Else
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    End If

                    Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                    oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                    Module1.infinitecumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    ' With inflinkswitch set, the base bank follows the closing bank.
                    ' Otherwise it stays at infinitestartbank.
                    If Module1.inflinkswitch = True Then
                        infinitebankrunning = Module1.infinitecumprofitarray(Counteri)

                    Else
                        infinitebankrunning = Module1.infinitestartbank

                    End If
                    Try
                        If Module1.inflinkswitch = True Then
                            If Module1.upxinteger = False Then
                                ' In linked mode the preview uses the refreshed base, so it equals
                                ' the next row's stake before that row's setstake.
                                Module1.infinitenextstake = Int(infinitebankrunning / 100 * Module1.infinitepercent) * infinitekind

                            Else
                                Module1.infinitenextstake = twodec(infinitebankrunning / 100 * Module1.infinitepercent) * infinitekind
                            End If

                            If Module1.infinitenextstake < 1 Then
                                Module1.infinitenextstake = 1
                            End If

                            Module1.infinitenextstake = Module1.minmax(Module1.infinitenextstake)
                            Module1.infinitestakearray(Counteri + 1) = Module1.infinitenextstake
                        Else
                            If Module1.upxinteger = False Then
                                ' The unlinked preview goes to minmax without the raise to 1 that
                                ' the linked branch and the top of the loop apply.
                                Module1.infinitenextstake = Int(Module1.infinitestartbank / 100 * Module1.infinitepercent) * infinitekind

                            Else
                                Module1.infinitenextstake = twodec(Module1.infinitestartbank / 100 * Module1.infinitepercent) * infinitekind
                            End If

                            Module1.infinitenextstake = Module1.minmax(Module1.infinitenextstake)
                            Module1.infinitestakearray(Counteri + 1) = Module1.infinitenextstake

                        End If

                    Catch
                        Module1.infinitenextstake = 0
                    End Try
                Next Counteri

            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.infinitenextstake = Module1.infinitestakearray(indexo2)
                Else
                    Module1.infinitenextstake = Module1.infinitestakearray(indexo2)
                End If

            Else
                If Module1.upxinteger = False Then
                    ' The fallback stakes one multiple of the opening bank percentage, truncated
                    ' with Int unless upxinteger is set, then passed through minmax.
                    Module1.infinitenextstake = Module1.minmax(Int(Module1.infinitestartbank / 100 * Module1.infinitepercent))
                Else
                    Module1.infinitenextstake = Module1.minmax(twodec(Module1.infinitestartbank / 100 * Module1.infinitepercent))
                End If

            End If

        End If

        ' LP 28 MODE
        If Not Module1.custombackplans.IndexOf("LP 28") = -1 Then


            ' LP 28 stakes a percentage of a base bank times a multiple from a fixed 28-step
            ' ladder. A win returns to the bottom of the ladder and a loss climbs one step. There
            ' is no odds test in this loop, so every row is staked and booked.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.lp28profitarray(indexo)
            ReDim Module1.lp28stakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.lp28cumprofitarray(indexo)


            Dim unitstake As Single
            Dim lp28multi As Single
            Dim lp28level As Integer
            Dim lp28stakerunning As Single


            table = New DataTable("LP 28")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Multiple", GetType(System.Single))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then
                lp28multi = 1
                ' unitstake holds the base bank the percentage is taken of, not a stake. It starts
                ' at lp28startbank.
                unitstake = Module1.lp28startbank
                ' This is the 28-step multiplier ladder. lp28level indexes it from 0 to 27.
                Dim lp28series(27) As Integer


                lp28series(0) = 1
                lp28series(1) = 1
                lp28series(2) = 1
                lp28series(3) = 1
                lp28series(4) = 1
                lp28series(5) = 1
                lp28series(6) = 1
                lp28series(7) = 1
                lp28series(8) = 1
                lp28series(9) = 1
                lp28series(10) = 2
                lp28series(11) = 2
                lp28series(12) = 2
                lp28series(13) = 2
                lp28series(14) = 2
                lp28series(15) = 2
                lp28series(16) = 3
                lp28series(17) = 3
                lp28series(18) = 3
                lp28series(19) = 3
                lp28series(20) = 4
                lp28series(21) = 4
                lp28series(22) = 4
                lp28series(23) = 5
                lp28series(24) = 5
                lp28series(25) = 6
                lp28series(26) = 6
                lp28series(27) = 7


                lp28level = 0
                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)
                    oRow("Odds") = Module1.exceloddsarray(Counteri)

                    oRow("WinLose") = Module1.excelwinarray(Counteri)

                    oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                    oRow("No.") = Counteri + 1

                    ' Multiple shows the ladder value for this row's level, before the result
                    ' moves it.
                    oRow("Multiple") = lp28series(lp28level)


                    ' Example: a bank of 500, lp28percent 1 and ladder value 3 give 15.
                    lp28stakerunning = ((unitstake) / 100) * Module1.lp28percent * lp28series(lp28level)

                    lp28stakerunning = Module1.minmax(lp28stakerunning)
                    lp28stakerunning = Module1.setstake(lp28stakerunning, Module1.excelhorsearray(Counteri))

                    winlosestring.wtemp = Module1.excelwinarray(Counteri)
                    winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                    ' A win returns to the start of the ladder. A loss moves one step up and
                    ' wraps to 0 after the 28th step.
                    If Counteri = 0 And winlosestring.wtemp = "1" Then
                        profittemp = (Module1.exceloddsarray(Counteri) * lp28stakerunning) - lp28stakerunning
                        Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                        Module1.lp28stakearray(Counteri) = lp28stakerunning
                        lp28level = 0

                    Else
                        If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                            profittemp = lp28stakerunning * -1
                            Module1.excelprofitarray(Counteri) = profittemp
                            Module1.lp28stakearray(Counteri) = lp28stakerunning

                            ' Example: after ten losses in a row the level is 10 and the multiple
                            ' rises from 1 to 2. After 27 losses it is 7.
                            lp28level = lp28level + 1
                            If lp28level = 28 Then
                                lp28level = 0
                            End If


                        Else
                            If winlosestring.wtemp = "1" Then
                                profittemp = (Module1.exceloddsarray(Counteri) * lp28stakerunning) - lp28stakerunning
                                Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                Module1.lp28stakearray(Counteri) = lp28stakerunning
                                lp28level = 0

                            Else
                                profittemp = lp28stakerunning * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                Module1.lp28stakearray(Counteri) = lp28stakerunning

                                lp28level = lp28level + 1
                                If lp28level = 28 Then
                                    lp28level = 0
                                End If

                            End If
                        End If

                    End If
                    oRow("Stake") = Module1.lp28stakearray(Counteri)
                    oRow("Profit") = Module1.excelprofitarray(Counteri)
                    Module1.lp28profitarray(Counteri) = Module1.excelprofitarray(Counteri)


                    If Counteri = 0 Then
                        ' The LP 28 bank starts from lp28startbank.
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.lp28startbank
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    Else
                        Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                        Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                    End If

                    Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                    oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                    Module1.lp28cumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    ' With lp28linkswitch set, the base follows the closing bank. Otherwise it
                    ' stays at lp28startbank.
                    If Module1.lp28linkswitch = True Then
                        unitstake = Module1.lp28cumprofitarray(Counteri)

                    Else
                        unitstake = Module1.lp28startbank

                    End If
                    Try
                        If Module1.lp28linkswitch = True Then

                            Module1.lp28nextstake = ((unitstake) / 100) * Module1.lp28percent * lp28series(lp28level)


                            Module1.lp28nextstake = Module1.minmax(Module1.lp28nextstake)
                            Module1.lp28stakearray(Counteri + 1) = Module1.lp28nextstake
                        Else

                            Module1.lp28nextstake = (Module1.lp28startbank / 100) * Module1.lp28percent * lp28series(lp28level)

                            Module1.lp28nextstake = Module1.minmax(Module1.lp28nextstake)
                            Module1.lp28stakearray(Counteri + 1) = Module1.lp28nextstake

                        End If

                    Catch
                        Module1.lp28nextstake = 0
                    End Try
                Next Counteri

            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.lp28nextstake = Module1.lp28stakearray(indexo2)
                Else
                    Module1.lp28nextstake = Module1.lp28stakearray(indexo2)
                End If

            Else

                ' The fallback uses the first multiple, 1, and reads lp28startbank and lp28percent
                ' from Module1.
                Module1.lp28nextstake = Module1.minmax((Module1.lp28startbank / 100) * Module1.lp28percent)


            End If

        End If

        ' Recover Mode
        If Not Module1.custombackplans.IndexOf("Recovery") = -1 Then


            ' Recovery stakes a base percentage until a loss opens a deficit. While the deficit is
            ' open it stakes a share of it, with the base stake on top when recinitialstake is
            ' set. A set number of recovery wins, or a win with no open series, clears the
            ' deficit, and reccycle losses abandon it. Commission can be added to recovery stakes,
            ' and rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.recprofitarray(indexo)
            ReDim Module1.recstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.reccumprofitarray(indexo)

            table = New DataTable("Recovery")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Series Defecit", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))

            If k = 1 Then
                ' Recovery state: rectotalrun is the series deficit, 0 or below. recoverylines
                ' counts the losses in the open series. runningnumbers counts the wins made
                ' while recovering. seekstart is the first stake of the replay.
                Dim rectotalrun As Single
                Dim negrunningcounter As Single
                Dim seekstart As Single
                Dim recoveryprocentage As Single
                Dim recoverylines As Integer
                Dim runningnumbers As Integer
                ' amountstartcash is the percentage of the deficit to recover, and reccycles the
                ' number of bets it is spread over.
                Dim amountstartcash As Single
                ' compound and firststakebet copy reccom and recinitialstake, and they stay fixed
                ' for the whole replay.
                Dim compound As Boolean
                Dim firststakebet As Boolean
                Dim todivide As Single
                Dim recovertotal As Single
                Dim reccycles As Integer
                ' recstart is a local copy, so the reclink update below does not change
                ' Module1.recstart. carrybank still receives Module1.recstart.
                Dim recstart As Single
                Dim negcount As Single
                Dim negtemplast As Single
                Dim comtodivide As Single



                reccycles = Module1.recbets

                recstart = Module1.recstart
                recoveryprocentage = Module1.recpercent
                recoverylines = 0
                amountstartcash = Module1.recamount
                rectotalrun = 0
                negrunningcounter = 0
                runningnumbers = 0
                compound = Module1.reccom
                firststakebet = Module1.recinitialstake
                seekstart = 0
                negcount = 0

                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1
                        If Counteri = 0 Then


                            ' Base stake: recstart 1000 at recpercent 1 gives 10.
                            recovertotal = (recstart / 100) * recoveryprocentage
                            seekstart = recovertotal

                        Else

                            ' recoverylines of 0 means no open series, so the base stake applies
                            ' and seekstart is refreshed.
                            If recoverylines = 0 Then
                                recovertotal = (recstart / 100) * recoveryprocentage
                                seekstart = recovertotal

                            Else
                                ' During recovery the stake holds steady while runningnumbers
                                ' is non-zero. It is only recalculated on the bet after a
                                ' loss.
                                If runningnumbers <> 0 Then
                                    recovertotal = recovertotal
                                Else
                                    ' The deficit is spread over recbets bets as recamount
                                    ' percent. A deficit of -60 with recamount 100 and recbets
                                    ' 3 gives 20. recinitialstake adds the base stake on top.
                                    recovertotal = (rectotalrun * -1) / 100 * amountstartcash / reccycles
                                    If firststakebet = True Then
                                        recovertotal = recovertotal + seekstart
                                    End If
                                    If compound = True Then
                                        If Module1.comswitch = True Then

                                            ' Commission gross-up adds com percent of the stake
                                            ' plus com percent of that amount. A stake of 20 at
                                            ' com 5 gains 1.05, giving 21.05.
                                            todivide = recovertotal / 100 * Module1.com
                                            todivide = todivide + (todivide / 100 * Module1.com)
                                            recovertotal = recovertotal + todivide


                                        Else


                                        End If
                                    End If


                                End If
                            End If

                        End If

                        recovertotal = Module1.minmax(recovertotal)
                        recovertotal = Module1.setstake(recovertotal, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * recovertotal - recovertotal
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            recoverylines = 0
                            runningnumbers = 0
                            rectotalrun = 0
                            negrunningcounter = 0

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = recovertotal * -1

                                ' The stored loss is rounded with decplace, while the deficit adds
                                ' the unrounded profittemp.
                                Module1.excelprofitarray(Counteri) = decplace(profittemp)
                                negcount = Module1.excelprofitarray(Counteri) * -1
                                rectotalrun = rectotalrun + profittemp
                                negrunningcounter = rectotalrun + profittemp
                                recoverylines = recoverylines + 1
                                runningnumbers = 0


                                ' Reaching reccycle losses on the first row abandons the
                                ' series and clears the deficit.
                                If recoverylines = Module1.reccycle Then
                                    recoverylines = 0
                                    runningnumbers = 0
                                    rectotalrun = 0
                                End If

                            Else
                                If winlosestring.wtemp = "1" Then


                                    profittemp = (Module1.exceloddsarray(Counteri) * recovertotal) - recovertotal
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    ' A win during recovery reduces the deficit by the stake,
                                    ' less the base part when recinitialstake is on.
                                    If firststakebet = True And recoverylines <> 0 Then
                                        ' Example: a stake of 30, made of a recovery share of 20
                                        ' plus a base of 10, wins and moves a deficit of -60 to
                                        ' -40.
                                        rectotalrun = rectotalrun + recovertotal - seekstart

                                    Else

                                        rectotalrun = rectotalrun + recovertotal


                                    End If

                                    ' After recbets wins in recovery, or after a win with no
                                    ' open series, all counters clear and the base stake
                                    ' applies again.
                                    If recoverylines <> 0 Then
                                        ' Example with recbets 3: the first two recovery wins
                                        ' raise runningnumbers to 1 and 2, and the third clears
                                        ' the series.
                                        If runningnumbers + 1 < Module1.recbets Then
                                            runningnumbers = runningnumbers + 1
                                            recoverylines = recoverylines
                                        Else
                                            rectotalrun = 0
                                            negrunningcounter = 0
                                            runningnumbers = 0
                                            recoverylines = 0
                                        End If
                                    Else
                                        negrunningcounter = 0
                                        rectotalrun = 0
                                        runningnumbers = 0
                                        recoverylines = 0

                                    End If

                                Else


                                    profittemp = recovertotal * -1

                                    Module1.excelprofitarray(Counteri) = decplace(profittemp)
                                    negcount = Module1.excelprofitarray(Counteri) * -1
                                    rectotalrun = rectotalrun + profittemp
                                    negrunningcounter = rectotalrun + profittemp
                                    recoverylines = recoverylines + 1
                                    runningnumbers = 0


                                    ' On later rows too, reaching reccycle losses abandons
                                    ' the series.
                                    If recoverylines = Module1.reccycle Then
                                        recoverylines = 0
                                        runningnumbers = 0
                                        rectotalrun = 0
                                    End If

                                End If
                            End If

                        End If

                        negtemplast = rectotalrun
                        negtemplast = Math.Round(negtemplast, Module1.decimalplacevalue)
                        ' Series Defecit shows the deficit after this row, rounded to
                        ' decimalplacevalue places.
                        oRow("Series Defecit") = negtemplast
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.recprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        ' The stake is recorded after the result branches, which do not write it
                        ' themselves, and it replaces the preview in this slot.
                        Module1.recstakearray(Counteri) = recovertotal
                        oRow("Stake") = Module1.recstakearray(Counteri)
                        If Counteri = 0 Then
                            ' The Recovery bank starts from recstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.recstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))

                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.reccumprofitarray(Counteri) = Module1.excelcumarray(Counteri)


                        ' recstart moves to the closing bank only when reclink is set and only
                        ' between series, so the base stake stays fixed for the length of a
                        ' series.
                        If runningnumbers = 0 And recoverylines = 0 Then

                            If Module1.reclink = True Then
                                ' Example with reclink: a series that closes with the bank at 1080
                                ' makes the next base stake 10.8 at recpercent 1.
                                recstart = Module1.reccumprofitarray(Counteri)
                            Else
                                recstart = recstart
                            End If
                        End If
                    Else
                        Module1.carrybank(Counteri, Module1.recstart, Module1.reccumprofitarray)
                    End If 'odds


                    ' The preview repeats the stake rule from the top of the loop, using this
                    ' row's state.
                    If recoverylines = 0 Then
                        Module1.recnextstake = (recstart / 100) * recoveryprocentage


                    Else
                        If runningnumbers <> 0 Then
                            Module1.recnextstake = recovertotal
                        Else
                            Module1.recnextstake = (rectotalrun * -1) / 100 * amountstartcash / reccycles
                            If firststakebet = True Then
                                Module1.recnextstake = Module1.recnextstake + seekstart
                            End If
                            If compound = True Then


                                If Module1.comswitch = True Then
                                    comtodivide = Module1.recnextstake / 100 * Module1.com
                                    comtodivide = comtodivide + (comtodivide / 100 * Module1.com)
                                    Module1.recnextstake = Module1.recnextstake + comtodivide
                                Else

                                End If


                            End If

                        End If
                    End If
                    ' The preview goes through minmax but not through setstake.
                    Module1.recnextstake = Module1.minmax(Module1.recnextstake)

                    Module1.recstakearray(Counteri + 1) = Module1.recnextstake
                Next
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.recnextstake = Module1.recstakearray(indexo2)
                Else
                    Module1.recnextstake = Module1.recstakearray(indexo2)
                End If

            Else
                Module1.recnextstake = Module1.minmax((My.Settings.recstart / 100) * My.Settings.recpercent)

            End If

        End If


        ' SAW mode
        If Not Module1.custombackplans.IndexOf("SAW") = -1 Then

            ' SAW sizes each stake so that a win at the row's odds earns the current target.
            ' Losses push the target up until a win closes the series, or sawstoploss losses
            ' abandon it. Commission can be added, and with sawlink each new series takes its
            ' target from the bank. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.sawprofitarray(indexo)
            ReDim Module1.sawstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.sawcumprofitarray(indexo)

            Dim totalproffy As Single
            Dim firstprofit As Single
            ' runningproffy is the total lost in the current series, as a positive figure.
            Dim runningproffy As Single
            ' firstrun counts the losses in the current series.
            Dim firstrun As Integer
            Dim comtodivide As Single

            firstprofit = 0.0
            runningproffy = 0.0
            totalproffy = 0.0
            firstrun = 0

            table = New DataTable("SAW")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            table.Columns.Add("Series Def.", GetType(System.Single))

            If k = 1 Then
                For Counteri = 0 To UBound(Module1.excelwinarray)

                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then
                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1


                        If Counteri = 0 Then

                            ' SAW target profit is sawtarget percent of sawstart, rounded to 2
                            ' places, and the stake is target / (odds - 1). Example: a target
                            ' of 5 at odds 3 stakes 2.5.
                            firstprofit = Math.Round((Module1.sawstart / 100) * Module1.sawtarget, 2)
                            ' totalproffy is the profit the stake must win. On the first row it
                            ' equals the series' first target.
                            totalproffy = firstprofit
                            tempnext = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri) - 1))

                        Else
                            ' firstrun counts the losses in the current series. At 0, a new
                            ' target is set, taken from the previous row's bank when sawlink
                            ' is on. Otherwise the target is the losses so far plus the
                            ' series' first target, so one win recovers both. Example: a first
                            ' target of 5 and losses of 2.5 and 5 give 12.5, which at odds 3.5
                            ' needs a stake of 5.
                            If Module1.sawlink = True Then
                                If firstrun = 0 Then
                                    ' With sawlink, the new target is sawtarget percent of the
                                    ' previous row's closing bank, rounded to 2 places.
                                    totalproffy = Math.Round((Module1.sawcumprofitarray(Counteri - 1) / 100) * Module1.sawtarget, 2)
                                    tempnext = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri) - 1))
                                    firstprofit = totalproffy
                                Else

                                    totalproffy = runningproffy + firstprofit
                                    tempnext = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri) - 1))

                                End If
                            Else
                                If firstrun = 0 Then
                                    totalproffy = Math.Round((Module1.sawstart / 100) * Module1.sawtarget, 2)
                                    tempnext = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri) - 1))
                                    firstprofit = totalproffy
                                Else


                                    totalproffy = runningproffy + firstprofit
                                    tempnext = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri) - 1))
                                End If
                            End If

                        End If

                        ' This is the same commission gross-up as in Recovery, followed by
                        ' rounding with decplace.
                        If Module1.sawreccom = True Then
                            If Module1.comswitch = True Then

                                comtodivide = tempnext / 100 * Module1.com
                                comtodivide = comtodivide + (comtodivide / 100 * Module1.com)
                                tempnext = tempnext + comtodivide
                                tempnext = decplace(tempnext)
                            Else

                            End If
                        Else

                        End If

                        tempnext = Module1.setstake(tempnext, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)


                        If Counteri = 0 And winlosestring.wtemp = "1" Then

                            Module1.sawstakearray(Counteri) = tempnext
                            profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            runningproffy = 0
                            firstrun = 0
                            oRow("Series Def.") = decplace(runningproffy)

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                Module1.sawstakearray(Counteri) = tempnext
                                profittemp = tempnext * -1
                                Module1.excelprofitarray(Counteri) = profittemp
                                firstrun = firstrun + 1
                                ' Subtracting the negative profittemp adds the lost stake, so a
                                ' loss of 2.5 raises runningproffy from 0 to 2.5.
                                runningproffy = runningproffy - profittemp
                                oRow("Series Def.") = runningproffy


                            Else
                                If winlosestring.wtemp = "1" Then
                                    Module1.sawstakearray(Counteri) = decplace(tempnext)
                                    profittemp = Module1.exceloddsarray(Counteri) * tempnext - tempnext
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    runningproffy = 0
                                    firstrun = 0
                                    oRow("Series Def.") = decplace(runningproffy)


                                Else
                                    Module1.sawstakearray(Counteri) = tempnext
                                    profittemp = tempnext * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    firstrun = firstrun + 1
                                    runningproffy = runningproffy - profittemp
                                    oRow("Series Def.") = decplace(runningproffy)
                                End If
                            End If

                        End If
                        ' After sawstoploss losses in a row, the series is abandoned and its
                        ' losses are dropped from the next target.
                        If firstrun >= Module1.sawstoploss Then
                            ' Example with sawstoploss 3: the third loss in a row clears the count
                            ' and the losses, so the next row sets a fresh target.
                            firstrun = 0
                            runningproffy = 0
                        End If

                        ' An empty result also equals Nothing here, so rows with a blank
                        ' result skip the preview.
                        If Not Module1.excelwinarray(Counteri) = Nothing Then

                            Try
                                If Counteri + 1 = Module1.exceloddsarray.Length Then
                                    Module1.sawnextstake = 0
                                Else
                                    If Module1.sawlink = True Then
                                        If firstrun = 0 Then
                                            totalproffy = Math.Round((Module1.sawcumprofitarray(Counteri - 1) / 100) * Module1.sawtarget, 2)
                                            Module1.sawnextstake = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri + 1) - 1))
                                        Else

                                            totalproffy = runningproffy + firstprofit
                                            Module1.sawnextstake = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri + 1) - 1))

                                        End If
                                    Else
                                        If firstrun = 0 Then
                                            totalproffy = Math.Round((Module1.sawstart / 100) * Module1.sawtarget, 2)
                                            Module1.sawnextstake = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri + 1) - 1))
                                        Else

                                            totalproffy = runningproffy + firstprofit
                                            Module1.sawnextstake = Module1.minmax(totalproffy / (Module1.exceloddsarray(Counteri + 1) - 1))
                                        End If
                                    End If

                                    Module1.sawstakearray(Counteri + 1) = Module1.sawnextstake
                                End If
                            Catch
                                ' Any exception while working out the preview leaves sawnextstake
                                ' at 0 and the next slot unchanged.
                                Module1.sawnextstake = 0
                            End Try
                        End If
                        oRow("Stake") = Module1.sawstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.sawprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The SAW bank starts from sawstart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.sawstart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.sawcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                    Else
                        Module1.carrybank(Counteri, Module1.sawstart, Module1.sawcumprofitarray)
                    End If
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.sawnextstake = Module1.sawstakearray(indexo2)
                Else
                    Module1.sawnextstake = -10
                End If

            Else
                Module1.sawnextstake = -10

            End If

        End If

        ' Rolling Doubles stakes two equal first legs from a bank percentage and, after a win,
        ' rolls part of that win's return into the next bet. The table also shows the rolled
        ' return for each row. With rolllink the base can follow the bank, and rows with zero odds
        ' are skipped.
        If Not Module1.custombackplans.IndexOf("Rolling Doubles") = -1 Then
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.rollprofitarray(indexo)
            ' rollstakearray2 is a local Object array that holds each row's rounded first-leg
            ' return for the 1st Leg Ret. column.
            Dim rollstakearray2(indexo) As Object
            ReDim Module1.rollstakearray(indexo)
            Dim roll2profit(indexo) As Object
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.rollcumprofitarray(indexo)
            ReDim Module1.rollstakesarray2(indexo)

            Dim temp3 As Single
            Dim temp2 As Single
            Dim temp1 As Single
            Dim firstlegbet As Single
            Dim firstlegbetlast As Single
            Dim secondlegbet2 As Single
            Dim roll2total As Single
            ' resultfirstlink records whether the last replayed row won, and firstlegreturn what
            ' its first leg returned.
            Dim resultfirstlink As Boolean
            Dim bankrunning2 As Single
            Dim firstlegreturn As Single
            table = New DataTable("Rolling Doubles")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("1st Leg Ret.", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))


            If k = 1 Then
                For Counteri = 0 To UBound(Module1.excelwinarray)


                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1


                        If Counteri = 0 Then
                            ' Rolling Doubles splits the bank percentage into two equal first
                            ' legs. After a win, the winning leg's return is added as a second
                            ' leg. Example: rollbank 1000 at rollper 2 gives 20, so the legs
                            ' are 10 each; a win at 3.0 returns 30, making the next stake 50.
                            bankrunning2 = (Module1.rollbank / 100 * Module1.rollper)
                            firstlegbet = Math.Round((bankrunning2 / 2), 2)
                            firstlegbetlast = Math.Round((bankrunning2 / 2), 2)
                            secondlegbet2 = 0


                        Else

                            ' On later rows the first legs come from bankrunning2, and a second
                            ' leg is added only after a win.
                            If resultfirstlink = True Then
                                firstlegbet = Math.Round((bankrunning2 / 2), 2)
                                firstlegbetlast = Math.Round((bankrunning2 / 2), 2)
                                secondlegbet2 = Math.Round(firstlegreturn, 2)
                            Else


                                firstlegbet = Math.Round((bankrunning2 / 2), 2)
                                firstlegbetlast = Math.Round((bankrunning2 / 2), 2)
                                secondlegbet2 = 0

                            End If

                        End If


                        roll2total = firstlegbet + firstlegbetlast + secondlegbet2
                        ' rollstakesarray2 keeps only the two first legs, without the
                        ' rolled-on return.
                        Module1.rollstakesarray2(Counteri) = firstlegbet + firstlegbetlast
                        roll2total = Module1.minmax(roll2total)
                        roll2total = Module1.setstake(roll2total, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            Module1.rollstakearray(Counteri) = roll2total
                            roll2profit(Counteri) = firstlegbetlast
                            ' Example: a total stake of 50 at odds 3 gives a raw profit of 100,
                            ' while the rolled return is firstlegbetlast 10 times 3, which is 30.
                            profittemp = (Module1.exceloddsarray(Counteri) * roll2total) - roll2total

                            ' Only firstlegbetlast counts towards the rolled return. The
                            ' profit itself is worked out on the whole roll2total.
                            firstlegreturn = firstlegbetlast * Module1.exceloddsarray(Counteri)
                            rollstakearray2(Counteri) = Math.Round(firstlegreturn, 2)

                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            resultfirstlink = True
                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                Module1.rollstakearray(Counteri) = roll2total
                                roll2profit(Counteri) = firstlegbetlast

                                firstlegreturn = 0
                                rollstakearray2(Counteri) = Math.Round(firstlegreturn, 2)

                                profittemp = roll2total * -1
                                Module1.excelprofitarray(Counteri) = profittemp

                                resultfirstlink = False
                            Else
                                If winlosestring.wtemp = "1" Then
                                    Module1.rollstakearray(Counteri) = decplace(roll2total)
                                    roll2profit(Counteri) = firstlegbetlast

                                    firstlegreturn = firstlegbetlast * Module1.exceloddsarray(Counteri)
                                    rollstakearray2(Counteri) = Math.Round(firstlegreturn, 2)
                                    profittemp = (Module1.exceloddsarray(Counteri) * roll2total) - roll2total
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    resultfirstlink = True
                                Else
                                    Module1.rollstakearray(Counteri) = roll2total
                                    roll2profit(Counteri) = firstlegbetlast

                                    firstlegreturn = 0
                                    rollstakearray2(Counteri) = Math.Round(firstlegreturn, 2)

                                    profittemp = roll2total * -1
                                    Module1.excelprofitarray(Counteri) = profittemp

                                    resultfirstlink = False
                                End If
                            End If

                        End If
                        ' 1st Leg Ret. shows the rounded return from this row, and 0 after a loss.
                        oRow("1st Leg Ret.") = rollstakearray2(Counteri)
                        oRow("Stake") = Module1.rollstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.rollprofitarray(Counteri) = Module1.excelprofitarray(Counteri)

                        If Counteri = 0 Then
                            ' The Rolling Doubles bank starts from rollbank.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.rollbank
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        End If

                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.rollcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)

                        ' With rolllink set, the base is refreshed from the closing bank after
                        ' a loss. After a win it keeps the old base, so the rolled double is
                        ' sized as before.
                        If Module1.rolllink = True Then
                            If resultfirstlink = True Then
                                bankrunning2 = bankrunning2
                            Else
                                ' Example: after a loss with the bank at 980 and rollper 2, the
                                ' base becomes 19.6, so each first leg is 9.8.
                                bankrunning2 = Module1.rollcumprofitarray(Counteri) / 100 * Module1.rollper
                            End If


                        Else
                            bankrunning2 = bankrunning2
                        End If


                        Try
                            If resultfirstlink = True Then
                                temp1 = bankrunning2 / 2
                                temp2 = bankrunning2 / 2
                                temp3 = firstlegreturn
                                ' The preview adds the unrounded halves and the return, then
                                ' rounds the total to 2 places. It is not passed through minmax.
                                Module1.rollnextstake = temp1 + temp2 + temp3

                                Module1.rollstakearray(Counteri + 1) = Math.Round(Module1.rollnextstake, 2)
                            Else
                                temp1 = bankrunning2 / 2
                                temp2 = bankrunning2 / 2
                                temp3 = 0
                                Module1.rollnextstake = temp1 + temp2 + temp3

                                Module1.rollstakearray(Counteri + 1) = Math.Round(Module1.rollnextstake, 2)

                            End If

                        Catch
                            Module1.rollnextstake = 0
                        End Try

                    Else
                        Module1.carrybank(Counteri, Module1.rollbank, Module1.rollcumprofitarray)
                    End If
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.rollnextstake = Module1.rollstakearray(indexo2)
                Else
                    Module1.rollnextstake = Module1.rollstakearray(indexo2)
                End If

            Else
                Module1.rollnextstake = Module1.minmax((My.Settings.rollbank / 100) * My.Settings.rollper)

            End If

        End If

        'recovery type 2
        If Not Module1.custombackplans.IndexOf("Recovery Type 2") = -1 Then
            ' Recovery Type 2 stakes a base percentage until a loss opens a deficit. After the
            ' first win with a deficit open, the following bet stakes the whole deficit, and
            ' winning it clears the deficit. With rt24 set, the base follows the bank after two
            ' wins in a row. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.rt2profitarray(indexo)
            ReDim Module1.rt2stakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.rt2cumprofitarray(indexo)

            ' Recovery Type 2 state: neglossx is the series deficit, 0 or below. countercheck
            ' counts wins since the deficit opened, and while it is at least 1 the whole
            ' deficit is staked. counter3 counts bets made in recovery. rt2updater counts wins
            ' in a row, and a value of 2 refreshes the base from the bank.
            Dim neglossx As Single
            Dim countercheck As Integer
            Dim countercheck2 As Integer
            Dim counter3 As Integer
            ' running is the base bank used when rt24 is set. It starts at rt21.
            Dim running As Single
            Dim rt2updater As Single
            Dim NewStakecheck As Single


            neglossx = 0.0
            countercheck = 0
            countercheck2 = 0
            counter3 = 0
            running = 0.0
            running = Module1.rt21
            rt2updater = 0


            table = New DataTable("Recovery Type 2")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Series Def.", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))


            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)


                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1

                        If countercheck >= 1 Then
                            ' The whole deficit is staked, so a deficit of -30 gives a stake
                            ' of 30.
                            NewStakecheck = neglossx * -1

                            ' counter3 counts the bets staked on the whole deficit.
                            counter3 = counter3 + 1

                        Else
                            If Module1.rt24 = True Then
                                ' Example: running 1000 and rt22 1 give a base stake of 10.
                                NewStakecheck = running / 100 * Module1.rt22

                            Else
                                NewStakecheck = Module1.rt21 / 100 * Module1.rt22

                            End If

                        End If

                        NewStakecheck = Module1.minmax(NewStakecheck)


                        NewStakecheck = Module1.setstake(NewStakecheck, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            Module1.rt2stakearray(Counteri) = NewStakecheck
                            profittemp = Module1.exceloddsarray(Counteri) * NewStakecheck - NewStakecheck
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                            countercheck = 0
                            neglossx = 0.0
                            counter3 = 0
                            ' A first-row win sets rt2updater to 2, so the running bank is
                            ' refreshed after this row.
                            rt2updater = 2

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                Module1.rt2stakearray(Counteri) = NewStakecheck
                                profittemp = NewStakecheck * -1

                                Module1.excelprofitarray(Counteri) = profittemp

                                ' The deficit is rounded to 2 places at every change.
                                neglossx = Math.Round(neglossx - (NewStakecheck), 2)
                                countercheck = 0
                                rt2updater = 0

                            Else
                                If winlosestring.wtemp = "1" Then
                                    Module1.rt2stakearray(Counteri) = NewStakecheck
                                    profittemp = Module1.exceloddsarray(Counteri) * NewStakecheck - NewStakecheck
                                    ' A win only reduces the deficit by the stake once a
                                    ' recovery bet has been made, that is, once counter3 is
                                    ' non-zero.
                                    If counter3 = 0 Then
                                        neglossx = neglossx
                                    Else
                                        neglossx = Math.Round(neglossx + (NewStakecheck), 2)

                                    End If
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)

                                    ' Example: a loss of 10 leaves the deficit at -10. A base win
                                    ' then leaves it at -10 and sets countercheck to 1. The next
                                    ' bet stakes 10, and if it wins, the deficit reaches 0 and
                                    ' recovery ends.
                                    If neglossx = 0 Then

                                        countercheck = 0
                                        counter3 = 0
                                    Else
                                        countercheck = countercheck + 1

                                    End If
                                    ' countercheck reaching rt23 ends recovery and drops the
                                    ' deficit.
                                    If countercheck = Module1.rt23 Then
                                        ' Example with rt23 2: two wins that leave the deficit
                                        ' open abandon it.
                                        countercheck = 0
                                        counter3 = 0
                                        neglossx = 0.0
                                    Else

                                    End If


                                    ' rt2updater counts wins since the last loss. A loss sets it
                                    ' to 0, and the second win in a row triggers the refresh
                                    ' below.
                                    rt2updater = rt2updater + 1
                                Else


                                    Module1.rt2stakearray(Counteri) = NewStakecheck
                                    profittemp = NewStakecheck * -1
                                    Module1.excelprofitarray(Counteri) = profittemp
                                    neglossx = Math.Round(neglossx - (NewStakecheck), 2)

                                    ' A loss during recovery clears countercheck. The next
                                    ' stake then returns to the base percentage while the
                                    ' deficit keeps growing.
                                    If countercheck >= 1 Then
                                        countercheck = 0
                                        counter3 = counter3 + 1
                                    Else

                                    End If
                                    rt2updater = 0
                                End If
                            End If

                        End If
                        oRow("Stake") = Module1.rt2stakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.rt2profitarray(Counteri) = Module1.excelprofitarray(Counteri)
                        oRow("Series Def.") = neglossx
                        If Counteri = 0 Then
                            ' The Recovery Type 2 bank starts from rt21.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.rt21
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))

                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.rt2cumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                        ' The running bank follows the closing bank only after a first-row win
                        ' or two wins in a row. It is only used for staking when rt24 is set.
                        If rt2updater = 2 Then
                            ' Example: with rt24 set, two wins in a row ending at a bank of 1040
                            ' make the base stake 10.4 at rt22 1.
                            running = Module1.rt2cumprofitarray(Counteri)
                            rt2updater = 0
                        Else
                            running = running
                        End If
                        Try

                            If countercheck >= 1 Then
                                Module1.rt2nextstake = neglossx * -1
                            Else
                                If Module1.rt24 = True Then

                                    Module1.rt2nextstake = running / 100 * Module1.rt22
                                Else
                                    Module1.rt2nextstake = Module1.rt21 / 100 * Module1.rt22

                                End If
                            End If

                            ' The preview is rounded to 2 places. The next row works out its own
                            ' stake through minmax and setstake and overwrites this slot.
                            Module1.rt2stakearray(Counteri + 1) = Math.Round(Module1.rt2nextstake, 2)

                        Catch
                            Module1.rt2nextstake = 0
                        End Try

                    Else
                        Module1.carrybank(Counteri, Module1.rt21, Module1.rt2cumprofitarray)
                    End If 'odds
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.rt2nextstake = Module1.rt2stakearray(indexo2)
                Else
                    Module1.rt2nextstake = Module1.rt2stakearray(indexo2)
                End If

            Else
                Module1.rt2nextstake = Module1.minmax((My.Settings.rt21 / 100) * My.Settings.rt22)

            End If

        End If
        'high torque 2
        If Not Module1.custombackplans.IndexOf("Bookies Bank V2") = -1 Then
            ' Bookies Bank V2 stakes a base percentage plus a part that grows with the loss of the
            ' current series. A series closes on a win or after ht3 losses, and the series base
            ' then moves to the closing bank. bookiev2no simulated losses at bookiev2odds can be
            ' added at the start of each series. Rows with zero odds are skipped.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.htprofitarray(indexo)
            ReDim Module1.htstakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.htcumprofitarray(indexo)

            ' Bookies Bank V2 state: htrunning is the loss of the current losing series.
            ' htcounter1 counts that series' losses. htstartbank is the bank at the start of
            ' the series, used when ht4 is set.
            Dim htcounter1 As Integer
            Dim htrunning As Single
            Dim htstartbank As Single
            Dim htprofitstore As Single
            ' htminstake is the stake for the row.
            Dim htminstake As Single


            ' htstartbank starts at ht1, and each closed series moves it to the closing bank.
            htstartbank = Module1.ht1
            htcounter1 = 0

            table = New DataTable("Bookies Bank V2")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("Series Loss", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then

                For Counteri = 0 To UBound(Module1.excelwinarray)


                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1

                        If Counteri = 0 Then

                            ' The first row always uses the base stake. Simulated losses only
                            ' start from the second row.
                            htminstake = (Module1.ht1 / 100) * Module1.ht2
                        Else
                            ' At the start of a series, if bookiev2no is set, the code
                            ' simulates bookiev2no losing bets at bookiev2odds, each adding
                            ' its stake to the series loss. The first real stake therefore
                            ' already includes recovery of those simulated losses. The loop
                            ' variable is the method-level counteri2.
                            If htcounter1 = 0 And Not Module1.bookiev2no = 0 Then
                                ' Example: bookiev2no 2, bookiev2odds 3 and a base of 10. The
                                ' first simulated stake is 10, making the loss -10; the second is
                                ' 10 + 10 / 2 = 15, making it -25. At odds 4 the real stake is
                                ' then 10 + 25 / 3, about 18.33.
                                For Counteri2 = 1 To Module1.bookiev2no
                                    If Module1.ht4 = False And htrunning < 0 Then

                                        htminstake = (Module1.ht1 / 100) * Module1.ht2 + ((htrunning * -1) / (Module1.bookiev2odds - 1))


                                    ElseIf Module1.ht4 = False And htrunning = 0 Then

                                        htminstake = (Module1.ht1 / 100) * Module1.ht2


                                    ElseIf Module1.ht4 = True And htrunning < 0 Then


                                        htminstake = (htstartbank / 100) * Module1.ht2 + ((htrunning * -1) / (Module1.bookiev2odds - 1))

                                    Else


                                        htminstake = (htstartbank / 100) * Module1.ht2

                                    End If
                                    htrunning = htrunning + (-htminstake)
                                Next
                            End If
                            If Module1.ht4 = False And htrunning < 0 Then

                                ' The stake is the base percentage plus the series loss
                                ' divided by (odds - 1), the extra amount a win at these odds
                                ' needs to clear the loss. Example: a base of 10 and a loss of
                                ' 30 at odds 4 give 20.
                                htminstake = (Module1.ht1 / 100) * Module1.ht2 + ((htrunning * -1) / (Module1.exceloddsarray(Counteri) - 1))


                            ElseIf Module1.ht4 = False And htrunning = 0 Then

                                htminstake = (Module1.ht1 / 100) * Module1.ht2


                            ElseIf Module1.ht4 = True And htrunning < 0 Then


                                htminstake = (htstartbank / 100) * Module1.ht2 + ((htrunning * -1) / (Module1.exceloddsarray(Counteri) - 1))

                            Else


                                htminstake = (htstartbank / 100) * Module1.ht2

                            End If




                        End If

                        ' The stake is rounded to 2 places before minmax and setstake.
                        htminstake = Math.Round(htminstake, 2)
                        htminstake = Module1.minmax(htminstake)


                        htminstake = Module1.setstake(htminstake, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then

                            Module1.htstakearray(Counteri) = htminstake
                            profittemp = Module1.exceloddsarray(Counteri) * htminstake - htminstake
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            ' A win adds its profit to htrunning. It also sets htcounter1 to 0, so
                            ' the series is closed further down.
                            htrunning = htrunning + profittemp
                            htcounter1 = 0


                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then

                                Module1.htstakearray(Counteri) = htminstake
                                profittemp = htminstake * -1

                                Module1.excelprofitarray(Counteri) = profittemp
                                htrunning = htrunning + profittemp
                                htcounter1 = htcounter1 + 1
                            Else

                                If winlosestring.wtemp = "1" Then

                                    Module1.htstakearray(Counteri) = htminstake
                                    profittemp = Module1.exceloddsarray(Counteri) * htminstake - htminstake
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                                    htrunning = htrunning + profittemp
                                    htcounter1 = 0

                                Else


                                    Module1.htstakearray(Counteri) = htminstake
                                    profittemp = htminstake * -1

                                    Module1.excelprofitarray(Counteri) = profittemp
                                    htrunning = htrunning + profittemp
                                    htcounter1 = htcounter1 + 1


                                End If
                            End If

                        End If
                        ' Series Loss is written before the close further down, so a winning row
                        ' shows the loss plus that win's profit.
                        oRow("Series Loss") = (Math.Round(htrunning, 2))
                        oRow("Stake") = Module1.htstakearray(Counteri)
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.htprofitarray(Counteri) = Module1.excelprofitarray(Counteri)


                        If Counteri = 0 Then
                            ' The Bookies Bank V2 bank starts from ht1.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.ht1
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))

                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.htcumprofitarray(Counteri) = Module1.excelcumarray(Counteri)
                        ' A win leaves htcounter1 at 0, which closes the series: the loss
                        ' clears and the series base moves to the closing bank.
                        If htcounter1 = 0 Then
                            htrunning = 0
                            ' The new series base is the bank after takemoney.
                            htstartbank = Module1.htcumprofitarray(Counteri)
                        End If
                        ' ht3 losses in a row abandon the series in the same way.
                        If htcounter1 >= Module1.ht3 Then
                            ' Example with ht3 5: the fifth loss in a row clears the loss, so the
                            ' next row starts again from the base stake plus any simulated losses.
                            htrunning = 0
                            htstartbank = Module1.htcumprofitarray(Counteri)
                            htcounter1 = 0
                        End If
                        If Not Module1.excelwinarray(Counteri) = Nothing Then

                            Try
                                If Counteri + 1 = Module1.exceloddsarray.Length Then
                                    Module1.htnextstake = 0
                                Else
                                    ' The preview works on a copy of the series loss, so the
                                    ' simulated losses do not change htrunning.
                                    htprofitstore = htrunning
                                    ' The preview repeats the simulated losses only when no series
                                    ' is open after this row, which is the same test the next row
                                    ' makes.
                                    If htcounter1 = 0 And Not Module1.bookiev2no = 0 Then
                                        For Counteri2 = 1 To Module1.bookiev2no
                                            If Module1.ht4 = False And htprofitstore < 0 Then

                                                Module1.htnextstake = (Module1.ht1 / 100) * Module1.ht2 + ((htprofitstore * -1) / (Module1.bookiev2odds - 1))

                                            ElseIf Module1.ht4 = False And htprofitstore = 0 Then

                                                Module1.htnextstake = (Module1.ht1 / 100) * Module1.ht2

                                            ElseIf Module1.ht4 = True And htprofitstore < 0 Then


                                                Module1.htnextstake = (htstartbank / 100) * Module1.ht2 + ((htprofitstore * -1) / (Module1.bookiev2odds - 1))

                                            Else


                                                Module1.htnextstake = (htstartbank / 100) * Module1.ht2

                                            End If
                                            htprofitstore = htprofitstore + (-Module1.htnextstake)
                                        Next
                                    End If

                                    If Module1.ht4 = False And htprofitstore < 0 Then

                                        Module1.htnextstake = (Module1.ht1 / 100) * Module1.ht2 + ((htprofitstore * -1) / (Module1.exceloddsarray(Counteri + 1) - 1))


                                    ElseIf Module1.ht4 = False And htprofitstore = 0 Then

                                        Module1.htnextstake = (Module1.ht1 / 100) * Module1.ht2


                                    ElseIf Module1.ht4 = True And htprofitstore < 0 Then


                                        Module1.htnextstake = (htstartbank / 100) * Module1.ht2 + ((htprofitstore * -1) / (Module1.exceloddsarray(Counteri + 1) - 1))

                                    Else


                                        Module1.htnextstake = (htstartbank / 100) * Module1.ht2

                                    End If
                                    Module1.htnextstake = Math.Round(Module1.htnextstake, 2)
                                End If
                                ' This write sits outside the If, so on the last row of the odds
                                ' array it puts 0 into the spare slot.
                                Module1.htstakearray(Counteri + 1) = Module1.htnextstake
                            Catch
                                Module1.htnextstake = 0
                            End Try

                        End If

                    Else
                        Module1.carrybank(Counteri, Module1.ht1, Module1.htcumprofitarray)
                    End If
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.htnextstake = Module1.htstakearray(indexo2)
                Else
                    Module1.htnextstake = -10
                End If

            Else
                Module1.htnextstake = Module1.minmax(My.Settings.hightorque1 / 100 * My.Settings.hightorque2)

            End If

        End If

        'recovery type 3
        If Not Module1.custombackplans.IndexOf("Recovery Type 3") = -1 Then

            ' Recovery Type 3 keeps a deficit like Recovery, with its own settings under recthree
            ' names. The shown deficit falls by the recovery share on each recovery win,
            ' recthreecycles losses abandon a series, and recthreedynamic moves the base to the
            ' bank between series. Rows with zero odds are not staked, though the next-stake
            ' preview still runs after them.
            ReDim Module1.excelprofitarray(indexo)
            ReDim Module1.rt3profitarray(indexo)
            ReDim Module1.rt3stakearray(indexo)
            ReDim Module1.excelcumarray(indexo)
            ReDim Module1.rt3cumprofitarray(indexo)
            table = New DataTable("Recovery Type 3")
            dataset1.Tables.Add(table)

            table.Columns.Add("No.", GetType(System.Int32))
            table.Columns.Add(Module1.hlabel, GetType(System.String))
            table.Columns.Add("Odds", GetType(System.Single))
            table.Columns.Add("WinLose", GetType(System.String))
            table.Columns.Add("Stake", GetType(System.Single))
            table.Columns.Add("S.Defecit", GetType(System.Single))
            table.Columns.Add("Profit", GetType(System.Single))
            table.Columns.Add("Cum.Profit", GetType(System.Single))
            If k = 1 Then
                ' Recovery Type 3 differs from Recovery in that the recovery share is divided
                ' by (odds - 1). The win's profit, not the stake, then covers the share.
                Dim rt3rectotalrun As Single
                ' rt3stakenext is the stake for the row, and rt3recovertotal the recovery share
                ' last worked out.
                Dim rt3stakenext As Single
                Dim rt3seekstart As Single
                Dim rt3comswitch As Boolean
                Dim rt3firststakebet As Boolean
                Dim rt3todivide As Single
                Dim rt3recovertotal As Single
                ' temptempnextstakerunning is the recovery share used for the preview.
                Dim temptempnextstakerunning As Single
                Dim reccycles As Integer
                Dim recstart As Single
                Dim recoveryprocentage As Single
                Dim recoverylines As Integer
                Dim amountstartcash As Single
                Dim negrunningcounter As Single
                Dim runningnumbers As Integer
                Dim negcount As Single
                Dim negtemplast As Single

                reccycles = Module1.recthreebets

                recstart = Module1.recthreestart
                recoveryprocentage = Module1.recthreepercent
                recoverylines = 0
                amountstartcash = Module1.recthreerecover
                rt3rectotalrun = 0
                negrunningcounter = 0
                runningnumbers = 0
                rt3comswitch = Module1.recthreecom
                rt3firststakebet = Module1.recthreestake
                rt3seekstart = 0
                negcount = 0
                rt3recovertotal = 0
                For Counteri = 0 To UBound(Module1.excelwinarray)
                    oRow = table.NewRow()
                    table.Rows.Add(oRow)

                    If Module1.exceloddsarray(Counteri) > 0 Then

                        oRow("Odds") = Module1.exceloddsarray(Counteri)

                        oRow("WinLose") = Module1.excelwinarray(Counteri)

                        oRow(Module1.hlabel) = Module1.excelhorsearray(Counteri)

                        oRow("No.") = Counteri + 1
                        If Counteri = 0 Then


                            rt3stakenext = (recstart / 100) * recoveryprocentage

                            rt3seekstart = rt3stakenext

                        Else

                            ' Unlike Recovery, the base stake here needs both counters at 0.
                            If recoverylines = 0 And runningnumbers = 0 Then
                                rt3stakenext = (recstart / 100) * recoveryprocentage

                                rt3seekstart = rt3stakenext

                            Else

                                ' negrunningcounter is the deficit at the last loss, and wins
                                ' do not change it, so every recovery bet in a series aims at
                                ' the same share. Example: a deficit of -60 with
                                ' recthreerecover 100 and recthreebets 3 gives 20, which at
                                ' odds 3 needs a stake of 10.
                                rt3recovertotal = (negrunningcounter * -1) / 100 * amountstartcash / reccycles
                                ' Example: a share of 20 at odds 3 needs a stake of 10, and at
                                ' odds 5 a stake of 5.
                                rt3stakenext = rt3recovertotal / (Module1.exceloddsarray(Counteri) - 1)

                                If rt3firststakebet = True Then
                                    rt3stakenext = rt3stakenext + rt3seekstart

                                End If


                                If rt3comswitch = True Then

                                    If Module1.comswitch = True Then

                                        rt3todivide = rt3stakenext / 100 * Module1.com
                                        rt3todivide = rt3todivide + (rt3todivide / 100 * Module1.com)
                                        rt3stakenext = rt3stakenext + rt3todivide

                                    End If
                                End If


                            End If

                        End If


                        rt3stakenext = Module1.minmax(rt3stakenext)

                        rt3stakenext = Module1.setstake(rt3stakenext, Module1.excelhorsearray(Counteri))

                        winlosestring.wtemp = Module1.excelwinarray(Counteri)
                        winlosestring.wtemp = winlosestring.iswin(winlosestring.wtemp)

                        If Counteri = 0 And winlosestring.wtemp = "1" Then
                            profittemp = Module1.exceloddsarray(Counteri) * rt3stakenext - rt3stakenext
                            Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)
                            recoverylines = 0
                            runningnumbers = 0

                            rt3rectotalrun = 0
                            negrunningcounter = 0

                        Else
                            If Counteri = 0 And Not winlosestring.wtemp = "1" Then
                                profittemp = rt3stakenext * -1

                                Module1.excelprofitarray(Counteri) = decplace(profittemp)
                                negcount = Module1.excelprofitarray(Counteri) * -1
                                rt3rectotalrun = rt3rectotalrun + Module1.excelprofitarray(Counteri)
                                negrunningcounter = rt3rectotalrun
                                recoverylines = recoverylines + 1

                                runningnumbers = 0


                                If recoverylines = Module1.recthreecycles Then
                                    recoverylines = 0

                                    runningnumbers = 0
                                    rt3rectotalrun = 0

                                End If

                            Else
                                If winlosestring.wtemp = "1" Then
                                    profittemp = Module1.exceloddsarray(Counteri) * rt3stakenext - rt3stakenext
                                    Module1.excelprofitarray(Counteri) = Module1.profit(profittemp)



                                    ' A win during recovery reduces the shown deficit by the
                                    ' recovery share, not by the whole profit.
                                    rt3rectotalrun = rt3rectotalrun + rt3recovertotal

                                    ' Example: a share of 20 moves a deficit of -60 to -40,
                                    ' whatever the actual profit was.
                                    If recoverylines <> 0 Then
                                        ' Recovery ends after recthreebets wins, or at once on
                                        ' a win with no open series.
                                        If runningnumbers + 1 < Module1.recthreebets Then

                                            runningnumbers = runningnumbers + 1
                                            recoverylines = recoverylines
                                        Else
                                            rt3rectotalrun = 0
                                            negrunningcounter = 0
                                            runningnumbers = 0
                                            recoverylines = 0
                                        End If

                                    Else
                                        negrunningcounter = 0
                                        rt3rectotalrun = 0
                                        runningnumbers = 0
                                        recoverylines = 0
                                    End If

                                Else
                                    profittemp = rt3stakenext * -1

                                    Module1.excelprofitarray(Counteri) = decplace(profittemp)
                                    negcount = Module1.excelprofitarray(Counteri) * -1
                                    rt3rectotalrun = rt3rectotalrun + profittemp
                                    negrunningcounter = rt3rectotalrun
                                    recoverylines = recoverylines + 1

                                    runningnumbers = 0


                                    ' Here the test uses recoverylines - 1, so a run of losses is
                                    ' abandoned when recoverylines reaches recthreecycles + 1.
                                    ' With recthreecycles 3, the fourth loss in a row clears it.
                                    If recoverylines - 1 = Module1.recthreecycles Then
                                        recoverylines = 0

                                        runningnumbers = 0
                                        rt3rectotalrun = 0

                                    End If

                                End If
                            End If

                        End If

                        negtemplast = rt3rectotalrun
                        negtemplast = Math.Round(negtemplast, Module1.decimalplacevalue)

                        oRow("S.Defecit") = negtemplast
                        oRow("Profit") = Module1.excelprofitarray(Counteri)
                        Module1.rt3profitarray(Counteri) = Module1.excelprofitarray(Counteri)


                        Module1.rt3stakearray(Counteri) = rt3stakenext
                        oRow("Stake") = Module1.rt3stakearray(Counteri)
                        If Counteri = 0 Then
                            ' The Recovery Type 3 bank starts from recthreestart.
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.recthreestart
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))
                        Else
                            Module1.excelcumarray(Counteri) = Module1.excelprofitarray(Counteri) + Module1.excelcumarray(Counteri - 1)
                            Module1.excelcumarray(Counteri) = Module1.decplace(Module1.excelcumarray(Counteri))

                        End If
                        Module1.excelcumarray(Counteri) = Module1.takemoney(Module1.excelcumarray(Counteri), Module1.excelhorsearray(Counteri))
                        oRow("Cum.Profit") = Module1.excelcumarray(Counteri)
                        Module1.rt3cumprofitarray(Counteri) = Module1.excelcumarray(Counteri)


                        If runningnumbers = 0 And recoverylines = 0 Then

                            ' With recthreedynamic set, the base moves to the closing bank
                            ' only between series.
                            If Module1.recthreedynamic = True Then
                                recstart = Module1.rt3cumprofitarray(Counteri)
                            Else
                                recstart = recstart
                            End If
                        End If

                    Else
                        Module1.carrybank(Counteri, Module1.recthreestart, Module1.rt3cumprofitarray)
                    End If  'odds
                    ' This preview sits outside the odds test, so it also runs after rows skipped
                    ' for zero odds.
                    If Not Module1.excelwinarray(Counteri) = Nothing Then

                        Try
                            If Counteri + 1 = Module1.exceloddsarray.Length Then
                                Module1.rt3nextstake = 0
                            Else

                                If recoverylines = 0 And runningnumbers = 0 Then

                                    ' In the base case only rt3nextstake is set. The next slot is
                                    ' written only in the recovery case, after minmax.
                                    Module1.rt3nextstake = (recstart / 100) * recoveryprocentage

                                Else


                                    temptempnextstakerunning = (negrunningcounter * -1) / 100 * amountstartcash / reccycles
                                    Module1.rt3nextstake = temptempnextstakerunning / (Module1.exceloddsarray(Counteri + 1) - 1)

                                    If rt3firststakebet = True Then
                                        Module1.rt3nextstake = Module1.rt3nextstake + rt3seekstart

                                    End If
                                    If rt3comswitch = True Then

                                        If Module1.comswitch = True Then

                                            rt3todivide = Module1.rt3nextstake / 100 * Module1.com
                                            rt3todivide = rt3todivide + (rt3todivide / 100 * Module1.com)
                                            Module1.rt3nextstake = Module1.rt3nextstake + rt3todivide

                                        End If
                                    End If

                                    Module1.rt3nextstake = Module1.minmax(Module1.rt3nextstake)
                                    Module1.rt3stakearray(Counteri + 1) = Module1.rt3nextstake

                                End If

                            End If

                        Catch
                            Module1.rt3nextstake = 0
                        End Try

                    End If
                Next Counteri
            End If

            If k = 1 Then
                If winloseresult = True Then
                    Module1.rt3nextstake = Module1.rt3stakearray(indexo2)
                Else
                    Module1.rt3nextstake = -10
                End If

            Else
                Module1.rt3nextstake = Module1.minmax((My.Settings.recthreestartbank / 100) * My.Settings.recthreepercent)

            End If

        End If

        ' This runs once, after every selected plan has filled its arrays.
        bankruptcy.bankrupttest()
        ' Binding the whole DataSet replaces every plan table in the grid in one step.
        Me.DataGrid2.DataSource = dataset1
        ' The saved selection is put back into ListBox3 once the new tables are bound.
        ListBox3.SelectedItem = Module1.selectedback

        Module1.anal3()

        ' If no item ends up selected, "Level" is selected and stored in both Module1 and
        ' My.Settings.
        If ListBox3.SelectedItem() = Nothing Then
            ListBox3.SelectedItem = "Level"
            Module1.selectedback = "Level"
            My.Settings.selectedback = Module1.selectedback

        End If
        ' A fresh table with three columns is built for the input grid. Its odds column is named
        ' in lower case.
        table = New DataTable
        table.Columns.Add(Module1.hlabel, GetType(System.String))
        table.Columns.Add("odds", GetType(System.Single))
        table.Columns.Add("WinLose", GetType(System.String))
        ' x = 1 rebuilds the input grid from globalhorse, globalodds and globalwinlose.
        ' globalodds and globalwinlose must have at least as many entries as globalhorse.
        If Module1.globalhorse Is Nothing Then
            x = 2
        Else
            x = 1
        End If

        If x = 1 Then
            ' One input-grid row is made for each entry of globalhorse.
            For h = 0 To UBound(Module1.globalhorse)
                Dim ohorse As Object
                oRow = table.NewRow()
                table.Rows.Add(oRow)
                ohorse = Module1.globalhorse(h)
                ' Each value is passed as an Object, and the DataRow converts it to the column's
                ' type when it is assigned.
                oRow(Module1.hlabel) = ohorse
                Dim gOdds As Object
                gOdds = Module1.globalodds(h)
                oRow("odds") = gOdds
                Dim Wl As Object
                Wl = Module1.globalwinlose(h)
                oRow("WinLose") = Wl
            Next

            ' One BindingSource feeds both the navigator and Ninput, so moving through the
            ' navigator moves the grid's current row.
            Dim windingsource1 As BindingSource
            windingsource1 = New BindingSource
            windingsource1.DataSource = table.DefaultView
            BindingNavigator1.BindingSource = windingsource1

            Ninput.DataSource = windingsource1
            ' With rows present, masterl is hidden and RichTextBox2 is shown. With none, the
            ' branch below shows masterl instead.
            masterl.Visible = False
            Me.RichTextBox2.Visible = True

        End If
        ' With no rows, Ninput gets an empty table with the same three columns.
        If x = 2 Then
            Ninput.DataSource = table.DefaultView
            masterl.Visible = True
        End If

        ' Input2 always starts empty, with the same columns as Ninput.
        table = New DataTable
        table.Columns.Add(Module1.hlabel, GetType(System.String))
        table.Columns.Add("odds", GetType(System.Single))
        table.Columns.Add("WinLose", GetType(System.String))


        Input2.DataSource = table.DefaultView

        ' setdatatable and checklastbet run last, after every selected plan's next stake has its
        ' final value and all three grids are bound.
        Module1.setdatatable()

        Module1.checklastbet()
    End Sub
End Class
