Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each plan's values into its controls, one Try per plan, so a failure in one plan
    ''' resets only that plan and the later plans still load. Any exception inside a Try, from any
    ''' one of its values, replaces every value of that plan with defaults, including values that
    ''' displayed without error.
    ''' </summary>
    Private Sub laysystemsettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If either assignment fails, both the start and the percentage are reset, not just the
        ' one that failed.
        Try
            laylevelstartl.Text = laylevelstart
            laylevelperl.Text = laylevelper
        Catch
            ' Each Catch resets the fields first, then shows them, then stores them. Anything that
            ' throws inside a Catch is not handled by that Try: it leaves this handler, and the
            ' plans after it are not loaded.
            laylevelstart = 100
            laylevelper = 2
            laylevelstartl.Text = laylevelstart
            laylevelperl.Text = laylevelper
            ' Settings are written from the freshly reset fields, so the stored values always
            ' match what the controls now show.
            My.Settings.laylevelstart = laylevelstart
            My.Settings.laylevelper = laylevelper
            ' save() runs once for each plan that failed, so several failing plans mean several
            ' calls.
            save()
        End Try
        ' Independent of the block above: a level-stake failure does not reset the liability plan.
        Try
            layliability.Text = layliabilityvalue
            layliabstartl.Text = layliabstart
        Catch
            layliabstart = 100
            layliabilityvalue = 20

            layliability.Text = layliabilityvalue
            layliabstartl.Text = layliabstart
            My.Settings.layliability1 = layliabilityvalue
            My.Settings.layliabstart = layliabstart
            save()
        End Try
        Try
            ' If one of these five assignments fails, the controls already set are overwritten by
            ' the defaults in the Catch below.
            laymixstartl.Text = laymixstart
            laymix1.Text = laymixedstakevalue
            laymix2.Text = laymixedliabvalue
            laymix3.Text = laymixedcutoffvalue
            reversemix.Checked = laymixedreverse
        Catch
            laymixstart = 100
            laymixedstakevalue = 2
            laymixedliabvalue = 20
            ' Default mixed plan: stake 2, liability 20, cutoff 11, reverse off, bank 100.
            laymixedcutoffvalue = 11
            laymixedreverse = False
            laymixstartl.Text = laymixstart
            laymix1.Text = laymixedstakevalue
            laymix2.Text = laymixedliabvalue
            laymix3.Text = laymixedcutoffvalue
            reversemix.Checked = laymixedreverse
            My.Settings.laymixstart = laymixstart
            My.Settings.laymixed1 = laymixedstakevalue
            My.Settings.laymixed2 = laymixedliabvalue
            My.Settings.laymixed3 = laymixedcutoffvalue
            My.Settings.laymixreverse = laymixedreverse
            save()
        End Try
        ' my bet is the liability
        Try
            layperliabilitybet.Text = layperliabilitypercent
            layperliabilitystart.Text = layperliabilitybank

            perliabman.Checked = layperliabmanual
            If layperliabratchet Then
                perliabratchet.Checked = True
            Else
                perliabratchet.Checked = False
            End If
        Catch
            ' Default: bet 4% of a 100 bank, with ratchet and manual both off.
            layperliabilitypercent = 4
            layperliabilitybank = 100
            layperliabratchet = False
            layperliabmanual = False
            layperliabilitybet.Text = layperliabilitypercent
            layperliabilitystart.Text = layperliabilitybank
            perliabman.Checked = layperliabmanual
            If layperliabratchet Then
                perliabratchet.Checked = True
            Else
                perliabratchet.Checked = False
            End If
            My.Settings.layperliability1 = layperliabilitypercent
            My.Settings.layperliability2 = layperliabilitybank
            My.Settings.perliabratch = layperliabratchet
            My.Settings.slayperliabman = layperliabmanual
            save()
        End Try
        Try
            laypercentagetobet.Text = laypercentagestakepercent
            laylpercentagestart.Text = laypercentagestart
            layperman.Checked = laypermanual

            If laypercentratchet Then ratchet.Checked = True Else ratchet.Checked = False
        Catch
            ' Default: stake 10% of a 100 bank, with ratchet and manual both off.
            laypercentagestakepercent = 10
            laypercentagestart = 100
            laypercentratchet = False
            laypermanual = False
            laypercentagetobet.Text = laypercentagestakepercent
            laylpercentagestart.Text = laypercentagestart
            layperman.Checked = laypermanual
            If laypercentratchet Then ratchet.Checked = True Else ratchet.Checked = False
            My.Settings.laypercent1 = laypercentagestakepercent
            My.Settings.laypercent2 = laypercentagestart
            My.Settings.laypercent3 = laypercentratchet
            My.Settings.slayperman = laypermanual
            save()
        End Try
        Try
            mariabank.Text = laymariabank
            mariabets.Text = laymariadaysbets
            mariab.Checked = laymariabands
            If laymariaman = True Then
                mariaman.Checked = True
            Else
                mariaman.Checked = False
            End If

            ' A Value assignment can throw, for example when a saved number lies outside the range
            ' the control accepts. That sends the whole Maria plan, bank and bet count included,
            ' to its defaults.
            marial1.Value = laymarial1
            marial2.Value = laymarial2
            marial3.Value = laymarial3
            mariap1.Value = laymariap1
            mariap2.Value = laymariap2
            mariap3.Value = laymariap3
            marial4.Value = laymarial4
            marial5.Value = laymarial5
            marial6.Value = laymarial6
            mariap4.Value = laymariap4
            mariap5.Value = laymariap5
            mariap6.Value = laymariap6

        Catch
            ' This plan's default bank is 3000. Most other plans default to 100, 200 or 1000.
            laymariabank = 3000
            laymariadaysbets = 5
            laymariaman = False
            laymariabands = False
            mariabank.Text = laymariabank
            mariabets.Text = laymariadaysbets
            If laymariaman = True Then
                mariaman.Checked = True
            Else
                mariaman.Checked = False
            End If
            ' Default bands: levels 3.5, 7.5 and 11 use fractions 1.0, 0.6 and 0.4. Levels 980,
            ' 990 and 1000 use 0.2, 0.1 and 0.05. The fraction falls as the level rises.
            laymarial1 = 3.5
            laymarial2 = 7.5
            laymarial3 = 11
            laymariap1 = 1.0
            laymariap2 = 0.6
            laymariap3 = 0.4

            laymarial4 = 980
            laymarial5 = 990
            laymarial6 = 1000
            laymariap4 = 0.2
            laymariap5 = 0.1
            laymariap6 = 0.05
            mariab.Checked = laymariabands
            marial1.Value = laymarial1 : marial2.Value = laymarial2 : marial3.Value = laymarial3 : marial4.Value = laymarial4 : marial5.Value = laymarial5 : marial6.Value = laymarial6
            mariap1.Value = laymariap1 : mariap2.Value = laymariap2 : mariap3.Value = laymariap3 : mariap4.Value = laymariap4 : mariap5.Value = laymariap5 : mariap6.Value = laymariap6
            My.Settings.maria1 = laymariabank
            My.Settings.maria2 = laymariadaysbets
            My.Settings.maria3 = laymariaman
            My.Settings.mariabands = laymariabands
            ' The bands are stored as literals rather than from the fields above, so changing a
            ' default means editing both places, or the stored and in-memory values will differ.
            My.Settings.marial1 = 3.5
            My.Settings.marial2 = 7.5
            My.Settings.marial3 = 11
            My.Settings.mariap1 = 1.0
            My.Settings.mariap2 = 0.6
            My.Settings.mariap3 = 0.4

            My.Settings.marial4 = 980
            My.Settings.marial5 = 990
            My.Settings.marial6 = 1000
            My.Settings.mariap4 = 0.2
            My.Settings.mariap5 = 0.1
            My.Settings.mariap6 = 0.05
            save()
        End Try
        Try
            mliabbank.Text = laymarialiabbank
            mliabbets.Text = laymarialiabdaysbets
            mliabb.Checked = laymarialiabbands
            If laymarialiabman = True Then
                mliabman.Checked = True
            Else
                mliabman.Checked = False
            End If

            ' As with the Maria plan, one out-of-range value resets every value in this plan.
            mliab1.Value = laymarialiabl1
            mliab2.Value = laymarialiabl2
            mliab3.Value = laymarialiabl3
            mliab4.Value = laymarialiabl4
            mliab5.Value = laymarialiabl5
            mliab6.Value = laymarialiabl6
            mliabp1.Value = laymarialiabp1
            mliabp2.Value = laymarialiabp2
            mliabp3.Value = laymarialiabp3
            mliabp4.Value = laymarialiabp4
            mliabp5.Value = laymarialiabp5
            mliabp6.Value = laymarialiabp6

        Catch
            laymarialiabbank = 100
            laymarialiabdaysbets = 5
            laymarialiabman = False
            laymarialiabbands = False
            mliabbank.Text = laymarialiabbank
            mliabbets.Text = laymarialiabdaysbets
            If laymarialiabman = True Then
                mliabman.Checked = True
            Else
                mliabman.Checked = False
            End If
            ' These band defaults are the same numbers the Maria plan uses.
            laymarialiabl1 = 3.5
            laymarialiabl2 = 7.5
            laymarialiabl3 = 11
            laymarialiabl4 = 980
            laymarialiabl5 = 990
            laymarialiabl6 = 1000
            laymarialiabp1 = 1.0
            laymarialiabp2 = 0.6
            laymarialiabp3 = 0.4
            laymarialiabp4 = 0.2
            laymarialiabp5 = 0.1
            laymarialiabp6 = 0.05
            mliabb.Checked = laymarialiabbands
            mliab1.Value = laymarialiabl1 : mliab2.Value = laymarialiabl2 : mliab3.Value = laymarialiabl3 : mliab4.Value = laymarialiabl4 : mliab5.Value = laymarialiabl5 : mliab6.Value = laymarialiabl6
            mliabp1.Value = laymarialiabp1 : mliabp2.Value = laymarialiabp2 : mliabp3.Value = laymarialiabp3 : mliabp4.Value = laymarialiabp4 : mliabp5.Value = laymarialiabp5 : mliabp6.Value = laymarialiabp6

            My.Settings.mliab1 = laymarialiabbank
            My.Settings.mliab2 = laymarialiabdaysbets
            My.Settings.mliab3 = laymarialiabman
            My.Settings.mliabbands = laymarialiabbands
            My.Settings.mliabl1 = 3.5
            My.Settings.mliabl2 = 7.5
            My.Settings.mliabl3 = 11
            My.Settings.mliab4 = 980
            My.Settings.mliab5 = 990
            My.Settings.mliab6 = 1000
            My.Settings.mliabp1 = 1.0
            My.Settings.mliabp2 = 0.6
            My.Settings.mliabp3 = 0.4
            My.Settings.mliabp4 = 0.2
            My.Settings.mliabp5 = 0.1
            My.Settings.mliabp6 = 0.05
            save()
        End Try
        ' layladder

        Try
            lbladderstart.Text = layladderstart
            lbladderper.Text = layladderper
            lbladder2.Text = layladdercutoff
            layladderrec.Checked = layladderreccom

        Catch
            layladderstart = 100
            layladderper = 2
            ' Default ladder: bank 100, 2%, cutoff 3, recovery option off.
            layladdercutoff = 3
            layladderreccom = False
            lbladderstart.Text = layladderstart
            lbladderper.Text = layladderper
            lbladder2.Text = layladdercutoff
            layladderrec.Checked = layladderreccom
            My.Settings.layladderstart = layladderstart
            My.Settings.layladderper = layladderper
            My.Settings.bladder2 = layladdercutoff
            My.Settings.layladderreccom = layladderreccom
            save()
        End Try
        Try
            CheckBox3.Checked = laykellyliab
            lkellypercent.Text = laykellyexpected
            lkellydivisor.Text = laykellydivisor
            lkellystart.Text = laykellybank
            ' Exactly one of CheckBox1 and CheckBox2 is always checked: CheckBox1 when the fixed
            ' option is on, CheckBox2 otherwise.
            If laykellyfixed Then
                CheckBox1.Checked = True
                CheckBox2.Checked = False
            Else
                CheckBox2.Checked = True
                CheckBox1.Checked = False
            End If
        Catch
            laykellyexpected = 3.0
            laykellydivisor = 2.0
            laykellybank = 1000
            laykellyfixed = False
            ' Unlike most options here, the Kelly liability option defaults to on.
            laykellyliab = True
            lkellypercent.Text = laykellyexpected
            lkellydivisor.Text = laykellydivisor
            lkellystart.Text = laykellybank
            If laykellyfixed Then
                CheckBox1.Checked = True
                CheckBox2.Checked = False
            Else
                CheckBox2.Checked = True
                CheckBox1.Checked = False
            End If
            CheckBox3.Checked = laykellyliab
            My.Settings.kellyliab = laykellyliab
            My.Settings.laykelly1 = laykellyexpected
            My.Settings.laykelly2 = laykellydivisor
            My.Settings.laykelly3 = laykellybank
            My.Settings.laykelly4 = laykellyfixed
            save()
        End Try
        Try

            onefourstart.Text = lay14start
            onefourper.Text = lay14per
            lay14lb.Checked = lay14lastbet

        Catch
            lay14start = 100
            lay14per = 2
            ' The last-bet option defaults to on for this plan, but to off for the hipro plan
            ' below.
            lay14lastbet = True
            onefourstart.Text = lay14start
            onefourper.Text = lay14per
            lay14lb.Checked = lay14lastbet

            My.Settings.lay14start = lay14start
            My.Settings.lay14per = lay14per
            My.Settings.lay14lastbet = lay14lastbet
            save()
        End Try
        Try
            'hipro now on laysystem

            advhiprostart.Text = layhiprostartbank
            advhipropercent.Text = layhipropercent
            CheckBox4.Checked = layhiprolastbet

        Catch
            layhiprostartbank = 1000
            layhipropercent = 1

            layhiprolastbet = False
            advhiprostart.Text = layhiprostartbank
            advhipropercent.Text = layhipropercent
            CheckBox4.Checked = layhiprolastbet
            ' The hipro values are stored under the hipro3, hipro4 and hipro5 keys, not under
            ' lay-prefixed names.
            My.Settings.hipro3 = layhiprostartbank
            My.Settings.hipro4 = layhipropercent

            My.Settings.hipro5 = layhiprolastbet
            save()
        End Try
        Try
            perrecstart.Text = layperrecstart
            perrecpercent.Text = layperrecpercent
            ' Three Value assignments in a row: if any one rejects its saved number, the link,
            ' commission and initial-stake options are reset as well.
            perrecamount.Value = layperrecamount
            perreccycle.Value = layperreccycle
            perrecbets.Value = layperrecbets
            If layperreclink Then perreclink.Checked = True Else perreclink.Checked = False
            If layperreccom Then perreccom.Checked = True Else perreccom.Checked = False

            If layperrecinitialstake Then perrecinitialstake.Checked = True Else perrecinitialstake.Checked = False

        Catch
            ' Default: bank 100, 2%, amount 100, cycle 2, 4 bets, with all three options off.
            layperrecstart = 100
            layperrecpercent = 2
            layperrecamount = 100
            layperreccycle = 2
            layperreclink = False
            layperrecbets = 4
            layperreccom = False
            layperrecinitialstake = False
            perrecstart.Text = layperrecstart
            perrecpercent.Text = layperrecpercent
            perrecamount.Value = layperrecamount
            perreccycle.Value = layperreccycle
            perrecbets.Value = layperrecbets
            If layperreclink Then perreclink.Checked = True Else perreclink.Checked = False
            If layperreccom Then perreccom.Checked = True Else perreccom.Checked = False
            If layperrecinitialstake Then perrecinitialstake.Checked = True Else perrecinitialstake.Checked = False
            My.Settings.perrecstart = layperrecstart
            My.Settings.perrecpercent = layperrecpercent
            My.Settings.perrecamount = layperrecamount
            My.Settings.perreccycle = layperreccycle
            My.Settings.perreclink = layperreclink
            My.Settings.perrecbets = layperrecbets
            My.Settings.perreccom = layperreccom
            My.Settings.perrecinitialstake = layperrecinitialstake

            save()
        End Try
        Try
            laylabstartl.Text = laylabstart
            ' A rejected stake, high stake or stop value resets the whole plan, start bank
            ' included.
            laylabo11.Value = laylabostakevalue
            laylabo12.Value = laylabohighstakevalue
            laylabo13.Value = laylabostop
            laylabo14.Checked = laylabreverse


        Catch

            ' Default: bank 100, stake 1, high stake 6, stop 21, reverse off.
            laylabstart = 100
            laylabostakevalue = 1
            laylabohighstakevalue = 6
            laylabostop = 21
            laylabreverse = False
            laylabstartl.Text = laylabstart
            laylabo11.Value = laylabostakevalue
            laylabo12.Value = laylabohighstakevalue
            laylabo13.Value = laylabostop
            laylabo14.Checked = laylabreverse

            My.Settings.laylabstart = laylabstart
            My.Settings.laylabo1 = laylabostakevalue
            My.Settings.laylabo2 = laylabohighstakevalue
            My.Settings.laylabo3 = laylabostop
            My.Settings.laylabo4 = laylabreverse

            save()
        End Try
        Try
            x1.Text = layxyz1
            x2.Text = layxyz2
            x3.Text = layxyz3
            x4.Text = layxyz4
            x5.Text = layxyz5
            x6.Text = layxyz6
            x7.Text = layxyz7
            x8.Text = layxyz8
            x9.Text = layxyz9
            x10.Text = layxyz10
            x11.Text = layxyz11
            x12.Text = layxyz12
            x13.Text = layxyz13
            x14.Text = layxyz14
            x15.Text = layxyz15
            x16.Text = layxyz16
            x17.Text = layxyz17
            x18.Text = layxyz18
            x19.Text = layxyz19
            x20.Text = layxyz20
            layxyzstartl.Text = layxyzstart
            layxyzperl.Text = layxyzper
            ' Setting SelectedIndex outside the list's item range throws, which sends all twenty
            ' sequence steps back to their defaults.
            ifwin.SelectedIndex = layxyzwin
            iflose.SelectedIndex = layxyzlose
            y1.Value = layxyzseq

        Catch
            ' The default sequence is 1 through 20, one step per box, x1 to x20.
            layxyz1 = 1
            layxyz2 = 2
            layxyz3 = 3
            layxyz4 = 4
            layxyz5 = 5
            layxyz6 = 6
            layxyz7 = 7
            layxyz8 = 8
            layxyz9 = 9
            layxyz10 = 10
            layxyz11 = 11
            layxyz12 = 12
            layxyz13 = 13
            layxyz14 = 14
            layxyz15 = 15
            layxyz16 = 16
            layxyz17 = 17
            layxyz18 = 18
            layxyz19 = 19
            layxyz20 = 20
            layxyzstart = 100
            layxyzper = 2

            ' Index 3 needs ifwin to hold at least four items. Otherwise this Catch itself throws
            ' and the remaining plans are not loaded.
            layxyzwin = 3
            layxyzlose = 0
            layxyzseq = 1

            x1.Text = layxyz1
            x2.Text = layxyz2
            x3.Text = layxyz3
            x4.Text = layxyz4
            x5.Text = layxyz5
            x6.Text = layxyz6
            x7.Text = layxyz7
            x8.Text = layxyz8
            x9.Text = layxyz9
            x10.Text = layxyz10
            x11.Text = layxyz11
            x12.Text = layxyz12
            x13.Text = layxyz13
            x14.Text = layxyz14
            x15.Text = layxyz15
            x16.Text = layxyz16
            x17.Text = layxyz17
            x18.Text = layxyz18
            x19.Text = layxyz19
            x20.Text = layxyz20
            layxyzstartl.Text = layxyzstart
            layxyzperl.Text = layxyzper
            ifwin.SelectedIndex = layxyzwin
            iflose.SelectedIndex = layxyzlose
            y1.Value = layxyzseq

            My.Settings.layxyZ1 = layxyz1
            My.Settings.layxyZ2 = layxyz2
            My.Settings.layxyZ3 = layxyz3
            My.Settings.layxyZ4 = layxyz4
            My.Settings.layxyZ5 = layxyz5
            My.Settings.layxyZ6 = layxyz6
            My.Settings.layxyZ7 = layxyz7
            My.Settings.layxyZ8 = layxyz8
            My.Settings.layxyZ9 = layxyz9
            My.Settings.layxyZ10 = layxyz10
            My.Settings.layxyZ11 = layxyz11
            My.Settings.layxyZ12 = layxyz12
            My.Settings.layxyZ13 = layxyz13
            My.Settings.layxyZ14 = layxyz14
            My.Settings.layxyZ15 = layxyz15
            My.Settings.layxyZ16 = layxyz16
            My.Settings.layxyZ17 = layxyz17
            My.Settings.layxyZ18 = layxyz18
            My.Settings.layxyZ19 = layxyz19
            My.Settings.layxyZ20 = layxyz20
            My.Settings.layxyzstart = layxyzstart
            My.Settings.layxyzper = layxyzper
            My.Settings.layxyZwin = layxyzwin
            My.Settings.layxyZlose = layxyzlose
            My.Settings.layxyZseq = layxyzseq
            save()

        End Try
        Try
            'lay up down
            layupdownstar.Text = layupdownstart
            ' Each of the three Value assignments can reject a saved number and reset the whole
            ' up/down plan.
            layupdownpe.Value = layupdownper
            layupdownwi.Value = layupdownwin
            layupdownlos.Value = layupdownlose
            layupdownl.Checked = layupdownlb
        Catch
            layupdownstart = 200
            layupdownper = 2
            ' The default win value is negative (-20), so layupdownwi must accept negative values,
            ' or this Catch itself throws.
            layupdownwin = -20
            layupdownlose = 100
            layupdownlb = False
            layupdownstar.Text = layupdownstart
            layupdownpe.Value = layupdownper
            layupdownwi.Value = layupdownwin
            layupdownlos.Value = layupdownlose
            layupdownl.Checked = layupdownlb

            My.Settings.layupdownstart = layupdownstart
            My.Settings.layupdownper = layupdownper
            My.Settings.layupdownwin = layupdownwin
            My.Settings.layupdownlose = layupdownlose
            My.Settings.layupdownlb = layupdownlb


            save()
        End Try
        Try
            'goffsystem
            goffstart.Text = laygoffstart
            goffpercent.Text = laygoffpercent
            goffswitch.Checked = laygoffswitch
            gofflarge.Text = laygofflarge
            goffrecover.Value = laygoffrecover
        Catch
            ' Default: bank 200, 2%, large value 200, recover 2, switch off.
            laygoffstart = 200
            laygoffpercent = 2
            laygoffswitch = False
            laygofflarge = 200
            laygoffrecover = 2
            goffstart.Text = laygoffstart
            goffpercent.Text = laygoffpercent
            goffswitch.Checked = laygoffswitch
            gofflarge.Text = laygofflarge
            goffrecover.Value = laygoffrecover
            My.Settings.laygoffstart = laygoffstart
            My.Settings.laygoffpercent = laygoffpercent
            My.Settings.laygoffswitch = laygoffswitch
            My.Settings.laygofflarge = laygofflarge
            My.Settings.laygoffrecover = laygoffrecover

            save()
        End Try
    End Sub

End Class
