' Checks whether a simulated sequence of lay bets would have run out of money, for one named
' staking plan at a time. Each plan has its own stake array, its own cumulative-profit array and
' its own starting figure, all module-level state shared with the rest of the carlo module, which
' this code only reads. Every plan reads the same odds array. Because the check reads both the
' stakes and the running profit, those arrays must already be filled for the same sequence of odds
' before it is called.
Partial Module carlo

    ''' <summary>
    ''' Walks the bets of the chosen plan in order and returns True at the first bet whose liability
    ''' (stake times odds minus stake) is at least the money available before that bet. For the
    ''' first bet that is the plan's starting figure; for later bets it is the cumulative profit
    ''' recorded after the previous bet. The rupt parameter is passed ByVal, so setting it changes
    ''' nothing for the caller, and only the return value carries the answer. If no bet qualifies,
    ''' or the plan name matches no branch, control reaches End Function without a Return and VB
    ''' yields the Boolean default, False, whatever rupt held on entry.
    ''' </summary>
    Public Function carlolaybankrupttest(ByVal plan As String, ByVal rupt As Boolean) As Boolean

        ' The plan names are tested as a chain of nested Else/If blocks, so at most one branch
        ' runs. The string must equal one of these literals as written, and an unrecognised name
        ' falls through every branch to the False default.
        If plan = "Lay Level" Then
            ' The odds array sets the number of bets for every plan. Each stake array therefore
            ' needs at least UBound(exceloddsarray) + 1 elements, and each cumulative-profit array
            ' at least UBound(exceloddsarray), or indexing throws. An empty array whose UBound is
            ' -1 skips the loop and gives False, while a Nothing array makes UBound throw.
            For li = 0 To UBound(exceloddsarray)
                ' The first bet has no previous cumulative-profit entry, because li - 1 would be
                ' -1, so it is measured against the plan's starting figure instead.
                If li = 0 Then
                    ' Worked example: stake 10 at odds 4.5 gives 10 * 4.5 - 10 = 35, the loss if
                    ' the lay bet loses. With a starting figure of 30 the test 35 >= 30 holds, and
                    ' the run counts as bankrupt on its very first bet. The comparison is >=, so a
                    ' liability exactly equal to the money available also counts.
                    If laylevelstakearray(li) * exceloddsarray(li) - laylevelstakearray(li) >= laylevelstart Then
                        rupt = True
                        ' Returning here stops the scan at the first failing bet. Later bets are
                        ' never examined, so their stakes and profits do not affect the result.
                        Return rupt
                    End If
                Else
                    ' Only the cumulative profit after the immediately preceding bet is used, so a
                    ' bank that dipped earlier and then recovered does not count against later
                    ' bets. Example: cumulative profit is 50 after bet 3, then stake 20 at odds
                    ' 3.0 on bet 4 gives 20 * 3 - 20 = 40. Since 40 >= 50 fails, the scan moves
                    ' on.
                    If laylevelstakearray(li) * exceloddsarray(li) - laylevelstakearray(li) >= excellaylevelcumprofitarray(li - 1) Then
                        rupt = True
                        Return rupt
                    End If
                End If
            Next
        Else
            ' Each remaining branch repeats the Lay Level test unchanged except for which stake
            ' array, starting figure and cumulative-profit array it reads. Adding a plan means
            ' adding another branch of the same shape with its own three inputs.
            If plan = "Lay Liability" Then
                For li = 0 To UBound(exceloddsarray)
                    If li = 0 Then
                        ' A zero stake gives a liability of 0, which still trips the >= test when
                        ' the starting figure is 0 or below, since 0 >= 0 holds.
                        If layliabstakearray(li) * exceloddsarray(li) - layliabstakearray(li) >= layliabstart Then
                            rupt = True
                            Return rupt
                        End If
                    Else
                        If layliabstakearray(li) * exceloddsarray(li) - layliabstakearray(li) >= layliabcumprofitarray(li - 1) Then
                            rupt = True
                            Return rupt
                        End If
                    End If
                Next
            Else
                ' This plan keeps its starting figure in laymixstart while its arrays use the
                ' longer laymixed prefix, and the two names must stay paired this way when
                ' editing.
                If plan = "Lay Mixed" Then
                    For li = 0 To UBound(exceloddsarray)
                        If li = 0 Then
                            If laymixedstakearray(li) * exceloddsarray(li) - laymixedstakearray(li) >= laymixstart Then
                                rupt = True
                                Return rupt
                            End If
                        Else
                            If laymixedstakearray(li) * exceloddsarray(li) - laymixedstakearray(li) >= laymixedcumprofitarray(li - 1) Then
                                rupt = True
                                Return rupt
                            End If
                        End If
                    Next
                Else
                    ' For this plan the first bet is compared with layperliabilitybank rather than
                    ' a variable ending in start, and the stake array is layperliabstakearray.
                    If plan = "Percentage Liability" Then
                        For li = 0 To UBound(exceloddsarray)
                            If li = 0 Then
                                ' Odds of exactly 1 make the liability stake * 1 - stake = 0, and
                                ' odds below 1 make it negative. Such bets count as bankrupt only
                                ' when the money available is no greater than that value.
                                If layperliabstakearray(li) * exceloddsarray(li) - layperliabstakearray(li) >= layperliabilitybank Then
                                    rupt = True
                                    Return rupt
                                End If
                            Else
                                If layperliabstakearray(li) * exceloddsarray(li) - layperliabstakearray(li) >= layperliabcumprofitarray(li - 1) Then
                                    rupt = True
                                    Return rupt
                                End If
                            End If
                        Next
                    Else
                        ' Percentage staking reads laypercentagestakearray with laypercentagestart
                        ' and laypercentagecumprofitarray. Nothing in this test depends on how
                        ' those stakes were sized.
                        If plan = "Lay Percentage" Then
                            For li = 0 To UBound(exceloddsarray)
                                If li = 0 Then
                                    If laypercentagestakearray(li) * exceloddsarray(li) - laypercentagestakearray(li) >= laypercentagestart Then
                                        rupt = True
                                        Return rupt
                                    End If
                                Else
                                    If laypercentagestakearray(li) * exceloddsarray(li) - laypercentagestakearray(li) >= laypercentagecumprofitarray(li - 1) Then
                                        rupt = True
                                        Return rupt
                                    End If
                                End If
                            Next
                        Else
                            ' This branch and the later Maria Liab branch read separate arrays and
                            ' separate bank figures, laymariabank and laymarialiabbank, so their
                            ' results are independent of each other.
                            If plan = "Maria" Then
                                For li = 0 To UBound(exceloddsarray)
                                    If li = 0 Then
                                        If laymariastakearray(li) * exceloddsarray(li) - laymariastakearray(li) >= laymariabank Then
                                            rupt = True
                                            Return rupt
                                        End If
                                    Else
                                        If laymariastakearray(li) * exceloddsarray(li) - laymariastakearray(li) >= laymariacumprofitarray(li - 1) Then
                                            rupt = True
                                            Return rupt
                                        End If
                                    End If
                                Next
                            Else
                                ' The ladder plan pairs layladderstakearray with layladderstart
                                ' for the first bet and layladdercumprofitarray for every later
                                ' one.
                                If plan = "Basic Lay Ladder" Then
                                    For li = 0 To UBound(exceloddsarray)
                                        If li = 0 Then
                                            If layladderstakearray(li) * exceloddsarray(li) - layladderstakearray(li) >= layladderstart Then
                                                rupt = True
                                                Return rupt
                                            End If
                                        Else
                                            If layladderstakearray(li) * exceloddsarray(li) - layladderstakearray(li) >= layladdercumprofitarray(li - 1) Then
                                                rupt = True
                                                Return rupt
                                            End If
                                        End If
                                    Next
                                Else
                                    ' The Kelly branch starts from laykellybank, so whatever that
                                    ' figure holds when this runs is the money available before
                                    ' the first bet.
                                    If plan = "Lay Kelly" Then
                                        For li = 0 To UBound(exceloddsarray)
                                            If li = 0 Then
                                                If laykellystakearray(li) * exceloddsarray(li) - laykellystakearray(li) >= laykellybank Then
                                                    rupt = True
                                                    Return rupt
                                                End If
                                            Else
                                                If laykellystakearray(li) * exceloddsarray(li) - laykellystakearray(li) >= laykellycumprofitarray(li - 1) Then
                                                    rupt = True
                                                    Return rupt
                                                End If
                                            End If
                                        Next
                                    Else
                                        ' The name contains a hyphen and must be passed exactly as
                                        ' Lay 1-4 to reach this branch, which reads the lay14
                                        ' arrays and lay14start.
                                        If plan = "Lay 1-4" Then
                                            For li = 0 To UBound(exceloddsarray)
                                                If li = 0 Then
                                                    If lay14stakearray(li) * exceloddsarray(li) - lay14stakearray(li) >= lay14start Then
                                                        rupt = True
                                                        Return rupt
                                                    End If
                                                Else
                                                    If lay14stakearray(li) * exceloddsarray(li) - lay14stakearray(li) >= lay14cumprofitarray(li - 1) Then
                                                        rupt = True
                                                        Return rupt
                                                    End If
                                                End If
                                            Next
                                        Else
                                            ' This plan's first-bet figure is layhiprostartbank,
                                            ' and the rest of the test matches the other branches.
                                            If plan = "Lay HiPro86 SP4" Then
                                                For li = 0 To UBound(exceloddsarray)
                                                    If li = 0 Then
                                                        If layhiprostakearray(li) * exceloddsarray(li) - layhiprostakearray(li) >= layhiprostartbank Then
                                                            rupt = True
                                                            Return rupt
                                                        End If
                                                    Else
                                                        If layhiprostakearray(li) * exceloddsarray(li) - layhiprostakearray(li) >= layhiprocumprofitarray(li - 1) Then
                                                            rupt = True
                                                            Return rupt
                                                        End If
                                                    End If
                                                Next
                                            Else
                                                ' The % in this plan name, and in Lay % Up Down
                                                ' below, is part of the literal the caller must
                                                ' supply.
                                                If plan = "Lay % Recovery" Then
                                                    For li = 0 To UBound(exceloddsarray)
                                                        If li = 0 Then
                                                            If layperrecstakearray(li) * exceloddsarray(li) - layperrecstakearray(li) >= layperrecstart Then
                                                                rupt = True
                                                                Return rupt
                                                            End If
                                                        Else
                                                            If layperrecstakearray(li) * exceloddsarray(li) - layperrecstakearray(li) >= layperreccumprofitarray(li - 1) Then
                                                                rupt = True
                                                                Return rupt
                                                            End If
                                                        End If
                                                    Next
                                                Else
                                                    ' The stake and profit arrays here use the laylabo
                                                    ' prefix while the starting figure is laylabstart,
                                                    ' so a search on one prefix alone misses part of
                                                    ' this plan's state.
                                                    If plan = "Lay Labouchere" Then
                                                        For li = 0 To UBound(exceloddsarray)
                                                            If li = 0 Then
                                                                If laylabostakearray(li) * exceloddsarray(li) - laylabostakearray(li) >= laylabstart Then
                                                                    rupt = True
                                                                    Return rupt
                                                                End If
                                                            Else
                                                                If laylabostakearray(li) * exceloddsarray(li) - laylabostakearray(li) >= laylabocumprofitarray(li - 1) Then
                                                                    rupt = True
                                                                    Return rupt
                                                                End If
                                                            End If
                                                        Next
                                                    Else
                                                        ' The XYZ plan reads layxyzstakearray, starting from
                                                        ' layxyzstart and then using layxyzcumprofitarray
                                                        ' from the second bet on.
                                                        If plan = "Lay XYZ" Then
                                                            For li = 0 To UBound(exceloddsarray)
                                                                If li = 0 Then
                                                                    If layxyzstakearray(li) * exceloddsarray(li) - layxyzstakearray(li) >= layxyzstart Then
                                                                        rupt = True
                                                                        Return rupt
                                                                    End If
                                                                Else
                                                                    If layxyzstakearray(li) * exceloddsarray(li) - layxyzstakearray(li) >= layxyzcumprofitarray(li - 1) Then
                                                                        rupt = True
                                                                        Return rupt
                                                                    End If
                                                                End If
                                                            Next
                                                        Else
                                                            ' Up-down staking follows the same pattern with the
                                                            ' layupdown stake array, starting figure and
                                                            ' cumulative-profit array.
                                                            If plan = "Lay % Up Down" Then
                                                                For li = 0 To UBound(exceloddsarray)
                                                                    If li = 0 Then
                                                                        If layupdownstakearray(li) * exceloddsarray(li) - layupdownstakearray(li) >= layupdownstart Then
                                                                            rupt = True
                                                                            Return rupt
                                                                        End If
                                                                    Else
                                                                        If layupdownstakearray(li) * exceloddsarray(li) - layupdownstakearray(li) >= layupdowncumprofitarray(li - 1) Then
                                                                            rupt = True
                                                                            Return rupt
                                                                        End If
                                                                    End If
                                                                Next
                                                            Else
                                                                ' The first bet here is measured against
                                                                ' laymarialiabbank, not against the bank used by the
                                                                ' Maria branch above.
                                                                If plan = "Maria Liab" Then
                                                                    For li = 0 To UBound(exceloddsarray)
                                                                        If li = 0 Then
                                                                            If laymarialiabstakearray(li) * exceloddsarray(li) - laymarialiabstakearray(li) >= laymarialiabbank Then
                                                                                rupt = True
                                                                                Return rupt
                                                                            End If
                                                                        Else
                                                                            If laymarialiabstakearray(li) * exceloddsarray(li) - laymarialiabstakearray(li) >= laymarialiabcumprofitarray(li - 1) Then
                                                                                rupt = True
                                                                                Return rupt
                                                                            End If
                                                                        End If
                                                                    Next
                                                                Else
                                                                    ' This is the last branch of the chain and has no
                                                                    ' Else, so any plan name not matched above leaves
                                                                    ' through End Function and returns False.
                                                                    If plan = "Lay Goff" Then
                                                                        For li = 0 To UBound(exceloddsarray)
                                                                            If li = 0 Then
                                                                                If laygoffstakearray(li) * exceloddsarray(li) - laygoffstakearray(li) >= laygoffstart Then
                                                                                    rupt = True
                                                                                    Return rupt
                                                                                End If
                                                                            Else
                                                                                ' As in every branch, the cumulative-profit index
                                                                                ' runs only up to UBound(exceloddsarray) - 1, so
                                                                                ' laygoffcumprofitarray's final slot, if longer, is
                                                                                ' never read by this test.
                                                                                If laygoffstakearray(li) * exceloddsarray(li) - laygoffstakearray(li) >= laygoffcumprofitarray(li - 1) Then
                                                                                    rupt = True
                                                                                    Return rupt
                                                                                End If
                                                                            End If
                                                                        Next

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
                End If
            End If
        End If
    End Function

End Module
