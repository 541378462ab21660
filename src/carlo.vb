' Replays a list of past bets through each staking plan named in custombackplans. For each plan it
' fills per-row stake, profit and running-bank arrays, then sets that plan's next-stake variable.
' Rows come from module-level arrays: exceloddsarray holds the odds, excelwinarray the result
' markers, and excelhorsearray per-row text that is passed to setstake and takemoney and searched
' for <LB>. Each plan block resizes the shared excelprofitarray and excelcumarray along with its
' own arrays, walks the rows in order, and at the end of row z writes the stake priced for row z +
' 1. Blocks run in a fixed order and all reuse the shared arrays, so after several plans run those
' arrays hold the last plan's figures.
Partial Module carlo
    ''' <summary>
    ''' Works only through module state: it takes no arguments and returns nothing. The opening
    ''' section decides whether there are rows to replay (first = 1) or none (first = 2), counts
    ''' them into settings, and finds int, the first row whose marker equals unfin, with wonlost
    ''' recording whether such a row exists. Every plan block below depends on these four values, so
    ''' they must be settled before any block runs.
    ''' </summary>
    Public Sub runback()
        ' Holds the row count when first is 1 and 0 otherwise. Each ReDim(settings) therefore
        ' makes one slot more than there are rows, and that spare slot receives the stake priced
        ' after the final row: three rows give UBound 3 and four slots.
        Dim settings As Integer = 0
        ' first is 1 when rows are replayed and 2 when they are not; every plan block branches on
        ' it and sets only an opening value when it is 2.
        Dim first As Integer
        Dim i As Integer
        Dim wonlost As Boolean = False
        Dim winlose As Single = 0
        ' When first is 1, int ends as the index of the first row whose marker equals unfin, or as
        ' the row count when none does. Both are valid indexes into arrays sized with
        ' ReDim(settings), and each plan reads its stake array at int.
        Dim int As Integer
        Dim z As Integer
        Dim lb As Integer
        Dim leveladvmax As Single
        ' Carries the Leveled Advance stake unchanged between the rows where it is recomputed.
        Dim intint As Double
        Dim onethreelevel As Integer
        Dim onethreestep As Single
        Dim onethreelastprofit As Single
        Dim dalembertlevel As Integer
        Dim dalembertstake As Single
        Dim dalembertlastprofit As Single
        Dim fiblevel As Integer
        Dim fibstep As Single
        Dim percentagelev As Single
        Dim percentagestep As Single
        Dim percentlastprofit As Single
        Dim cumbefore As Double
        Dim cumafter As Double
        Dim parprofitcounter2 As Integer
        Dim prevprofit As Single
        Dim prolastcumprofit As Single
        Dim abovebelow As Single
        ' The Pro Backing amount still to be won; each stake is cx divided by prodivisor.
        Dim cx As Single
        Dim plastcumprofit As Single
        ' A running total whose meaning depends on the plan: the sequence result in Pro Backing
        ' and the current target in the Retirement plan.
        Dim m As Single
        Dim wl As Boolean
        Dim setval As Single
        Dim p1 As Single
        Dim rootbase As Single
        Dim rootadd As Single
        Dim rootstakebb As Single
        Dim labostakevarstart As Integer
        Dim labostakevarfin As Integer
        Dim labostakevardiff As Integer
        ' The Labouchere line of whole numbers; the stake is its first entry plus its last.
        Dim labostakevararray() As Integer
        Dim b2 As Integer
        Dim labi As Integer
        Dim stakerange As Integer
        Dim labostakevar As Single
        Dim c As Integer
        Dim cum As Integer
        ' Scratch array used to rebuild the Labouchere line after both ends are crossed off.
        Dim unsortstakearray() As Integer
        Dim sorti As Integer
        Dim c2 As Integer
        Dim sum As Integer
        Dim c3 As Single
        Dim a3 As Integer
        Dim bc As Integer
        Dim retbank As Single
        Dim retodds As Single
        Dim a, dum As Single
        ' The Retirement plan's starting divisor, set to twice retodds further down.
        Dim labo As Single
        Dim retdivisor As Single
        Dim labolowstakevalue As Single
        Dim c88 As Integer
        Dim stakelevel As Integer
        Dim dprofit As Single
        Dim targetnow As Single
        Dim bestdiff As Single
        Dim diff As Single
        Dim nearest As Integer
        Dim ti As Integer
        Dim excess As Single
        Dim steps As Single
        ' Reading excelwinarray(0) throws when that array is Nothing or empty; the Catch then
        ' treats the data as absent by setting first to 2.
        Try
            If exceloddsarray Is Nothing = True Then
                first = 2
            Else
                first = 1
            End If
            If first = 1 Then
                ' A first-row marker of "0" also counts as no data, unless the odds check below
                ' reverses it.
                If first = 1 And excelwinarray(0) = "0" Then
                    first = 2
                End If
            End If
        Catch
            first = 2
        End Try
        If exceloddsarray Is Nothing = False Then
            ' lb is the odds array's lower bound, so the next test reads its first element
            ' whatever base the array has.
            lb = LBound(exceloddsarray)
        End If
        If exceloddsarray Is Nothing = False Then
            ' `exceloddsarray(lb) = 0 = False` compares the odds with 0 first, so it means the
            ' first odds are not zero. Non-zero opening odds turn a no-data verdict back into
            ' first = 1, overriding both the "0" marker test and an exception caught above.
            If first = 2 And exceloddsarray(lb) = 0 = False Then first = 1
        End If
        If first = 1 Then
            ' Counts from 0 through UBound, giving UBound + 1: a win array with UBound 2 yields
            ' settings = 3.
            For i = 0 To UBound(excelwinarray)
                settings = settings + 1
            Next
        ElseIf first = 2 Then
            settings = 0
        End If
        int = 0
        wonlost = False
        If first = 1 Then
            For i = 0 To UBound(excelwinarray)
                ' The loop counts with i but indexes with int; both start at 0 and step together.
                ' int therefore stops on the first row whose marker equals unfin, and otherwise
                ' ends equal to settings after the last pass.
                If excelwinarray(int) = unfin Then
                    wonlost = True
                    Exit For
                End If
                int = int + 1
            Next
        End If
        winlose = 0

        '----------------------------------------------Leveled Advance
        If custombackplans.IndexOf("Level") <> -1 Then
            ' Leveled Advance: the stake is leveladvpery percent of a bank and is recomputed only
            ' every leveladvxy rows, from the bank after the previous block; in between, intint
            ' repeats it. Bank 200 at 5 percent stakes 10 for the first block; if the bank is 240
            ' when the next block starts, that block stakes 12.
            ReDim excelprofitarray(settings)
            ReDim excellevelprofitarray(settings)
            ReDim levelstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim excellevelcumprofitarray(settings)
            leveladvmax = 0
            intint = 0
            ' Rows are replayed only when there is data; otherwise only the opening stake further
            ' down is set.
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' In dutch mode dutchall is called for the current row, which is passed
                        ' through the module variable leveli, before this row's stake is worked
                        ' out.
                        If dutchmode = True Then
                            leveli = z
                            dutchall()
                        End If
                        ' Row 0 prices from the starting bank leveladvstarty. A row whose index is
                        ' a multiple of leveladvxy prices from the bank stored for the previous
                        ' row; with leveladvxy = 3 that happens at rows 3, 6 and 9. Any other row
                        ' reuses intint.
                        If z = 0 Then
                            leveladvmax = leveladvstarty / 100 * leveladvpery
                            intint = leveladvmax
                        ElseIf (z Mod leveladvxy) = 0 Then
                            leveladvmax = excellevelcumprofitarray(z - 1) / 100 * leveladvpery
                            intint = leveladvmax
                        Else
                            leveladvmax = intint
                        End If
                        ' intint is updated after minmax but before setstake, so a per-row
                        ' setstake change affects only this row and is not carried into later rows
                        ' of the block.
                        leveladvmax = minmax(leveladvmax)
                        intint = leveladvmax
                        leveladvmax = setstake(leveladvmax, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' Only the result "1" from iswin counts as a win. A win records odds times
                        ' stake less the stake, passed through profit: stake 10 at odds 4.0 gives
                        ' 30. A loss records the whole stake as a negative figure, rounded by
                        ' decplace.
                        If wtemp = "1" Then
                            winlose = (exceloddsarray(z) * leveladvmax) - leveladvmax
                            excelprofitarray(z) = profit(winlose)
                        Else
                            winlose = -leveladvmax
                            excelprofitarray(z) = decplace(winlose)
                        End If
                        excellevelprofitarray(z) = excelprofitarray(z)
                        levelstakearray(z) = leveladvmax
                        ' Row 0 builds on the starting bank and later rows build on the previous
                        ' row's bank, each rounded by decplace. takemoney then receives the row's
                        ' excelhorsearray text, and its result is the stored bank, so the next row
                        ' builds on that figure.
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + leveladvstarty
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        excellevelcumprofitarray(z) = excelcumarray(z)
                        ' Looks one row ahead: if row z + 1 opens a new block it is priced from
                        ' this row's bank, otherwise from intint. This mirrors the test at the top
                        ' of the loop, so the stored next stake equals the one the next row starts
                        ' from before setstake.
                        If (z + 1) Mod leveladvxy = 0 Then
                            leveladvmax = excellevelcumprofitarray(z) / 100 * leveladvpery
                        Else
                            leveladvmax = intint
                        End If
                        levelnextstake = leveladvmax
                        levelnextstake = minmax(leveladvmax)
                        ' On the last row this writes index settings, the spare slot made by
                        ' ReDim(settings).
                        levelstakearray(z + 1) = levelnextstake
                    Else
                        ' Rows with odds of 0 or less are not staked. carrybank is handed the row
                        ' index, the starting bank and this plan's bank array instead.
                        carrybank(z, leveladvstarty, excellevelcumprofitarray)
                    End If
                Next
            End If
            ' Both branches read levelstakearray(int): the stake held for the first unfinished row
            ' or, when every row is settled, the spare slot after the last row.
            If first = 1 Then
                If wonlost = True Then
                    levelnextstake = levelstakearray(int)
                Else
                    levelnextstake = levelstakearray(int)
                End If
            Else
                ' With no rows the opening stake comes from saved settings: a start of 200 at 5
                ' percent gives 10 before minmax.
                levelnextstake = minmax(My.Settings.sleveladvstart / 100 * My.Settings.sleveladvper)
            End If
        End If
        '----------------------------------------------End Leveled Advance

        '----------------------------------------------Adv 1326
        If custombackplans.IndexOf("1326") <> -1 Then
            ' 1-3-2-6: the stake is onethreeper1 percent of a reference bank times the series
            ' entry at onethreelevel. Each win moves one step along 1, 3, 2, 6 and wraps to the
            ' start after 6; each loss after row 0 goes back to 1. A reference of 1000 at 1
            ' percent stakes 10, 30, 20 and 60 across four straight wins.
            ReDim excelprofitarray(settings)
            ReDim excelonethreeprofitarray(settings)
            ReDim onethreestakearray(settings)
            ReDim excelcumarray(settings)
            ReDim excelonethreecumprofitarray(settings)
            If first = 1 Then
                ' The series is refilled on every run and must have at least indexes 0 to 3.
                onethreeseries(0) = 1
                onethreeseries(1) = 3
                onethreeseries(2) = 2
                onethreeseries(3) = 6
                onethreelevel = 0
                ' Every row is staked here, whatever its odds; this plan has no carrybank path.
                For z = 0 To UBound(excelwinarray)
                    ' Keeps the index within 0 to 3 before it picks a series entry.
                    If onethreelevel = 4 Then onethreelevel = 0
                    ' Row 0 prices from the starting bank onethreestart1 and seeds
                    ' onethreelastprofit, the reference bank used for later rows.
                    If z = 0 Then
                        onethreestep = ((onethreestart1 / 100) * onethreeper1) * CInt(onethreeseries(onethreelevel))
                        onethreelastprofit = onethreestart1
                    Else
                        onethreestep = ((onethreelastprofit / 100) * onethreeper1) * CInt(onethreeseries(onethreelevel))
                    End If
                    onethreestep = minmax(onethreestep)
                    onethreestep = setstake(onethreestep, excelhorsearray(z))
                    wtemp = excelwinarray(z)
                    wtemp = iswin(wtemp)
                    ' The branches test both this row's result and the previous row's. Every win
                    ' advances the level, and every loss after row 0 sets it to 0, so the previous
                    ' result does not change the outcome. A loss on row 0 leaves the level at its
                    ' starting 0.
                    If z = 0 And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * onethreestep) - onethreestep
                        excelprofitarray(z) = profit(winlose)
                        onethreestakearray(z) = onethreestep
                        onethreelevel = onethreelevel + 1
                        If onethreelevel = 4 Then onethreelevel = 0
                    ElseIf z = 0 And wtemp <> "1" Then
                        winlose = -onethreestep
                        excelprofitarray(z) = winlose
                        onethreestakearray(z) = onethreestep
                        If onethreelevel = 4 Then onethreelevel = 0
                    ElseIf iswin(excelwinarray(z - 1)) <> "1" And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * onethreestep) - onethreestep
                        excelprofitarray(z) = profit(winlose)
                        onethreestakearray(z) = onethreestep
                        onethreelevel = onethreelevel + 1
                        If onethreelevel = 4 Then onethreelevel = 0
                    ElseIf iswin(excelwinarray(z - 1)) <> "1" And wtemp <> "1" Then
                        winlose = -onethreestep
                        excelprofitarray(z) = winlose
                        onethreestakearray(z) = onethreestep
                        onethreelevel = 0
                        If onethreelevel = 4 Then onethreelevel = 0
                    ElseIf iswin(excelwinarray(z - 1)) = "1" And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * onethreestep) - onethreestep
                        excelprofitarray(z) = profit(winlose)
                        onethreestakearray(z) = onethreestep
                        onethreelevel = onethreelevel + 1
                        If onethreelevel = 4 Then onethreelevel = 0
                    Else
                        winlose = -onethreestep
                        excelprofitarray(z) = winlose
                        onethreestakearray(z) = onethreestep
                        onethreelevel = 0
                        If onethreelevel = 4 Then onethreelevel = 0
                    End If
                    excelonethreeprofitarray(z) = excelprofitarray(z)
                    If z = 0 Then
                        excelcumarray(z) = excelprofitarray(z) + onethreestart1
                        excelcumarray(z) = decplace(excelcumarray(z))
                    Else
                        excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                        excelcumarray(z) = decplace(excelcumarray(z))
                    End If
                    ' takemoney's result becomes the stored bank, and that adjusted bank is what
                    ' the reference-bank rules below read.
                    excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                    excelonethreecumprofitarray(z) = excelcumarray(z)
                    ' Moves the reference bank. With onethreeratchet1 it only rises, to each new
                    ' high. Otherwise, with onethreelb1, it follows the bank only on rows whose
                    ' text contains <LB>. With neither option it follows the bank after every row.
                    ' The ratchet option takes precedence.
                    If onethreeratchet1 = True Then
                        If onethreelastprofit < excelcumarray(z) Then
                            onethreelastprofit = excelcumarray(z)
                        End If
                    ElseIf onethreelb1 = True Then
                        firststring = excelhorsearray(z)
                        secondstring = "<LB>"
                        ' InStr is 1-based and returns 0 when the marker is absent, so a positive
                        ' position means the text holds <LB>.
                        position = InStr(firststring, secondstring)
                        If position > 0 Then
                            onethreelastprofit = excelcumarray(z)
                        End If
                    Else
                        onethreelastprofit = excelcumarray(z)
                    End If
                    ' Uses the level already advanced or reset for this row: a reference of 1000
                    ' at 1 percent on level 1 gives 10 * 3 = 30 for the next row.
                    onethreenextstake = (onethreelastprofit / 100) * onethreeper1 * onethreeseries(onethreelevel)
                    onethreenextstake = minmax(onethreenextstake)
                    onethreestakearray(z + 1) = onethreenextstake
                Next
            End If
            ' Both branches read onethreestakearray(int): the stake stored for the first
            ' unfinished row or, with every row settled, the spare slot after the last.
            If first = 1 Then
                If wonlost = True Then
                    onethreenextstake = onethreestakearray(int)
                Else
                    onethreenextstake = onethreestakearray(int)
                End If
            Else
                ' With no rows the first series step applies, hence the multiplier 1.
                onethreenextstake = minmax(((My.Settings.adv1326start / 100) * My.Settings.adv1326per) * 1)
            End If
        End If
        '----------------------------------------------End Adv 1326

        '----------------------------------------------Dalembert
        If custombackplans.IndexOf("Dalembert") <> -1 Then
            ' D'Alembert: the stake is dalembertper percent of a reference bank times
            ' dalembertlevel. After row 0 a loss adds one level and a win removes one. The level
            ' never drops below 1 and returns to 1 on reaching dalembertresetlevel. A reference of
            ' 500 at 1 percent stakes 5, then 10 after a loss, then 5 after a win.
            ReDim excelprofitarray(settings)
            ReDim dalembertprofitarray(settings)
            ReDim dalembertstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim dalembertcumprofitarray(settings)
            If first = 1 Then
                ' Starts at level 1 with dalembertbank as the reference bank.
                dalembertlevel = 1
                dalembertlastprofit = dalembertbank
                ' Every row is staked, whatever its odds.
                For z = 0 To UBound(excelwinarray)
                    dalembertstake = ((dalembertlastprofit / 100) * dalembertper) * dalembertlevel
                    dalembertstake = minmax(dalembertstake)
                    dalembertstake = setstake(dalembertstake, excelhorsearray(z))
                    wtemp = excelwinarray(z)
                    wtemp = iswin(wtemp)
                    ' Row 0 splits on its own result. Later rows also test the previous result,
                    ' but every later win lowers the level and every later loss raises it, so the
                    ' previous result never changes the step. A win on row 0 leaves the level at
                    ' 1.
                    If z = 0 And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * dalembertstake) - dalembertstake
                        excelprofitarray(z) = profit(winlose)
                        dalembertstakearray(z) = dalembertstake
                    ElseIf z = 0 And wtemp <> "1" Then
                        winlose = -dalembertstake
                        excelprofitarray(z) = winlose
                        dalembertstakearray(z) = dalembertstake
                        dalembertlevel = dalembertlevel + 1
                        If dalembertlevel = 0 Then dalembertlevel = 1
                        If dalembertlevel = dalembertresetlevel Then
                            dalembertlevel = 1
                        End If
                    ElseIf iswin(excelwinarray(z - 1)) = "1" And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * dalembertstake) - dalembertstake
                        excelprofitarray(z) = profit(winlose)
                        dalembertstakearray(z) = dalembertstake
                        dalembertlevel = dalembertlevel - 1
                        If dalembertlevel = 0 Then dalembertlevel = 1
                        If dalembertlevel = dalembertresetlevel Then
                            dalembertlevel = 1
                        End If
                    ElseIf iswin(excelwinarray(z - 1)) = "1" And wtemp <> "1" Then
                        winlose = -dalembertstake
                        excelprofitarray(z) = winlose
                        dalembertstakearray(z) = dalembertstake
                        dalembertlevel = dalembertlevel + 1
                        If dalembertlevel = 0 Then dalembertlevel = 1
                        If dalembertlevel = dalembertresetlevel Then
                            dalembertlevel = 1
                        End If
                    ElseIf iswin(excelwinarray(z - 1)) <> "1" And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * dalembertstake) - dalembertstake
                        excelprofitarray(z) = profit(winlose)
                        dalembertstakearray(z) = dalembertstake
                        dalembertlevel = dalembertlevel - 1
                        If dalembertlevel = 0 Then dalembertlevel = 1
                        If dalembertlevel = dalembertresetlevel Then
                            dalembertlevel = 1
                        End If
                    Else
                        winlose = -dalembertstake
                        excelprofitarray(z) = winlose
                        dalembertstakearray(z) = dalembertstake
                        dalembertlevel = dalembertlevel + 1
                        If dalembertlevel = 0 Then dalembertlevel = 1
                        If dalembertlevel = dalembertresetlevel Then
                            dalembertlevel = 1
                        End If
                    End If
                    ' The floor and reset checks repeat after the branches so that every path
                    ' leaves the level at least 1. With dalembertresetlevel 5, a climb to 5 falls
                    ' straight back to 1, so stakes only use levels 1 to 4.
                    If dalembertlevel = 0 Then dalembertlevel = 1
                    If dalembertlevel = dalembertresetlevel Then
                        dalembertlevel = 1
                    End If
                    dalembertprofitarray(z) = excelprofitarray(z)
                    If z = 0 Then
                        excelcumarray(z) = excelprofitarray(z) + dalembertbank
                        excelcumarray(z) = decplace(excelcumarray(z))
                    Else
                        excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                        excelcumarray(z) = decplace(excelcumarray(z))
                    End If
                    excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                    dalembertcumprofitarray(z) = excelcumarray(z)
                    ' With dalembertswitch the reference bank moves to the current bank only when
                    ' the level is back at 1. Without it, the reference stays at dalembertbank for
                    ' the whole run.
                    If dalembertswitch = True Then
                        If dalembertlevel = 1 Then
                            dalembertlastprofit = dalembertcumprofitarray(z)
                        End If
                    Else
                        dalembertlastprofit = dalembertbank
                    End If
                    ' Prices the next row from the updated level and reference: a reference of 500
                    ' at 1 percent on level 3 gives 15.
                    dalembertnextstake = ((dalembertlastprofit / 100) * dalembertper) * dalembertlevel
                    dalembertnextstake = minmax(dalembertnextstake)
                    dalembertstakearray(z + 1) = dalembertnextstake
                Next
            End If
            ' As in the other plans, the stake at index int is shown whether or not an unfinished
            ' row was found.
            If first = 1 Then
                If wonlost = True Then
                    dalembertnextstake = dalembertstakearray(int)
                Else
                    dalembertnextstake = dalembertstakearray(int)
                End If
            Else
                ' With no rows, the saved dalembert1 value passed through minmax is the opening
                ' stake.
                dalembertnextstake = minmax(My.Settings.dalembert1)
            End If
        End If
        '----------------------------------------------End Dalembert

        '----------------------------------------------Fibonacci
        If custombackplans.IndexOf("Fibonacci") <> -1 Then
            ' Fibonacci: the stake is fibper percent of fibstart times the series entry at
            ' fiblevel. A loss moves one entry up. A win moves two entries back, but not below the
            ' start, or straight to the start when fibresetonoff is set. fibstart is the only bank
            ' used for pricing, so the bank's growth never changes the unit.
            ReDim excelprofitarray(settings)
            ReDim fibonacciprofitarray(settings)
            ReDim fibonaccistakearray(settings)
            ReDim excelcumarray(settings)
            ReDim fibonaccicumprofitarray(settings)
            If first = 1 Then

                ' fibsequence 1 uses nine entries starting 1, 2; fibsequence 2 uses ten starting
                ' 1, 1. Any other value leaves fibonacciseriesarray as it already was.
                If fibsequence = 1 Then
                    ReDim fibonacciseriesarray(8)
                    fibonacciseriesarray(0) = 1
                    fibonacciseriesarray(1) = 2
                    fibonacciseriesarray(2) = 3
                    fibonacciseriesarray(3) = 5
                    fibonacciseriesarray(4) = 8
                    fibonacciseriesarray(5) = 13
                    fibonacciseriesarray(6) = 21
                    fibonacciseriesarray(7) = 34
                    fibonacciseriesarray(8) = 55
                End If
                If fibsequence = 2 Then
                    ReDim fibonacciseriesarray(9)
                    fibonacciseriesarray(0) = 1
                    fibonacciseriesarray(1) = 1
                    fibonacciseriesarray(2) = 2
                    fibonacciseriesarray(3) = 3
                    fibonacciseriesarray(4) = 5
                    fibonacciseriesarray(5) = 8
                    fibonacciseriesarray(6) = 13
                    fibonacciseriesarray(7) = 21
                    fibonacciseriesarray(8) = 34
                    fibonacciseriesarray(9) = 55
                End If

                fiblevel = 0
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' fibstart 1000 at 1 percent on level 3 of sequence 1 gives 10 * 5 = 50.
                        fibstep = ((fibstart / 100) * fibper * fibonacciseriesarray(fiblevel))
                        fibstep = minmax(fibstep)
                        fibstep = setstake(fibstep, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' A win on row 0 leaves the level at 0, where fibresetonoff would also put
                        ' it; a loss on row 0 moves to level 1.
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * fibstep) - fibstep
                            excelprofitarray(z) = profit(winlose)
                            fibonaccistakearray(z) = fibstep
                            If fibresetonoff = True Then
                                fiblevel = 0
                            End If
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -fibstep
                            excelprofitarray(z) = winlose
                            fibonaccistakearray(z) = fibstep
                            fiblevel = fiblevel + 1
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * fibstep) - fibstep
                            excelprofitarray(z) = profit(winlose)
                            fibonaccistakearray(z) = fibstep
                            ' A win steps back two entries: from level 4 (8 in sequence 1) to
                            ' level 2 (3). From level 1 it clamps to 0.
                            fiblevel = fiblevel - 2
                            If fiblevel < 0 Then
                                fiblevel = 0
                            End If
                            If fibresetonoff = True Then
                                fiblevel = 0
                            End If
                        Else
                            winlose = -fibstep
                            excelprofitarray(z) = winlose
                            fibonaccistakearray(z) = fibstep
                            fiblevel = fiblevel + 1
                            ' After a loss the level wraps to 0 when it reaches 8 in sequence 1 or
                            ' 9 in sequence 2, keeping it below the last index of that sequence's
                            ' array.
                            If fibsequence = 1 Then
                                If fiblevel = 8 Then
                                    fiblevel = 0
                                End If
                                If fiblevel < 0 Then
                                    fiblevel = 0
                                End If
                            End If
                            If fibsequence = 2 Then
                                If fiblevel = 9 Then
                                    fiblevel = 0
                                End If
                                If fiblevel < 0 Then
                                    fiblevel = 0
                                End If
                            End If
                        End If
                        fibonacciprofitarray(z) = excelprofitarray(z)
                        ' The next stake is priced before the bank is updated because the bank
                        ' plays no part in it.
                        fibonaccinextstake = ((fibstart / 100) * fibper * fibonacciseriesarray(fiblevel))
                        fibonaccinextstake = minmax(fibonaccinextstake)
                        fibonaccistakearray(z + 1) = fibonaccinextstake
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + fibstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        fibonaccicumprofitarray(z) = excelcumarray(z)
                    Else
                        ' Rows with odds of 0 or less skip staking and hand the row to carrybank
                        ' with fibstart and this plan's bank array.
                        carrybank(z, fibstart, fibonaccicumprofitarray)
                    End If
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    fibonaccinextstake = fibonaccistakearray(int)
                Else
                    fibonaccinextstake = fibonaccistakearray(int)
                End If
            Else
                ' With no rows the first series entry, 1, is the multiplier: fibstarts 1000 at
                ' fibpers 1 gives 10.
                fibonaccinextstake = minmax((My.Settings.fibstarts / 100) * My.Settings.fibpers) * 1
            End If
        End If
        '----------------------------------------------End Fibonacci

        '----------------------------------------------Percentage
        If custombackplans.IndexOf("Percentage") <> -1 Then
            ' Percentage: the stake is percentagestakepercent percent of percentagelev, the base
            ' the plan stakes from. The base follows the bank after every row or, in manual mode,
            ' only on <LB> rows. It has a floor at a tenth of the starting bank and an optional
            ' ratchet that stops it falling.
            ReDim excelprofitarray(settings)
            ReDim percentageprofitarray(settings)
            ReDim percentagestakearray(settings)
            ReDim excelcumarray(settings)
            ReDim percentagecumprofitarray(settings)
            ' percentlastprofit is the ratchet's high mark; it starts at the starting bank.
            percentlastprofit = percentagestart
            If first = 1 Then
                ' The base starts at the starting bank: 1000 at 2 percent stakes 20.
                percentagelev = percentagestart
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        percentagestep = ((percentagelev / 100) * percentagestakepercent)
                        percentagestep = minmax(percentagestep)
                        percentagestep = setstake(percentagestep, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' The row 0 branches and the later-row branches do the same work. A win
                        ' records odds times stake less the stake through profit; a loss records
                        ' the negative stake.
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * percentagestep) - percentagestep
                            excelprofitarray(z) = profit(winlose)
                            percentagestakearray(z) = percentagestep
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -percentagestep
                            excelprofitarray(z) = winlose
                            percentagestakearray(z) = percentagestep
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * percentagestep) - percentagestep
                            excelprofitarray(z) = profit(winlose)
                            percentagestakearray(z) = percentagestep
                        Else
                            winlose = -percentagestep
                            excelprofitarray(z) = winlose
                            percentagestakearray(z) = percentagestep
                        End If
                        percentageprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + percentagestart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        ' cumbefore and cumafter show whether takemoney changed the bank on this
                        ' row. Only then, and only with percentwd set, is the ratchet mark moved
                        ' to the new bank, which can move it down as well as up.
                        cumbefore = excelcumarray(z)
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        cumafter = excelcumarray(z)
                        If cumbefore = cumafter = False Then
                            If percentwd = True Then
                                percentlastprofit = excelcumarray(z)
                            End If
                        End If
                        percentagecumprofitarray(z) = excelcumarray(z)
                        ' Automatic mode: the base follows the bank after each row.
                        If percentman = False Then
                            percentagelev = percentagecumprofitarray(z)
                            ' Floor: at or below a tenth of the starting bank the base returns to
                            ' the full starting bank. A start of 1000 sets the floor at 100.
                            If percentagelev <= ((percentagestart / 100) * 10) Then
                                percentagelev = percentagestart
                            End If
                            ' Ratchet: a base above the mark raises the mark, and a base at or
                            ' below it is replaced by the mark, so stakes never shrink below those
                            ' of the best base seen. With a mark of 1200 and a bank of 1100, the
                            ' plan still stakes from 1200.
                            If percentratchet = True Then
                                If percentlastprofit < percentagelev Then
                                    percentlastprofit = percentagelev
                                Else
                                    percentagelev = percentlastprofit
                                End If
                            End If
                        Else
                            ' Manual mode re-bases only on rows whose text contains <LB>, with the
                            ' same floor and ratchet. Other rows keep the previous base, and row 0
                            ' without <LB> uses the starting bank.
                            firststring = excelhorsearray(z)
                            secondstring = "<LB>"
                            position = InStr(firststring, secondstring)
                            If position > 0 Then
                                percentagelev = percentagecumprofitarray(z)
                                If percentagelev <= ((percentagestart / 100) * 10) Then
                                    percentagelev = percentagestart
                                End If
                                If percentratchet = True Then
                                    If percentlastprofit < percentagelev Then
                                        percentlastprofit = percentagelev
                                    Else
                                        percentagelev = percentlastprofit
                                    End If
                                End If
                            Else
                                percentagelev = percentagelev
                                If z = 0 Then
                                    percentagelev = percentagestart
                                End If
                            End If
                        End If
                        ' The next stake is priced from the base just settled, without setstake,
                        ' which the loop applies on reaching that row.
                        percentagenextstake = (percentagelev / 100) * percentagestakepercent
                        percentagenextstake = minmax(percentagenextstake)
                        percentagestakearray(z + 1) = percentagenextstake
                    Else
                        carrybank(z, percentagestart, percentagecumprofitarray)
                    End If
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    percentagenextstake = percentagestakearray(int)
                Else
                    percentagenextstake = percentagestakearray(int)
                End If
            Else
                percentagenextstake = minmax(My.Settings.percent2 / 100 * My.Settings.percent1)
            End If
        End If
        '----------------------------------------------End Percentage

        '----------------------------------------------Parlay
        If custombackplans.IndexOf("Parlay") <> -1 Then
            ' Parlay: starting from a base of parlayper percent of prevprofit, each win rolls the
            ' stake plus its recorded profit into the next stake, and any loss returns to the
            ' base. After parlayresetlevel wins in a row the run ends and the base applies again.
            ' A base of 10 at odds 2.0 stakes 10, then 20 after a win, then 40, when profit passes
            ' the winnings through unchanged.
            ReDim excelprofitarray(settings)
            ReDim parlayprofitarray(settings)
            ReDim parlaystakearray(settings)
            ReDim excelcumarray(settings)
            ReDim parlaycumprofitarray(settings)
            If first = 1 Then
                ' parprofitcounter2 counts the wins in the current run; prevprofit is the bank the
                ' base is taken from.
                parprofitcounter2 = 0
                prevprofit = parlaybank
                ' Every row is staked here, whatever its odds.
                For z = 0 To UBound(excelwinarray)
                    ' At the start of a run the stake is the base; mid-run the rolled-up
                    ' parlayprofitcounter is reused.
                    If parprofitcounter2 = 0 Then
                        parlayprofitcounter = (prevprofit / 100) * parlayper
                    Else
                        parlayprofitcounter = parlayprofitcounter
                    End If
                    parlayprofitcounter = minmax(parlayprofitcounter)
                    ' The setstake result is written back into parlayprofitcounter, so a per-row
                    ' change is carried into the rolled-up amount after a win.
                    parlayprofitcounter = setstake(parlayprofitcounter, excelhorsearray(z))
                    wtemp = excelwinarray(z)
                    wtemp = iswin(wtemp)
                    ' A win adds 1 to the run and adds the row's profit to the stake; a loss ends
                    ' the run by setting the counter to 0.
                    If z = 0 And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * parlayprofitcounter) - parlayprofitcounter
                        excelprofitarray(z) = profit(winlose)
                        parlaystakearray(z) = parlayprofitcounter
                        parprofitcounter2 = parprofitcounter2 + 1
                        parlayprofitcounter = parlayprofitcounter + excelprofitarray(z)
                    ElseIf z = 0 And wtemp <> "1" Then
                        winlose = -parlayprofitcounter
                        excelprofitarray(z) = winlose
                        parlaystakearray(z) = parlayprofitcounter
                        parprofitcounter2 = 0
                    ElseIf wtemp = "1" Then
                        winlose = (exceloddsarray(z) * parlayprofitcounter) - parlayprofitcounter
                        excelprofitarray(z) = profit(winlose)
                        parlaystakearray(z) = parlayprofitcounter
                        parprofitcounter2 = parprofitcounter2 + 1
                        parlayprofitcounter = parlayprofitcounter + excelprofitarray(z)
                    Else
                        winlose = -parlayprofitcounter
                        excelprofitarray(z) = winlose
                        parlaystakearray(z) = parlayprofitcounter
                        parprofitcounter2 = 0
                    End If
                    ' Reaching parlayresetlevel consecutive wins closes the run, so the next row
                    ' is priced from the base again.
                    If parprofitcounter2 = parlayresetlevel Then
                        parprofitcounter2 = 0
                    End If
                    parlayprofitarray(z) = excelprofitarray(z)
                    If z = 0 Then
                        excelcumarray(z) = excelprofitarray(z) + parlaybank
                        excelcumarray(z) = decplace(excelcumarray(z))
                    Else
                        excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                        excelcumarray(z) = decplace(excelcumarray(z))
                    End If
                    excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                    parlaycumprofitarray(z) = excelcumarray(z)
                    ' With parlaylinkswitch the base follows the bank after every row; otherwise
                    ' it stays at parlaybank.
                    If parlaylinkswitch = True Then
                        prevprofit = parlaycumprofitarray(z)
                    Else
                        prevprofit = parlaybank
                    End If
                    ' The next stake mirrors the top of the loop: the base after a closed run, the
                    ' rolled-up amount mid-run.
                    If parprofitcounter2 = 0 Then
                        parlaynextstake = (prevprofit / 100) * parlayper
                    Else
                        parlaynextstake = parlayprofitcounter
                    End If
                    parlaynextstake = minmax(parlaynextstake)
                    parlaystakearray(z + 1) = parlaynextstake
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    parlaynextstake = parlaystakearray(int)
                Else
                    parlaynextstake = parlaystakearray(int)
                End If
            Else
                parlaynextstake = minmax(My.Settings.parlay1)
            End If
        End If
        '----------------------------------------------End Parlay

        '----------------------------------------------Pro Backing
        If custombackplans.IndexOf("Pro") <> -1 Then
            ' Pro Backing: cx is an amount to win, spread over prodivisor stakes. Each win takes
            ' its profit off cx and each loss adds its stake; unless cx is then reset, one more
            ' base amount, proadvancedper percent of proadvancedbank, is added as well. A win that
            ' takes cx below 0, or any cx above prostoploss, restarts it from the base, or from
            ' prolastcumprofit in ratchet mode. Bank 1000 at 2 percent with divisor 4 stakes 5.
            ReDim excelprofitarray(settings)
            ReDim proprofitarray(settings)
            ReDim prostakearray(settings)
            ReDim excelcumarray(settings)
            ReDim procumprofitarray(settings)
            If first = 1 Then
                ' prolastcumprofit starts as the bank and is the ratchet bank; abovebelow is the
                ' first base amount.
                prolastcumprofit = proadvancedbank
                abovebelow = ((proadvancedbank) / 100) * proadvancedper
                wl = False
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' On row 0 the stake comes from abovebelow, and the row 0 branches rebuild
                        ' cx from abovebelow, so the seed here only matters when that stake is 0.
                        If z = 0 Then
                            If abovebelow > prostoploss Then
                                cx = ((proadvancedbank) / 100) * proadvancedper
                            End If
                            abovebelow = Math.Round(abovebelow, decimalplacevalue)
                        Else
                            cx = Math.Round(cx, decimalplacevalue)
                        End If
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 Then
                            ' With proint the stake is rounded by CInt, which rounds halves to
                            ' even: 7.5 becomes 8 and 6.5 becomes 6.
                            If proint = False Then
                                prostakearray(z) = minmax(abovebelow / prodivisor)
                            Else
                                prostakearray(z) = CInt(minmax(abovebelow / prodivisor))
                            End If
                        Else
                            If proint = False Then
                                prostakearray(z) = minmax(cx / prodivisor)
                            Else
                                prostakearray(z) = CInt(minmax(cx / prodivisor))
                            End If
                        End If
                        prostakearray(z) = setstake(prostakearray(z), excelhorsearray(z))
                        ' Row 0 win example: a base of 20 and a win of 10 leave cx = 10, which is
                        ' below neither limit, so another 20 is added and the next stake is 30 / 4
                        ' = 7.5.
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * prostakearray(z)) - prostakearray(z)
                            excelprofitarray(z) = profit(winlose)
                            plastcumprofit = excelprofitarray(z)
                            m = plastcumprofit
                            cx = abovebelow - plastcumprofit
                            ' A negative cx means this win covered more than was owed. Ratchet
                            ' mode re-bases on prolastcumprofit plus this profit, otherwise on
                            ' proadvancedbank, and wl marks the sequence as complete.
                            If cx < 0 Then
                                If proratchetmode = True Then
                                    prolastcumprofit = prolastcumprofit + excelprofitarray(z)
                                    cx = ((prolastcumprofit) / 100) * proadvancedper
                                Else
                                    cx = ((proadvancedbank) / 100) * proadvancedper
                                End If
                                wl = True
                            Else
                                cx = cx + (((proadvancedbank) / 100) * proadvancedper)
                            End If
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -prostakearray(z)
                            excelprofitarray(z) = winlose
                            plastcumprofit = excelprofitarray(z)
                            ' A loss on a positive stake is negative, so the stake's size is added
                            ' to cx, and the result is recorded in m.
                            If plastcumprofit < 0 Then
                                m = plastcumprofit
                                plastcumprofit = plastcumprofit * -1
                                cx = abovebelow + plastcumprofit
                            End If
                            ' If cx leaves the range 0 to prostoploss it restarts from the base;
                            ' otherwise one more base amount is stacked on.
                            If cx < 0 Or cx > prostoploss Then
                                cx = ((proadvancedbank) / 100) * proadvancedper
                                wl = True
                            Else
                                cx = cx + ((proadvancedbank) / 100) * proadvancedper
                            End If
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * prostakearray(z)) - prostakearray(z)
                            excelprofitarray(z) = profit(winlose)
                            plastcumprofit = excelprofitarray(z)
                            m = m + plastcumprofit
                            cx = cx - plastcumprofit
                            If cx < 0 Then
                                If proratchetmode = True Then
                                    ' In ratchet mode a later win re-bases on the previous row's
                                    ' bank plus this row's profit.
                                    prolastcumprofit = excelcumarray(z - 1) + excelprofitarray(z)
                                    cx = ((prolastcumprofit) / 100) * proadvancedper
                                Else
                                    cx = ((proadvancedbank) / 100) * proadvancedper
                                End If
                                wl = True
                            Else
                                cx = cx + ((proadvancedbank) / 100) * proadvancedper
                            End If
                        Else
                            winlose = -prostakearray(z)
                            excelprofitarray(z) = winlose
                            plastcumprofit = excelprofitarray(z)
                            If plastcumprofit < 0 Then
                                m = m + plastcumprofit
                                plastcumprofit = plastcumprofit * -1
                                cx = cx + plastcumprofit
                            End If
                            If cx < 0 Or cx > prostoploss Then
                                cx = ((proadvancedbank) / 100) * proadvancedper
                                wl = True
                            Else
                                cx = cx + ((proadvancedbank) / 100) * proadvancedper
                            End If
                        End If
                        ' m is rounded to decimalplacevalue places and cleared whenever wl is set.
                        m = Math.Round(m, decimalplacevalue)
                        If wl = True Then
                            m = 0
                        End If
                        ' A second stop-loss check catches a cx pushed past prostoploss by the
                        ' added base amount. Ratchet mode then adds this row's profit to
                        ' prolastcumprofit before re-basing.
                        If cx > prostoploss Then
                            If proratchetmode = True Then
                                prolastcumprofit = prolastcumprofit + excelprofitarray(z)
                                cx = ((prolastcumprofit) / 100) * proadvancedper
                            Else
                                cx = ((proadvancedbank) / 100) * proadvancedper
                            End If
                        End If
                        ' The next stake uses the same proint rounding as the current one.
                        If proint = False Then
                            pronextstake = minmax(cx / prodivisor)
                        Else
                            pronextstake = CInt(minmax(cx / prodivisor))
                        End If

                        prostakearray(z + 1) = pronextstake
                        proprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + proadvancedbank
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        procumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, proadvancedbank, procumprofitarray)
                    End If
                Next
            End If

            If first = 1 Then
                If wonlost = True Then
                    pronextstake = prostakearray(int)
                Else
                    pronextstake = prostakearray(int)
                End If
            Else
                ' With no rows the opening stake is the base over prodivisor, rounded by decplace:
                ' 1000 at 2 percent over 4 gives 5.
                pronextstake = ((proadvancedbank / 100) * proadvancedper) / prodivisor
                pronextstake = minmax(decplace(pronextstake))
            End If
        End If
        '----------------------------------------------End Pro Backing

        '----------------------------------------------Secure Backing
        If custombackplans.IndexOf("Secure") <> -1 Then
            ' Secure: the stake depends only on this row's odds and secmaxstake; results and the
            ' bank never change it.
            ReDim excelprofitarray(settings)
            ReDim secprofitarray(settings)
            ReDim secstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim seccumprofitarray(settings)
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' The odds fall into bands marked by so1 to so12, and each band picks a
                        ' percentage, one to thirteen. The stake is that percentage of
                        ' secmaxstake: 50 at 20% stakes 10.
                        If exceloddsarray(z) < so1 Then
                            setval = one
                        ElseIf exceloddsarray(z) >= so1 And exceloddsarray(z) < so2 Then
                            setval = two
                        ElseIf exceloddsarray(z) >= so2 And exceloddsarray(z) < so3 Then
                            setval = three
                        ElseIf exceloddsarray(z) >= so3 And exceloddsarray(z) < so4 Then
                            setval = four
                        ElseIf exceloddsarray(z) >= so4 And exceloddsarray(z) < so5 Then
                            setval = five
                        ElseIf exceloddsarray(z) >= so5 And exceloddsarray(z) < so6 Then
                            setval = six
                        ElseIf exceloddsarray(z) >= so6 And exceloddsarray(z) < so7 Then
                            setval = seven
                        ElseIf exceloddsarray(z) >= so7 And exceloddsarray(z) < so8 Then
                            setval = eight
                        ElseIf exceloddsarray(z) >= so8 And exceloddsarray(z) < so9 Then
                            setval = nine
                        ElseIf exceloddsarray(z) >= so9 And exceloddsarray(z) < so10 Then
                            setval = ten
                        ElseIf exceloddsarray(z) >= so10 And exceloddsarray(z) < so11 Then
                            setval = eleven
                        ElseIf exceloddsarray(z) >= so11 And exceloddsarray(z) < so12 Then
                            setval = twelve
                        ElseIf exceloddsarray(z) >= so12 Then
                            setval = thirteen
                        End If
                        ' The band stake goes through minmax and then setstake with the row's
                        ' text, and the results below use that final value.
                        secstakearray(z) = minmax(secmaxstake / 100 * setval)
                        secstakearray(z) = setstake(secstakearray(z), excelhorsearray(z))
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * secstakearray(z)) - secstakearray(z)
                            excelprofitarray(z) = profit(winlose)
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -secstakearray(z)
                            excelprofitarray(z) = winlose
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * secstakearray(z)) - secstakearray(z)
                            excelprofitarray(z) = profit(winlose)
                        Else
                            winlose = -secstakearray(z)
                            excelprofitarray(z) = winlose
                        End If
                        ' The next-stake slot repeats this row's band. When the loop reaches row z
                        ' + 1 it recomputes the stake from that row's odds and overwrites the
                        ' slot, so only the final spare slot keeps this value.
                        secnextstake = minmax(secmaxstake / 100 * setval)
                        secstakearray(z + 1) = secnextstake
                        secprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + secstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        seccumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, secstart, seccumprofitarray)
                    End If
                Next
            End If

            ' With an unfinished row, its stored stake is shown. When every row is settled, or
            ' there are no rows, secnextstake is set to -10 in place of a stake.
            If first = 1 Then
                If wonlost = True Then
                    secnextstake = secstakearray(int)
                Else
                    secnextstake = -10
                End If
            Else
                secnextstake = -10
            End If
        End If
        '----------------------------------------------End Secure Backing

        '----------------------------------------------Fixed
        If custombackplans.IndexOf("Fixed") <> -1 Then
            ' Fixed profit: each stake is sized to win fnl3 at the row's odds, where fnl3 is
            ' advfixed3 percent of the bank, rounded to 2 places; fnl3 and gg are Decimal. Bank
            ' 1000 at 1 percent sets fnl3 = 10, and odds 3.0 then stake 10 / 2 = 5.
            ReDim excelprofitarray(settings)
            ReDim fixprofitarray(settings)
            ReDim fixstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim fixcumprofitarray(settings)
            Dim fs4 As Single
            Dim fnl4 As Decimal = 0
            Dim fnl3 As Decimal = 0
            Dim fnlfirst As Decimal = 0
            Dim gg As Decimal
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' Row 0 prices from the starting bank advfixed2 and goes through minmax
                        ' but not setstake.
                        If z = 0 Then
                            fnl3 = Math.Round(((advfixed2 / 100) * advfixed3), 2)
                            gg = fnl3 / (exceloddsarray(z) - 1)
                            fnl4 = gg
                            fnlfirst = fnl3
                            gg = minmax(gg)
                        Else
                            ' With advfixed4, the target is re-based from the previous row's bank
                            ' only after a row whose text has <LB>, and otherwise keeps its last
                            ' value. Without advfixed4, it is re-based from the previous row's
                            ' bank on every row.
                            If advfixed4 = True Then
                                firststring = excelhorsearray(z - 1)
                                secondstring = "<LB>"
                                position = InStr(firststring, secondstring)
                                If position > 0 Then
                                    fnl3 = Math.Round(((fixcumprofitarray(z - 1) / 100) * advfixed3), 2)
                                Else
                                    fnl3 = fnl3
                                End If
                            Else
                                fnl3 = Math.Round(((fixcumprofitarray(z - 1) / 100) * advfixed3), 2)
                            End If
                            ' If the division throws, the stake becomes 0 only when the exception
                            ' text is the Decimal range message; any other exception leaves gg at
                            ' its previous value.
                            Try
                                gg = fnl3 / (exceloddsarray(z) - 1)
                            Catch ex As Exception
                                If ex.Message.ToString = "Value was either too large or too small for a Decimal." Then
                                    gg = 0
                                End If
                            End Try
                            gg = minmax(gg)
                            fs4 = gg
                            gg = setstake(gg, excelhorsearray(z))
                            ' fs4 holds the stake from before setstake. If setstake changed it,
                            ' fnl3 becomes what the adjusted stake wins, so later rows that keep
                            ' fnl3 carry that figure: stake 6 at odds 3.0 gives 12.
                            If fs4 = gg = False Then
                                fnl3 = Math.Round((exceloddsarray(z) * gg) - gg, 2)
                            End If
                        End If
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' Each branch stores the stake. It then records odds times stake less the
                        ' stake through profit on a win, or the negative stake on a loss.
                        If z = 0 And wtemp = "1" Then
                            fixstakearray(z) = gg
                            winlose = (exceloddsarray(z) * gg) - gg
                            excelprofitarray(z) = profit(winlose)
                        ElseIf z = 0 And wtemp <> "1" Then
                            fixstakearray(z) = gg
                            winlose = -gg
                            excelprofitarray(z) = winlose
                        ElseIf wtemp = "1" Then
                            fixstakearray(z) = gg
                            winlose = (exceloddsarray(z) * gg) - gg
                            excelprofitarray(z) = profit(winlose)
                        Else
                            fixstakearray(z) = gg
                            winlose = -gg
                            excelprofitarray(z) = winlose
                        End If
                        ' Look-ahead for rows whose marker is not Nothing: the next row's stake is
                        ' priced with that row's odds, so the spare slot and unfinished slots hold
                        ' a figure.
                        If excelwinarray(z) = Nothing = False Then
                            Try
                                ' exceloddsarray.Length is UBound + 1, so this is true on the last
                                ' row, where nothing is written ahead and fixnextstake becomes 0.
                                If z + 1 = exceloddsarray.Length Then
                                    fixnextstake = 0
                                Else
                                    If advfixed4 = True Then
                                        firststring = excelhorsearray(z)
                                        secondstring = "<LB>"
                                        position = InStr(firststring, secondstring)
                                        If position > 0 Then
                                            ' After an <LB> row the target is re-based from this
                                            ' row's bank before the next row is priced.
                                            fnl3 = CSng(Math.Round(((fixcumprofitarray(z) / 100) * advfixed3), 2))
                                            fixnextstake = minmax(fnl3 / (exceloddsarray(z + 1) - 1))
                                        Else
                                            fnl3 = fnl3
                                            fixnextstake = minmax(fnl3 / (exceloddsarray(z + 1) - 1))
                                        End If
                                    Else
                                        fnl3 = CSng(Math.Round(((fixcumprofitarray(z) / 100) * advfixed3), 2))
                                        fixnextstake = minmax(fnl3 / (exceloddsarray(z + 1) - 1))
                                    End If
                                    fixstakearray(z + 1) = fixnextstake
                                End If

                            Catch
                                ' Any exception while pricing ahead sets fixnextstake to 0 and
                                ' leaves the next slot unwritten.
                                fixnextstake = 0
                            End Try
                        End If

                        fixprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + advfixed2
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        fixcumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, advfixed2, fixcumprofitarray)
                    End If
                Next
            End If

            ' With an unfinished row its stored stake is shown; otherwise, and with no rows,
            ' fixnextstake is set to -10.
            If first = 1 Then
                If wonlost = True Then
                    fixnextstake = fixstakearray(int)
                Else
                    fixnextstake = -10
                End If
            Else
                fixnextstake = -10
            End If
        End If
        '----------------------------------------------End Fixed

        '----------------------------------------------Kelly
        If custombackplans.IndexOf("Kelly") <> -1 Then
            ' Kelly: the stake is ((odds × p − 1) / (odds − 1)) × kellystart / kellydivisor, with
            ' p = kellypercent / 100. With p = 0.4 at odds 3.0 the fraction is (1.2 − 1) / 2 =
            ' 0.1, so kellystart 1000 over divisor 2 stakes 50. kellystart is fixed, so stakes
            ' never follow the bank.
            ReDim excelprofitarray(settings)
            ReDim kellyprofitarray(settings)
            ReDim kellystakearray(settings)
            ReDim excelcumarray(settings)
            ReDim kellycumprofitarray(settings)
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        p1 = (((exceloddsarray(z) * (kellypercent / 100)) - 1) / (exceloddsarray(z) - 1)) * kellystart / kellydivisor
                        p1 = minmax(p1)
                        p1 = setstake(p1, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            kellystakearray(z) = p1
                            ' A stake of 0 or less after minmax and setstake is floored at 0, so
                            ' an unfavourable price risks nothing on the row.
                            If kellystakearray(z) <= 0 Then
                                kellystakearray(z) = 0
                            End If
                            winlose = (exceloddsarray(z) * kellystakearray(z)) - kellystakearray(z)
                            excelprofitarray(z) = profit(winlose)
                        ElseIf z = 0 And wtemp <> "1" Then
                            kellystakearray(z) = p1
                            If kellystakearray(z) <= 0 Then
                                kellystakearray(z) = 0
                            End If
                            winlose = -kellystakearray(z)
                            excelprofitarray(z) = winlose
                        ElseIf wtemp = "1" Then
                            kellystakearray(z) = p1
                            If kellystakearray(z) <= 0 Then
                                kellystakearray(z) = 0
                            End If
                            winlose = (exceloddsarray(z) * kellystakearray(z)) - kellystakearray(z)
                            excelprofitarray(z) = profit(winlose)
                        Else
                            kellystakearray(z) = p1
                            If kellystakearray(z) <= 0 Then
                                kellystakearray(z) = 0
                            End If
                            winlose = -kellystakearray(z)
                            excelprofitarray(z) = winlose
                        End If
                        ' Prices the next row ahead from its odds; when the loop reaches that row
                        ' it recomputes the stake and overwrites the slot. On the last row nothing
                        ' is written, and any exception here is ignored.
                        If excelwinarray(z) = Nothing = False Then
                            Try
                                If z + 1 = exceloddsarray.Length Then
                                Else
                                    kellystakearray(z + 1) = (((exceloddsarray(z + 1) * (kellypercent / 100)) - 1) / (exceloddsarray(z) - 1)) * kellystart / kellydivisor
                                    kellystakearray(z + 1) = minmax(kellystakearray(z + 1))
                                    If kellystakearray(z + 1) <= 0 Then
                                        kellystakearray(z + 1) = 0
                                    End If
                                End If
                            Catch
                            End Try
                        End If
                        kellyprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + kellystart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        kellycumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, kellystart, kellycumprofitarray)
                    End If
                Next
            End If

            ' With an unfinished row its stored stake is shown; otherwise, and with no rows,
            ' kellynextstake is set to -10.
            If first = 1 Then
                If wonlost = True Then
                    kellynextstake = kellystakearray(int)
                Else
                    kellynextstake = -10
                End If
            Else
                kellynextstake = -10
            End If
        End If
        '----------------------------------------------End Kelly

        '----------------------------------------------Square Root
        If custombackplans.IndexOf("Square Root") <> -1 Then

            ' Square Root: the stake is rootbase + rootadd. rootbase is rootper percent of
            ' rootstart, rounded to 2 places. rootadd is the square root of the profit over
            ' rootstart (squareglobal 1) or of the whole bank (squareglobal 2), and 0 when that
            ' amount is not positive. A start of 1000 at 1 percent with a bank of 1100 in mode 1
            ' stakes 10 + 10 = 20.
            ReDim excelprofitarray(settings)
            ReDim rootprofitarray(settings)
            ReDim rootstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim rootcumprofitarray(settings)
            ' rootadd starts at 0, so the first row stakes rootbase alone.
            rootadd = 0
            rootbase = Math.Round((rootstart / 100) * rootper, 2)
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        rootstakebb = rootbase + rootadd
                        rootstakebb = minmax(rootstakebb)
                        rootstakebb = setstake(rootstakebb, excelhorsearray(z))
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * rootstakebb) - rootstakebb
                            excelprofitarray(z) = profit(winlose)
                            rootstakearray(z) = rootstakebb
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -rootstakebb
                            excelprofitarray(z) = winlose
                            rootstakearray(z) = rootstakebb
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * rootstakebb) - rootstakebb
                            excelprofitarray(z) = profit(winlose)
                            rootstakearray(z) = rootstakebb
                        Else
                            winlose = -rootstakebb
                            excelprofitarray(z) = winlose
                            rootstakearray(z) = rootstakebb
                        End If
                        rootprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + rootstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If

                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        rootcumprofitarray(z) = excelcumarray(z)

                    Else
                        carrybank(z, rootstart, rootcumprofitarray)
                    End If
                    ' Runs after every row, including rows handed to carrybank, reading
                    ' rootcumprofitarray(z) as it then stands. Any other squareglobal value leaves
                    ' rootadd unchanged.
                    If squareglobal = 1 Then
                        If rootcumprofitarray(z) - rootstart > 0 Then
                            rootadd = Math.Sqrt(rootcumprofitarray(z) - rootstart)
                        End If
                        If rootcumprofitarray(z) - rootstart <= 0 Then
                            rootadd = 0
                        End If
                    End If
                    If squareglobal = 2 Then
                        If rootcumprofitarray(z) > 0 Then
                            rootadd = Math.Sqrt(rootcumprofitarray(z))
                        End If
                        If rootcumprofitarray(z) <= 0 Then
                            rootadd = 0
                        End If
                    End If

                    ' The next stake skips setstake; the loop applies it when it reaches that row.
                    rootstakearray(z + 1) = minmax(rootbase + rootadd)
                    rootnextstake = rootstakearray(z + 1)
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    rootnextstake = rootstakearray(int)
                Else
                    rootnextstake = rootstakearray(int)
                End If
            Else
                rootnextstake = minmax(My.Settings.rootstart / 100 * My.Settings.rootper)
            End If
        End If
        '----------------------------------------------End Square Root

        '----------------------------------------------Labouchere
        If custombackplans.IndexOf("Labouchere") <> -1 Then
            ReDim excelprofitarray(settings)
            ReDim laboprofitarray(settings)
            ReDim labostakearray(settings)
            ReDim excelcumarray(settings)
            ReDim labocumprofitarray(settings)
            labostakevarstart = labostakevalue
            labostakevarfin = labohighstakevalue
            labostakevardiff = labostakevarfin - labostakevarstart
            ' ReDim(labostakevardiff) gives the difference + 1 slots, one per number from start to
            ' end inclusive: 1 to 4 fills four slots.
            ReDim labostakevararray(labostakevardiff)
            b2 = labostakevarstart
            For labi = 0 To labostakevardiff
                labostakevararray(labi) = b2
                b2 = b2 + 1
            Next

            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        If dutchmode = True Then
                            leveli = z
                            dutchall()
                        End If
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        stakerange = UBound(labostakevararray)
                        ' A line of one number stakes that number on its own.
                        If stakerange = 0 Then
                            labostakevar = labostakevararray(0)
                        Else
                            labostakevar = labostakevararray(0) + labostakevararray(stakerange)
                        End If
                        labostakevar = minmax(labostakevar)
                        labostakevar = setstake(labostakevar, excelhorsearray(z))
                        ' c is an Integer, so assigning the Single stake rounds it to a whole
                        ' number, halves to even. c is the value appended to the line after a
                        ' losing row.
                        c = labostakevar
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * labostakevar) - labostakevar
                            excelprofitarray(z) = profit(winlose)
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -labostakevar
                            excelprofitarray(z) = winlose
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * labostakevar) - labostakevar
                            excelprofitarray(z) = profit(winlose)
                        Else
                            winlose = -labostakevar
                            excelprofitarray(z) = winlose
                        End If
                        laboprofitarray(z) = excelprofitarray(z)
                        labostakearray(z) = labostakevar
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + labstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        labocumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, labstart, labocumprofitarray)
                    End If
                    cum = 0

                    If labreverse = False Then
                        If wtemp = "1" Then
                            ' cum is one less than the count of numbers. With one or two numbers
                            ' left, crossing off both ends would empty the line, so it is rebuilt
                            ' from labostakevarstart instead.
                            cum = UBound(labostakevararray) - LBound(labostakevararray)
                            If cum = 0 Or cum = 1 Then
                                ReDim labostakevararray(labostakevardiff)
                                b2 = labostakevarstart
                                For labi = 0 To labostakevardiff
                                    labostakevararray(labi) = b2
                                    b2 = b2 + 1
                                Next
                            Else
                                ' Both ends are overwritten with 0 and the copy skips zeros,
                                ' leaving cum − 1 numbers: 1, 2, 3, 4 becomes 2, 3.
                                labostakevararray(0) = 0
                                labostakevararray(cum) = 0
                                ReDim unsortstakearray(cum - 2)
                                sorti = 0
                                For c2 = 0 To UBound(labostakevararray)
                                    If labostakevararray(c2) = 0 = False Then
                                        unsortstakearray(sorti) = labostakevararray(c2)
                                        sorti = sorti + 1
                                    End If
                                Next
                                ' The line is re-created at the new length and filled from the
                                ' scratch copy.
                                ReDim labostakevararray(unsortstakearray.Length - 1)
                                unsortstakearray.CopyTo(labostakevararray, 0)
                            End If
                        End If
                        If wtemp = "1" = False Then
                            cum = UBound(labostakevararray) - LBound(labostakevararray)
                            ' ReDim Preserve lengthens the line by one and keeps its contents, and
                            ' the stake c goes on the end.
                            ReDim Preserve labostakevararray(cum + 1)
                            labostakevararray(cum + 1) = c
                        End If
                    End If
                    ' Reverse mode: a loss crosses off both ends and a win appends the stake, with
                    ' the same rebuild when one or two numbers remain.
                    If labreverse = True Then
                        If wtemp <> "1" Then
                            cum = UBound(labostakevararray) - LBound(labostakevararray)
                            If cum = 0 Or cum = 1 Then
                                ReDim labostakevararray(labostakevardiff)
                                b2 = labostakevarstart
                                For labi = 0 To labostakevardiff
                                    labostakevararray(labi) = b2
                                    b2 = b2 + 1
                                Next
                            Else
                                labostakevararray(0) = 0
                                labostakevararray(cum) = 0
                                ReDim unsortstakearray(cum - 2)
                                sorti = 0
                                For c2 = 0 To UBound(labostakevararray)
                                    If labostakevararray(c2) = 0 = False Then
                                        unsortstakearray(sorti) = labostakevararray(c2)
                                        sorti = sorti + 1
                                    End If
                                Next
                                ReDim labostakevararray(unsortstakearray.Length - 1)
                                unsortstakearray.CopyTo(labostakevararray, 0)
                            End If
                        End If
                        If wtemp = "1" Then
                            cum = UBound(labostakevararray) - LBound(labostakevararray)
                            ReDim Preserve labostakevararray(cum + 1)
                            labostakevararray(cum + 1) = c
                        End If
                    End If
                    ' The next stake is first plus last of the updated line.
                    sum = UBound(labostakevararray)
                    If sum = 0 Then
                        c3 = labostakevararray(0)
                    Else
                        c3 = labostakevararray(0) + labostakevararray(sum)
                    End If
                    labostakearray(z + 1) = minmax(c3)
                    labonextstake = labostakearray(z + 1)
                    ' When the next stake reaches labostop, the line is rebuilt from the start
                    ' values and re-priced. This caps how far a run of appends can raise the
                    ' stake.
                    If labonextstake >= labostop Then
                        ReDim labostakevararray(labostakevardiff)
                        a3 = labostakevarstart
                        For labi = 0 To labostakevardiff
                            labostakevararray(labi) = a3
                            a3 = a3 + 1
                        Next
                        bc = UBound(labostakevararray)
                        If bc = 0 Then
                            c3 = labostakevararray(0)
                        Else
                            c3 = labostakevararray(0) + labostakevararray(bc)
                        End If
                        labostakearray(z + 1) = minmax(c3)
                        labonextstake = labostakearray(z + 1)
                    End If
                Next
            End If

            If first = 1 Then
                If wonlost = True Then
                    labonextstake = labostakearray(int)
                Else
                    labonextstake = labostakearray(int)
                End If
            Else
                labonextstake = minmax(My.Settings.labo1 + My.Settings.labo2)
            End If
        End If
        '----------------------------------------------End Labouchere

        '----------------------------------------------Retirement Plan Backing
        If custombackplans.IndexOf("Retirement") <> -1 Then
            ' Retirement: m is a target split over retdivisor bets. The target starts at labo,
            ' twice retodds, times the first stake. Losses raise it, wins lower it, and it returns
            ' to the base target when a sequence ends. After long losing runs the divisor grows by
            ' one, and after wins an earlier divisor is restored. The base target also rises as
            ' the bank climbs above retbank.
            ReDim excelprofitarray(settings)
            ReDim retireprofitarray(settings)
            ReDim retirestakearray(settings)
            ReDim excelcumarray(settings)
            ReDim retirecumprofitarray(settings)
            ReDim retiretargetarray(settings)
            ' zstaker records the divisor used on each row so that an earlier divisor can be
            ' restored by the nearest-target search.
            Dim zstaker(settings) As Single
            retbank = retirestartbank
            retodds = retireodds
            p1 = retirebankpercent
            prolastcumprofit = 0
            m = 0
            labo = 0
            retdivisor = 0
            plastcumprofit = 0
            a = 0
            wl = False
            labolowstakevalue = 0
            c88 = 0
            dum = 0
            ' labo is the starting divisor: retodds 3 gives 6, so each stake is a sixth of the
            ' target.
            labo = retodds * 2
            retdivisor = labo
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' a sums this sequence's results. It is cleared on row 0 and at the start
                        ' of the row after a sequence ends, when wl is also cleared.
                        If z = 0 Then
                            a = 0
                        ElseIf wl = True Then
                            a = 0
                            wl = False
                        End If
                        ' Row 0 stakes retirebankpercent percent of the bank and sets both the
                        ' target and the base target to labo times that stake. Bank 1000 at 1
                        ' percent with labo 6 stakes 10 against a target of 60.
                        If z = 0 Then
                            plastcumprofit = (retbank / 100) * retirebankpercent
                        End If
                        If z = 0 Then
                            m = (labo * plastcumprofit)
                            prolastcumprofit = m
                        End If
                        m = decplace(m)
                        ' retiretargetarray keeps the target in force at each row, before this
                        ' row's result changes it.
                        retiretargetarray(z) = m
                        If z = 0 Then
                            plastcumprofit = (retbank / 100) * retirebankpercent
                        Else
                            ' Later rows stake the target over the divisor: a target of 70 over 6
                            ' stakes about 11.67.
                            plastcumprofit = m / retdivisor
                        End If
                        plastcumprofit = minmax(plastcumprofit)
                        plastcumprofit = setstake(plastcumprofit, excelhorsearray(z))
                        zstaker(z) = retdivisor
                        stakelevel = retdivisor
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * plastcumprofit) - plastcumprofit
                            excelprofitarray(z) = profit(winlose)
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -plastcumprofit
                            excelprofitarray(z) = winlose
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * plastcumprofit) - plastcumprofit
                            excelprofitarray(z) = profit(winlose)
                        Else
                            winlose = -plastcumprofit
                            excelprofitarray(z) = winlose
                        End If
                        dprofit = excelprofitarray(z)
                        ' The sequence ends when a win exceeds a by less than the base target, or
                        ' when m less this row's result falls below the base target; m then
                        ' returns to the base target, the divisor returns to labo, and wl is set.
                        ' Otherwise a gains the result and m moves the other way: a loss of 10
                        ' raises m from 60 to 70, and a win of 5 lowers it by 5.
                        If winlose > 0 And winlose > a And (winlose - a) < prolastcumprofit Then
                            m = prolastcumprofit
                            wl = True
                            retdivisor = labo
                        ElseIf (m - winlose) < prolastcumprofit Then
                            m = prolastcumprofit
                            wl = True
                            retdivisor = labo
                        Else
                            a = a + winlose
                            If winlose < 0 Then
                                labolowstakevalue = winlose * -1
                                m = m + labolowstakevalue
                            Else
                                m = m - winlose
                            End If
                        End If
                        ' After a win while the divisor is above labo, the code finds the earlier
                        ' row whose recorded target is closest to the current m and restores that
                        ' row's divisor; because <= is used, the later row wins a tie. c88 takes
                        ' the same value.
                        If winlose > 0 And retdivisor > labo Then
                            targetnow = m
                            bestdiff = 1000000
                            For ti = 0 To z - 1
                                diff = retiretargetarray(ti) - targetnow
                                If diff < 0 Then
                                    diff = diff * -1
                                End If
                                If diff <= bestdiff Then
                                    bestdiff = diff
                                    nearest = ti
                                End If
                            Next
                            retdivisor = zstaker(nearest)
                            c88 = retdivisor
                        End If
                        retireprofitarray(z) = excelprofitarray(z)
                        retirestakearray(z) = plastcumprofit
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + retirestartbank
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        retirecumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, retirestartbank, retirecumprofitarray)
                    End If
                    ' Each full 200 by which the bank exceeds retbank moves retbank up by 200 and
                    ' both the base target and the current target up by 10. A bank of 1450 over
                    ' retbank 1000 gives 2 steps, so retbank becomes 1400 and both targets rise by
                    ' 20.
                    If retirecumprofitarray(z) > retbank + 200 Then
                        excess = retirecumprofitarray(z) - retbank
                        dum = excess
                        steps = dum / 200
                        steps = Conversion.Int(steps)
                        prolastcumprofit = prolastcumprofit + (10 * steps)
                        retbank = retbank + (200 * steps)
                        m = m + (10 * steps)
                    End If
                    ' c88 counts rows: losses add 1, and wins add 1 unless they ended the
                    ' sequence, which sets it back to 0.
                    If wtemp = "1" = False Then
                        c88 = c88 + 1
                    Else
                        If wl = False Then
                            c88 = c88 + 1
                        ElseIf wl = True Then
                            c88 = 0
                        ElseIf wtemp = "1" And dprofit > 0 Then
                            c88 = c88
                        End If
                    End If
                    ' Once c88 reaches labo on a losing row, the divisor grows by 1, spreading the
                    ' target over more bets: a target of 70 over 7 instead of 6 stakes 10 rather
                    ' than about 11.67.
                    If c88 >= labo And dprofit < 0 Then
                        retdivisor = retdivisor + 1
                    End If
                    ' The next stake is the target over the current divisor, passed through
                    ' minmax.
                    retirestakearray(z + 1) = minmax(m / retdivisor)
                    retirenextstake = retirestakearray(z + 1)
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    retirenextstake = retirestakearray(int)
                Else
                    retirenextstake = retirestakearray(int)
                End If
            Else
                ' With no rows the opening stake is retirebankpercent percent of the starting
                ' bank, the same as row 0 would stake.
                retirenextstake = minmax((retirestartbank / 100) * retirebankpercent)
            End If
        End If
        '----------------------------------------------Retirement Plan Backing End

        '----------------------------------------------Bookies Bank
        If custombackplans.IndexOf("Bookies Bank") <> -1 Then
            ' Bookies Bank: a flat bbbankpercent percent of a bank, except that while bbpoints is
            ' negative the deficit is added to the bank before the percentage is taken, so the
            ' stake grows with what is owed. Bank 1000 at 1 percent stakes 10; after a loss of 10
            ' the next stake is (1000 + 10) / 100 × 1 = 10.10.
            ReDim excelprofitarray(settings)
            ReDim bookieprofitarray(settings)
            ReDim bookiestakearray(settings)
            ReDim excelcumarray(settings)
            ReDim bookiecumprofitarray(settings)


            Dim bbbank As Single
            Dim bbbankpercent As Single
            Dim bbstake As Single
            Dim bbpoints As Single
            Dim bbpointsc2 As Single
            Dim bbbanklast As Single
            Dim bbacculm As Single


            If first = 1 Then
                bbbank = bookiebank
                bbbankpercent = bookiebet
                bbstake = 0
                bbpoints = 0
                bbbanklast = bookiebank
                bbacculm = 0
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' A negative bbpoints is the deficit since it was last cleared. Linked
                        ' mode adds it to bbacculm, the bank frozen when the deficit began;
                        ' unlinked mode adds it to the fixed bookiebank.
                        If bbpoints < 0 Then
                            If bookielinked = True Then
                                bbstake = (((bbacculm + (bbpoints * -1)) / 100) * bbbankpercent)
                            Else
                                bbstake = (((bbbank + (bbpoints * -1)) / 100) * bbbankpercent)
                            End If
                        Else
                            ' With no deficit, bbpoints is cleared and the stake is the percentage
                            ' of either the latest bank (linked mode, which also freezes that bank
                            ' in bbacculm) or bookiebank.
                            If bookielinked = True Then
                                bbstake = (bbbanklast / 100) * bbbankpercent
                                bbacculm = bbbanklast
                                bbpoints = 0
                            Else
                                bbstake = (bbbank / 100) * bbbankpercent
                                bbpoints = 0
                            End If
                        End If
                        bbstake = minmax(bbstake)
                        bbstake = setstake(bbstake, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * bbstake) - bbstake
                            excelprofitarray(z) = profit(winlose)
                            bookiestakearray(z) = bbstake
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -bbstake
                            excelprofitarray(z) = winlose
                            bookiestakearray(z) = bbstake
                            ' A loss on row 0 starts the deficit at the stake lost; a win on row 0
                            ' leaves bbpoints at 0.
                            bbpoints = (-bbstake)
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * bbstake) - bbstake
                            excelprofitarray(z) = profit(winlose)
                            bookiestakearray(z) = bbstake
                            ' Later results only accumulate while bbpoints is 0 or below. A win
                            ' that makes it positive clears the deficit, because the next row's
                            ' pricing resets bbpoints to 0.
                            If bbpoints <= 0 Then
                                bbpoints = bbpoints + excelprofitarray(z)
                            End If
                        Else
                            winlose = -bbstake
                            excelprofitarray(z) = winlose
                            bookiestakearray(z) = bbstake
                            If bbpoints <= 0 Then
                                bbpoints = bbpoints + excelprofitarray(z)
                            End If
                        End If
                        bookieprofitarray(z) = excelprofitarray(z)
                        bbpointsc2 = (bbpoints * -1)

                        bbpointsc2 = Math.Round(bbpointsc2, decimalplacevalue)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + bookiebank
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        bookiecumprofitarray(z) = excelcumarray(z)
                        ' bbbanklast is the bank that linked mode prices from once the deficit
                        ' clears.
                        bbbanklast = bookiecumprofitarray(z)
                        ' The next stake mirrors the pricing at the top of the loop, without
                        ' setstake.
                        If bbpoints < 0 Then
                            If bookielinked = True Then
                                bookienextstake = (((bbacculm + (bbpoints * -1)) / 100) * bbbankpercent)
                                bookiestakearray(z + 1) = minmax(bookienextstake)
                            Else
                                bookienextstake = (((bbbank + (bbpoints * -1)) / 100) * bbbankpercent)
                                bookiestakearray(z + 1) = minmax(bookienextstake)
                            End If
                        Else
                            If bookielinked = True Then
                                bookienextstake = (bbbanklast / 100) * bbbankpercent
                                bookiestakearray(z + 1) = minmax(bookienextstake)
                            Else
                                bookienextstake = (bbbank / 100) * bbbankpercent
                                bookiestakearray(z + 1) = minmax(bookienextstake)
                            End If
                        End If
                    Else
                        carrybank(z, bookiebank, bookiecumprofitarray)
                    End If
                Next
            End If

            If first = 1 Then
                If wonlost = True Then
                    bookienextstake = bookiestakearray(int)
                Else
                    bookienextstake = bookiestakearray(int)
                End If
            Else
                bookienextstake = minmax(My.Settings.bookie1 / 100 * My.Settings.bookie2)
            End If
        End If
        '----------------------------------------------End Bookies Bank


        '----------------------------------------------XYZ
        If custombackplans.IndexOf("XYZ") <> -1 Then
            ' XYZ: the stake is the xyzseries entry at position x2 times y2, which is xyzper
            ' percent of xyzstart. After a win x2 moves by the rule coded in xyzwin, and after a
            ' loss by the rule in xyzlose. Codes 0 to 2 step forward 1 to 3, codes 3 to 5 step
            ' back 1 to 3, 6 stays and 7 returns to 0; other codes do not move. Positions below 0
            ' clamp to 0, and positions past the end wrap to 0.
            ReDim excelprofitarray(settings)
            ReDim xyzprofitarray(settings)
            ReDim xyzstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim xyzcumprofitarray(settings)
            ' buildxyzarray fills xyzseries before its length is read.
            buildxyzarray()
            ' n is the entry count, so x2 must stay within 0 to n − 1.
            Dim n As Integer = xyzseries.Length
            Dim s As Integer
            Dim w2 As Integer
            Dim x2 As Integer
            Dim y2 As Single
            s = 0
            s = xyzwin
            w2 = 0
            w2 = xyzlose
            x2 = 0
            ' y2 is the unit: xyzstart 1000 at 1 percent gives 10, so an entry of 3 stakes 30.
            y2 = (xyzstart / 100) * xyzper

            If first = 1 Then
                p1 = 0
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        p1 = xyzseries(x2) * y2
                        p1 = minmax(p1)
                        p1 = setstake(p1, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * p1) - p1
                            excelprofitarray(z) = profit(winlose)
                            xyzstakearray(z) = p1
                            If s = 0 Then
                                x2 = x2 + 1
                            ElseIf s = 1 Then
                                x2 = x2 + 2
                            ElseIf s = 2 Then
                                x2 = x2 + 3
                            ElseIf s = 3 Then
                                x2 = x2 - 1
                            ElseIf s = 4 Then
                                x2 = x2 - 2
                            ElseIf s = 5 Then
                                x2 = x2 - 3
                            ElseIf s = 6 Then
                                x2 = x2
                            ElseIf s = 7 Then
                                x2 = 0
                            End If
                            ' After any move x2 is brought back into range: −2 becomes 0, and n or
                            ' beyond becomes 0.
                            If x2 < 0 Then
                                x2 = 0
                            End If
                            If x2 >= n Then
                                x2 = 0
                            End If
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -p1
                            excelprofitarray(z) = winlose
                            xyzstakearray(z) = p1
                            If w2 = 0 Then
                                x2 = x2 + 1
                            ElseIf w2 = 1 Then
                                x2 = x2 + 2
                            ElseIf w2 = 2 Then
                                x2 = x2 + 3
                            ElseIf w2 = 3 Then
                                x2 = x2 - 1
                            ElseIf w2 = 4 Then
                                x2 = x2 - 2
                            ElseIf w2 = 5 Then
                                x2 = x2 - 3
                            ElseIf w2 = 6 Then
                                x2 = x2
                            ElseIf w2 = 7 Then
                                x2 = 0
                            End If
                            If x2 < 0 Then
                                x2 = 0
                            End If
                            If x2 >= n Then
                                x2 = 0
                            End If
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * p1) - p1
                            excelprofitarray(z) = profit(winlose)
                            xyzstakearray(z) = p1
                            If s = 0 Then
                                x2 = x2 + 1
                            ElseIf s = 1 Then
                                x2 = x2 + 2
                            ElseIf s = 2 Then
                                x2 = x2 + 3
                            ElseIf s = 3 Then
                                x2 = x2 - 1
                            ElseIf s = 4 Then
                                x2 = x2 - 2
                            ElseIf s = 5 Then
                                x2 = x2 - 3
                            ElseIf s = 6 Then
                                x2 = x2
                            ElseIf s = 7 Then
                                x2 = 0
                            End If
                            If x2 < 0 Then
                                x2 = 0
                            End If
                            If x2 >= n Then
                                x2 = 0
                            End If
                        Else
                            winlose = -p1
                            excelprofitarray(z) = winlose
                            xyzstakearray(z) = p1
                            If w2 = 0 Then
                                x2 = x2 + 1
                            ElseIf w2 = 1 Then
                                x2 = x2 + 2
                            ElseIf w2 = 2 Then
                                x2 = x2 + 3
                            ElseIf w2 = 3 Then
                                x2 = x2 - 1
                            ElseIf w2 = 4 Then
                                x2 = x2 - 2
                            ElseIf w2 = 5 Then
                                x2 = x2 - 3
                            ElseIf w2 = 6 Then
                                x2 = x2
                            ElseIf w2 = 7 Then
                                x2 = 0
                            End If
                            If x2 < 0 Then
                                x2 = 0
                            End If
                            If x2 >= n Then
                                x2 = 0
                            End If
                        End If

                        xyzprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + xyzstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        xyzcumprofitarray(z) = excelcumarray(z)
                        ' If reading the series throws, xyznextstake becomes 0 and the next slot
                        ' is left as it was.
                        Try
                            xyznextstake = xyzseries(x2) * y2
                            xyznextstake = minmax(xyznextstake)
                            xyzstakearray(z + 1) = xyznextstake
                        Catch
                            xyznextstake = 0
                        End Try
                    Else
                        carrybank(z, xyzstart, xyzcumprofitarray)
                    End If
                Next
            End If

            If first = 1 Then
                If wonlost = True Then
                    xyznextstake = xyzstakearray(int)
                Else
                    xyznextstake = xyzstakearray(int)
                End If
            Else
                xyznextstake = minmax((My.Settings.xyzstart / 100) * My.Settings.xyzper * My.Settings.xyZ1)
            End If
        End If
        '----------------------------------------------End XYZ

        '----------------------------------------------Infinity
        If custombackplans.IndexOf("Up X Down Y") <> -1 Then
            ' Up X Down Y: the stake is a unit times infinitelevel. The unit is infinitepercent
            ' percent of infinitebank, cut to a whole number by Conversion.Int unless upxinteger
            ' selects twodec. infwindo and inflosedo decide whether a win or a loss raises the
            ' level (value 1) or lowers it, by infwindopoints or inflosedopoints; a level lowered
            ' to 0 or below becomes 1. Bank 255 at 2 percent gives 5.1, cut to 5, and level 3
            ' stakes 15.
            ReDim excelprofitarray(settings)
            ReDim infiniteprofitarray(settings)
            ReDim infinitestakearray(settings)
            ReDim excelcumarray(settings)
            ReDim infinitecumprofitarray(settings)
            Dim infinitelevel As Single
            Dim infinitebank As Single
            Dim infinitestep As Single
            If first = 1 Then
                infinitelevel = 1
                infinitebank = infinitestartbank

                ' Every row is staked here, whatever its odds.
                For z = 0 To UBound(excelwinarray)
                    If upxinteger = False Then
                        infinitestep = (Conversion.Int(infinitebank / 100 * infinitepercent) * infinitelevel)
                    Else
                        infinitestep = (twodec(infinitebank / 100 * infinitepercent) * infinitelevel)
                    End If
                    ' A stake under 1 is raised to 1 before minmax.
                    If infinitestep < 1 Then
                        infinitestep = 1
                    End If
                    infinitestep = minmax(infinitestep)
                    infinitestep = setstake(infinitestep, excelhorsearray(z))
                    wtemp = excelwinarray(z)
                    wtemp = iswin(wtemp)
                    If z = 0 And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * infinitestep) - infinitestep
                        excelprofitarray(z) = profit(winlose)
                        infinitestakearray(z) = infinitestep
                        If infwindo = 1 Then
                            infinitelevel = infinitelevel + infwindopoints
                        Else
                            ' Lowering never leaves the level below 1; raising has no upper bound.
                            infinitelevel = infinitelevel - infwindopoints
                            If infinitelevel <= 0 Then
                                infinitelevel = 1
                            End If
                        End If
                    ElseIf z = 0 And wtemp <> "1" Then
                        winlose = -infinitestep
                        excelprofitarray(z) = winlose
                        infinitestakearray(z) = infinitestep
                        If inflosedo = 1 Then
                            infinitelevel = infinitelevel + inflosedopoints
                        Else
                            infinitelevel = infinitelevel - inflosedopoints
                            If infinitelevel <= 0 Then
                                infinitelevel = 1
                            End If
                        End If
                    ElseIf wtemp = "1" Then
                        winlose = (exceloddsarray(z) * infinitestep) - infinitestep
                        excelprofitarray(z) = profit(winlose)
                        infinitestakearray(z) = infinitestep
                        If infwindo = 1 Then
                            infinitelevel = infinitelevel + infwindopoints
                        Else
                            infinitelevel = infinitelevel - infwindopoints
                            If infinitelevel <= 0 Then
                                infinitelevel = 1
                            End If
                        End If
                    Else
                        winlose = -infinitestep
                        excelprofitarray(z) = winlose
                        infinitestakearray(z) = infinitestep
                        If inflosedo = 1 Then
                            infinitelevel = infinitelevel + inflosedopoints
                        Else
                            infinitelevel = infinitelevel - inflosedopoints
                            If infinitelevel <= 0 Then
                                infinitelevel = 1
                            End If
                        End If
                    End If
                    infiniteprofitarray(z) = excelprofitarray(z)
                    If z = 0 Then
                        excelcumarray(z) = excelprofitarray(z) + infinitestartbank
                        excelcumarray(z) = decplace(excelcumarray(z))
                    Else
                        excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                        excelcumarray(z) = decplace(excelcumarray(z))
                    End If
                    excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                    infinitecumprofitarray(z) = excelcumarray(z)
                    ' With inflinkswitch the unit follows the bank after every row; otherwise it
                    ' stays at infinitestartbank.
                    If inflinkswitch = True Then
                        infinitebank = infinitecumprofitarray(z)
                    Else
                        infinitebank = infinitestartbank
                    End If
                    ' Prices the next row from the updated level with the same rules as the top of
                    ' the loop; any exception sets infinitenextstake to 0.
                    Try
                        If inflinkswitch = True Then
                            If upxinteger = False Then
                                infinitenextstake = (Conversion.Int(infinitebank / 100 * infinitepercent) * infinitelevel)
                            Else
                                infinitenextstake = (twodec(infinitebank / 100 * infinitepercent) * infinitelevel)
                            End If
                            If infinitenextstake < 1 Then
                                infinitenextstake = 1
                            End If
                            infinitenextstake = minmax(infinitenextstake)
                            infinitestakearray(z + 1) = infinitenextstake
                        Else
                            If upxinteger = False Then
                                infinitenextstake = (Conversion.Int(infinitestartbank / 100 * infinitepercent) * infinitelevel)
                            Else
                                infinitenextstake = (twodec(infinitestartbank / 100 * infinitepercent) * infinitelevel)
                            End If
                            If infinitenextstake < 1 Then
                                infinitenextstake = 1
                            End If
                            infinitenextstake = minmax(infinitenextstake)
                            infinitestakearray(z + 1) = infinitenextstake
                        End If
                    Catch
                        infinitenextstake = 0
                    End Try
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    infinitenextstake = infinitestakearray(int)
                Else
                    infinitenextstake = infinitestakearray(int)
                End If
            Else
                ' With no rows the level is taken as 1, so the unit alone is the opening stake.
                If upxinteger = False Then
                    infinitenextstake = minmax(Conversion.Int(infinitestartbank / 100 * infinitepercent))
                Else
                    infinitenextstake = minmax(twodec(infinitestartbank / 100 * infinitepercent))
                End If
            End If
        End If
        '----------------------------------------------End Infinity

        '----------------------------------------------LP28
        If custombackplans.IndexOf("LP 28") <> -1 Then
            ' LP 28: a ladder of 28 multipliers in ar. Each loss climbs one step, a win returns to
            ' step 0, and a loss on step 27 wraps to step 0. The stake is lp28percent percent of
            ' lp28bank times the multiplier: bank 1000 at 1 percent stakes 10 on steps 0 to 9, 20
            ' on steps 10 to 15 and 70 on step 27.
            ReDim excelprofitarray(settings)
            ReDim lp28profitarray(settings)
            ReDim lp28stakearray(settings)
            ReDim excelcumarray(settings)
            ReDim lp28cumprofitarray(settings)
            Dim lp28level As Single
            Dim lp28bank As Single
            Dim lp28step As Integer
            Dim lp28stake As Single
            If first = 1 Then
                lp28level = 1
                lp28bank = lp28startbank
                ' Indexes 0 to 27 hold the multipliers; arr refers to the same array.
                Dim ar(27) As Integer
                ar(0) = 1
                ar(1) = 1
                ar(2) = 1
                ar(3) = 1
                ar(4) = 1
                ar(5) = 1
                ar(6) = 1
                ar(7) = 1
                ar(8) = 1
                ar(9) = 1
                ar(10) = 2
                ar(11) = 2
                ar(12) = 2
                ar(13) = 2
                ar(14) = 2
                ar(15) = 2
                ar(16) = 3
                ar(17) = 3
                ar(18) = 3
                ar(19) = 3
                ar(20) = 4
                ar(21) = 4
                ar(22) = 4
                ar(23) = 5
                ar(24) = 5
                ar(25) = 6
                ar(26) = 6
                ar(27) = 7
                Dim arr() As Integer = ar
                lp28step = 0
                ' Every row is staked here, whatever its odds.
                For z = 0 To UBound(excelwinarray)
                    lp28stake = (lp28bank / 100 * lp28percent) * arr(lp28step)
                    lp28stake = minmax(lp28stake)
                    lp28stake = setstake(lp28stake, excelhorsearray(z))
                    wtemp = excelwinarray(z)
                    wtemp = iswin(wtemp)
                    If z = 0 And wtemp = "1" Then
                        winlose = (exceloddsarray(z) * lp28stake) - lp28stake
                        excelprofitarray(z) = profit(winlose)
                        lp28stakearray(z) = lp28stake
                        lp28step = 0
                    ElseIf z = 0 And wtemp <> "1" Then
                        winlose = -lp28stake
                        excelprofitarray(z) = winlose
                        lp28stakearray(z) = lp28stake
                        lp28step = lp28step + 1
                        ' lp28step reaching 28 would be past the last index, so it wraps to 0.
                        If lp28step = 28 Then
                            lp28step = 0
                        End If
                    ElseIf wtemp = "1" Then
                        winlose = (exceloddsarray(z) * lp28stake) - lp28stake
                        excelprofitarray(z) = profit(winlose)
                        lp28stakearray(z) = lp28stake
                        lp28step = 0
                    Else
                        winlose = -lp28stake
                        excelprofitarray(z) = winlose
                        lp28stakearray(z) = lp28stake
                        lp28step = lp28step + 1
                        If lp28step = 28 Then
                            lp28step = 0
                        End If
                    End If
                    lp28profitarray(z) = excelprofitarray(z)
                    If z = 0 Then
                        excelcumarray(z) = excelprofitarray(z) + lp28startbank
                        excelcumarray(z) = decplace(excelcumarray(z))
                    Else
                        excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                        excelcumarray(z) = decplace(excelcumarray(z))
                    End If
                    excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                    lp28cumprofitarray(z) = excelcumarray(z)
                    ' With lp28linkswitch the bank follows the current bank after every row;
                    ' otherwise it stays at lp28startbank.
                    If lp28linkswitch = True Then
                        lp28bank = lp28cumprofitarray(z)
                    Else
                        lp28bank = lp28startbank
                    End If
                    ' Prices the next row from the current step; any exception sets lp28nextstake
                    ' to 0.
                    Try
                        If lp28linkswitch = True Then
                            lp28nextstake = (lp28bank / 100 * lp28percent) * arr(lp28step)
                            lp28nextstake = minmax(lp28nextstake)
                            lp28stakearray(z + 1) = lp28nextstake
                        Else
                            lp28nextstake = (lp28startbank / 100 * lp28percent) * arr(lp28step)
                            lp28nextstake = minmax(lp28nextstake)
                            lp28stakearray(z + 1) = lp28nextstake
                        End If
                    Catch
                        lp28nextstake = 0
                    End Try
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    lp28nextstake = lp28stakearray(int)
                Else
                    lp28nextstake = lp28stakearray(int)
                End If
            Else
                lp28nextstake = minmax((lp28startbank / 100) * lp28percent)
            End If
        End If
        '----------------------------------------------End LP28

        '----------------------------------------------Recovery
        If custombackplans.IndexOf("Recovery") <> -1 Then
            ' Recovery: fresh stakes are recpercent percent of recbank. After losses the owed
            ' amount nsumr is negative. Recovery stakes are then recamount percent of it, shared
            ' over recbets bets, plus the fresh stake with recinitialstake and plus commission
            ' when enabled. After a winning recovery bet the stake is held until recbets wins are
            ' counted, and reccycle losses in a row abandon the recovery.
            ReDim excelprofitarray(settings)
            ReDim recprofitarray(settings)
            ReDim recstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim reccumprofitarray(settings)


            Dim recstakecounter As Integer
            Dim recstakenumber As Integer
            Dim nsumr As Single
            Dim recbank As Single
            Dim recpercentv As Single
            Dim recstake As Single
            Dim recaddup As Single
            Dim reccycles3 As Integer
            Dim reccomsw As Boolean
            Dim recinit As Boolean
            Dim recinitialvar As Single
            Dim lossamount As Single
            Dim losstotal As Single
            Dim nsumrshow As Single
            Dim comvar As Single
            Dim comvar2 As Single
            If first = 1 Then
                ' Copies the plan settings into locals; of these, only recbank changes during the
                ' run.
                recstakenumber = recbets
                recbank = recstart
                recpercentv = recpercent
                recstakecounter = 0
                recaddup = recamount
                nsumr = 0
                losstotal = 0
                reccycles3 = 0
                reccomsw = reccom
                recinit = recinitialstake
                recinitialvar = 0
                lossamount = 0
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' A fresh stake, on row 0 or whenever no loss is pending, also sets
                        ' recinitialvar to that fresh amount.
                        If z = 0 Then
                            recstake = (recbank / 100) * recpercentv
                            recinitialvar = recstake
                        ElseIf recstakecounter = 0 Then
                            recstake = (recbank / 100) * recpercentv
                            recinitialvar = recstake
                        ElseIf reccycles3 = 0 = False Then
                            recstake = recstake
                        Else
                            ' An owed amount of 20 at recamount 100 over recbets 2 gives 10 per
                            ' bet; with recinitialstake a fresh stake of 10 is added, making 20.
                            recstake = (((nsumr * -1) / 100) * recaddup) / recstakenumber
                            If recinit Then
                                recstake = recstake + recinitialvar
                            End If
                            ' With reccom and comswitch the stake is grossed up for commission of
                            ' com percent, and the uplift itself is raised once more by com
                            ' percent. A stake of 10 at com 5 adds 0.5 + 0.025, giving 10.525.
                            If reccomsw = True Then
                                If comswitch = True Then
                                    comvar = (recstake / 100) * com
                                    comvar = comvar + ((comvar / 100) * com)
                                    recstake = recstake + comvar
                                Else
                                End If
                            Else
                            End If
                        End If
                        recstake = minmax(recstake)
                        recstake = setstake(recstake, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        ' A win on row 0 clears every counter; a loss on row 0 starts the owed
                        ' amount and the loss count.
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * (recstake)) - (recstake)
                            excelprofitarray(z) = profit(winlose)
                            recstakecounter = 0
                            reccycles3 = 0
                            nsumr = 0
                            losstotal = 0
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -recstake
                            excelprofitarray(z) = decplace(winlose)
                            lossamount = excelprofitarray(z) * -1
                            nsumr = nsumr + winlose
                            losstotal = nsumr + winlose
                            recstakecounter = recstakecounter + 1
                            reccycles3 = 0
                            ' Reaching reccycle losses in a row abandons the recovery: the loss
                            ' count, the win count and the owed amount are cleared, so the next
                            ' stake is fresh.
                            If recstakecounter = reccycle Then
                                recstakecounter = 0
                                reccycles3 = 0
                                nsumr = 0
                            End If
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * (recstake)) - (recstake)
                            excelprofitarray(z) = profit(winlose)
                            ' A win pays its stake back against the owed amount, less the fresh
                            ' part when recinitialstake applies during a recovery.
                            If recinit = True Then
                                If recstakecounter = 0 = False Then
                                    nsumr = nsumr + (recstake - recinitialvar)
                                Else
                                    nsumr = nsumr + recstake
                                End If
                            Else
                                nsumr = nsumr + recstake
                            End If

                            ' During a recovery each win is counted until recbets wins are
                            ' reached, at which point everything clears; a win with no pending
                            ' loss clears straight away.
                            If recstakecounter = 0 = False Then
                                If reccycles3 + 1 < recbets Then
                                    reccycles3 = reccycles3 + 1
                                    recstakecounter = recstakecounter
                                Else
                                    nsumr = 0
                                    losstotal = 0
                                    reccycles3 = 0
                                    recstakecounter = 0
                                End If
                            Else
                                losstotal = 0
                                nsumr = 0
                                reccycles3 = 0
                                recstakecounter = 0
                            End If
                        Else
                            winlose = -recstake
                            excelprofitarray(z) = decplace(winlose)
                            lossamount = excelprofitarray(z) * -1
                            nsumr = nsumr + winlose
                            losstotal = nsumr + winlose
                            recstakecounter = recstakecounter + 1
                            reccycles3 = 0
                            If recstakecounter = reccycle Then
                                recstakecounter = 0
                                reccycles3 = 0
                                nsumr = 0
                            End If
                        End If
                        nsumrshow = nsumr
                        nsumrshow = Math.Round(nsumrshow, decimalplacevalue)
                        recprofitarray(z) = excelprofitarray(z)
                        recstakearray(z) = recstake
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + (recstart)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        reccumprofitarray(z) = excelcumarray(z)
                        ' Between recoveries, and only with reclink, recbank moves to the current
                        ' bank so that later fresh stakes follow it.
                        If reccycles3 = 0 And recstakecounter = 0 Then
                            If reclink = True Then
                                recbank = reccumprofitarray(z)
                            Else
                                recbank = recbank
                            End If
                        End If
                    End If
                    ' Prices the next row with the same three cases as the top of the loop. This
                    ' runs after every row, including rows with odds of 0 or less, which skip the
                    ' row logic.
                    If recstakecounter = 0 Then
                        recnextstake = (recbank / 100) * recpercentv
                    ElseIf reccycles3 = 0 = False Then
                        recnextstake = recstake
                    Else
                        recnextstake = (((nsumr * -1) / 100) * recaddup) / recstakenumber
                        If recinit Then
                            recnextstake = recnextstake + recinitialvar
                        End If
                        If reccomsw = True Then
                            If comswitch = True Then
                                comvar2 = (recnextstake / 100) * com
                                comvar2 = comvar2 + ((comvar2 / 100) * com)
                                recnextstake = recnextstake + comvar2
                            Else
                            End If
                        Else
                        End If
                    End If
                    recnextstake = minmax(recnextstake)
                    recstakearray(z + 1) = recnextstake
                Next
            End If
            If first = 1 Then
                If wonlost = True Then
                    recnextstake = recstakearray(int)
                Else
                    recnextstake = recstakearray(int)
                End If
            Else
                recnextstake = minmax((My.Settings.recstart / 100) * My.Settings.recpercent)
            End If
        End If
        '----------------------------------------------End Recovery

        '----------------------------------------------SAW
        If custombackplans.IndexOf("SAW") <> -1 Then

            ' SAW: each stake is sized to win a target, which is sawtarget percent of a bank
            ' rounded to 2 places, divided by odds minus 1. After a loss the stake lost is added
            ' to plastcumsaw2, and the next target is that amount plus the last base target p. A
            ' win, or sawstoploss losses in a row, clears it. A start of 1000 at 1 percent gives a
            ' target of 10, staking 5 at odds 3.0; after that loss a target of 15 at odds 2.5
            ' stakes 10.
            ReDim excelprofitarray(settings)
            ReDim sawprofitarray(settings)
            ReDim sawstakearray(settings)

            ReDim excelcumarray(settings)
            ReDim sawcumprofitarray(settings)
            Dim plastcumsaw As Single = 0
            Dim plastcumsaw2 As Single = 0
            Dim stoplosssaw As Integer = 0
            Dim p As Single
            Dim sawstake As Single
            Dim comvar2 As Single

            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' Row 0 prices from sawstart and sets p, the base target that recovery
                        ' targets are built on.
                        If z = 0 Then
                            p = Math.Round((sawstart / 100) * sawtarget, 2)
                            plastcumsaw = p
                            sawstake = minmax(plastcumsaw / (exceloddsarray(z) - 1))
                        Else
                            ' With sawlink a fresh target uses the previous row's bank, otherwise
                            ' sawstart. p is updated only when a fresh target is set.
                            If sawlink = True Then
                                If stoplosssaw = 0 Then
                                    plastcumsaw = Math.Round((sawcumprofitarray(z - 1) / 100) * sawtarget, 2)
                                    sawstake = minmax(plastcumsaw / (exceloddsarray(z) - 1))
                                    p = plastcumsaw
                                Else
                                    plastcumsaw = plastcumsaw2 + p
                                    sawstake = minmax(plastcumsaw / (exceloddsarray(z) - 1))
                                End If
                            Else
                                If stoplosssaw = 0 Then
                                    plastcumsaw = Math.Round((sawstart / 100) * sawtarget, 2)
                                    sawstake = minmax(plastcumsaw / (exceloddsarray(z) - 1))
                                    p = plastcumsaw
                                Else
                                    plastcumsaw = plastcumsaw2 + p
                                    sawstake = minmax(plastcumsaw / (exceloddsarray(z) - 1))
                                End If
                            End If
                        End If
                        ' With sawreccom and comswitch the stake gains com percent, that uplift is
                        ' raised once more by com percent, and the total is rounded by decplace.
                        If sawreccom = True Then
                            If comswitch = True Then
                                comvar2 = (sawstake / 100) * com
                                comvar2 = comvar2 + ((comvar2 / 100) * com)
                                sawstake = sawstake + comvar2
                                sawstake = decplace(sawstake)
                            Else
                            End If
                        Else
                        End If
                        ' setstake sees the stake after any commission has been added.
                        sawstake = setstake(sawstake, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            sawstakearray(z) = sawstake
                            winlose = (exceloddsarray(z) * (sawstake)) - (sawstake)
                            excelprofitarray(z) = profit(winlose)
                            plastcumsaw2 = 0
                            stoplosssaw = 0
                        ElseIf z = 0 And wtemp <> "1" Then
                            sawstakearray(z) = sawstake
                            winlose = -sawstake
                            excelprofitarray(z) = winlose
                            stoplosssaw = stoplosssaw + 1
                            plastcumsaw2 = plastcumsaw2 - winlose
                        ElseIf wtemp = "1" Then
                            sawstakearray(z) = decplace(sawstake)
                            winlose = (exceloddsarray(z) * (sawstake)) - (sawstake)
                            excelprofitarray(z) = profit(winlose)
                            plastcumsaw2 = 0
                            stoplosssaw = 0
                        Else
                            sawstakearray(z) = sawstake
                            winlose = -sawstake
                            excelprofitarray(z) = winlose
                            stoplosssaw = stoplosssaw + 1
                            plastcumsaw2 = plastcumsaw2 - winlose
                        End If
                        ' After sawstoploss losses in a row the recovery amount is dropped, and
                        ' the next stake is fresh.
                        If stoplosssaw >= sawstoploss Then
                            stoplosssaw = 0
                            plastcumsaw2 = 0
                        End If
                        ' Look-ahead for row z + 1, using that row's odds and the same target
                        ' rules as the top of the loop; the loop recomputes the stake on reaching
                        ' that row. On the last row sawnextstake becomes 0, and any exception also
                        ' sets it to 0.
                        If excelwinarray(z) = Nothing = False Then
                            Try
                                If z + 1 = exceloddsarray.Length Then
                                    sawnextstake = 0
                                Else
                                    If sawlink = True Then
                                        If stoplosssaw = 0 Then
                                            plastcumsaw = Math.Round((sawcumprofitarray(z - 1) / 100) * sawtarget, 2)
                                            sawnextstake = minmax(plastcumsaw / (exceloddsarray(z + 1) - 1))
                                        Else
                                            plastcumsaw = plastcumsaw2 + p
                                            sawnextstake = minmax(plastcumsaw / (exceloddsarray(z + 1) - 1))
                                        End If
                                    Else
                                        If stoplosssaw = 0 Then
                                            plastcumsaw = Math.Round((sawstart / 100) * sawtarget, 2)
                                            sawnextstake = minmax(plastcumsaw / (exceloddsarray(z + 1) - 1))
                                        Else
                                            plastcumsaw = plastcumsaw2 + p
                                            sawnextstake = minmax(plastcumsaw / (exceloddsarray(z + 1) - 1))
                                        End If
                                    End If
                                    sawstakearray(z + 1) = sawnextstake
                                End If

                            Catch
                                sawnextstake = 0
                            End Try
                        End If


                        sawprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + sawstart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        sawcumprofitarray(z) = excelcumarray(z)
                    Else
                        carrybank(z, sawstart, sawcumprofitarray)
                    End If
                Next
            End If

            ' With an unfinished row its stored stake is shown; otherwise, and with no rows,
            ' sawnextstake is set to -10.
            If first = 1 Then
                If wonlost = True Then
                    sawnextstake = sawstakearray(int)
                Else
                    sawnextstake = -10
                End If
            Else
                sawnextstake = -10
            End If
        End If
        '----------------------------------------------End SAW

        '----------------------------------------------Rolling Doubles
        If custombackplans.IndexOf("Rolling Doubles") <> -1 Then

            ' Rolling Doubles: the base stake is rollper percent of rollbank, split into two
            ' halves. After a win, the return on one half (that half times the odds) is added to
            ' the next stake; after a loss it is dropped. Bank 1000 at 2 percent stakes 20; a win
            ' at 3.0 returns 10 × 3 = 30 on the half, so the next stake is 10 + 10 + 30 = 50.
            Dim rollstake2array() As Object
            Dim rollstakebonusarray() As Object
            ReDim excelprofitarray(settings)
            ReDim rollprofitarray(settings)
            ' rollstake2array and rollstakebonusarray record, per row, the half's return and the
            ' half staked; both are local to this block.
            ReDim rollstake2array(settings)
            ReDim rollstakearray(settings)
            ReDim rollstakebonusarray(settings)
            ReDim excelcumarray(settings)
            ReDim rollcumprofitarray(settings)
            Dim rollstake As Single
            Dim rollcumprofit As Single
            Dim rollstake2 As Single
            Dim rollstake22 As Single
            Dim rollthisstake As Single
            Dim rollwin As Boolean
            Dim rollstakes2 As Single
            Dim rollparta, rollpartb, rollpartc As Single

            ' rollstakesarray2 records each row's base stake without the rolled amount.
            ReDim rollstakesarray2(settings)
            If first = 1 Then
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        If z = 0 Then
                            rollstake = (rollbank / 100 * rollper)
                            rollstake2 = Math.Round((rollstake / 2), 2)
                            rollstake22 = Math.Round((rollstake / 2), 2)
                            rollcumprofit = 0
                        Else
                            ' Both branches split the base into halves; only a win carries
                            ' rollstakes2, the previous half's return, into this stake.
                            If rollwin = True Then
                                rollstake2 = Math.Round((rollstake / 2), 2)
                                rollstake22 = Math.Round((rollstake / 2), 2)
                                rollcumprofit = Math.Round((rollstakes2), 2)
                            Else
                                rollstake2 = Math.Round((rollstake / 2), 2)
                                rollstake22 = Math.Round((rollstake / 2), 2)
                                rollcumprofit = 0
                            End If
                        End If
                        rollthisstake = rollstake2 + rollstake22 + rollcumprofit
                        rollstakesarray2(z) = rollstake2 + rollstake22
                        rollthisstake = minmax(rollthisstake)
                        rollthisstake = setstake(rollthisstake, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            rollstakearray(z) = rollthisstake
                            rollstakebonusarray(z) = rollstake22
                            winlose = (exceloddsarray(z) * rollthisstake) - rollthisstake
                            rollstakes2 = (rollstake22 * exceloddsarray(z))
                            rollstake2array(z) = Math.Round(rollstakes2, 2)
                            excelprofitarray(z) = profit(winlose)
                            rollwin = True
                        ElseIf z = 0 And wtemp <> "1" Then
                            rollstakearray(z) = rollthisstake
                            rollstakebonusarray(z) = rollstake22
                            rollstakes2 = 0
                            rollstake2array(z) = Math.Round(rollstakes2, 2)
                            winlose = -rollthisstake
                            excelprofitarray(z) = winlose
                            rollwin = False
                        ElseIf wtemp = "1" Then
                            rollstakearray(z) = decplace(rollthisstake)
                            rollstakebonusarray(z) = rollstake22
                            rollstakes2 = (rollstake22 * exceloddsarray(z))
                            rollstake2array(z) = Math.Round(rollstakes2, 2)
                            winlose = (exceloddsarray(z) * rollthisstake) - rollthisstake
                            excelprofitarray(z) = profit(winlose)
                            rollwin = True
                        Else
                            rollstakearray(z) = rollthisstake
                            rollstakebonusarray(z) = rollstake22
                            rollstakes2 = 0
                            rollstake2array(z) = Math.Round(rollstakes2, 2)
                            winlose = -rollthisstake
                            excelprofitarray(z) = winlose
                            rollwin = False
                        End If
                        rollprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + rollbank
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If

                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        rollcumprofitarray(z) = excelcumarray(z)
                        ' With rolllink the base is re-priced from the bank only after a loss;
                        ' after a win, or without rolllink, it is kept.
                        If rolllink = True Then
                            If rollwin = True Then
                                rollstake = rollstake
                            Else
                                rollstake = ((rollcumprofitarray(z) / 100) * rollper)
                            End If
                        Else
                            rollstake = rollstake
                        End If
                        ' Next stake: the two halves of the base, plus the half's return after a
                        ' win. It is rounded to 2 places without minmax or setstake, which the
                        ' loop applies on reaching that row.
                        Try
                            If rollwin = True Then
                                rollparta = rollstake / 2
                                rollpartb = rollstake / 2
                                rollpartc = rollstakes2
                                rollnextstake = rollparta + rollpartb + rollpartc
                                rollstakearray(z + 1) = Math.Round(rollnextstake, 2)
                            Else
                                rollparta = rollstake / 2
                                rollpartb = rollstake / 2
                                rollpartc = 0
                                rollnextstake = rollparta + rollpartb + rollpartc
                                rollstakearray(z + 1) = Math.Round(rollnextstake, 2)
                            End If
                        Catch
                            rollnextstake = 0
                        End Try
                    Else
                        carrybank(z, rollbank, rollcumprofitarray)
                    End If
                Next
            End If

            If first = 1 Then
                If wonlost = True Then
                    rollnextstake = rollstakearray(int)
                Else
                    rollnextstake = rollstakearray(int)
                End If
            Else
                rollnextstake = minmax(My.Settings.rollbank / 100 * My.Settings.rollper)
            End If
        End If
        '----------------------------------------------Rolling D End

        '----------------------------------------------Recovery Type 2
        If custombackplans.IndexOf("Recovery Type 2") <> -1 Then
            ' Recovery Type 2: fresh stakes are rt22 percent of rt21, or of i4 with rt24. i3 is
            ' the net of losses not yet recovered, held as a negative figure. A win while i3 is
            ' non-zero sets i1, and the next stake is then the whole amount owed, −i3; if that
            ' stake wins, i3 returns to 0 and the recovery clears. With a base of 10, two losses
            ' make i3 −20, and a win then sets the next stake to 20.
            ReDim excelprofitarray(settings)
            ReDim rt2profitarray(settings)
            ReDim rt2stakearray(settings)
            ReDim excelcumarray(settings)
            ReDim rt2cumprofitarray(settings)


            Dim n As Single
            Dim i3 As Single = 0
            Dim i1 As Integer = 0
            Dim i2 As Integer = 0
            Dim i4 As Single = 0
            Dim i7 As Integer = 0
            ' i4 starts at rt21 and is the bank that fresh stakes use when rt24 is set.
            i4 = rt21
            If first = 1 Then

                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' While i1 is at least 1, the stake is the full amount owed and i2 counts
                        ' those recovery bets.
                        If i1 >= 1 Then
                            n = i3 * -1
                            i2 = i2 + 1
                        Else
                            If rt24 = True Then
                                n = (i4 / 100) * rt22
                            Else
                                n = (rt21 / 100) * rt22
                            End If
                        End If
                        n = minmax(n)
                        n = setstake(n, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            rt2stakearray(z) = n
                            winlose = (exceloddsarray(z) * n) - n
                            excelprofitarray(z) = profit(winlose)
                            i1 = 0
                            i3 = 0
                            i2 = 0
                            ' A win on row 0 sets i7 to 2, so the bank base refreshes straight
                            ' away below.
                            i7 = 2
                        ElseIf z = 0 And wtemp <> "1" Then
                            rt2stakearray(z) = n
                            winlose = -n
                            excelprofitarray(z) = winlose
                            i3 = Math.Round(i3 - n, 2)
                            i1 = 0
                            i7 = 0
                        ElseIf wtemp = "1" Then
                            rt2stakearray(z) = n
                            winlose = (exceloddsarray(z) * n) - n
                            ' A win only offsets the owed amount once a recovery bet has been
                            ' placed (i2 non-zero). The first win after losses leaves i3 alone and
                            ' starts the recovery by setting i1.
                            If i2 = 0 Then
                                i3 = i3
                            Else
                                i3 = Math.Round(i3 + n, 2)
                            End If
                            excelprofitarray(z) = profit(winlose)
                            If i3 = 0 Then
                                i1 = 0
                                i2 = 0
                            Else
                                i1 = i1 + 1
                            End If
                            ' When i1 reaches rt23 the recovery clears entirely.
                            If i1 = rt23 Then
                                i1 = 0
                                i2 = 0
                                i3 = 0
                            Else
                            End If
                            ' i7 counts wins in a row; at 2 the bank base i4 is refreshed.
                            i7 = i7 + 1
                        Else
                            rt2stakearray(z) = n
                            winlose = -n
                            excelprofitarray(z) = winlose
                            i3 = Math.Round(i3 - n, 2)
                            ' A losing recovery bet adds its stake to the owed amount and drops
                            ' back to fresh stakes until the next win restarts the recovery.
                            If i1 >= 1 Then
                                i1 = 0
                                i2 = i2 + 1
                            End If
                            i7 = 0
                        End If
                        rt2profitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + rt21
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        rt2cumprofitarray(z) = excelcumarray(z)
                        ' After two wins in a row i4 takes the current bank, and the count
                        ' restarts.
                        If i7 = 2 Then
                            i4 = rt2cumprofitarray(z)
                            i7 = 0
                        Else
                            i4 = i4
                        End If
                        ' Prices the next row with the same rules as the top of the loop, rounded
                        ' to 2 places; the loop applies minmax and setstake when it reaches that
                        ' row.
                        Try
                            If i1 >= 1 Then
                                rt2nextstake = i3 * -1
                            Else
                                If rt24 = True Then
                                    rt2nextstake = (i4 / 100) * rt22
                                Else
                                    rt2nextstake = (rt21 / 100) * rt22
                                End If
                            End If
                            rt2stakearray(z + 1) = Math.Round(rt2nextstake, 2)
                        Catch
                            rt2nextstake = 0
                        End Try
                    Else
                        carrybank(z, rt21, rt2cumprofitarray)
                    End If
                Next
            End If


            If first = 1 Then
                If wonlost = True Then
                    rt2nextstake = rt2stakearray(int)
                Else
                    rt2nextstake = rt2stakearray(int)
                End If
            Else
                rt2nextstake = minmax(My.Settings.rt21 / 100 * My.Settings.rt22)
            End If
        End If
        '----------------------------------------------End Recovery Type 2


        '----------------------------------------------Bookmaker bank 2
        If custombackplans.IndexOf("Bookies Bank V2") <> -1 Then

            ' Bookies Bank V2: the stake is ht2 percent of a bank plus the losses since the last
            ' clear divided by odds minus 1, so one win at these odds returns both the losses and
            ' the base profit. The bank is ht1, or ac8 (the bank at the last clear) when ht4 is
            ' set. A win, or ht3 losses in a row, clears the losses. A base of 10 with losses of
            ' 10 stakes 10 + 10 / 2 = 15 at odds 3.0.
            ReDim excelprofitarray(settings)
            ReDim htprofitarray(settings)
            ReDim htstakearray(settings)
            ReDim excelcumarray(settings)
            ReDim htcumprofitarray(settings)

            ' ac8 is the bank at the last clear, ac7 counts losses in a row, and bbv2loss holds
            ' the losses since the last clear as a negative sum.
            Dim ac8 As Single
            ac8 = ht1
            Dim ac7, ac3 As Integer
            ac7 = 0
            Dim ac4 As Single
            Dim bbv2loss As Single
            If first = 1 Then

                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        If z = 0 Then
                            ac4 = ht1 / 100 * ht2
                        ElseIf ac7 = 0 And bookiev2no = 0 = False Then
                            ac3 = 0
                            For ac3 = 1 To bookiev2no
                                If ht4 = False And bbv2loss < 0 Then
                                    ac4 = ht1 / 100 * ht2 + (bbv2loss * -1 / (bookiev2odds - 1))
                                ElseIf ht4 = False And bbv2loss = 0 Then
                                    ac4 = ht1 / 100 * ht2
                                ElseIf ht4 = True And bbv2loss < 0 Then
                                    ac4 = ac8 / 100 * ht2 + (bbv2loss * -1 / (bookiev2odds - 1))
                                Else
                                    ac4 = ac8 / 100 * ht2
                                End If
                                bbv2loss = bbv2loss + (-ac4)
                            Next
                            If ht4 = False And bbv2loss < 0 Then
                                ac4 = ht1 / 100 * ht2 + (bbv2loss * -1 / (exceloddsarray(z) - 1))
                            ElseIf ht4 = False And bbv2loss = 0 Then
                                ac4 = ht1 / 100 * ht2
                            ElseIf ht4 = True And bbv2loss < 0 Then
                                ac4 = ac8 / 100 * ht2 + (bbv2loss * -1 / (exceloddsarray(z) - 1))
                            Else
                                ac4 = ac8 / 100 * ht2
                            End If
                        Else
                            If ht4 = False And bbv2loss < 0 Then
                                ac4 = ht1 / 100 * ht2 + (bbv2loss * -1 / (exceloddsarray(z) - 1))
                            ElseIf ht4 = False And bbv2loss = 0 Then
                                ac4 = ht1 / 100 * ht2
                            ElseIf ht4 = True And bbv2loss < 0 Then
                                ac4 = ac8 / 100 * ht2 + (bbv2loss * -1 / (exceloddsarray(z) - 1))
                            Else
                                ac4 = ac8 / 100 * ht2
                            End If
                        End If
                        ' Rounded to 2 places before minmax and setstake.
                        ac4 = Math.Round(ac4, 2)
                        ac4 = minmax(ac4)
                        ac4 = setstake(ac4, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            htstakearray(z) = ac4
                            winlose = (exceloddsarray(z) * ac4) - ac4
                            excelprofitarray(z) = profit(winlose)
                            ' Every result is added to bbv2loss; a win then sets ac7 to 0, which
                            ' clears bbv2loss below.
                            bbv2loss = bbv2loss + winlose
                            ac7 = 0
                        ElseIf z = 0 And wtemp <> "1" Then
                            htstakearray(z) = ac4
                            winlose = -ac4
                            excelprofitarray(z) = winlose
                            bbv2loss = bbv2loss + winlose
                            ac7 = ac7 + 1
                        ElseIf wtemp = "1" Then
                            htstakearray(z) = ac4
                            winlose = (exceloddsarray(z) * ac4) - ac4
                            excelprofitarray(z) = profit(winlose)
                            bbv2loss = bbv2loss + winlose
                            ac7 = 0
                        Else
                            htstakearray(z) = ac4
                            winlose = -ac4
                            excelprofitarray(z) = winlose
                            bbv2loss = bbv2loss + winlose
                            ac7 = ac7 + 1
                        End If
                        htprofitarray(z) = excelprofitarray(z)
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + ht1
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        htcumprofitarray(z) = excelcumarray(z)
                        ' When no loss run is pending, the losses clear and ac8 takes the current
                        ' bank. ht3 losses in a row force the same clear and restart the count.
                        If ac7 = 0 Then
                            bbv2loss = 0
                            ac8 = htcumprofitarray(z)
                        End If
                        If ac7 >= ht3 Then
                            bbv2loss = 0
                            ac8 = htcumprofitarray(z)
                            ac7 = 0
                        End If
                        ' The look-ahead for row z + 1 works on vv, a copy of bbv2loss, so the
                        ' same bookiev2no pass can run without touching the real total. On the
                        ' last row htnextstake is 0, and any exception also sets it to 0.
                        If excelwinarray(z) = Nothing = False Then
                            Try
                                If z + 1 = exceloddsarray.Length Then
                                    htnextstake = 0
                                Else
                                    Dim vv As Single
                                    vv = bbv2loss
                                    If ac7 = 0 And bookiev2no = 0 = False Then
                                        ac3 = 0
                                        For ac3 = 1 To bookiev2no
                                            If ht4 = False And vv < 0 Then
                                                htnextstake = ht1 / 100 * ht2 + (vv * -1 / (bookiev2odds - 1))
                                            ElseIf ht4 = False And vv = 0 Then
                                                htnextstake = ht1 / 100 * ht2
                                            ElseIf ht4 = True And vv < 0 Then
                                                htnextstake = ac8 / 100 * ht2 + (vv * -1 / (bookiev2odds - 1))
                                            Else
                                                htnextstake = ac8 / 100 * ht2
                                            End If
                                            vv = vv + (-htnextstake)
                                        Next
                                    End If
                                    If ht4 = False And vv < 0 Then
                                        htnextstake = ht1 / 100 * ht2 + (vv * -1 / (exceloddsarray(z + 1) - 1))
                                    ElseIf ht4 = False And vv = 0 Then
                                        htnextstake = ht1 / 100 * ht2
                                    ElseIf ht4 = True And vv < 0 Then
                                        htnextstake = ac8 / 100 * ht2 + (vv * -1 / (exceloddsarray(z + 1) - 1))
                                    Else
                                        htnextstake = ac8 / 100 * ht2
                                    End If
                                    htnextstake = Math.Round(htnextstake, 2)
                                End If

                                htstakearray(z + 1) = htnextstake
                            Catch
                                htnextstake = 0
                            End Try
                        End If
                    Else
                        carrybank(z, ht1, htcumprofitarray)
                    End If
                Next
            End If

            ' With an unfinished row its stored stake is shown; otherwise htnextstake is set to
            ' -10. With no rows, it comes from the two saved settings.
            If first = 1 Then
                If wonlost = True Then
                    htnextstake = htstakearray(int)
                Else
                    htnextstake = -10
                End If
            Else
                htnextstake = minmax(My.Settings.hightorque1 / 100 * My.Settings.hightorque2)
            End If
        End If
        '----------------------------------------------End Bookmaker bank 2

        '----------------------------------------------RT 3 Recovery and Loss
        If custombackplans.IndexOf("Recovery Type 3") <> -1 Then
            ' Recovery Type 3: like Recovery, but each recovery stake is sized to win its share of
            ' the owed amount at the row's odds. nsumrlast holds the owed amount after the last
            ' loss. recthreerecover percent of it, shared over recthreebets bets, is divided by
            ' odds minus 1. An owed amount of 20 at 100 percent over 2 bets needs 10 per bet,
            ' staking 5 at odds 3.0.
            ReDim excelprofitarray(settings)
            ReDim rt3profitarray(settings)
            ReDim rt3stakearray(settings)
            ReDim excelcumarray(settings)
            ReDim rt3cumprofitarray(settings)

            Dim recstakecounter As Integer
            Dim recstakenumber As Integer
            Dim nsumr As Single
            Dim nsumrlast As Single
            Dim nsumrs As Single
            Dim nsumr3 As Single
            Dim recbank As Single
            Dim recpercentv As Single
            Dim recstake As Single
            Dim recaddup As Single
            Dim reccycles3 As Integer
            Dim reccomsw As Boolean
            Dim recinit As Boolean
            Dim recinitialvar As Single
            Dim lossamount As Single
            Dim nsumrshow As Single
            Dim comvar As Single
            Dim comvar3 As Single
            If first = 1 Then
                recstakenumber = recthreebets
                recbank = recthreestart
                recpercentv = recthreepercent
                recstakecounter = 0
                recaddup = recthreerecover
                nsumr = 0
                nsumrlast = 0
                reccycles3 = 0
                reccomsw = recthreecom
                recinit = recthreestake
                recinitialvar = 0
                lossamount = 0
                nsumrs = 0
                For z = 0 To UBound(excelwinarray)
                    If exceloddsarray(z) > 0 Then
                        ' Fresh stakes, on row 0 or with no loss or recovery win pending, are
                        ' recthreepercent percent of recbank and also set recinitialvar.
                        If z = 0 Then
                            recstake = (recbank / 100) * recpercentv
                            recinitialvar = recstake
                        ElseIf recstakecounter = 0 And reccycles3 = 0 Then
                            recstake = (recbank / 100) * recpercentv
                            recinitialvar = recstake
                        Else
                            ' nsumrs is this row's share of the owed amount, and the stake wins it
                            ' at this row's odds. The fresh stake is added with recthreestake, and
                            ' commission when enabled.
                            nsumrs = (((nsumrlast * -1) / 100) * recaddup) / recstakenumber
                            recstake = nsumrs / (exceloddsarray(z) - 1)
                            If recinit Then
                                recstake = recstake + recinitialvar
                            End If
                            ' With recthreecom and comswitch the stake gains com percent, and that
                            ' uplift is raised once more by com percent.
                            If reccomsw = True Then
                                If comswitch = True Then
                                    comvar = (recstake / 100) * com
                                    comvar = comvar + ((comvar / 100) * com)
                                    recstake = recstake + comvar
                                Else
                                End If
                            Else
                            End If
                        End If
                        recstake = minmax(recstake)
                        recstake = setstake(recstake, excelhorsearray(z))
                        wtemp = excelwinarray(z)
                        wtemp = iswin(wtemp)
                        If z = 0 And wtemp = "1" Then
                            winlose = (exceloddsarray(z) * (recstake)) - (recstake)
                            excelprofitarray(z) = profit(winlose)
                            recstakecounter = 0
                            reccycles3 = 0
                            nsumr = 0
                            nsumrlast = 0
                        ElseIf z = 0 And wtemp <> "1" Then
                            winlose = -recstake
                            excelprofitarray(z) = decplace(winlose)
                            lossamount = excelprofitarray(z) * -1
                            nsumr = nsumr + excelprofitarray(z)
                            nsumrlast = nsumr
                            recstakecounter = recstakecounter + 1
                            reccycles3 = 0
                            ' On row 0 the recovery is abandoned when the loss count equals
                            ' recthreecycles.
                            If recstakecounter = recthreecycles Then
                                recstakecounter = 0
                                reccycles3 = 0
                                nsumr = 0
                            End If
                        ElseIf wtemp = "1" Then
                            winlose = (exceloddsarray(z) * (recstake)) - (recstake)
                            excelprofitarray(z) = profit(winlose)
                            ' A win adds its share, nsumrs, to the running nsumr. Recovery wins
                            ' are counted until recthreebets is reached, when all clears; a win
                            ' with no pending loss clears at once.
                            nsumr = nsumr + (nsumrs)
                            If recstakecounter = 0 = False Then
                                If reccycles3 + 1 < recthreebets Then
                                    reccycles3 = reccycles3 + 1
                                    recstakecounter = recstakecounter
                                Else
                                    nsumr = 0
                                    nsumrlast = 0
                                    reccycles3 = 0
                                    recstakecounter = 0
                                End If
                            Else
                                nsumrlast = 0
                                nsumr = 0
                                reccycles3 = 0
                                recstakecounter = 0
                            End If
                        Else
                            winlose = -recstake
                            excelprofitarray(z) = decplace(winlose)
                            lossamount = excelprofitarray(z) * -1
                            nsumr = nsumr + winlose
                            nsumrlast = nsumr
                            recstakecounter = recstakecounter + 1
                            reccycles3 = 0
                            ' After row 0 the recovery is abandoned when the loss count is one
                            ' more than recthreecycles.
                            If recstakecounter - 1 = recthreecycles Then
                                recstakecounter = 0
                                reccycles3 = 0
                                nsumr = 0
                            End If
                        End If
                        nsumrshow = nsumr
                        nsumrshow = Math.Round(nsumrshow, decimalplacevalue)
                        rt3profitarray(z) = excelprofitarray(z)
                        rt3stakearray(z) = recstake
                        If z = 0 Then
                            excelcumarray(z) = excelprofitarray(z) + recthreestart
                            excelcumarray(z) = decplace(excelcumarray(z))
                        Else
                            excelcumarray(z) = excelprofitarray(z) + excelcumarray(z - 1)
                            excelcumarray(z) = decplace(excelcumarray(z))
                        End If
                        excelcumarray(z) = takemoney(excelcumarray(z), excelhorsearray(z))
                        rt3cumprofitarray(z) = excelcumarray(z)
                        ' Between recoveries, and only with recthreedynamic, recbank moves to the
                        ' current bank.
                        If reccycles3 = 0 And recstakecounter = 0 Then
                            If recthreedynamic = True Then
                                recbank = rt3cumprofitarray(z)
                            Else
                                recbank = recbank
                            End If
                        End If
                    Else
                        carrybank(z, recthreestart, rt3cumprofitarray)
                    End If
                    ' Look-ahead for row z + 1, run after every row. Only the recovery case writes
                    ' the slot; a fresh next stake is priced into rt3nextstake without being
                    ' stored. On the last row rt3nextstake is 0.
                    If excelwinarray(z) = Nothing = False Then
                        Try
                            If z + 1 = exceloddsarray.Length Then
                                rt3nextstake = 0
                            Else
                                If recstakecounter = 0 And reccycles3 = 0 Then
                                    rt3nextstake = (recbank / 100) * recpercentv
                                Else
                                    nsumr3 = (((nsumrlast * -1) / 100) * recaddup) / recstakenumber
                                    rt3nextstake = nsumr3 / (exceloddsarray(z + 1) - 1)
                                    If recinit Then
                                        rt3nextstake = rt3nextstake + recinitialvar
                                    End If
                                    If reccomsw = True Then
                                        If comswitch = True Then
                                            comvar3 = (rt3nextstake / 100) * com
                                            comvar3 = comvar3 + ((comvar3 / 100) * com)
                                            rt3nextstake = rt3nextstake + comvar3
                                        Else
                                        End If
                                    Else
                                    End If
                                    rt3nextstake = minmax(rt3nextstake)
                                    rt3stakearray(z + 1) = rt3nextstake
                                End If
                            End If
                        Catch
                            rt3nextstake = 0
                        End Try
                    End If
                Next
            End If
            ' With an unfinished row its stored stake is shown; otherwise rt3nextstake is set to
            ' -10. With no rows, it is recthreepercent percent of the saved start bank.
            If first = 1 Then
                If wonlost = True Then
                    rt3nextstake = rt3stakearray(int)
                Else
                    rt3nextstake = -10
                End If
            Else
                rt3nextstake = minmax((My.Settings.recthreestartbank / 100) * My.Settings.recthreepercent)
            End If
        End If
        '----------------------------------------------End RT 3 Recovery and Loss
    End Sub
End Module
