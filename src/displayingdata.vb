''' <summary>
''' Fills the three summary labels on the results form with the settings of the active staking plan,
''' so the figures shown can be matched to the parameters that produced them. displaydata chooses
''' the source from the selected tab of results.SuperTabControl2: tab 0 reads the plan name in
''' selectedback, tab 1 the name in selectedlay, and tab 2 the numeric code in ewlocknumber. For the
''' matched plan it builds label111, Label222 and Label333 from that plan's shared settings
''' variables, turning flags and numeric codes into fixed phrases. Nothing is computed or stored
''' here; the sub only reads shared state and writes label text, so the labels reflect those
''' variables only as they stand at the moment it runs.
''' </summary>
Module displayingdata
    ''' <summary>
    ''' Plan names are matched by exact string equality against the literals below; a name that
    ''' matches no branch writes nothing, so all three labels keep whatever text they held before
    ''' the call.
    ''' </summary>
    Public Sub displaydata()
        ' Tab 0 chains If/ElseIf on selectedback, so the first matching name wins and at most one
        ' plan's text is written.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            If selectedback = "Level" Then
                ' Level shows only two settings, so Label333 is blanked to stop text left from a
                ' previously shown plan from lingering.
                results.label111.Text = "Initial % to Bet = " & leveladvpery
                results.Label222.Text = "Stake re-adjust = " & leveladvxy
                results.Label333.Text = ""
            ElseIf selectedback = "1326" Then
                results.label111.Text = "Initial % to Bet = " & onethreeper1
                ' Ratchet is tested before LB, so when both flags are True only "Ratchet Mode is
                ' in use" appears; the default per-bet message shows only when neither flag is
                ' set.
                If onethreeratchet1 = True Then
                    results.Label222.Text = "Ratchet Mode is in use"
                ElseIf onethreelb1 = True Then
                    results.Label222.Text = "<LB> is in use"
                Else
                    results.Label222.Text = "Stake re-adjusted after each bet"
                End If
                results.Label333.Text = ""
            ElseIf selectedback = "Dalembert" Then
                results.label111.Text = "Initial % to Bet = " & dalembertper
                results.Label222.Text = "Reset level = " & dalembertresetlevel
                ' A True dalembertswitch is reported as a dynamic initial stake, False as static.
                If dalembertswitch = True Then
                    results.Label333.Text = "Initial stake is dynamic"
                Else
                    results.Label333.Text = "Initial stake is static"
                End If
            ElseIf selectedback = "Fibonacci" Then
                results.label111.Text = "Initial % to Bet = " & fibper
                Dim fibdata As String
                fibdata = Nothing
                ' Sequence code 1 or 2 picks one of two fixed display strings, which differ only
                ' in the leading repeated 1; any other code leaves fibdata as Nothing, and the
                ' label then reads just "Seq. = ".
                If fibsequence = 1 Then
                    fibdata = "1,2,3,5,8,13,21,34"
                ElseIf fibsequence = 2 Then
                    fibdata = "1,1,2,3,5,8,13,21,34"
                End If
                results.Label222.Text = "Seq. = " & fibdata
                ' The True and False tests together cover every Boolean value, so Label333 is
                ' always written in this branch.
                If fibresetonoff = True Then
                    results.Label333.Text = "Reset seq. after a win = ON"
                ElseIf fibresetonoff = False Then
                    results.Label333.Text = "Reset seq. after a win = OFF"
                End If
            ElseIf selectedback = "Percentage" Then
                results.label111.Text = "Initial % to Bet = " & percentagestakepercent
                ' percentman decides the LB line and percentratchet the ratchet line
                ' independently, so all four combinations of the two flags can appear.
                If percentman = True Then
                    results.Label222.Text = "<LB> is in use"
                Else
                    results.Label222.Text = "<LB> is not in use"
                End If
                If percentratchet = True Then
                    results.Label333.Text = "Ratchet mode = ON"
                ElseIf percentratchet = False Then
                    results.Label333.Text = "Ratchet mode = OFF"
                End If
            ElseIf selectedback = "Parlay" Then
                results.label111.Text = "Initial % to Bet = " & parlayper
                results.Label222.Text = "Reset Level = " & parlayresetlevel
                ' Same dynamic/static wording as Dalembert, driven here by parlaylinkswitch.
                If parlaylinkswitch = True Then
                    results.Label333.Text = "Initial stake is dynamic"
                Else
                    results.Label333.Text = "Initial stake is static"
                End If
            ElseIf selectedback = "Pro" Then
                results.label111.Text = "Initial % to Bet = " & proadvancedper
                ' Pro reports its divisor beside the starting percentage, with the ratchet flag on
                ' the third line.
                results.Label222.Text = "Divisor = " & prodivisor
                If proratchetmode = True Then
                    results.Label333.Text = "Ratchet Mode = ON"
                Else
                    results.Label333.Text = "Ratchet Mode = OFF"
                End If
            ElseIf selectedback = "Secure" Then
                ' Secure has a single setting, so both lower labels are cleared.
                results.label111.Text = "Max Stake = " & secmaxstake
                results.Label222.Text = ""
                results.Label333.Text = ""
            ElseIf selectedback = "Fixed" Then
                results.label111.Text = "Target % " & advfixed3
                ' Label333 is cleared before Label222 is chosen; the order has no effect because
                ' the two labels are independent.
                results.Label333.Text = ""
                If advfixed4 = True Then
                    results.Label222.Text = "<LB> is in use"
                Else
                    results.Label222.Text = "<LB> is not in use"
                End If
            ElseIf selectedback = "Kelly" Then
                ' Kelly shows the expected win percentage and divisor; the third line is cleared.
                results.label111.Text = "Expected Win % = " & kellypercent
                results.Label222.Text = "Divisor = " & kellydivisor
                results.Label333.Text = ""
            ElseIf selectedback = "Square Root" Then
                results.label111.Text = "Initial % to Bet = " & rootper
                results.Label333.Text = ""
                ' squareglobal is a code, not a flag: 1 means bank excluded, 2 included; any other
                ' value leaves Label222 holding its previous text.
                If squareglobal = 1 Then
                    results.Label222.Text = "Bank NOT included in calcs."
                ElseIf squareglobal = 2 Then
                    results.Label222.Text = "Bank included in calcs."
                End If
            ElseIf selectedback = "Labouchere" Then
                ' The first line names the direction only; the series bounds and stop loss follow
                ' on the next two lines.
                If labreverse = True Then
                    results.label111.Text = "Reverse Labouchere"
                Else
                    results.label111.Text = "Default Labouchere"
                End If
                ' The low and high stake values are joined with a dash, e.g. 1 and 10 give "Series
                ' = 1 - 10".
                results.Label222.Text = "Series = " & labostakevalue & " - " & labohighstakevalue
                results.Label333.Text = "Stop loss = " & labostop
            ElseIf selectedback = "Retirement" Then
                results.label111.Text = "Initial % to Bet = " & retirebankpercent
                ' Retirement shows the stake percentage and the expected average odds; the third
                ' line is cleared.
                results.Label222.Text = "Expected Average Odds = " & retireodds
                results.Label333.Text = ""
            ElseIf selectedback = "Bookies Bank" Then
                results.label111.Text = "Initial % to Bet = " & bookiebet
                results.Label333.Text = ""
                ' Here the dynamic/static wording goes on Label222, not Label333 as in Dalembert
                ' and Parlay.
                If bookielinked = True Then
                    results.Label222.Text = "Initial stake is dynamic"
                Else
                    results.Label222.Text = "Initial stake is static"
                End If
            ElseIf selectedback = "XYZ" Then
                Dim xyzshow As String
                xyzshow = Nothing
                ' The loop runs from 0 to UBound, so every element of xyzseries is appended after
                ' a comma; UBound raises an exception if the array is Nothing.
                For idiott = 0 To UBound(xyzseries)
                    xyzshow = xyzshow & "," & xyzseries(idiott)
                Next
                results.label111.Text = "Series = " & xyzshow
                Dim xyzw As String
                xyzw = ""
                ' Codes 0 to 2 mean moving up one to three places, 3 to 5 moving down one to
                ' three, 6 staying put and 7 returning to the start; any other code leaves xyzw
                ' empty and the label reads "Win = ".
                If xyzwin = 0 Then
                    xyzw = "Go Up One Place"
                ElseIf xyzwin = 1 Then
                    xyzw = "Go Up Two Places"
                ElseIf xyzwin = 2 Then
                    xyzw = "Go Up Three Places"
                ElseIf xyzwin = 3 Then
                    xyzw = "Go Down One Place"
                ElseIf xyzwin = 4 Then
                    xyzw = "Go Down Two Places"
                ElseIf xyzwin = 5 Then
                    xyzw = "Go Down Three Places"
                ElseIf xyzwin = 6 Then
                    xyzw = "Do Nothing"
                ElseIf xyzwin = 7 Then
                    xyzw = "Go Back To the Begining"
                End If
                results.Label222.Text = "Win = " & xyzw
                Dim xyzl As String
                xyzl = ""
                ' The loss rule uses the same 0 to 7 table as the win rule, read from xyzlose.
                If xyzlose = 0 Then
                    xyzl = "Go Up One Place"
                ElseIf xyzlose = 1 Then
                    xyzl = "Go Up Two Places"
                ElseIf xyzlose = 2 Then
                    xyzl = "Go Up Three Places"
                ElseIf xyzlose = 3 Then
                    xyzl = "Go Down One Place"
                ElseIf xyzlose = 4 Then
                    xyzl = "Go Down Two Places"
                ElseIf xyzlose = 5 Then
                    xyzl = "Go Down Three Places"
                ElseIf xyzlose = 6 Then
                    xyzl = "Do Nothing"
                ElseIf xyzlose = 7 Then
                    xyzl = "Go Back To the Begining"
                End If
                results.Label333.Text = "Lose = " & xyzl
            ElseIf selectedback = "Up X Down Y" Then
                results.label111.Text = "Initial % to Bet = " & infinitepercent
                ' Each direction code maps 1 to a "+" sign and 2 to a "-" sign; e.g. infwindo 1,
                ' inflosedo 2 with points 1 and 2 give "Win =(+1) and Lose =(-2)". Codes other
                ' than 1 or 2 match no branch and leave Label222 unchanged.
                If infwindo = 1 And inflosedo = 1 Then
                    results.Label222.Text = "Win =(+" & infwindopoints & ") and Lose =(+" & inflosedopoints & ")"
                ElseIf infwindo = 1 And inflosedo = 2 Then
                    results.Label222.Text = "Win =(+" & infwindopoints & ") and Lose =(-" & inflosedopoints & ")"
                ElseIf infwindo = 2 And inflosedo = 1 Then
                    results.Label222.Text = "Win =(-" & infwindopoints & ") and Lose =(+" & inflosedopoints & ")"
                ElseIf infwindo = 2 And inflosedo = 2 Then
                    results.Label222.Text = "Win =(-" & infwindopoints & ") and Lose =(-" & inflosedopoints & ")"
                End If
                ' inflinkswitch True reports the one-point unit as dynamic, otherwise static.
                If inflinkswitch = True Then
                    results.Label333.Text = "1 Point is dynamic"
                Else
                    results.Label333.Text = "1 Point is static"
                End If
            ElseIf selectedback = "LP 28" Then
                results.label111.Text = "Initial % to Bet = " & lp28percent
                ' LP 28 puts its dynamic/static line on Label222 and clears Label333.
                If lp28linkswitch = True Then
                    results.Label222.Text = "1 Point is dynamic"
                Else
                    results.Label222.Text = "1 Point is static"
                End If
                results.Label333.Text = ""
            ElseIf selectedback = "Recovery" Then
                results.label111.Text = "Initial % to Bet = " & recpercent
                ' Values are packed without spaces, e.g. recamount 50, recbets 10, reccycle 3 give
                ' "Recover=50,Bets=10,Cycles=3".
                results.Label222.Text = "Recover=" & recamount & ",Bets=" & recbets & ",Cycles=" & reccycle
                If reclink = True Then
                    results.Label333.Text = "Stake is dynamic"
                Else
                    results.Label333.Text = "Stake is static"
                End If
            ElseIf selectedback = "SAW" Then
                results.label111.Text = "Initial % of Target = " & sawtarget
                results.Label222.Text = "Stoploss = " & sawstoploss
                ' The flag is tested for False first, so any True value falls to the dynamic
                ' wording; this reverses the test order used by most other plans.
                If sawlink = False Then
                    results.Label333.Text = "Initial target is static"
                Else
                    results.Label333.Text = "Initial target is dynamic"
                End If
            ElseIf selectedback = "Rolling Doubles" Then
                results.label111.Text = "Initial % to Bet = " & rollper
                ' Rolling Doubles has no second setting, so Label222 is cleared.
                results.Label222.Text = ""
                If rolllink = False Then
                    results.Label333.Text = "Initial target is static"
                Else
                    results.Label333.Text = "Initial target is dynamic"
                End If
            ElseIf selectedback = "Recovery Type 2" Then
                results.label111.Text = "Initial % to Bet = " & rt22
                ' rt23 is shown as the number of bets to recover over, e.g. 5 gives "Recover over
                ' 5 bets".
                results.Label222.Text = "Recover over " & rt23 & " bets"
                If rt24 = False Then
                    results.Label333.Text = "Initial target is static"
                Else
                    results.Label333.Text = "Initial target is dynamic"
                End If
            ElseIf selectedback = "Bookies Bank V2" Then
                results.label111.Text = "Initial % to Bet = " & ht2
                ' Bookies Bank V2 shows its reset limit on Label222 and uses ht4 for the
                ' static/dynamic line.
                results.Label222.Text = "Reset Limit = " & ht3
                If ht4 = False Then
                    results.Label333.Text = "Initial target is static"
                Else
                    results.Label333.Text = "Initial target is dynamic"
                End If
            ElseIf selectedback = "Recovery Type 3" Then
                results.label111.Text = "Initial % to Bet = " & recthreepercent
                ' Same compact Recover/Bets/Cycles format as Recovery, from the recthree
                ' variables.
                results.Label222.Text = "Recover=" & recthreerecover & ",Bets=" & recthreebets & ",Cycles=" & recthreecycles
                If recthreedynamic = True Then
                    results.Label333.Text = "Stake is dynamic"
                Else
                    results.Label333.Text = "Stake is static"
                End If
            End If
        End If
        ' A separate If rather than ElseIf, but SelectedTabIndex holds one value at a time, so at
        ' most one of the three tab blocks runs.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then
            If selectedlay = "Lay Level" Then
                results.label111.Text = "Initial % to Bet = " & laylevelper
                ' Lay Level and Lay Liability each show one setting and blank the other two lines.
                results.Label222.Text = ""
                results.Label333.Text = ""
            ElseIf selectedlay = "Lay Liability" Then
                results.label111.Text = "Liability Per Bet = " & layliabilityvalue
                results.Label222.Text = ""
                results.Label333.Text = ""
            ElseIf selectedlay = "Lay Mixed" Then
                ' The default and reverse versions swap which side of the cutoff uses a stake and
                ' which a liability: with cutoff 3 and odds exactly 3, default reports the stake
                ' rule (>=) while reverse reports the liability rule.
                If laymixedreverse = False Then
                    results.label111.Text = "Default Version in Use"
                    results.Label222.Text = "If Odds >= " & laymixedcutoffvalue & ", Stake = " & laymixedstakevalue
                    results.Label333.Text = "If Odds < " & laymixedcutoffvalue & ", Liability = " & laymixedliabvalue
                Else
                    results.label111.Text = "Reverse Version in Use"
                    results.Label222.Text = "If Odds < " & laymixedcutoffvalue & ", Stake = " & laymixedstakevalue
                    results.Label333.Text = "If Odds >= " & laymixedcutoffvalue & " Liability = " & laymixedliabvalue
                End If
            ElseIf selectedlay = "Percentage Liability" Then
                results.label111.Text = "Initial % Liability = " & layperliabilitypercent
                ' The ratchet value is concatenated as it stands, so the label shows its default
                ' text form instead of an ON/OFF phrase.
                results.Label222.Text = "Ratchet Mode = " & layperliabratchet
                If layperliabmanual = True Then
                    results.Label333.Text = "<LB> is in use"
                Else
                    results.Label333.Text = "<LB> is not in use"
                End If
            ElseIf selectedlay = "Lay Percentage" Then
                results.label111.Text = "Initial % to Bet = " & laypercentagestakepercent
                ' Same two independent flags as the back Percentage plan, read from the lay
                ' variables.
                If laypermanual = True Then
                    results.Label222.Text = "<LB> is in use"
                Else
                    results.Label222.Text = "<LB> is not in use"
                End If
                If laypercentratchet = True Then
                    results.Label333.Text = "Ratchet mode = ON"
                ElseIf laypercentratchet = False Then
                    results.Label333.Text = "Ratchet mode = OFF"
                End If
            ElseIf selectedlay = "Maria" Then
                ' The three odds ranges and three percentages are listed in order 1, 2, 3 across
                ' the first two lines.
                results.label111.Text = "Odds Ranges = " & laymarial1 & ", " & laymarial2 & ", " & laymarial3
                results.Label222.Text = "% to Bet = " & laymariap1 & "%, " & laymariap2 & "%, " & laymariap3 & "%"
                If laymariaman = True Then
                    results.Label333.Text = "<LB> is in use"
                ElseIf laymariaman = False Then
                    ' When LB is off the third line shows the recalculation interval instead, e.g.
                    ' 20 gives "Re-calculate after 20 bets".
                    results.Label333.Text = "Re-calculate after " & laymariadaysbets & " bets"
                End If
            ElseIf selectedlay = "Basic Lay Ladder" Then
                results.label111.Text = "Initial % to Bet = " & layladderper
                ' Basic Lay Ladder fills all three lines with its percentage, cutoff and
                ' commission setting.
                results.Label222.Text = "Cut off = " & layladdercutoff & " bets"
                results.Label333.Text = "Recover Commission = " & layladderreccom
            ElseIf selectedlay = "Lay Kelly" Then
                results.label111.Text = "Edge = " & laykellyexpected & "%, Divisor = " & laykellydivisor
                ' Here a True flag means the stake is static, the reverse of the link switches
                ' elsewhere in this sub, where True means dynamic.
                If laykellyfixed = True Then
                    results.Label222.Text = "Stake is Static"
                Else
                    results.Label222.Text = "Stake is Dynamic"
                End If
                ' laykellyliab chooses whether the Kelly fraction is reported as applying to the
                ' liability or to the stake.
                If laykellyliab = True Then
                    results.Label333.Text = "Kelly Fraction = Liability"
                Else
                    results.Label333.Text = "Kelly Fraction = Stake"
                End If
            ElseIf selectedlay = "Lay 1-4" Then
                results.label111.Text = "Initial % to Bet = " & lay14per
                ' Lay 1-4 has a single setting, so the lower two lines are cleared.
                results.Label222.Text = ""
                results.Label333.Text = ""
            ElseIf selectedlay = "Lay HiPro86 SP4" Then
                results.label111.Text = "Initial % to Bet = " & layhipropercent
                ' The LB line goes on Label222 and Label333 is cleared.
                If layhiprolastbet = True Then
                    results.Label222.Text = "<LB> is in use"
                Else
                    results.Label222.Text = "<LB> is not in use"
                End If
                results.Label333.Text = ""
            ElseIf selectedlay = "Lay % Recovery" Then
                results.label111.Text = "Initial % to Bet = " & layperrecpercent
                ' Same compact Recover/Bets/Cycles format as the back Recovery plan, from the
                ' layperrec variables.
                results.Label222.Text = "Recover=" & layperrecamount & ",Bets=" & layperrecbets & ",Cycles=" & layperreccycle
                If layperreclink = True Then
                    results.Label333.Text = "Stake is dynamic"
                Else
                    results.Label333.Text = "Stake is static"
                End If
            ElseIf selectedlay = "Lay Labouchere" Then
                ' Mirrors the back Labouchere display using the lay variables.
                If laylabreverse = True Then
                    results.label111.Text = "Reverse Labouchere"
                Else
                    results.label111.Text = "Default Labouchere"
                End If
                results.Label222.Text = "Series = " & laylabostakevalue & " - " & laylabohighstakevalue
                results.Label333.Text = "Stop loss = " & laylabostop
            ElseIf selectedlay = "Lay XYZ" Then
                Dim xyzshowlay As String
                xyzshowlay = Nothing
                ' Every element of layxyzseries from 0 to UBound is appended after a comma, as in
                ' the back XYZ branch.
                For xyzcount = 0 To UBound(layxyzseries)
                    xyzshowlay = xyzshowlay & "," & layxyzseries(xyzcount)
                Next
                results.label111.Text = "Series = " & xyzshowlay
                Dim layxyzw As String
                layxyzw = ""
                ' Uses the same 0 to 7 movement table as the back XYZ plan, but the labels are
                ' prefixed "If Win - " and "If Lose - "; an unmatched code leaves the phrase
                ' empty.
                If layxyzwin = 0 Then
                    layxyzw = "Go Up One Place"
                ElseIf layxyzwin = 1 Then
                    layxyzw = "Go Up Two Places"
                ElseIf layxyzwin = 2 Then
                    layxyzw = "Go Up Three Places"
                ElseIf layxyzwin = 3 Then
                    layxyzw = "Go Down One Place"
                ElseIf layxyzwin = 4 Then
                    layxyzw = "Go Down Two Places"
                ElseIf layxyzwin = 5 Then
                    layxyzw = "Go Down Three Places"
                ElseIf layxyzwin = 6 Then
                    layxyzw = "Do Nothing"
                ElseIf layxyzwin = 7 Then
                    layxyzw = "Go Back To the Begining"
                End If
                results.Label222.Text = "If Win - " & layxyzw
                Dim layxyzl As String
                layxyzl = ""
                ' The loss rule reads layxyzlose through the same table.
                If layxyzlose = 0 Then
                    layxyzl = "Go Up One Place"
                ElseIf layxyzlose = 1 Then
                    layxyzl = "Go Up Two Places"
                ElseIf layxyzlose = 2 Then
                    layxyzl = "Go Up Three Places"
                ElseIf layxyzlose = 3 Then
                    layxyzl = "Go Down One Place"
                ElseIf layxyzlose = 4 Then
                    layxyzl = "Go Down Two Places"
                ElseIf layxyzlose = 5 Then
                    layxyzl = "Go Down Three Places"
                ElseIf layxyzlose = 6 Then
                    layxyzl = "Do Nothing"
                ElseIf layxyzlose = 7 Then
                    layxyzl = "Go Back To the Begining"
                End If
                results.Label333.Text = "If Lose - " & layxyzl
            ElseIf selectedlay = "Lay % Up Down" Then
                ' Win and lose adjustments are shown as percentages of the initial stake, e.g.
                ' layupdownwin 50 gives "If Win  =  50% of Initial Stake".
                results.label111.Text = "Initial % to Bet = " & layupdownper
                results.Label222.Text = "If Win  =  " & layupdownwin & "% of Initial Stake"
                results.Label333.Text = "If Lose =  " & layupdownlose & "% of Initial Stake"
            ElseIf selectedlay = "Maria Liab" Then
                ' Same layout as Maria, but the second line lists liability percentages instead of
                ' stake percentages.
                results.label111.Text = "Odds Ranges = " & laymarialiabl1 & ", " & laymarialiabl2 & ", " & laymarialiabl3
                results.Label222.Text = "Liability = " & laymarialiabp1 & "%, " & laymarialiabp2 & "%, " & laymarialiabp3 & "%"
                If laymarialiabman = True Then
                    results.Label333.Text = "<LB> is in use"
                ElseIf laymarialiabman = False Then
                    results.Label333.Text = "Re-calculate after " & laymarialiabdaysbets & " bets"
                End If
            ElseIf selectedlay = "Lay Goff" Then
                results.label111.Text = "Initial % to Bet = " & laygoffpercent
                ' The split-stakes value is concatenated as it stands, and the third line combines
                ' the maximum loss with the recovery number.
                results.Label222.Text = "Split Stakes = " & laygoffswitch
                results.Label333.Text = "Max Loss = " & laygofflarge & ", Rec. No. = " & laygoffrecover
            End If
        End If
        ' Tab 2 is keyed by the numeric ewlocknumber instead of a plan name.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then
            ' Code 0 shows only the initial stake; code 1 shows the combined plan; any other code
            ' writes nothing and keeps the earlier label text.
            If ewlocknumber = 0 Then
                results.label111.Text = "Initial Stake  = " & ewlevelstake
                results.Label222.Text = ""
                results.Label333.Text = ""
            ElseIf ewlocknumber = 1 Then
                If ewcombinedratchet = True Then
                    results.label111.Text = "EW Combined Staking Plan Selected - Ratchet Mode = On"
                Else
                    results.label111.Text = "EW Combined Staking Plan Selected - Ratchet Mode = Off"
                End If
                results.Label222.Text = "Initial % to Bet = " & ewcombinedper
                ' The win and EW ratio parts are joined with a slash, e.g. 3 and 1 give "Ratio For
                ' Win/EW = 3/1".
                results.Label333.Text = "Ratio For Win/EW = " & ewcombinedwinratio & "/" & ewcombinedewratio
            End If
        End If
    End Sub
End Module
