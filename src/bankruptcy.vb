''' <summary>
''' Decides whether the staking plan shown on the results form ran out of funds, and writes the
''' verdict, the failing bet's number and a cumulative total to that form's labels. It reads only
''' module-level arrays and settings filled before the call. The selected tab of SuperTabControl2
''' picks the back, lay or ew group, and selectedback, selectedlay or ewlocknumber then picks one
''' plan's stake and cumulative arrays. Bets are walked in order, and the first whose exposure
''' reaches the funds on hand is flagged. For the first bet the funds are a starting value, and
''' after that they are the previous cumulative entry.
''' </summary>
Module bankruptcy
    ''' <summary>
    ''' Reports only through the labels bankrupt, bankruptno and cumtotal on results. The stake,
    ''' odds and cumulative arrays of the selected plan must already be filled, because nothing here
    ''' builds them.
    ''' </summary>
    Public Sub bankrupttest()
        Dim i As Integer

        ' With no win array there is no run to test, so only the total shows N/A. The routine then
        ' leaves before the bankrupt labels are reset, so they keep whatever they last showed. The
        ' nested test reaches excelwinarray(0) only once the array itself exists.
        If excelwinarray Is Nothing Then
            results.cumtotal.Text = "N/A"
            Exit Sub
        Else
            ' An array that exists but whose first element was never set is handled the same way
            ' as no array at all.
            If excelwinarray(0) Is Nothing Then
                results.cumtotal.Text = "N/A"
                Exit Sub

            End If
        End If

        ' cumlevel points at the second-to-last element, not the last. With 12 cumulative values
        ' it is 10, the eleventh value. This one index, taken from excelcumarray, which every plan
        ' of the run sizes as it sizes its own cumulative array, is used for every back plan's
        ' cumulative array.
        Dim cumlevel As Integer = excelcumarray.Length - 2

        ' Covers a cumulative array with a single entry: its length of 1 gives -1, which is raised
        ' to 0 so the total reads that one entry instead of an index below the array.
        If cumlevel < 0 Then
            cumlevel = 0
        End If
        ' The verdict is reset before any branch runs, and branches only ever change it to YES. A
        ' plan that never fails, a tab index other than 0, 1 or 2, or a plan name matching no
        ' branch therefore shows NO and N/A rather than the previous run's result.
        results.bankrupt.BackColor = Color.Transparent
        results.bankrupt.Text = "Bankrupt = NO"
        results.bankruptno.Text = "N/A"

        ' Tab 0 holds the back plans. The three tab tests below are separate If blocks, but
        ' SelectedTabIndex has one value at a time, so at most one of them runs.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            ' selectedback must equal one of these strings exactly for any branch to run. If it
            ' matches none, cumtotal keeps the text it already had.
            If selectedback = "Level" Then
                ' Every back branch compares the stake itself with the funds, with no odds factor,
                ' unlike the lay branches further down.
                Dim q As Integer = 0
                ' The loop covers each index of levelstakearray, so that array's length sets how
                ' many bets are checked. excellevelcumprofitarray is read at q - 1, so it needs at
                ' least as many entries as the stake array minus one.
                For q = 0 To UBound(levelstakearray)
                    ' The first bet has no earlier cumulative entry, so it is measured against
                    ' this plan's starting value instead.
                    If q = 0 Then
                        ' The test is >=, so a stake equal to all the funds counts as bankrupt.
                        ' With a starting value of 100 and a first stake of 100, bankruptno
                        ' becomes 1.
                        If levelstakearray(q) >= leveladvstarty Then
                            ' q is zero-based, so adding 1 gives the bet number counted from one.
                            ' The Integer is converted to text on assignment.
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            ' Exit For stops at the first failing bet, so bankruptno names the
                            ' earliest one and later bets are not examined.
                            Exit For
                        End If
                    Else
                        ' From the second bet on, the previous cumulative entry stands for the
                        ' funds on hand. Take start 50, stakes 10, 20, 40 and cumulative entries
                        ' 40, 20. Bet 2 stakes 20 against 40 and passes; bet 3 stakes 40 against
                        ' 20 and fails, so bankruptno reads 3.
                        If levelstakearray(q) >= excellevelcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' Written after the loop whether or not a failing bet was found. It uses the
                ' cumlevel computed above, so this cumulative array needs at least cumlevel + 1
                ' entries.
                results.cumtotal.Text = excellevelcumprofitarray(cumlevel)
            ElseIf selectedback = "1326" Then
                Dim q As Integer = 0
                ' Same walk as the branch above, over onethreestakearray. Stake index q is judged
                ' against cumulative index q - 1, so the two arrays must line up bet for bet.
                For q = 0 To UBound(onethreestakearray)
                    If q = 0 Then
                        ' onethreestart1 is the funds before the first bet for this plan.
                        If onethreestakearray(q) >= onethreestart1 Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If onethreestakearray(q) >= excelonethreecumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' As with every back plan, the total is read at cumlevel regardless of the
                ' verdict, so a bankrupt run still shows its later cumulative value.
                results.cumtotal.Text = excelonethreecumprofitarray(cumlevel)
            ElseIf selectedback = "Dalembert" Then
                Dim q As Integer = 0
                ' For this plan the first bet is judged against dalembertbank, and each later bet
                ' against dalembertcumprofitarray at the previous index.
                For q = 0 To UBound(dalembertstakearray)
                    If q = 0 Then
                        If dalembertstakearray(q) >= dalembertbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        ' Take cumulative entries 30, 12 and stakes 5, 10, 12. Bet 2 stakes 10
                        ' against 30 and passes. Bet 3 stakes 12 against the 12 left, which meets
                        ' >=, so the verdict is YES with bankruptno 3.
                        If dalembertstakearray(q) >= dalembertcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = dalembertcumprofitarray(cumlevel)
            ElseIf selectedback = "Fibonacci" Then
                Dim q As Integer = 0
                ' When fibonaccistakearray is empty, UBound gives -1 and the loop body never runs.
                ' The verdict then stays NO and only the total is written.
                For q = 0 To UBound(fibonaccistakearray)
                    If q = 0 Then
                        ' fibstart supplies the funds for the first bet. A first stake below it
                        ' passes, and the walk moves on to the cumulative entries.
                        If fibonaccistakearray(q) >= fibstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If fibonaccistakearray(q) >= fibonaccicumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = fibonaccicumprofitarray(cumlevel)
            ElseIf selectedback = "Percentage" Then
                Dim q As Integer = 0
                ' Decimal stakes compare the same way. With percentagestart 20, a first stake of
                ' 20.5 exceeds it, and the plan is flagged at bet 1.
                For q = 0 To UBound(percentagestakearray)
                    If q = 0 Then
                        If percentagestakearray(q) >= percentagestart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If percentagestakearray(q) >= percentagecumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = percentagecumprofitarray(cumlevel)
            ElseIf selectedback = "Parlay" Then
                Dim q As Integer = 0
                ' parlaybank is the funds before the first bet. After that, parlaycumprofitarray
                ' at the previous index is the bar each stake must stay under.
                For q = 0 To UBound(parlaystakearray)
                    If q = 0 Then
                        If parlaystakearray(q) >= parlaybank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If parlaystakearray(q) >= parlaycumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = parlaycumprofitarray(cumlevel)
            ElseIf selectedback = "Pro" Then
                Dim q As Integer = 0
                ' proadvancedbank gives the opening funds here. Every later stake is tested
                ' against procumprofitarray one index back.
                For q = 0 To UBound(prostakearray)
                    If q = 0 Then
                        If prostakearray(q) >= proadvancedbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If prostakearray(q) >= procumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' The total comes from procumprofitarray at the shared cumlevel, not from the last
                ' bet checked by the loop.
                results.cumtotal.Text = procumprofitarray(cumlevel)
                
            ElseIf selectedback = "Secure" Then
                Dim q As Integer = 0
                ' secstart is the opening funds for this plan. Later stakes are tested against
                ' seccumprofitarray one index back, so seccumprofitarray must cover every stake
                ' index but the last.
                For q = 0 To UBound(secstakearray)
                    If q = 0 Then
                        If secstakearray(q) >= secstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If secstakearray(q) >= seccumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = seccumprofitarray(cumlevel)
            ElseIf selectedback = "Fixed" Then
                Dim q As Integer = 0
                ' The first stake is checked against advfixed2, and each later one against
                ' fixcumprofitarray at the previous index.
                For q = 0 To UBound(fixstakearray)
                    If q = 0 Then
                        If fixstakearray(q) >= advfixed2 Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If fixstakearray(q) >= fixcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = fixcumprofitarray(cumlevel)
            ElseIf selectedback = "Kelly" Then
                Dim q As Integer = 0
                ' kellystart is the opening funds for this plan.
                For q = 0 To UBound(kellystakearray)
                    If q = 0 Then
                        If kellystakearray(q) >= kellystart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        ' If the previous cumulative entry is 0 or below, any stake of 0 or more
                        ' meets the test. A run whose balance has already reached zero therefore
                        ' fails on its very next bet.
                        If kellystakearray(q) >= kellycumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = kellycumprofitarray(cumlevel)
            ElseIf selectedback = "Square Root" Then
                Dim q As Integer = 0
                ' rootstart is the opening funds here. Later stakes are checked one index back in
                ' rootcumprofitarray.
                For q = 0 To UBound(rootstakearray)
                    If q = 0 Then
                        If rootstakearray(q) >= rootstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If rootstakearray(q) >= rootcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = rootcumprofitarray(cumlevel)
            ElseIf selectedback = "Labouchere" Then
                Dim q As Integer = 0
                ' labstart gives the funds for the first bet, and labocumprofitarray gives them
                ' for each later bet.
                For q = 0 To UBound(labostakearray)
                    If q = 0 Then
                        If labostakearray(q) >= labstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If labostakearray(q) >= labocumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = labocumprofitarray(cumlevel)
            ElseIf selectedback = "Retirement" Then
                Dim q As Integer = 0
                ' retirestartbank is the opening funds here, and retirecumprofitarray at q - 1 is
                ' the bar for every later stake.
                For q = 0 To UBound(retirestakearray)
                    If q = 0 Then
                        If retirestakearray(q) >= retirestartbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If retirestakearray(q) >= retirecumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = retirecumprofitarray(cumlevel)
            ElseIf selectedback = "Bookies Bank" Then
                Dim q As Integer = 0
                ' bookiebank is the first bet's bar, and bookiecumprofitarray one index back is
                ' the bar for the rest.
                For q = 0 To UBound(bookiestakearray)
                    If q = 0 Then
                        If bookiestakearray(q) >= bookiebank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If bookiestakearray(q) >= bookiecumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = bookiecumprofitarray(cumlevel)
            ElseIf selectedback = "XYZ" Then
                Dim q As Integer = 0
                ' xyzstart is the opening funds. With xyzstart 60 and stakes 15, 45, where the
                ' entry after bet 1 is 45, bet 2 meets >= and bankruptno reads 2.
                For q = 0 To UBound(xyzstakearray)
                    If q = 0 Then
                        If xyzstakearray(q) >= xyzstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If xyzstakearray(q) >= xyzcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = xyzcumprofitarray(cumlevel)
            ElseIf selectedback = "Up X Down Y" Then
                Dim q As Integer = 0
                ' The stake array is infinitestakearray, compared first with infinitestartbank and
                ' then with infinitecumprofitarray one index back.
                For q = 0 To UBound(infinitestakearray)
                    If q = 0 Then
                        If infinitestakearray(q) >= infinitestartbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If infinitestakearray(q) >= infinitecumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = infinitecumprofitarray(cumlevel)
            ElseIf selectedback = "LP 28" Then
                Dim q As Integer = 0
                ' lp28startbank is the opening funds, and lp28cumprofitarray at q - 1 is the bar
                ' for each later stake.
                For q = 0 To UBound(lp28stakearray)
                    If q = 0 Then
                        If lp28stakearray(q) >= lp28startbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If lp28stakearray(q) >= lp28cumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = lp28cumprofitarray(cumlevel)

            ElseIf selectedback = "Recovery" Then
                Dim q As Integer = 0
                ' recstart gives the opening funds here. As in every branch, only the first
                ' failing bet is reported.
                For q = 0 To UBound(recstakearray)
                    If q = 0 Then
                        If recstakearray(q) >= recstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If recstakearray(q) >= reccumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = reccumprofitarray(cumlevel)
            ElseIf selectedback = "SAW" Then
                Dim q As Integer = 0
                ' sawstart is the first bet's bar, and sawcumprofitarray one index back is the bar
                ' for the rest.
                For q = 0 To UBound(sawstakearray)
                    If q = 0 Then
                        If sawstakearray(q) >= sawstart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If sawstakearray(q) >= sawcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = sawcumprofitarray(cumlevel)
            ElseIf selectedback = "Rolling Doubles" Then
                Dim q As Integer = 0
                ' rollbank is the opening funds. A first stake at or above it ends the check at
                ' bet 1, with no later bet examined.
                For q = 0 To UBound(rollstakearray)
                    If q = 0 Then
                        If rollstakearray(q) >= rollbank Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If rollstakearray(q) >= rollcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = rollcumprofitarray(cumlevel)
            ElseIf selectedback = "Recovery Type 2" Then
                Dim q As Integer = 0
                ' rt21 is the opening funds for this plan, and rt2cumprofitarray gives the bar for
                ' each later bet.
                For q = 0 To UBound(rt2stakearray)
                    If q = 0 Then
                        If rt2stakearray(q) >= rt21 Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If rt2stakearray(q) >= rt2cumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = rt2cumprofitarray(cumlevel)

            ElseIf selectedback = "Bookies Bank V2" Then
                Dim q As Integer = 0
                ' ht1 is the bar for the first stake, and htcumprofitarray at q - 1 is the bar for
                ' the rest.
                For q = 0 To UBound(htstakearray)
                    If q = 0 Then
                        If htstakearray(q) >= ht1 Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If htstakearray(q) >= htcumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = htcumprofitarray(cumlevel)
            ElseIf selectedback = "Recovery Type 3" Then
                Dim q As Integer = 0
                ' recthreestart is the opening funds here. The branch ends the back group, and a
                ' name not listed falls through with the reset verdict.
                For q = 0 To UBound(rt3stakearray)
                    If q = 0 Then
                        If rt3stakearray(q) >= recthreestart Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If rt3stakearray(q) >= rt3cumprofitarray(q - 1) Then
                            results.bankruptno.Text = q + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' Read at the shared cumlevel, so rt3cumprofitarray needs at least cumlevel + 1
                ' entries.
                results.cumtotal.Text = rt3cumprofitarray(cumlevel)
            End If
        End If


        ' Tab 1 holds the lay plans. The labels were already reset above, so only a failing bet
        ' changes them here.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then

            ' The lay tab takes its own cumlevel from excelcumarray as sized by the lay plans. It
            ' uses the same second-to-last rule and is shared by every lay plan below.
            cumlevel = excelcumarray.Length - 2

            ' Same single-entry clamp as for the back plans.
            If cumlevel < 0 Then
                cumlevel = 0
            End If

            ' selectedlay picks one lay plan. A value matching no branch leaves the reset verdict
            ' and the old total text.
            If selectedlay = "Lay Level" Then
                Dim r As Integer = 0
                ' Every lay branch loops over exceloddsarray rather than its own stake array. The
                ' odds list therefore sets how many bets are checked, and each lay stake array
                ' must have at least as many entries.
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' A lay bet's exposure is stake times odds minus stake, which is stake
                        ' times (odds - 1). Stake 10 at odds 3.5 gives 35 - 10 = 25, so any
                        ' laylevelstart of 25 or less flags bet 1.
                        If (laylevelstakearray(r) * exceloddsarray(r) - laylevelstakearray(r)) >= laylevelstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        ' Later lay bets use the previous cumulative entry as funds. Stake 20 at
                        ' odds 4 exposes 60, and against a previous entry of 55 that meets >=, so
                        ' the bet is flagged.
                        If (laylevelstakearray(r) * exceloddsarray(r) - laylevelstakearray(r)) >= excellaylevelcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' Written whether or not a failure was found, and read at the lay cumlevel
                ' computed above.
                results.cumtotal.Text = excellaylevelcumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay Liability" Then
                Dim r As Integer = 0
                ' Same odds-driven walk over layliabstakearray, with the odds at index r paired to
                ' the stake at index r.
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' Stake 50 at odds 2.0 exposes 50. Against a layliabstart of 50 that
                        ' counts as bankrupt, because the test is >=.
                        If (layliabstakearray(r) * exceloddsarray(r) - layliabstakearray(r)) >= layliabstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layliabstakearray(r) * exceloddsarray(r) - layliabstakearray(r)) >= layliabcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layliabcumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay Mixed" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' Odds of exactly 1 give an exposure of 0, which fails only when the funds
                        ' are 0 or below. Odds below 1 give a negative exposure.
                        If (laymixedstakearray(r) * exceloddsarray(r) - laymixedstakearray(r)) >= laymixstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laymixedstakearray(r) * exceloddsarray(r) - laymixedstakearray(r)) >= laymixedcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laymixedcumprofitarray(cumlevel)
            ElseIf selectedlay = "Percentage Liability" Then
                Dim r As Integer = 0
                ' layperliabstakearray, layperliabcumprofitarray and exceloddsarray are all read
                ' at the same bet index, so they must describe the same sequence of bets.
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        If (layperliabstakearray(r) * exceloddsarray(r) - layperliabstakearray(r)) >= layperliabilitybank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layperliabstakearray(r) * exceloddsarray(r) - layperliabstakearray(r)) >= layperliabcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layperliabcumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay Percentage" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' Stake 4 at odds 11 exposes 4 * 11 - 4 = 40, so a laypercentagestart
                        ' below 40 flags bet 1 even though the stake itself is only 4.
                        If (laypercentagestakearray(r) * exceloddsarray(r) - laypercentagestakearray(r)) >= laypercentagestart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laypercentagestakearray(r) * exceloddsarray(r) - laypercentagestakearray(r)) >= laypercentagecumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laypercentagecumprofitarray(cumlevel)
            ElseIf selectedlay = "Maria" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' The opening funds for this branch come from laymariabank. Later
                        ' exposures are tested against laymariacumprofitarray one index back.
                        If (laymariastakearray(r) * exceloddsarray(r) - laymariastakearray(r)) >= laymariabank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laymariastakearray(r) * exceloddsarray(r) - laymariastakearray(r)) >= laymariacumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laymariacumprofitarray(cumlevel)
            ElseIf selectedlay = "Basic Lay Ladder" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' layladderstart is the bar for the first exposure.
                        If (layladderstakearray(r) * exceloddsarray(r) - layladderstakearray(r)) >= layladderstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layladderstakearray(r) * exceloddsarray(r) - layladderstakearray(r)) >= layladdercumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layladdercumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay Kelly" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' laykellybank is the opening funds. The exposure, not the stake, is what
                        ' must stay below it.
                        If (laykellystakearray(r) * exceloddsarray(r) - laykellystakearray(r)) >= laykellybank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laykellystakearray(r) * exceloddsarray(r) - laykellystakearray(r)) >= laykellycumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laykellycumprofitarray(cumlevel)

            ElseIf selectedlay = "Lay 1-4" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' lay14start is the opening funds, and lay14cumprofitarray at r - 1 is the
                        ' bar after that.
                        If (lay14stakearray(r) * exceloddsarray(r) - lay14stakearray(r)) >= lay14start Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (lay14stakearray(r) * exceloddsarray(r) - lay14stakearray(r)) >= lay14cumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = lay14cumprofitarray(cumlevel)
                
            ElseIf selectedlay = "Lay HiPro86 SP4" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' layhiprostartbank gives the first bar, and layhiprocumprofitarray at r -
                        ' 1 gives the bar for later bets.
                        If (layhiprostakearray(r) * exceloddsarray(r) - layhiprostakearray(r)) >= layhiprostartbank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layhiprostakearray(r) * exceloddsarray(r) - layhiprostakearray(r)) >= layhiprocumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layhiprocumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay % Recovery" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' layperrecstart is the opening funds for this plan.
                        If (layperrecstakearray(r) * exceloddsarray(r) - layperrecstakearray(r)) >= layperrecstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layperrecstakearray(r) * exceloddsarray(r) - layperrecstakearray(r)) >= layperreccumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layperreccumprofitarray(cumlevel)

            ElseIf selectedlay = "Lay Labouchere" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' laylabstart is the first bar. Each later exposure is compared with
                        ' laylabocumprofitarray one index back.
                        If (laylabostakearray(r) * exceloddsarray(r) - laylabostakearray(r)) >= laylabstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laylabostakearray(r) * exceloddsarray(r) - laylabostakearray(r)) >= laylabocumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laylabocumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay XYZ" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' layxyzstart is the opening funds. A long odds value can flag a small
                        ' stake, as exposure grows with odds - 1.
                        If (layxyzstakearray(r) * exceloddsarray(r) - layxyzstakearray(r)) >= layxyzstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layxyzstakearray(r) * exceloddsarray(r) - layxyzstakearray(r)) >= layxyzcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layxyzcumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay % Up Down" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' layupdownstart is the first bar, and layupdowncumprofitarray at r - 1 is
                        ' the bar after that.
                        If (layupdownstakearray(r) * exceloddsarray(r) - layupdownstakearray(r)) >= layupdownstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (layupdownstakearray(r) * exceloddsarray(r) - layupdownstakearray(r)) >= layupdowncumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = layupdowncumprofitarray(cumlevel)
            ElseIf selectedlay = "Maria Liab" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' laymarialiabbank is the opening funds for this branch.
                        If (laymarialiabstakearray(r) * exceloddsarray(r) - laymarialiabstakearray(r)) >= laymarialiabbank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laymarialiabstakearray(r) * exceloddsarray(r) - laymarialiabstakearray(r)) >= laymarialiabcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                results.cumtotal.Text = laymarialiabcumprofitarray(cumlevel)
            ElseIf selectedlay = "Lay Goff" Then
                Dim r As Integer = 0
                For r = 0 To UBound(exceloddsarray)
                    If r = 0 Then
                        ' laygoffstart is the first bar. This is the last lay branch, and any
                        ' other selectedlay value falls through.
                        If (laygoffstakearray(r) * exceloddsarray(r) - laygoffstakearray(r)) >= laygoffstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If (laygoffstakearray(r) * exceloddsarray(r) - laygoffstakearray(r)) >= laygoffcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' Read at the lay cumlevel, so laygoffcumprofitarray needs at least cumlevel + 1
                ' entries.
                results.cumtotal.Text = laygoffcumprofitarray(cumlevel)
            End If
        End If
        ' Tab 2 holds the ew plans. Both take cumlevel from ewlevelcumprofitarray rather than
        ' excelcumarray, so an array of 8 entries gives 6.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then
            cumlevel = ewlevelcumprofitarray.Length - 2
            If cumlevel < 0 Then
                cumlevel = 0
            End If
            ' ewlocknumber chooses between the two ew plans. Only 0 and 1 are handled; any other
            ' value keeps the reset verdict and the old total.
            If ewlocknumber = 0 Then

                Dim r As Integer = 0
                ' Like the back plans, the ew stake itself is compared with the funds, with no
                ' odds factor.
                For r = 0 To UBound(ewlevelstakearray)
                    If r = 0 Then
                        ' ewlevelstartbank is the bar for the first stake.
                        If ewlevelstakearray(r) >= ewlevelstartbank Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        ' From the second bet, ewlevelcumprofitarray one index back stands for the
                        ' funds on hand.
                        If ewlevelstakearray(r) >= ewlevelcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' The total is read at a cumlevel taken from this same array, which the clamp
                ' above keeps within range for an array of one entry or more.
                results.cumtotal.Text = ewlevelcumprofitarray(cumlevel)
            ElseIf ewlocknumber = 1 Then
                Dim r As Integer = 0
                ' The combined plan walks ewcombinedstakearray. Its first stake is compared with
                ' ewcombinedstart and later stakes with ewcombinedcumprofitarray one index back.
                For r = 0 To UBound(ewcombinedstakearray)
                    If r = 0 Then
                        If ewcombinedstakearray(r) >= ewcombinedstart Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    Else
                        If ewcombinedstakearray(r) >= ewcombinedcumprofitarray(r - 1) Then
                            results.bankruptno.Text = r + 1
                            results.bankrupt.Text = "Bankrupt = YES"
                            results.bankrupt.BackColor = Color.Red
                            Exit For
                        End If
                    End If
                Next
                ' cumlevel here came from ewlevelcumprofitarray, so ewcombinedcumprofitarray needs
                ' at least cumlevel + 1 entries for this read.
                results.cumtotal.Text = ewcombinedcumprofitarray(cumlevel)
            End If

        End If


    End Sub
End Module
