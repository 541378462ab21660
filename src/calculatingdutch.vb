''' <summary>
''' Groups runs of consecutive runners tagged &lt;D2&gt; to &lt;D6&gt; into single dutch-bet rows,
''' then works out a combined odds figure for one such row. calcdutch walks the shared globalhorse,
''' globalodds and globalwinlose arrays in step and builds parallel output rows. Each row holds a
''' "/"-joined name, the first leg's odds in exceloddsarray, per-leg odds in dutchodds1 to
''' dutchodds6 with unused columns zeroed, and a win marker in excelwinarray. When a tagged group
''' runs past the end of the input, it pads the global arrays with placeholder runners. dutchall
''' later reads the row at the shared index leveli and overwrites its exceloddsarray slot with the
''' group's combined odds, so calcdutch must run first and leveli must fall inside the rows it
''' built.
''' </summary>
Module calculatingdutch
    Public Sub calcdutch()
        Dim bets As String, nwindk As String, dwinck As String
        ' These odds locals only take the probe reads in the Try blocks below, which exist to
        ' raise an exception when a group's later leg lies beyond the end of globalodds.
        Dim odds1stk As Single, odds2ndk As Single, odds3rdk As Single, odds4thk As Single, odds5thk As Single
        Dim win1stk As String, win2ndk As String, win3rdk As String
        Dim odds1stl As Single, odds2ndl As Single, odds3rdl As Single, odds4thl As Single, odds5thl As Single, odds6thl As Single
        Dim win1stl As String, win2ndl As String, win3rdl As String, win4thl As String
        Dim odds1st As Single, odds2nd As Single, odds3rd As Single, odds4th As Single, odds5th As Single, odds6th As Single
        Dim win1st As String, win2nd As String, win3rd As String, win4th As String, win5th As String, win6th As String
        Dim oddstotal As Integer
        ' With no input the output arrays are set to Nothing, so no rows from an earlier call
        ' remain.
        If globalhorse Is Nothing Then
            MessageBox.Show("No data to Save to The Staking Machine")
            excelhorsearray = Nothing
            exceloddsarray = Nothing
            excelwinarray = Nothing
            Exit Sub
        End If
        ' This is the original element count, so it is also the index a padding slot gets: ReDim
        ' Preserve arr(n) yields n+1 elements with the new one at index n.
        oddstotal = globalodds.Length
        Dim i As Integer = 0
        Dim j As Integer = 0
        ' UBound is taken once on entry, so padding slots appended inside the loop never extend
        ' it. Each group branch advances i past its extra legs, and Next then adds one more, so
        ' every runner is consumed exactly once.
        For i = 0 To UBound(globalodds)
            ' Every pass resizes the outputs to j+1 elements, so index j exists before a row is
            ' written there. In dutch mode the final length equals the number of rows written,
            ' because j only rises after a write.
            ReDim Preserve excelhorsearray(j)
            ReDim Preserve exceloddsarray(j)
            ReDim Preserve excelwinarray(j)
            ReDim Preserve dutchodds1(j)
            ReDim Preserve dutchodds2(j)
            ReDim Preserve dutchodds3(j)
            ReDim Preserve dutchodds4(j)
            ReDim Preserve dutchodds5(j)
            ReDim Preserve dutchodds6(j)
            ' When dutchmode is False nothing is written and j stays 0, so the outputs end with a
            ' single element at index 0.
            If dutchmode = True Then
                firststring = globalhorse(i)
                secondstring = "<D1>"                        '1ST
                ' InStr with binary comparison is case-sensitive and returns a 1-based position,
                ' or 0 when the tag is absent. The tag may sit anywhere in the name, and tags are
                ' tested in order D1 to D6, so the first tag found in that order wins.
                position = InStr(firststring, secondstring, CompareMethod.Binary)
                If position <> 0 Then
                    ' A <D1> runner becomes a one-leg row copied unchanged, including its raw
                    ' win/lose value, exactly like an untagged runner.
                    excelhorsearray(j) = globalhorse(i)
                    exceloddsarray(j) = globalodds(i)
                    dutchodds1(j) = globalodds(i)
                    dutchodds2(j) = 0
                    dutchodds3(j) = 0
                    dutchodds4(j) = 0
                    dutchodds5(j) = 0
                    dutchodds6(j) = 0
                    excelwinarray(j) = globalwinlose(i)
                    j = j + 1
                ElseIf position = 0 Then
                    firststring = globalhorse(i)
                    secondstring = "<D2>"                      '2ND
                    position = InStr(firststring, secondstring, CompareMethod.Binary)
                    If position <> 0 Then
                        ' This is a probe for the partner leg. If i is the last index, the Catch
                        ' appends a placeholder runner ("No Data", odds 5, win/lose 0) so the
                        ' reads of i+1 below succeed. oddstotal still equals the current length
                        ' here, because padding can only occur on the final group, after which i
                        ' passes the loop bound.
                        Try
                            odds2ndk = globalodds(i + 1)
                        Catch
                            ReDim Preserve globalhorse(oddstotal)
                            ReDim Preserve globalodds(oddstotal)
                            ReDim Preserve globalwinlose(oddstotal)
                            globalhorse(oddstotal) = "No Data"
                            globalodds(oddstotal) = 5
                            globalwinlose(oddstotal) = 0
                        End Try
                        ' The joined name keeps each runner's tag text. The row odds start as the
                        ' first leg's odds, and dutchall later replaces them with the combined
                        ' figure for the pair.
                        excelhorsearray(j) = globalhorse(i) & "/" & globalhorse(i + 1)
                        exceloddsarray(j) = globalodds(i)
                        dutchodds1(j) = globalodds(i)
                        dutchodds2(j) = globalodds(i + 1)
                        dutchodds3(j) = 0
                        dutchodds4(j) = 0
                        dutchodds5(j) = 0
                        dutchodds6(j) = 0
                        ' A group counts as a win if any leg's iswin result is "1", and then the
                        ' row takes winlosestring.bws; otherwise it stores 2.
                        nwindk = winlosestring.iswin(globalwinlose(i))
                        dwinck = winlosestring.iswin(globalwinlose(i + 1))
                        If nwindk = "1" Or dwinck = "1" Then
                            excelwinarray(j) = winlosestring.bws
                        Else
                            excelwinarray(j) = 2
                        End If
                        ' The extra step together with Next moves i past the partner leg, so that
                        ' leg is not also emitted as a row of its own.
                        i = i + 1
                        j = j + 1
                    ElseIf position = 0 Then
                        firststring = globalhorse(i)
                        secondstring = "<D3>"                   '3RD
                        position = InStr(firststring, secondstring, CompareMethod.Binary)
                        If position <> 0 Then
                            ' Each Catch re-reads the current length, so a second padding slot
                            ' lands after the first. If i+1 is missing, i+2 is missing too and two
                            ' slots are appended. For example, with 5 runners and <D3> at index 3,
                            ' index 4 exists but index 5 fails, so the arrays grow to 6 and the
                            ' row becomes "name3/name4/No Data" with a third-leg odds of 5.
                            Try
                                odds2ndl = globalodds(i + 1)
                            Catch
                                oddstotal = globalodds.Length
                                ReDim Preserve globalhorse(oddstotal)
                                ReDim Preserve globalodds(oddstotal)
                                ReDim Preserve globalwinlose(oddstotal)
                                globalhorse(oddstotal) = "No Data"
                                globalodds(oddstotal) = 5
                                globalwinlose(oddstotal) = 0
                            End Try
                            Try
                                odds3rdl = globalodds(i + 2)
                            Catch
                                oddstotal = globalodds.Length
                                ReDim Preserve globalhorse(oddstotal)
                                ReDim Preserve globalodds(oddstotal)
                                ReDim Preserve globalwinlose(oddstotal)
                                globalhorse(oddstotal) = "No Data"
                                globalodds(oddstotal) = 5
                                globalwinlose(oddstotal) = 0
                            End Try
                            ' Three legs fill dutchodds1 to dutchodds3 and zero the rest; dutchall
                            ' reads only as many columns as the tag names.
                            excelhorsearray(j) = globalhorse(i) & "/" & globalhorse(i + 1) & "/" & globalhorse(i + 2)
                            exceloddsarray(j) = globalodds(i)
                            dutchodds1(j) = globalodds(i)
                            dutchodds2(j) = globalodds(i + 1)
                            dutchodds3(j) = globalodds(i + 2)
                            dutchodds4(j) = 0
                            dutchodds5(j) = 0
                            dutchodds6(j) = 0
                            win1stl = winlosestring.iswin(globalwinlose(i))
                            win2ndl = winlosestring.iswin(globalwinlose(i + 1))
                            win3rdl = winlosestring.iswin(globalwinlose(i + 2))
                            ' Any one of the three legs reading "1" marks the whole row with bws.
                            If win1stl = "1" Or win2ndl = "1" Or win3rdl = "1" Then
                                excelwinarray(j) = winlosestring.bws
                            Else
                                excelwinarray(j) = 2
                            End If
                            ' In the 5-runner example, i becomes 5 here, Next makes it 6, and that
                            ' exceeds the original UBound of 4, so the loop ends after the padded
                            ' group.
                            i = i + 2
                            j = j + 1
                        ElseIf position = 0 Then
                            firststring = globalhorse(i)
                            secondstring = "<D4>"                   '4TH
                            position = InStr(firststring, secondstring, CompareMethod.Binary)
                            ' Three probes pad up to three placeholder slots, so indices i+1 to
                            ' i+3 all exist before the four-leg row is built.
                            If position <> 0 Then
                                Try
                                    odds2nd = globalodds(i + 1)
                                Catch
                                    oddstotal = globalodds.Length
                                    ReDim Preserve globalhorse(oddstotal)
                                    ReDim Preserve globalodds(oddstotal)
                                    ReDim Preserve globalwinlose(oddstotal)
                                    globalhorse(oddstotal) = "No Data"
                                    globalodds(oddstotal) = 5
                                    globalwinlose(oddstotal) = 0
                                End Try
                                Try
                                    odds3rd = globalodds(i + 2)
                                Catch
                                    oddstotal = globalodds.Length
                                    ReDim Preserve globalhorse(oddstotal)
                                    ReDim Preserve globalodds(oddstotal)
                                    ReDim Preserve globalwinlose(oddstotal)
                                    globalhorse(oddstotal) = "No Data"
                                    globalodds(oddstotal) = 5
                                    globalwinlose(oddstotal) = 0
                                End Try
                                Try
                                    odds4th = globalodds(i + 3)
                                Catch
                                    oddstotal = globalodds.Length
                                    ReDim Preserve globalhorse(oddstotal)
                                    ReDim Preserve globalodds(oddstotal)
                                    ReDim Preserve globalwinlose(oddstotal)
                                    globalhorse(oddstotal) = "No Data"
                                    globalodds(oddstotal) = 5
                                    globalwinlose(oddstotal) = 0
                                End Try
                                ' The four-leg row fills dutchodds1 to dutchodds4, and dutchodds5
                                ' and dutchodds6 stay zero.
                                excelhorsearray(j) = globalhorse(i) & "/" & globalhorse(i + 1) & "/" & globalhorse(i + 2) & "/" & globalhorse(i + 3)
                                exceloddsarray(j) = globalodds(i)
                                dutchodds1(j) = globalodds(i)
                                dutchodds2(j) = globalodds(i + 1)
                                dutchodds3(j) = globalodds(i + 2)
                                dutchodds4(j) = globalodds(i + 3)
                                dutchodds5(j) = 0
                                dutchodds6(j) = 0
                                win1stl = winlosestring.iswin(globalwinlose(i))
                                win2ndl = winlosestring.iswin(globalwinlose(i + 1))
                                win3rdl = winlosestring.iswin(globalwinlose(i + 2))
                                win4thl = winlosestring.iswin(globalwinlose(i + 3))
                                If win1stl = "1" Or win2ndl = "1" Or win3rdl = "1" Or win4thl = "1" Then
                                    excelwinarray(j) = winlosestring.bws
                                Else
                                    excelwinarray(j) = 2
                                End If
                                ' Skips the three partner legs.
                                i = i + 3
                                j = j + 1
                            ElseIf position = 0 Then
                                firststring = globalhorse(i)
                                secondstring = "<D5>"                  '5TH
                                position = InStr(firststring, secondstring, CompareMethod.Binary)
                                ' Four probes make sure indices i+1 to i+4 exist, padding any that
                                ' are missing with placeholders at odds 5.
                                If position <> 0 Then
                                    Try
                                        odds2nd = globalodds(i + 1)
                                    Catch
                                        oddstotal = globalodds.Length
                                        ReDim Preserve globalhorse(oddstotal)
                                        ReDim Preserve globalodds(oddstotal)
                                        ReDim Preserve globalwinlose(oddstotal)
                                        globalhorse(oddstotal) = "No Data"
                                        globalodds(oddstotal) = 5
                                        globalwinlose(oddstotal) = 0
                                    End Try
                                    Try
                                        odds3rd = globalodds(i + 2)
                                    Catch
                                        oddstotal = globalodds.Length
                                        ReDim Preserve globalhorse(oddstotal)
                                        ReDim Preserve globalodds(oddstotal)
                                        ReDim Preserve globalwinlose(oddstotal)
                                        globalhorse(oddstotal) = "No Data"
                                        globalodds(oddstotal) = 5
                                        globalwinlose(oddstotal) = 0
                                    End Try
                                    Try
                                        odds4th = globalodds(i + 3)
                                    Catch
                                        oddstotal = globalodds.Length
                                        ReDim Preserve globalhorse(oddstotal)
                                        ReDim Preserve globalodds(oddstotal)
                                        ReDim Preserve globalwinlose(oddstotal)
                                        globalhorse(oddstotal) = "No Data"
                                        globalodds(oddstotal) = 5
                                        globalwinlose(oddstotal) = 0
                                    End Try
                                    Try
                                        odds5th = globalodds(i + 4)
                                    Catch
                                        oddstotal = globalodds.Length
                                        ReDim Preserve globalhorse(oddstotal)
                                        ReDim Preserve globalodds(oddstotal)
                                        ReDim Preserve globalwinlose(oddstotal)
                                        globalhorse(oddstotal) = "No Data"
                                        globalodds(oddstotal) = 5
                                        globalwinlose(oddstotal) = 0
                                    End Try
                                    ' The five-leg row leaves only dutchodds6 at zero.
                                    excelhorsearray(j) = globalhorse(i) & "/" & globalhorse(i + 1) & "/" & globalhorse(i + 2) & "/" & globalhorse(i + 3) & "/" & globalhorse(i + 4)
                                    exceloddsarray(j) = globalodds(i)
                                    dutchodds1(j) = globalodds(i)
                                    dutchodds2(j) = globalodds(i + 1)
                                    dutchodds3(j) = globalodds(i + 2)
                                    dutchodds4(j) = globalodds(i + 3)
                                    dutchodds5(j) = globalodds(i + 4)
                                    dutchodds6(j) = 0
                                    win1st = winlosestring.iswin(globalwinlose(i))
                                    win2nd = winlosestring.iswin(globalwinlose(i + 1))
                                    win3rd = winlosestring.iswin(globalwinlose(i + 2))
                                    win4th = winlosestring.iswin(globalwinlose(i + 3))
                                    win5th = winlosestring.iswin(globalwinlose(i + 4))
                                    If win1st = "1" Or win2nd = "1" Or win3rd = "1" Or win4th = "1" Or win5th = "1" Then
                                        excelwinarray(j) = winlosestring.bws
                                    Else
                                        excelwinarray(j) = 2
                                    End If
                                    ' Skips the four partner legs.
                                    i = i + 4
                                    j = j + 1
                                ElseIf position = 0 Then
                                    firststring = globalhorse(i)
                                    secondstring = "<D6>"                  '6TH
                                    position = InStr(firststring, secondstring, CompareMethod.Binary)
                                    ' Five probes make sure indices i+1 to i+5 exist before the
                                    ' six-leg row is built.
                                    If position <> 0 Then
                                        Try
                                            odds2nd = globalodds(i + 1)
                                        Catch
                                            oddstotal = globalodds.Length
                                            ReDim Preserve globalhorse(oddstotal)
                                            ReDim Preserve globalodds(oddstotal)
                                            ReDim Preserve globalwinlose(oddstotal)
                                            globalhorse(oddstotal) = "No Data"
                                            globalodds(oddstotal) = 5
                                            globalwinlose(oddstotal) = 0
                                        End Try
                                        Try
                                            odds3rd = globalodds(i + 2)
                                        Catch
                                            oddstotal = globalodds.Length
                                            ReDim Preserve globalhorse(oddstotal)
                                            ReDim Preserve globalodds(oddstotal)
                                            ReDim Preserve globalwinlose(oddstotal)
                                            globalhorse(oddstotal) = "No Data"
                                            globalodds(oddstotal) = 5
                                            globalwinlose(oddstotal) = 0
                                        End Try
                                        Try
                                            odds4th = globalodds(i + 3)
                                        Catch
                                            oddstotal = globalodds.Length
                                            ReDim Preserve globalhorse(oddstotal)
                                            ReDim Preserve globalodds(oddstotal)
                                            ReDim Preserve globalwinlose(oddstotal)
                                            globalhorse(oddstotal) = "No Data"
                                            globalodds(oddstotal) = 5
                                            globalwinlose(oddstotal) = 0
                                        End Try
                                        Try
                                            odds5th = globalodds(i + 4)
                                        Catch
                                            oddstotal = globalodds.Length
                                            ReDim Preserve globalhorse(oddstotal)
                                            ReDim Preserve globalodds(oddstotal)
                                            ReDim Preserve globalwinlose(oddstotal)
                                            globalhorse(oddstotal) = "No Data"
                                            globalodds(oddstotal) = 5
                                            globalwinlose(oddstotal) = 0
                                        End Try
                                        Try
                                            odds6th = globalodds(i + 5)
                                        Catch
                                            oddstotal = globalodds.Length
                                            ReDim Preserve globalhorse(oddstotal)
                                            ReDim Preserve globalodds(oddstotal)
                                            ReDim Preserve globalwinlose(oddstotal)
                                            globalhorse(oddstotal) = "No Data"
                                            globalodds(oddstotal) = 5
                                            globalwinlose(oddstotal) = 0
                                        End Try
                                        ' All six odds columns are filled for a <D6> group.
                                        excelhorsearray(j) = globalhorse(i) & "/" & globalhorse(i + 1) & "/" & globalhorse(i + 2) & "/" & globalhorse(i + 3) & "/" & globalhorse(i + 4) & "/" & globalhorse(i + 5)
                                        exceloddsarray(j) = globalodds(i)
                                        dutchodds1(j) = globalodds(i)
                                        dutchodds2(j) = globalodds(i + 1)
                                        dutchodds3(j) = globalodds(i + 2)
                                        dutchodds4(j) = globalodds(i + 3)
                                        dutchodds5(j) = globalodds(i + 4)
                                        dutchodds6(j) = globalodds(i + 5)
                                        win1st = winlosestring.iswin(globalwinlose(i))
                                        win2nd = winlosestring.iswin(globalwinlose(i + 1))
                                        win3rd = winlosestring.iswin(globalwinlose(i + 2))
                                        win4th = winlosestring.iswin(globalwinlose(i + 3))
                                        win5th = winlosestring.iswin(globalwinlose(i + 4))
                                        win6th = winlosestring.iswin(globalwinlose(i + 5))
                                        If win1st = "1" Or win2nd = "1" Or win3rd = "1" Or win4th = "1" Or win5th = "1" Or win6th = "1" Then
                                            excelwinarray(j) = winlosestring.bws
                                        Else
                                            excelwinarray(j) = 2
                                        End If
                                        ' Skips the five partner legs.
                                        i = i + 5
                                        j = j + 1
                                    ElseIf position = 0 Then
                                        ' A runner with no tag becomes a one-leg row with its raw
                                        ' win/lose value, matching the <D1> branch.
                                        excelhorsearray(j) = globalhorse(i)
                                        exceloddsarray(j) = globalodds(i)
                                        dutchodds1(j) = globalodds(i)
                                        dutchodds2(j) = 0
                                        dutchodds3(j) = 0
                                        dutchodds4(j) = 0
                                        dutchodds5(j) = 0
                                        dutchodds6(j) = 0
                                        excelwinarray(j) = globalwinlose(i)
                                        j = j + 1
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the row at leveli built by calcdutch. For a &lt;D2&gt; to &lt;D6&gt; row, it splits a
    ''' stake so every leg returns the same amount, then stores return divided by stake (the
    ''' combined decimal odds) in exceloddsarray(leveli). &lt;D1&gt; and untagged rows are left as
    ''' they are.
    ''' </summary>
    Public Sub dutchall()
        Dim stake As Single

        ' The stake cancels out: the stored figure equals the product of the leg odds over the
        ' collective sum, so any positive stake gives the same result apart from Single rounding.
        stake = 10
        firststring = excelhorsearray(leveli)
        secondstring = "<D1>"
        position = InStr(firststring, secondstring, CompareMethod.Binary)
        ' A one-leg row keeps the odds copied in by calcdutch.
        If position <> 0 Then
            Exit Sub
        ElseIf position = 0 Then
            firststring = excelhorsearray(leveli)
            secondstring = "<D2>"
            position = InStr(firststring, secondstring, CompareMethod.Binary)
            If position <> 0 Then
                Dim oddscollective As Single
                Dim stake1, stake2, return1, return2, profit As Single
                ' Each stake is proportional to the other leg's odds, so both legs return
                ' o1*o2*10/(o1+o2). For odds 3 and 6, stake1 = 60/9 = 6.667, return1 = 20, and the
                ' stored figure is 2. Single division does not throw: two zero odds give 0/0 and
                ' store NaN. A padded "No Data" leg takes part at odds 5.
                oddscollective = dutchodds1(leveli) + dutchodds2(leveli)
                stake1 = (dutchodds2(leveli) * stake) / oddscollective
                stake2 = (dutchodds1(leveli) * stake) / oddscollective
                return1 = stake1 * dutchodds1(leveli)
                profit = return1 / stake
                exceloddsarray(leveli) = profit
                Exit Sub
            ElseIf position = 0 Then
                firststring = excelhorsearray(leveli)
                secondstring = "<D3>"
                position = InStr(firststring, secondstring, CompareMethod.Binary)
                If position <> 0 Then
                    Dim oddscollective1, oddscollective2 As Single
                    Dim stake1, stake2, stake3, return1, return2, profit, dutchrun As Single
                    ' The collective is the sum of pairwise products, and each stake uses the
                    ' product of the other two odds. So every leg returns o1*o2*o3*10/collective,
                    ' and the result equals 1/(1/o1+1/o2+1/o3). For 3, 4 and 6, the collective is
                    ' 54, stake1 = 240/54 = 4.444, return1 = 13.333, and the stored figure is
                    ' 1.333.
                    oddscollective1 = (dutchodds2(leveli) * dutchodds3(leveli)) + (dutchodds1(leveli) * dutchodds3(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli))
                    stake1 = (dutchodds2(leveli) * dutchodds3(leveli) * stake) / oddscollective1
                    stake2 = (dutchodds1(leveli) * dutchodds3(leveli) * stake) / oddscollective1
                    stake3 = (dutchodds1(leveli) * dutchodds2(leveli) * stake) / oddscollective1
                    return1 = stake1 * dutchodds1(leveli)
                    profit = return1 / stake
                    exceloddsarray(leveli) = profit
                    Exit Sub
                ElseIf position = 0 Then
                    firststring = excelhorsearray(leveli)
                    secondstring = "<D4>"
                    position = InStr(firststring, secondstring, CompareMethod.Binary)
                    If position <> 0 Then
                        Dim oddscollective1, oddscollective2, oddscollective3, oddscollective4 As Single
                        Dim stake1, stake2, stake3, stake4, return1, return2, profit, dutchrun As Single
                        ' The collective sums all four triple products, and stake1 leaves out the
                        ' first leg's odds. For four legs at 5.0, the collective is 500, stake1 =
                        ' 1250/500 = 2.5, return1 = 12.5, and the stored figure is 1.25. Only the
                        ' first leg's stake is needed, since balanced stakes make every leg's
                        ' return equal.
                        oddscollective1 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli)) + (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli)) + (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli))
                        stake1 = (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * stake) / oddscollective1
                        stake2 = (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * stake) / oddscollective1
                        stake3 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli) * stake) / oddscollective1
                        stake4 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * stake) / oddscollective1
                        return1 = stake1 * dutchodds1(leveli)
                        profit = return1 / stake
                        exceloddsarray(leveli) = profit
                        Exit Sub
                    ElseIf position = 0 Then
                        firststring = excelhorsearray(leveli)
                        secondstring = "<D5>"
                        position = InStr(firststring, secondstring, CompareMethod.Binary)
                        If position <> 0 Then
                            Dim oddscollective1, oddscollective2, oddscollective3, oddscollective4, oddscollective5 As Single
                            Dim stake1, stake2, stake3, stake4, stake5, return1, return2, profit, dutchrun As Single
                            ' The stake names run in reverse here: stake1 leaves out leg five's
                            ' odds, while stake5 leaves out leg one's odds, which is why the first
                            ' leg's return uses stake5. For five legs at 10.0, the collective is
                            ' 50000, stake5 = 2, return1 = 20, and the stored figure is 2.
                            oddscollective1 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds5(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli) * dutchodds5(leveli)) + (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli)) + (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli))
                            stake1 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * stake) / oddscollective1
                            stake2 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds5(leveli) * stake) / oddscollective1
                            stake3 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * stake) / oddscollective1
                            stake4 = (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * stake) / oddscollective1
                            stake5 = (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * stake) / oddscollective1
                            return1 = stake5 * dutchodds1(leveli)
                            profit = return1 / stake
                            exceloddsarray(leveli) = profit
                            Exit Sub
                        ElseIf position = 0 Then
                            firststring = excelhorsearray(leveli)
                            secondstring = "<D6>"
                            position = InStr(firststring, secondstring, CompareMethod.Binary)
                            If position <> 0 Then
                                Dim oddscollective1, oddscollective2, oddscollective3, oddscollective4, oddscollective5, oddscollective6 As Single
                                Dim stake1, stake2, stake3, stake4, stake5, stake6, return1, return2, profit, dutchrun As Single
                                ' The pattern is the same as for five legs: stake6 is the one that
                                ' leaves out leg one's odds, so it pairs with dutchodds1 below.
                                ' For six legs at 12.0, stake6 = 10/6 = 1.667, return1 = 20, and
                                ' the stored figure is 2, which equals 1/(6/12).
                                oddscollective1 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds6(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds5(leveli) * dutchodds6(leveli)) + (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli)) + (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli)) + (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli))
                                stake1 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * stake) / oddscollective1
                                stake2 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds6(leveli) * stake) / oddscollective1
                                stake3 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds3(leveli) * dutchodds5(leveli) * dutchodds6(leveli) * stake) / oddscollective1
                                stake4 = (dutchodds1(leveli) * dutchodds2(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli) * stake) / oddscollective1
                                stake5 = (dutchodds1(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli) * stake) / oddscollective1
                                stake6 = (dutchodds2(leveli) * dutchodds3(leveli) * dutchodds4(leveli) * dutchodds5(leveli) * dutchodds6(leveli) * stake) / oddscollective1
                                return1 = stake6 * dutchodds1(leveli)
                                profit = return1 / stake
                                exceloddsarray(leveli) = profit
                                Exit Sub
                            ElseIf position = 0 Then
                                ' An untagged row is left unchanged.
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Module
