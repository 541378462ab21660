' Collects the lay staking plan options entered on this form, turns them into numbers, checks the
' Maria odds bands and the Kelly edge, and stores everything in My.Settings. The save click runs
' in a fixed order. Each field is assigned to My.Settings, then the same values are copied into
' the running variables, and only after that are My.Settings.Save, closing the form and reload
' called. A failed number conversion jumps to one shared handler, and a failed band or Kelly check
' leaves early with a message. In both cases Save is not reached, though values already assigned
' stay in memory. The manual Maria checkbox is handled separately and saves on its own at once.
Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves every lay staking setting in one pass. Text boxes go through CSng or CInt, so an empty
    ''' or non-numeric entry throws and lands in the Catch block. The band and Kelly checks instead
    ''' show their own message and leave with Exit Sub.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try

            ' CSng parses using the current culture's number format. Anything assigned before a
            ' failing line is already in My.Settings in memory but has not been saved.
            My.Settings.laylevelstart = CSng(laylevelstartl.Text)
            My.Settings.laylevelper = CSng(laylevelperl.Text)
            My.Settings.layliabstart = CSng(layliabstartl.Text)
            My.Settings.layliability1 = CSng(layliability.Text)
            ' The three mixed values come from separate boxes and are later copied, in this order,
            ' to the stake, liability and cutoff running values.
            My.Settings.laymixstart = CSng(laymixstartl.Text)
            My.Settings.laymixed1 = CSng(laymix1.Text)
            My.Settings.laymixed2 = CSng(laymix2.Text)
            My.Settings.laymixed3 = CSng(laymix3.Text)
            If reversemix.Checked = True Then
                My.Settings.laymixreverse = True
            Else
                My.Settings.laymixreverse = False
            End If

            ' The bet box feeds layperliability1 and the start box feeds layperliability2,
            ' matching the percent and bank running values they are copied into later.
            My.Settings.layperliability1 = CSng(layperliabilitybet.Text)
            My.Settings.layperliability2 = CSng(layperliabilitystart.Text)

            If perliabratchet.Checked = True Then
                My.Settings.perliabratch = True
            Else
                My.Settings.perliabratch = False
            End If

            If perliabman.Checked = True Then
                My.Settings.slayperliabman = True
            Else
                My.Settings.slayperliabman = False
            End If

            My.Settings.laypercent1 = CSng(laypercentagetobet.Text)
            My.Settings.laypercent2 = CSng(laylpercentagestart.Text)
            ' laypercentratchet is a variable rather than a control on this form, so whatever
            ' value it holds now is persisted as laypercent3.
            My.Settings.laypercent3 = laypercentratchet

            If layperman.Checked = True Then
                My.Settings.slayperman = True
            Else
                My.Settings.slayperman = False
            End If

            My.Settings.maria1 = CSng(mariabank.Text)
            My.Settings.maria2 = CSng(mariabets.Text)

            ' A bets count of 0 is stored as 1, so typing 0 saves 1, while negative counts pass
            ' unchanged. The liability plan's bets count gets the same rule further down.
            If My.Settings.maria2 = 0 Then
                My.Settings.maria2 = 1

            End If

            ' Band odds must rise strictly from one level to the next, so 1.5, 2.0, 3.0 passes
            ' while 2.0, 2.0 fails because equal values are rejected. With bands on, all six
            ' levels are checked. With bands off, only the first three are checked, yet levels 4
            ' to 6 are still stored below.
            If mariab.Checked = True Then

                If marial1.Value < marial2.Value Then

                Else
                    ' Exiting here keeps the form open for correction, and nothing has been
                    ' written to disk yet.
                    MessageBox.Show("Maria Staking Plan - Odds range 1 must be lower than odds range 2. Please correct values")
                    Exit Sub
                End If
                If marial2.Value < marial3.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 2 must be lower than odds range 3. Please correct values")
                    Exit Sub
                End If

                If marial3.Value < marial4.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 3 must be lower than odds range 4. Please correct values")
                    Exit Sub
                End If

                If marial4.Value < marial5.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 4 must be lower than odds range 5. Please correct values")
                    Exit Sub
                End If


                If marial5.Value < marial6.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 5 must be lower than odds range 6. Please correct values")
                    Exit Sub
                End If
            Else


                If marial1.Value < marial2.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 1 must be lower than odds range 2. Please correct values")
                    Exit Sub
                End If
                If marial2.Value < marial3.Value Then

                Else
                    MessageBox.Show("Maria Staking Plan - Odds range 2 must be lower than odds range 3. Please correct values")
                    Exit Sub
                End If

            End If
            ' Reached only when the band checks above pass, so the levels stored by this click
            ' keep the ascending order for every level that was checked.
            My.Settings.mariabands = mariab.Checked
            My.Settings.marial1 = marial1.Value
            My.Settings.marial2 = marial2.Value
            My.Settings.marial3 = marial3.Value
            My.Settings.mariap1 = mariap1.Value
            My.Settings.mariap2 = mariap2.Value
            My.Settings.mariap3 = mariap3.Value
            My.Settings.marial4 = marial4.Value
            My.Settings.marial5 = marial5.Value
            My.Settings.marial6 = marial6.Value

            My.Settings.mariap4 = mariap4.Value
            My.Settings.mariap5 = mariap5.Value
            My.Settings.mariap6 = mariap6.Value

            ' Applies the same ordering rules to the liability plan's levels. A failure here
            ' happens after the Maria values were already assigned, and those stay unsaved in
            ' memory as well.
            If mliabb.Checked = True Then

                If mliab1.Value < mliab2.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 1 must be lower than odds range 2. Please correct values")
                    Exit Sub
                End If
                If mliab2.Value < mliab3.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 2 must be lower than odds range 3. Please correct values")
                    Exit Sub
                End If

                If mliab3.Value < mliab4.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 3 must be lower than odds range 4. Please correct values")
                    Exit Sub
                End If

                If mliab4.Value < mliab5.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 4 must be lower than odds range 5. Please correct values")
                    Exit Sub
                End If


                If mliab5.Value < mliab6.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 5 must be lower than odds range 6. Please correct values")
                    Exit Sub
                End If
            Else


                If mliab1.Value < mliab2.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 1 must be lower than odds range 2. Please correct values")
                    Exit Sub
                End If
                If mliab2.Value < mliab3.Value Then

                Else
                    MessageBox.Show("Maria Liability Staking Plan - Odds range 2 must be lower than odds range 3. Please correct values")
                    Exit Sub
                End If

            End If
            My.Settings.mliabbands = mliabb.Checked
            ' The bank and bets count are assigned from text without CSng, unlike the Maria bank
            ' and bets fields above. The zero-to-one rule for the bets count still follows.
            My.Settings.mliab1 = mliabbank.Text
            My.Settings.mliab2 = mliabbets.Text
            If My.Settings.mliab2 = 0 Then
                My.Settings.mliab2 = 1

            End If
            ' Levels 1 to 3 go to the mliabl keys, but levels 4 to 6 go to mliab4 through mliab6.
            ' The running copies below read them back from those same keys.
            My.Settings.mliabl1 = mliab1.Value
            My.Settings.mliabl2 = mliab2.Value
            My.Settings.mliabl3 = mliab3.Value

            My.Settings.mliab4 = mliab4.Value
            My.Settings.mliab5 = mliab5.Value
            My.Settings.mliab6 = mliab6.Value

            My.Settings.mliabp1 = mliabp1.Value
            My.Settings.mliabp2 = mliabp2.Value
            My.Settings.mliabp3 = mliabp3.Value

            My.Settings.mliabp4 = mliabp4.Value
            My.Settings.mliabp5 = mliabp5.Value
            My.Settings.mliabp6 = mliabp6.Value

            My.Settings.layladderstart = CSng(lbladderstart.Text)
            My.Settings.layladderper = CSng(lbladderper.Text)
            ' CInt rounds to the nearest whole number and sends halves to the even neighbour, so
            ' "2.5" saves 2 and "3.5" saves 4.
            My.Settings.bladder2 = CInt(lbladder2.Text)
            My.Settings.layladderreccom = layladderrec.Checked

            My.Settings.laygoffstart = CSng(goffstart.Text)
            My.Settings.laygoffpercent = CSng(goffpercent.Text)
            My.Settings.laygoffswitch = goffswitch.Checked
            My.Settings.laygofflarge = CSng(gofflarge.Text)
            My.Settings.laygoffrecover = goffrecover.Value
            ' A zero edge is accepted and only a negative one is rejected. A non-numeric entry
            ' fails in CSng before the comparison and goes to the Catch block. The raw text, not
            ' the parsed number, is what gets assigned to laykelly1.
            If CSng(lkellypercent.Text) >= 0 Then
                My.Settings.laykelly1 = lkellypercent.Text
            Else
                MessageBox.Show("You can not have a negative edge/expectation ! Please see Lay Kelly Settings and change accordingly")
                Exit Sub
            End If

            My.Settings.kellyliab = CheckBox3.Checked
            My.Settings.laykelly2 = CSng(lkellydivisor.Text)
            My.Settings.laykelly3 = CSng(lkellystart.Text)

            ' The two boxes are tested in turn: CheckBox1 sets the fixed flag and CheckBox2 clears
            ' it. If both are ticked, CheckBox2 wins. If neither is ticked, laykelly4 keeps its
            ' previous value.
            If CheckBox1.Checked = True Then
                My.Settings.laykelly4 = True

            End If
            If CheckBox2.Checked = True Then
                My.Settings.laykelly4 = False

            End If
            My.Settings.lay14start = CSng(onefourstart.Text)
            My.Settings.lay14per = CSng(onefourper.Text)

            My.Settings.lay14lastbet = lay14lb.Checked
            My.Settings.hipro3 = CSng(advhiprostart.Text)
            My.Settings.hipro4 = CSng(advhipropercent.Text)
            ' layhiprolastbet is taken from hipro5 in the copy into the running values below.
            If CheckBox4.Checked = True Then
                My.Settings.hipro5 = True
            Else
                My.Settings.hipro5 = False
            End If
            My.Settings.perrecstart = CSng(perrecstart.Text)
            My.Settings.perrecpercent = CSng(perrecpercent.Text)
            My.Settings.perrecamount = perrecamount.Value
            My.Settings.perreccycle = perreccycle.Value
            My.Settings.perrecbets = perrecbets.Value

            If perreclink.Checked = True Then
                My.Settings.perreclink = True
            Else
                My.Settings.perreclink = False
            End If
            If perreccom.Checked = True Then
                My.Settings.perreccom = True
            Else
                My.Settings.perreccom = False
            End If


            If perrecinitialstake.Checked = True Then
                My.Settings.perrecinitialstake = True
            Else
                My.Settings.perrecinitialstake = False
            End If

            My.Settings.laylabstart = CSng(laylabstartl.Text)
            My.Settings.laylabo1 = laylabo11.Value
            My.Settings.laylabo2 = laylabo12.Value
            My.Settings.laylabo3 = laylabo13.Value
            My.Settings.laylabo4 = laylabo14.Checked

            ' The twenty x boxes map one to one, in order, to layxyZ1 through layxyZ20. A single
            ' empty box among them makes the whole save fail in CSng.
            My.Settings.layxyZ1 = CSng(x1.Text)
            My.Settings.layxyZ2 = CSng(x2.Text)
            My.Settings.layxyZ3 = CSng(x3.Text)
            My.Settings.layxyZ4 = CSng(x4.Text)
            My.Settings.layxyZ5 = CSng(x5.Text)
            My.Settings.layxyZ6 = CSng(x6.Text)
            My.Settings.layxyZ7 = CSng(x7.Text)
            My.Settings.layxyZ8 = CSng(x8.Text)
            My.Settings.layxyZ9 = CSng(x9.Text)
            My.Settings.layxyZ10 = CSng(x10.Text)
            My.Settings.layxyZ11 = CSng(x11.Text)
            My.Settings.layxyZ12 = CSng(x12.Text)
            My.Settings.layxyZ13 = CSng(x13.Text)
            My.Settings.layxyZ14 = CSng(x14.Text)
            My.Settings.layxyZ15 = CSng(x15.Text)
            My.Settings.layxyZ16 = CSng(x16.Text)
            My.Settings.layxyZ17 = CSng(x17.Text)
            My.Settings.layxyZ18 = CSng(x18.Text)
            My.Settings.layxyZ19 = CSng(x19.Text)
            My.Settings.layxyZ20 = CSng(x20.Text)
            My.Settings.layxyzstart = CSng(layxyzstartl.Text)
            My.Settings.layxyzper = CSng(layxyzperl.Text)
            ' SelectedIndex stores a position in the list rather than its text, and it is -1 when
            ' nothing is selected. Reordering the list items would change what a saved index
            ' refers to.
            My.Settings.layxyZwin = ifwin.SelectedIndex
            My.Settings.layxyZlose = iflose.SelectedIndex
            My.Settings.layxyZseq = y1.Value
            My.Settings.layupdownstart = CSng(layupdownstar.Text)
            My.Settings.layupdownper = layupdownpe.Value
            My.Settings.layupdownwin = layupdownwi.Value
            My.Settings.layupdownlose = layupdownlos.Value
            My.Settings.layupdownlb = layupdownl.Checked

            ' The running copies read My.Settings rather than the controls, so they pick up any
            ' adjustment made above. For example, a Maria bets count typed as 0 reaches
            ' laymariadaysbets as 1.
            laylevelstart = My.Settings.laylevelstart
            laylevelper = My.Settings.laylevelper
            layliabstart = My.Settings.layliabstart
            layliabilityvalue = My.Settings.layliability1
            laymixstart = My.Settings.laymixstart
            laymixedstakevalue = My.Settings.laymixed1
            laymixedliabvalue = My.Settings.laymixed2
            laymixedcutoffvalue = My.Settings.laymixed3
            laymixedreverse = My.Settings.laymixreverse

            layperliabilitypercent = My.Settings.layperliability1
            layperliabilitybank = My.Settings.layperliability2
            layperliabratchet = My.Settings.perliabratch
            layperliabmanual = My.Settings.slayperliabman
            laypercentagestakepercent = My.Settings.laypercent1
            laypercentagestart = My.Settings.laypercent2
            laypermanual = My.Settings.slayperman
            laymariabank = My.Settings.maria1
            laymariadaysbets = My.Settings.maria2
            laymariabands = My.Settings.mariabands
            laymarial1 = My.Settings.marial1
            laymarial2 = My.Settings.marial2
            laymarial3 = My.Settings.marial3
            laymariap1 = My.Settings.mariap1
            laymariap2 = My.Settings.mariap2
            laymariap3 = My.Settings.mariap3
            laymarial4 = My.Settings.marial4
            laymarial5 = My.Settings.marial5
            laymarial6 = My.Settings.marial6
            laymariap4 = My.Settings.mariap4
            laymariap5 = My.Settings.mariap5
            laymariap6 = My.Settings.mariap6
            laymarialiabbank = My.Settings.mliab1
            laymarialiabdaysbets = My.Settings.mliab2
            laymarialiabbands = My.Settings.mliabbands
            laymarialiabl1 = My.Settings.mliabl1
            laymarialiabl2 = My.Settings.mliabl2
            laymarialiabl3 = My.Settings.mliabl3
            laymarialiabl4 = My.Settings.mliab4
            laymarialiabl5 = My.Settings.mliab5
            laymarialiabl6 = My.Settings.mliab6
            laymarialiabp1 = My.Settings.mliabp1
            laymarialiabp2 = My.Settings.mliabp2
            laymarialiabp3 = My.Settings.mliabp3
            laymarialiabp4 = My.Settings.mliabp4
            laymarialiabp5 = My.Settings.mliabp5
            laymarialiabp6 = My.Settings.mliabp6
            layladderstart = My.Settings.layladderstart
            layladderper = My.Settings.layladderper
            layladdercutoff = My.Settings.bladder2
            layladderreccom = My.Settings.layladderreccom
            laykellyexpected = My.Settings.laykelly1
            laykellydivisor = My.Settings.laykelly2
            laykellybank = My.Settings.laykelly3
            laykellyfixed = My.Settings.laykelly4
            laykellyliab = My.Settings.kellyliab
            lay14start = My.Settings.lay14start
            lay14per = My.Settings.lay14per
            lay14lastbet = My.Settings.lay14lastbet
            layhiprostartbank = My.Settings.hipro3
            layhipropercent = My.Settings.hipro4
            layhiprolastbet = My.Settings.hipro5
            layperrecstart = My.Settings.perrecstart
            layperrecpercent = My.Settings.perrecpercent
            layperrecamount = My.Settings.perrecamount
            layperreccycle = My.Settings.perreccycle
            layperreclink = My.Settings.perreclink
            layperrecbets = My.Settings.perrecbets
            layperreccom = My.Settings.perreccom

            layperrecinitialstake = My.Settings.perrecinitialstake
            laygoffstart = My.Settings.laygoffstart
            laygoffpercent = My.Settings.laygoffpercent
            laygoffswitch = My.Settings.laygoffswitch
            laygofflarge = My.Settings.laygofflarge
            laygoffrecover = My.Settings.laygoffrecover
            laylabstart = My.Settings.laylabstart
            laylabostakevalue = My.Settings.laylabo1
            laylabohighstakevalue = My.Settings.laylabo2
            laylabostop = My.Settings.laylabo3
            laylabreverse = My.Settings.laylabo4
            layxyz1 = My.Settings.layxyZ1
            layxyz2 = My.Settings.layxyZ2
            layxyz3 = My.Settings.layxyZ3
            layxyz4 = My.Settings.layxyZ4
            layxyz5 = My.Settings.layxyZ5
            layxyz6 = My.Settings.layxyZ6
            layxyz7 = My.Settings.layxyZ7
            layxyz8 = My.Settings.layxyZ8
            layxyz9 = My.Settings.layxyZ9
            layxyz10 = My.Settings.layxyZ10
            layxyz11 = My.Settings.layxyZ11
            layxyz12 = My.Settings.layxyZ12
            layxyz13 = My.Settings.layxyZ13
            layxyz14 = My.Settings.layxyZ14
            layxyz15 = My.Settings.layxyZ15
            layxyz16 = My.Settings.layxyZ16
            layxyz17 = My.Settings.layxyZ17
            layxyz18 = My.Settings.layxyZ18
            layxyz19 = My.Settings.layxyZ19
            layxyz20 = My.Settings.layxyZ20
            layxyzstart = My.Settings.layxyzstart
            layxyzper = My.Settings.layxyzper
            layxyzwin = My.Settings.layxyZwin
            layxyzlose = My.Settings.layxyZlose
            layxyzseq = My.Settings.layxyZseq
            layupdownstart = My.Settings.layupdownstart
            layupdownper = My.Settings.layupdownper
            layupdownwin = My.Settings.layupdownwin
            layupdownlose = My.Settings.layupdownlose
            layupdownlb = My.Settings.layupdownlb

            ' Save, Close and reload are reached only after every conversion and check above has
            ' passed. reload is called after this form has been closed.
            My.Settings.Save()
            Me.Close()
            reload()
        Catch
            MessageBox.Show("Unable to update settings as one or more of the settings are not a number!")
            ' The loading screen is closed only if it is currently showing, so a failed save does
            ' not leave it on display.
            If loadingscreen2.Visible = True Then
                loadingscreen2.Close()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Saves straight away, apart from the main save button, so the change persists even if the
    ''' window is closed without saving. When manual is on, the bets count field and its label are
    ''' disabled. laymariaman is updated at once, so the running program sees the change before any
    ''' other setting. Settings assigned but not saved, such as those of a rejected save click, are
    ''' dropped first, so only this change is written.
    ''' </summary>
    Private Sub mariaman_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mariaman.CheckedChanged
        My.Settings.Reload()
        If mariaman.Checked = True Then
            My.Settings.maria3 = True
            ' This branch saves here and again at the end, while the unchecked branch relies only
            ' on the shared save below.
            My.Settings.Save()
            mariabets.Enabled = False
            Label2.Enabled = False


        Else
            My.Settings.maria3 = False
            mariabets.Enabled = True
            Label2.Enabled = True


        End If
        My.Settings.Save()
        ' The flag is read back from My.Settings after the save, so the running value matches what
        ' was just stored.
        laymariaman = My.Settings.maria3
    End Sub
End Class
