' Decides whether a backtested staking plan goes bust. The plan name selects one set of
' module-level data: a per-bet stake array, a matching cum-profit array and one starting figure.
' Stakes are checked in order against the money available before each bet. The first stake is
' compared with the starting figure, and each later stake with the previous entry of the
' cum-profit array. Both arrays must be filled for the same plan before the call. The result is
' the flag passed in, set True at the first stake that reaches or exceeds the money available.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports ZedGraph

Partial Module carlo
#Region "Backtest Bank Rupt Test"
    ''' <summary>
    ''' rupt is ByVal, so the caller's variable never changes and only the return value carries the
    ''' outcome. Passing True makes any matched branch return True, because its loop exits after the
    ''' first pass. A plan name matching none of the branches leaves the return value unassigned, so
    ''' the function returns False even when rupt was True.
    ''' </summary>
    Function carlobackbankrupttest(ByVal plan As String, ByVal rupt As Boolean) As Boolean
        ' i is an Integer, so the 0! Single literals in the loop bounds and tests are converted to
        ' 0.
        Dim i As Integer
        If plan = "Level" Then
            ' An empty stake array has UBound -1, so the loop never runs and rupt comes back
            ' unchanged. Indexing i - 1 requires the cum-profit array to hold at least as many
            ' entries as UBound of the stake array.
            For i = 0! To UBound(levelstakearray)
                If i = 0! Then
                    ' The test is >= so a stake exactly equal to the starting figure also counts
                    ' as bust. For example, with leveladvstarty 50, a first stake of 50 sets rupt,
                    ' while a first stake of 49 does not.
                    If levelstakearray(i) >= leveladvstarty Then rupt = True
                Else
                    ' The stake at step i is compared with the running figure left after step i -
                    ' 1. For example, with stakes {10, 20, 30} and excellevelcumprofitarray {60,
                    ' 15}, step 1 compares 20 with 60 and passes, and step 2 compares 30 with 15
                    ' and sets rupt.
                    If levelstakearray(i) >= excellevelcumprofitarray(i - 1) Then rupt = True
                End If

                ' The loop stops at the first bust, so later stakes are never examined.
                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "1326" Then
            For i = 0! To UBound(onethreestakearray)
                If i = 0! Then
                    ' The starting figure for this plan is onethreestart1, not a variable named
                    ' like the others' bank or start values.
                    If onethreestakearray(i) >= onethreestart1 Then rupt = True
                Else
                    If onethreestakearray(i) >= excelonethreecumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Dalembert" Then
            For i = 0! To UBound(dalembertstakearray)
                If i = 0! Then
                    ' Dalembert and several later plans (Parlay, Pro, Bookies Bank, Rolling
                    ' Doubles) compare their first stake with a bank variable rather than a start
                    ' variable. The rule is the same.
                    If dalembertstakearray(i) >= dalembertbank Then rupt = True
                Else
                    If dalembertstakearray(i) >= dalembertcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Fibonacci" Then
            For i = 0! To UBound(fibonaccistakearray)
                If i = 0! Then
                    If fibonaccistakearray(i) >= fibstart Then rupt = True
                Else
                    If fibonaccistakearray(i) >= fibonaccicumprofitarray(i - 1) Then rupt = True
                End If
                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Percentage" Then
            For i = 0! To UBound(percentagestakearray)
                If i = 0! Then
                    ' Percentage follows the same pattern. Its first stake faces percentagestart
                    ' and later ones face percentagecumprofitarray one step earlier.
                    If percentagestakearray(i) >= percentagestart Then rupt = True
                Else
                    If percentagestakearray(i) >= percentagecumprofitarray(i - 1) Then rupt = True
                End If
                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Parlay" Then
            For i = 0! To UBound(parlaystakearray)
                If i = 0! Then
                    If parlaystakearray(i) >= parlaybank Then rupt = True
                Else
                    If parlaystakearray(i) >= parlaycumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Pro" Then
            For i = 0! To UBound(prostakearray)
                If i = 0! Then
                    If prostakearray(i) >= proadvancedbank Then rupt = True
                Else
                    If prostakearray(i) >= procumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Secure" Then
            For i = 0! To UBound(secstakearray)
                If i = 0! Then
                    If secstakearray(i) >= secstart Then rupt = True
                Else
                    If secstakearray(i) >= seccumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Fixed" Then
            For i = 0! To UBound(fixstakearray)
                If i = 0! Then
                    ' The Fixed plan's opening limit is advfixed2. Any change to which variable
                    ' holds the Fixed starting figure must be mirrored here.
                    If fixstakearray(i) >= advfixed2 Then rupt = True
                Else
                    If fixstakearray(i) >= fixcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Kelly" Then
            For i = 0! To UBound(kellystakearray)
                If i = 0! Then
                    If kellystakearray(i) >= kellystart Then rupt = True
                Else
                    If kellystakearray(i) >= kellycumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Square Root" Then
            For i = 0! To UBound(rootstakearray)
                If i = 0! Then
                    If rootstakearray(i) >= rootstart Then rupt = True
                Else
                    If rootstakearray(i) >= rootcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Labouchere" Then
            For i = 0! To UBound(labostakearray)
                If i = 0! Then
                    If labostakearray(i) >= labstart Then rupt = True
                Else
                    If labostakearray(i) >= labocumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Retirement" Then
            For i = 0! To UBound(retirestakearray)
                If i = 0! Then
                    ' Retirement reads its opening limit from retirestartbank. The comparison
                    ' afterwards moves to retirecumprofitarray.
                    If retirestakearray(i) >= retirestartbank Then rupt = True
                Else
                    If retirestakearray(i) >= retirecumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Bookies Bank" Then
            For i = 0! To UBound(bookiestakearray)
                If i = 0! Then
                    If bookiestakearray(i) >= bookiebank Then rupt = True
                Else
                    If bookiestakearray(i) >= bookiecumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "XYZ" Then
            For i = 0! To UBound(xyzstakearray)
                If i = 0! Then
                    If xyzstakearray(i) >= xyzstart Then rupt = True
                Else
                    If xyzstakearray(i) >= xyzcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Up X Down Y" Then
            For i = 0! To UBound(infinitestakearray)
                If i = 0! Then
                    ' The plan name "Up X Down Y" maps to the infinite-prefixed arrays. The name
                    ' string and the array prefix do not match, so renaming one does not update
                    ' the other.
                    If infinitestakearray(i) >= infinitestartbank Then rupt = True
                Else
                    If infinitestakearray(i) >= infinitecumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "LP 28" Then
            For i = 0! To UBound(lp28stakearray)
                If i = 0! Then
                    If lp28stakearray(i) >= lp28startbank Then rupt = True
                Else
                    If lp28stakearray(i) >= lp28cumprofitarray(i - 1) Then rupt = True
                End If
                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Recovery" Then
            For i = 0! To UBound(recstakearray)
                If i = 0! Then
                    If recstakearray(i) >= recstart Then rupt = True
                Else
                    If recstakearray(i) >= reccumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "SAW" Then
            For i = 0! To UBound(sawstakearray)
                If i = 0! Then
                    If sawstakearray(i) >= sawstart Then rupt = True
                Else
                    If sawstakearray(i) >= sawcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Rolling Doubles" Then
            For i = 0! To UBound(rollstakearray)
                If i = 0! Then
                    If rollstakearray(i) >= rollbank Then rupt = True
                Else
                    If rollstakearray(i) >= rollcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Recovery Type 2" Then
            For i = 0! To UBound(rt2stakearray)
                If i = 0! Then
                    ' Recovery Type 2 uses rt21 as its opening limit, and rt2cumprofitarray for
                    ' every later step.
                    If rt2stakearray(i) >= rt21 Then rupt = True
                Else
                    If rt2stakearray(i) >= rt2cumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Bookies Bank V2" Then
            For i = 0! To UBound(htstakearray)
                If i = 0! Then
                    ' "Bookies Bank V2" uses the ht-prefixed arrays and ht1, not the bookie arrays
                    ' used by "Bookies Bank" above.
                    If htstakearray(i) >= ht1 Then rupt = True
                Else
                    If htstakearray(i) >= htcumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        ElseIf plan = "Recovery Type 3" Then
            For i = 0! To UBound(rt3stakearray)
                If i = 0! Then
                    ' In this last branch, the rt3 arrays pair with recthreestart. A new plan
                    ' needs its own ElseIf in this form, with the same three pieces, or its name
                    ' falls through and returns False.
                    If rt3stakearray(i) >= recthreestart Then rupt = True
                Else
                    If rt3stakearray(i) >= rt3cumprofitarray(i - 1) Then rupt = True
                End If

                If rupt = True Then Exit For
            Next i
            carlobackbankrupttest = rupt
        End If
    End Function
#End Region

End Module
