' Fills the statistics labels on the results form for a list of bets held in the module's arrays
' excelwinarray, exceloddsarray and excelhorsearray. anal3 first decides whether there are settled
' results: there are none if the result array is Nothing or its first entry equals
' winlosestring.unfin, and then every label is set to "0". Otherwise the tab selected on
' results.SuperTabControl2 picks how each entry is classified: tab 0 uses winlosestring.iswin, tab
' 1 uses winlosestring.layiswin, and tab 2 uses winlosestring.ewiswin, where "W" or "P" counts as
' a win. Each branch derives the same family of figures: win count and strike rate, longest and
' current winning and losing runs, the standard deviation of the odds, mean odds, mean winning
' odds and an estimated longest losing run, plus a required strike rate and edge on tabs 0 and 1.
' The module-level number2 and strikerate are overwritten along the way, and odds and results are
' read by the same index, so the arrays must line up entry for entry.
Partial Module Module1


    Public Sub anal3()
        Dim predtype As Integer
        Dim m1avgodds As Single
        Dim tbets As Single
        Dim m1wins As Integer
        Dim m11 As Integer
        Dim m12 As Integer
        Dim firsttim As Integer
        Dim m1r As Integer
        Dim da23 As Integer
        Dim da4 As Integer
        Dim aw1 As Integer
        Dim aw As Integer
        Dim drawodds As Single
        Dim m1win As String
        Dim avewin As Single
        Dim winloss As String
        Dim loss As Single
        Dim bl1 As Integer
        Dim bw1 As Integer
        Dim oddssir As Single
        Dim num As Integer
        Dim loss3 As Single
        Dim aww2 As Single
        Dim tbets3 As Integer
        Dim aww As Single
        Dim tbets4 As Integer
        Dim m1avgodds2 As Single
        Dim dp As Integer
        Dim dq As Integer
        Dim cv As Integer
        Dim cq As Integer
        Dim cu As Integer
        Dim dc As Integer
        Dim baa As Single
        Dim waa1 As Single
        Dim m1alayprofit As Single
        Dim asd As Integer
        Dim sdd As Single
        Dim meanofdata As Single
        Dim varcalc As Single
        ' predtype 1 means there are results to analyse, and 2 sends control to the final Else
        ' that zeroes every label. Only element 0 is compared with unfin, so a list whose first
        ' entry is settled is analysed as a whole.
        If excelwinarray Is Nothing Then
            predtype = 2
        Else
            If excelwinarray(0) = winlosestring.unfin Then
                predtype = 2
            Else
                predtype = 1
            End If
        End If

        If predtype = 1 Then
            ' On tab 0 an entry is a win only when iswin returns "1"; any other value counts as a
            ' loss everywhere in this branch.
            If results.SuperTabControl2.SelectedTabIndex = 0 Then
                For m11 = 0 To UBound(exceloddsarray)
                    m1avgodds += exceloddsarray(m11)
                Next


                For m12 = 0 To UBound(excelwinarray)
                    winloss = winlosestring.iswin(excelwinarray(m12))
                    If winloss <> "1" Then
                        winloss = 0
                    End If
                    If winloss = "1" Then
                        m1wins += 1
                    End If
                Next


                ' number2 is the horse count, not the odds or result array length, and it is the
                ' divisor for both the strike rate and the mean odds below.
                number2 = UBound(excelhorsearray) + 1
                If predtype = 2 Then
                    number2 = 0
                End If
                ' Strike rate is a percentage rounded to one decimal, e.g. 20 bets with 5 wins
                ' gives 100 / 20 * 5 = 25.0.
                strikerate = 100 / number2 * m1wins
                strikerate = Math.Round(strikerate, 1)
                results.wintotal2.Text = m1wins

                results.Strike2.Text = strikerate & "%"

                results.TotalBets2.Text = number2


                bw1 = 0
                bl1 = 0
                aw1 = 0
                aw = 0
                ' bw1 is the current run of non-wins and bl1 the longest seen, with aw the 1-based
                ' position where that longest run ends. The strict > keeps the earliest of several
                ' equally long runs.
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(m1r)) = "1" Then
                        bw1 = 0
                    Else
                        bw1 = bw1 + 1
                    End If
                    If bw1 > bl1 Then
                        bl1 = bw1
                        aw = m1r + 1
                    End If
                Next

                ' bw1 now keeps the longest losing run so bl1 can be reused as the current winning
                ' run, with firsttim as its maximum and aw1 the end position.
                bw1 = bl1
                bl1 = 0
                firsttim = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(m1r)) <> "1" Then
                        bl1 = 0
                    Else
                        bl1 = bl1 + 1
                    End If
                    If bl1 > firsttim Then
                        firsttim = bl1
                        aw1 = m1r + 1
                    End If
                Next
                bl1 = firsttim
                ' Runs of 0 or 1 are shown bare, while longer runs also show their bet range,
                ' whose start is end - (length - 1); a run of 3 ending at bet 7 reads "3  (Bets 5
                ' - 7)".
                If bl1 = 0 Or bl1 = 1 Then
                    results.twinseq2.Text = bl1
                Else
                    results.twinseq2.Text = bl1 & "  (Bets " & aw1 - (bl1 - 1) & " - " & aw1 & ")"
                End If
                If bw1 = 0 Or bw1 = 1 Then
                    results.tloseseq2.Text = bw1
                Else
                    results.tloseseq2.Text = bw1 & "  (Bets " & aw - (bw1 - 1) & " - " & aw & ")"
                End If


                ' da4 resets on every non-win, so after the loop it holds the length of the
                ' winning run at the end of the list, or 0 if the last entry is not a win.
                da4 = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(m1r)) = "1" Then
                        da4 += 1
                    Else
                        da4 = 0
                    End If
                Next
                results.curwinseq2.Text = da4


                ' Mirror of the loop above: da23 ends as the length of the trailing run of
                ' non-wins.
                da23 = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.iswin(excelwinarray(m1r)) <> "1" Then
                        da23 += 1
                    Else
                        da23 = 0
                    End If
                Next
                results.curloseseq2.Text = da23

                Dim sqq As Single

                Dim sdevar As Single
                Dim wave As Single

                ' Any exception from StandardDeviation2 shows "Error" in the label and lets the
                ' remaining figures still be filled in.
                Try
                    sdd = StandardDeviation2(exceloddsarray)
                    sdd = Math.Round(sdd, decimalplacevalue)
                    results.sdlabel.Text = sdd
                Catch
                    results.sdlabel.Text = "Error"
                End Try



                meanofdata = 0
                sqq = 0
                For asd = 0 To UBound(exceloddsarray)
                    sqq += exceloddsarray(asd)
                Next
                ' The odds total is divided by number2, the horse count, rather than by the number
                ' of odds entries.
                meanofdata = sqq / number2
                results.aveodds.Text = meanofdata.ToString("#,###.00")


                wave = 0
                sdevar = 0
                ' The loop bound comes from the odds array while results are read at the same
                ' index, so excelwinarray needs at least as many entries.
                For asd = 0 To UBound(exceloddsarray)
                    If winlosestring.iswin(excelwinarray(asd)) = "1" Then
                        ' num starts at 0 on each call because Visual Basic initialises locals, so
                        ' it counts only this call's wins.
                        num += 1
                        wave += exceloddsarray(asd)
                    End If
                Next asd
                ' With no wins num is 0 and this Single division yields NaN rather than raising,
                ' and that text reaches the label.
                sdevar = wave / num
                results.avewinodds.Text = sdevar.ToString("#,###.00")


                loss = 0
                ' Math.Log with base 2.718281828459045 is the natural log, so this is ln(n) /
                ' -ln(1 - p), the log of the bet count to base 1/(1 - p). For 100 bets at 25%:
                ' 4.605 / 0.2877 ≈ 16.0.
                loss = Math.Round(Math.Log(number2, 2.718281828459045) / -Math.Log(1 - strikerate / 100, 2.718281828459045), 1)
                results.eloseseq.Text = loss

                varcalc = 0
                ' 100 divided by the average winning odds is the strike rate at which those odds
                ' break even, e.g. average winning odds of 4.0 need 25%.
                varcalc = Math.Round(1 / sdevar * 100, 1)
                results.reqstrike.Text = Math.Round(varcalc, 1) & "%"


                oddssir = 0
                ' This is the edge per unit stake: wins return odds - 1 and losses cost 1. With
                ' average winning odds 4.0 and a 30% strike rate, 3 * 0.3 - 0.7 = 0.2, shown as
                ' 20%.
                oddssir = (sdevar - 1) * (strikerate / 100)
                oddssir -= (1 - (strikerate / 100))
                oddssir *= 100
                results.stanedge.Text = Math.Round(oddssir, 2) & "%"
            ElseIf results.SuperTabControl2.SelectedTabIndex = 1 Then
                Dim qwad As Single
                Dim ba32 As Single
                Dim qss As Single
                Dim qq As Single

                qwad = 0
                For m11 = 0 To UBound(exceloddsarray)
                    m1avgodds += exceloddsarray(m11)
                    qwad += exceloddsarray(m11) - 1
                Next


                qss = 0
                For m12 = 0 To UBound(excelwinarray)
                    ' m1win is a String, so the assignments of 0 and 1 become "0" and "1" before
                    ' the comparison. "1" entries add odds - 1 to qss, and the rest are counted in
                    ' tbets as wins.
                    m1win = winlosestring.layiswin(excelwinarray(m12))
                    If m1win = "1" Then
                        m1win = 0
                        qss += exceloddsarray(m12) - 1


                    Else
                        m1win = 1

                    End If

                    If m1win = "1" Then
                        tbets += 1
                    End If
                Next


                number2 = UBound(excelhorsearray) + 1
                If predtype = 2 Then
                    number2 = 0
                End If
                ' tbets is the win count here, so 8 wins out of 10 entries gives 80.0.
                strikerate = 100 / number2 * tbets
                strikerate = Math.Round(strikerate, 1)
                results.wintotal2.Text = tbets

                results.Strike2.Text = strikerate & "%"

                results.TotalBets2.Text = number2

                '-------------------
                m11 = 0
                m12 = 0
                cv = 0
                dp = 0
                ' The roles are swapped from tab 0: m11 counts runs of "1" entries (losses) ending
                ' at dp, and the second loop's m12 counts runs of other entries (wins) ending at
                ' cv.
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(m1r)) <> "1" Then
                        m11 = 0
                    Else
                        m11 += 1
                    End If
                    If m11 > m12 Then
                        m12 = m11
                        dp = m1r + 1
                    End If
                Next

                m11 = m12
                m12 = 0
                firsttim = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(m1r)) = "1" Then
                        m12 = 0
                    Else
                        m12 += 1
                    End If
                    If m12 > firsttim Then
                        firsttim = m12
                        cv = m1r + 1
                    End If
                Next
                m12 = firsttim
                If m12 = 0 Or m12 = 1 Then
                    results.twinseq2.Text = m12
                Else
                    results.twinseq2.Text = m12 & "  (Bets " & cv - (m12 - 1) & " - " & cv & ")"
                End If
                If m11 = 0 Or m11 = 1 Then
                    results.tloseseq2.Text = m11
                Else
                    results.tloseseq2.Text = m11 & "  (Bets " & dp - (m11 - 1) & " - " & dp & ")"
                End If

                ' dq ends as the trailing run of non-"1" entries (current winning run), and cq
                ' below as the trailing run of "1" entries (current losing run).
                dq = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(m1r)) <> "1" Then
                        dq += 1
                    Else
                        dq = 0
                    End If
                Next
                results.curwinseq2.Text = dq

                cq = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.layiswin(excelwinarray(m1r)) = "1" Then
                        cq += 1
                    Else
                        cq = 0
                    End If
                Next
                results.curloseseq2.Text = cq


                Try
                    baa = StandardDeviation2(exceloddsarray)
                    baa = Math.Round(baa, decimalplacevalue)
                    results.sdlabel.Text = baa
                Catch
                    results.sdlabel.Text = "Error"
                End Try

                qq = 0
                meanofdata = 0
                For m11 = 0 To UBound(exceloddsarray)
                    qq += exceloddsarray(m11)
                Next


                meanofdata = qq / number2
                results.aveodds.Text = meanofdata.ToString("#,###.00")

                loss3 = 0
                aww2 = 0
                ' aww2 is the average odds of winning entries, with tbets4 as the divisor; it
                ' becomes NaN when there are none.
                For b As Integer = 0 To UBound(exceloddsarray)
                    If winlosestring.layiswin(excelwinarray(b)) <> "1" Then
                        tbets4 += 1
                        loss3 += exceloddsarray(b)

                    End If
                Next

                aww2 = loss3 / tbets4
                results.avewinodds.Text = aww2.ToString("#,###.00")

                aww = 0
                m1avgodds2 = 0
                ' m1avgodds2 averages the odds of the losing ("1") entries and feeds only the
                ' required strike rate below.
                For b As Integer = 0 To UBound(exceloddsarray)
                    If winlosestring.layiswin(excelwinarray(b)) = "1" Then
                        tbets3 += 1
                        aww += exceloddsarray(b)

                    End If
                Next
                m1avgodds2 = aww / tbets3

                ba32 = 0
                ba32 = Math.Round(Math.Log(number2, 2.718281828459045) / -Math.Log(1 - strikerate / 100, 2.718281828459045), 1)
                results.eloseseq.Text = ba32

                varcalc = 0
                waa1 = 0
                ' The average losing odds are turned into 1 / (odds - 1) + 1, and 100 divided by
                ' that is the required strike rate, e.g. 5.0 gives 1.25 and so 80%. It is rounded
                ' to two decimals and then again to one for display.
                waa1 = 1 / (m1avgodds2 - 1) + 1
                varcalc = Math.Round(1 / waa1 * 100, 2)
                results.reqstrike.Text = Math.Round(varcalc, 1) & "%"
                oddssir = 0
                ' Each winner earns 1 unit and each loser costs odds - 1 (qss), and the profit is
                ' expressed as a percentage of qwad. For 10 entries at odds 3.0 with 8 winners: 8
                ' - 4 = 4 and qwad = 20, giving 20%.
                m1alayprofit = tbets - qss
                oddssir = m1alayprofit / qwad * 100
                results.stanedge.Text = Math.Round(oddssir, 2) & "%"

            ElseIf results.SuperTabControl2.SelectedTabIndex = 2 Then

                ' On tab 2 an entry is a win when ewiswin returns "W" or "P"; anything else,
                ' including an empty result, is a loss.
                For m11 = 0 To UBound(exceloddsarray)
                    drawodds += exceloddsarray(m11)
                Next

                For m12 = 0 To UBound(excelwinarray)
                    m1win = winlosestring.ewiswin(excelwinarray(m12))
                    ' The numeric 0 and 1 assigned to the String m1win become "0" and "1", so only
                    ' "W" or "P" entries reach tbets.
                    If m1win <> "W" And m1win <> "P" Then
                        m1win = 0
                    Else
                        m1win = 1
                    End If
                    If m1win = "1" Then
                        tbets += 1
                    End If
                Next


                number2 = UBound(excelhorsearray) + 1
                If predtype = 2 Then
                    number2 = 0
                End If
                strikerate = 100 / number2 * tbets
                strikerate = Math.Round(strikerate, 1)
                results.wintotal2.Text = tbets

                results.Strike2.Text = strikerate & "%"

                results.TotalBets2.Text = number2

                '-------------------
                m11 = 0
                m12 = 0
                cv = 0
                cu = 0
                ' The first loop finds the longest run of entries that are neither "W" nor "P",
                ' ending at cu. The second finds the longest "W"/"P" run, ending at cv.
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(m1r)) = "W" Or winlosestring.ewiswin(excelwinarray(m1r)) = "P" Then
                        m11 = 0
                    Else
                        m11 += 1
                    End If
                    If m11 > m12 Then
                        m12 = m11
                        cu = m1r + 1
                    End If
                Next

                m11 = m12
                m12 = 0
                firsttim = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(m1r)) <> "W" And winlosestring.ewiswin(excelwinarray(m1r)) <> "P" Then
                        m12 = 0
                    Else
                        m12 += 1
                    End If
                    If m12 > firsttim Then
                        firsttim = m12
                        cv = m1r + 1
                    End If
                Next
                m12 = firsttim
                If m12 = 0 Or m12 = 1 Then
                    results.twinseq2.Text = m12
                Else
                    results.twinseq2.Text = m12 & "  (Bets " & cv - (m12 - 1) & " - " & cv & ")"
                End If
                If m11 = 0 Or m11 = 1 Then
                    results.tloseseq2.Text = m11
                Else
                    results.tloseseq2.Text = m11 & "  (Bets " & cu - (m11 - 1) & " - " & cu & ")"
                End If


                ' da4 ends as the trailing "W"/"P" run and da23 as the trailing run of other
                ' results.
                da4 = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(m1r)) = "W" Or winlosestring.ewiswin(excelwinarray(m1r)) = "P" Then
                        da4 += 1
                    Else
                        da4 = 0
                    End If
                Next
                results.curwinseq2.Text = da4


                da23 = 0
                For m1r = 0 To UBound(excelwinarray)
                    If winlosestring.ewiswin(excelwinarray(m1r)) <> "W" And winlosestring.ewiswin(excelwinarray(m1r)) <> "P" Then
                        da23 += 1
                    Else
                        da23 = 0
                    End If
                Next
                results.curloseseq2.Text = da23


                Try
                    sdd = StandardDeviation2(exceloddsarray)
                    sdd = Math.Round(sdd, decimalplacevalue)
                    results.sdlabel.Text = sdd
                Catch
                    results.sdlabel.Text = "Error"
                End Try



                meanofdata = 0
                avewin = 0
                For asd = 0 To UBound(exceloddsarray)
                    avewin += exceloddsarray(asd)
                Next


                meanofdata = avewin / number2
                results.aveodds.Text = meanofdata.ToString("#,###.00")

                loss = 0
                loss3 = 0
                aww2 = 0

                ' dc counts the "W"/"P" entries and aww2 averages their odds, giving NaN when dc
                ' is 0.
                For b As Integer = 0 To UBound(exceloddsarray)
                    If winlosestring.ewiswin(excelwinarray(b)) = "W" Or winlosestring.ewiswin(excelwinarray(b)) = "P" Then
                        dc += 1
                        loss3 += exceloddsarray(b)

                    End If
                Next
                aww2 = loss3 / dc

                results.avewinodds.Text = aww2.ToString("#,###.00")


                loss = Math.Round(Math.Log(number2, 2.718281828459045) / -Math.Log(1 - strikerate / 100, 2.718281828459045), 1)
                results.eloseseq.Text = loss

                ' Tab 2 computes no required strike rate or edge, so both labels show "N/A".
                results.reqstrike.Text = "N/A"


                results.stanedge.Text = "N/A"
            End If
        Else
            ' With no results to analyse every label shows "0", and number2 and strikerate keep
            ' whatever values they already had.
            results.TotalBets2.Text = "0"
            results.wintotal2.Text = "0"
            results.Strike2.Text = "0"
            results.aveodds.Text = "0"
            results.avewinodds.Text = "0"
            results.eloseseq.Text = "0"
            results.reqstrike.Text = "0"
            results.stanedge.Text = "0"
            results.curwinseq2.Text = "0"
            results.curloseseq2.Text = "0"
            results.twinseq2.Text = "0"
            results.tloseseq2.Text = "0"
            results.sdlabel.Text = "0"
        End If

    End Sub

End Module
