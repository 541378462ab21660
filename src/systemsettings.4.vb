' Copies the staking-plan entries on this settings form into My.Settings, then refreshes the
' program's shared variables from the stored values. The button handler runs in two phases, Back
' Part 1 and Back Part 2. Each phase converts control text and values with CSng, CInt or direct
' assignment, writes them to My.Settings, copies the stored values back into shared variables, and
' calls My.Settings.Save. The second phase runs only after the first finishes, and the form closes
' and reload runs only after both succeed. Any exception in a phase shows that phase's message
' box.
Imports BettingAssistantCom
Partial Public Class systemsettings
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves every staking plan entry in two Try blocks. A failure in the first block leaves the
    ''' form open and skips the second. Nothing is rolled back: entries converted before a failing
    ''' one keep their new values in My.Settings.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Phase one covers Back Part 1. Each CSng parses control text using the current culture,
        ' so "2.5" becomes 2.5 where the period is the decimal separator. Text that cannot be
        ' parsed, such as "abc", throws InvalidCastException, and control jumps straight to the
        ' Catch, skipping every later assignment.
        Try
            My.Settings.sleveladvstart = CSng(leveladvstart.Text)
            My.Settings.sleveladvper = CSng(leveladvper.Text)
            ' Where a control exposes Value rather than Text, CSng narrows that numeric value to
            ' Single instead of parsing a string.
            My.Settings.sleveladvx = CSng(leveladvx.Value)
            My.Settings.adv1326start = CSng(onethreestart.Text)
            My.Settings.adv1326per = CSng(onethreeper.Text)
            My.Settings.adv1326ratchet = onethreeratchet.Checked
            My.Settings.adv1326lb = onethreelastbet.Checked
            My.Settings.dalembertstart = CSng(dalembertstart.Text)
            My.Settings.dalembertpercent = CSng(dalembertpercent.Text)
            ' This If/Else stores exactly the checkbox state. The same shape is used for the other
            ' link and mode checkboxes below, so each of those settings mirrors its checkbox.
            Dim dalba As Boolean = dalembertlink.Checked
            If dalba = True Then
                My.Settings.dalembertlink = True
            Else
                My.Settings.dalembertlink = False
            End If
            My.Settings.dalembert2 = CSng(dalembertreset.Value)
            My.Settings.fibpers = CSng(fibperl.Text)
            My.Settings.fibstarts = CSng(fibstartl.Text)
            ' These two values come from shared state, not from a control on this form. They go
            ' into My.Settings unchanged and are read back unchanged further down.
            My.Settings.fibsequence = fibsequence
            My.Settings.fibreset = fibresetonoff
            My.Settings.percent1 = CSng(percentagetobet.Text)
            My.Settings.percent2 = CSng(lpercentagestart.Text)
            Dim manba As Boolean = perman.Checked
            If manba = True Then
                My.Settings.backpermanual = True
            Else
                My.Settings.backpermanual = False
            End If
            ' The two Ifs test the same Checked value with opposite conditions, so exactly one of
            ' them runs. percentratchet and percent3 always end up equal to ratchet.Checked.
            Dim ratchetba As Boolean = ratchet.Checked
            If ratchetba = True Then
                percentratchet = True
                My.Settings.percent3 = percentratchet
            End If
            Dim ratchetba2 As Boolean = ratchet.Checked
            If ratchetba2 = False Then
                percentratchet = False
                My.Settings.percent3 = percentratchet
            End If
            ' Same pattern as the ratchet pair: one of the two Ifs runs, so percentwd and its
            ' setting both follow pwd.Checked.
            Dim pwdba2 As Boolean = pwd.Checked
            If pwdba2 = False Then
                percentwd = False
                My.Settings.percentwd = percentwd
            End If
            Dim pwdba As Boolean = pwd.Checked
            If pwdba = True Then
                percentwd = True
                My.Settings.percentwd = percentwd
            End If
            My.Settings.parlaystartbank = CSng(tparlaystart.Text)
            My.Settings.parlay2 = CSng(tparlayreset.Text)
            My.Settings.parlaypercent = CSng(tparlaypercent.Text)
            Dim parlabai As Boolean = tparlaylink.Checked
            If parlabai = True Then
                My.Settings.parlayswitch = True
            Else
                My.Settings.parlayswitch = False
            End If
            My.Settings.pro2 = CSng(lprodivisor.Text)
            My.Settings.pro3 = CSng(prostoplossvalue.Value)
            Dim probai As Boolean = proratchet.Checked
            If probai = True Then
                My.Settings.proratchetbox = True
            Else
                My.Settings.proratchetbox = False
            End If
            ' These two entries are stored as raw text, with no CSng here. Non-numeric text is
            ' therefore written into My.Settings without error and only fails at the CSng
            ' read-back further down. By then the earlier shared variables in the read-back list
            ' have already been updated.
            My.Settings.proadvancedstart = prostartbank.Text
            My.Settings.proadvancedpercent = propercenttobet.Text
            My.Settings.proint = prointcheck.Checked
            My.Settings.advfixed2 = CSng(advfixedstart.Text)
            My.Settings.advfixed3 = CSng(advfixedper.Value)
            My.Settings.advfixed4 = CBool(advfixedlb.Checked)
            My.Settings.kelly1 = CSng(tkellypercent.Text)
            My.Settings.kelly2 = CSng(tkellydivisor.Text)
            My.Settings.kelly3 = CSng(tkellystart.Text)
            My.Settings.rootstart = CSng(rootstartl.Text)
            My.Settings.rootper = CSng(rootperl.Text)
            ' squareglobal comes from shared state and makes a round trip, out to My.Settings here
            ' and back in the read-back section.
            My.Settings.squareglobal = squareglobal
            My.Settings.secone = CSng(lone.Text)
            My.Settings.sectwo = CSng(ltwo.Text)
            My.Settings.secthree = CSng(lthree.Text)
            My.Settings.secfour = CSng(lfour.Text)
            My.Settings.secfive = CSng(lfive.Text)
            My.Settings.secsix = CSng(lsix.Text)
            My.Settings.secseven = CSng(lseven.Text)
            My.Settings.seceight = CSng(leight.Text)
            My.Settings.secnine = CSng(lnine.Text)
            My.Settings.secten = CSng(lten.Text)
            My.Settings.seceleven = CSng(leleven.Text)
            My.Settings.sectwelve = CSng(ltwelve.Text)
            My.Settings.secthirteen = CSng(lthirteen.Text)
            My.Settings.secmax = CSng(lsecmaxstake.Text)
            My.Settings.secstart = CSng(secstartl.Text)
            ' The so1 to so13 entries take Value as it is, with no conversion; they are converted
            ' with CSng only when read back.
            My.Settings.so1 = s1.Value
            My.Settings.so2 = s2.Value
            My.Settings.so3 = s3.Value
            My.Settings.so4 = s4.Value
            My.Settings.so5 = s5.Value
            My.Settings.so6 = s6.Value
            My.Settings.so7 = s7.Value
            My.Settings.so8 = s8.Value
            My.Settings.so9 = s9.Value
            My.Settings.so10 = s10.Value
            My.Settings.so11 = s11.Value
            My.Settings.so12 = s12.Value
            My.Settings.so13 = s13.Value
            ' save() is called after every Part 1 assignment and before the shared variables are
            ' refreshed.
            save()

            ' Shared variables are refreshed from My.Settings rather than from the controls, so
            ' they hold the converted stored values. For example, text "10" becomes the Single 10
            ' in both places.
            leveladvstarty = My.Settings.sleveladvstart
            leveladvpery = My.Settings.sleveladvper
            leveladvxy = My.Settings.sleveladvx
            onethreestart1 = My.Settings.adv1326start
            onethreeper1 = My.Settings.adv1326per
            onethreeratchet1 = My.Settings.adv1326ratchet
            onethreelb1 = My.Settings.adv1326lb
            dalembertbank = My.Settings.dalembertstart
            dalembertper = My.Settings.dalembertpercent
            dalembertswitch = My.Settings.dalembertlink
            ' CInt rounds a fractional value half to even, so a stored 2.5 gives a reset level of
            ' 2 and 3.5 gives 4.
            dalembertresetlevel = CInt(My.Settings.dalembert2)
            fibstart = My.Settings.fibstarts
            fibper = My.Settings.fibpers
            fibsequence = My.Settings.fibsequence
            fibresetonoff = My.Settings.fibreset
            percentagestakepercent = My.Settings.percent1
            percentagestart = My.Settings.percent2
            percentman = My.Settings.backpermanual
            parlaybank = My.Settings.parlaystartbank
            parlayper = My.Settings.parlaypercent
            parlaylinkswitch = My.Settings.parlayswitch
            parlayresetlevel = My.Settings.parlay2
            prodivisor = My.Settings.pro2
            prostoploss = My.Settings.pro3
            proratchetmode = My.Settings.proratchetbox
            ' A failed CSng on either text setting throws here and lands in the Part 1 Catch. The
            ' assignments before this point in the read-back stay in place.
            proadvancedbank = CSng(My.Settings.proadvancedstart)
            proadvancedper = CSng(My.Settings.proadvancedpercent)
            proint = My.Settings.proint
            advfixed2 = My.Settings.advfixed2
            advfixed3 = My.Settings.advfixed3
            advfixed4 = My.Settings.advfixed4
            kellypercent = My.Settings.kelly1
            kellydivisor = My.Settings.kelly2
            kellystart = My.Settings.kelly3
            rootstart = My.Settings.rootstart
            rootper = My.Settings.rootper
            squareglobal = My.Settings.squareglobal

            one = My.Settings.secone
            two = My.Settings.sectwo
            three = My.Settings.secthree
            four = My.Settings.secfour
            five = My.Settings.secfive
            six = My.Settings.secsix
            seven = My.Settings.secseven
            eight = My.Settings.seceight
            nine = My.Settings.secnine
            ten = My.Settings.secten
            eleven = My.Settings.seceleven
            twelve = My.Settings.sectwelve
            thirteen = My.Settings.secthirteen
            secmaxstake = My.Settings.secmax
            secstart = My.Settings.secstart
            so1 = CSng(My.Settings.so1)
            so2 = CSng(My.Settings.so2)
            so3 = CSng(My.Settings.so3)
            so4 = CSng(My.Settings.so4)
            so5 = CSng(My.Settings.so5)
            so6 = CSng(My.Settings.so6)
            so7 = CSng(My.Settings.so7)
            so8 = CSng(My.Settings.so8)
            so9 = CSng(My.Settings.so9)
            so10 = CSng(My.Settings.so10)
            so11 = CSng(My.Settings.so11)
            so12 = CSng(My.Settings.so12)
            so13 = CSng(My.Settings.so13)
            ' Persists Part 1 before Part 2 begins. A later failure in Part 2 therefore cannot
            ' undo what has already been written here.
            My.Settings.Save()
        Catch
            ' The bare Catch handles any exception raised in the block, not only failed number
            ' conversions, and always shows this message. Exit Sub then prevents Part 2 from
            ' running and keeps the form open.
            MessageBox.Show("Unable to update settings as one or more of the settings for Back Part 1 are not a number!")
            Exit Sub
        End Try

        ' labo
        Try
            ' Only a strictly lower low value passes. Equal values, such as 5 and 5, take the Else
            ' branch as well.
            If labolow.Value < labohigh.Value Then
                'nothing
            Else
                ' Leaving here happens before any Part 2 setting is written, so only the Part 1
                ' values saved above have changed.
                MessageBox.Show("Low Value for Labouchere must be LOWER than High Value")
                Exit Sub
            End If
            My.Settings.labstartbank = CSng(labstartbankl.Text)
            My.Settings.labo1 = CSng(labolow.Value)
            My.Settings.labo2 = CSng(labohigh.Value)
            My.Settings.labo3 = CSng(labstoploss.Text)
            Dim labrevi As Boolean = reverselabouchere.Checked
            If labrevi = True Then
                My.Settings.labreversemode = True
            Else
                My.Settings.labreversemode = False
            End If
            My.Settings.retire1 = CSng(lretire1.Text)
            My.Settings.retire2 = CSng(lretire2.Text)
            My.Settings.retire3 = CSng(lretire3.Text)
            My.Settings.bookie1 = CSng(book1.Text)
            My.Settings.bookie2 = CSng(book2.Text)
            Dim symbo As Boolean = booklink.Checked
            If symbo = True Then
                My.Settings.bookielink = True
            Else
                My.Settings.bookielink = False
            End If
            My.Settings.xyZ1 = CSng(x1.Text)
            My.Settings.xyZ2 = CSng(x2.Text)
            My.Settings.xyZ3 = CSng(x3.Text)
            My.Settings.xyZ4 = CSng(x4.Text)
            My.Settings.xyZ5 = CSng(x5.Text)
            My.Settings.xyZ6 = CSng(x6.Text)
            My.Settings.xyZ7 = CSng(x7.Text)
            My.Settings.xyZ8 = CSng(x8.Text)
            My.Settings.xyZ9 = CSng(x9.Text)
            My.Settings.xyZ10 = CSng(x10.Text)
            My.Settings.xyZ11 = CSng(x11.Text)
            My.Settings.xyZ12 = CSng(x12.Text)
            My.Settings.xyZ13 = CSng(x13.Text)
            My.Settings.xyZ14 = CSng(x14.Text)
            My.Settings.xyZ15 = CSng(x15.Text)
            My.Settings.xyZ16 = CSng(x16.Text)
            My.Settings.xyZ17 = CSng(x17.Text)
            My.Settings.xyZ18 = CSng(x18.Text)
            My.Settings.xyZ19 = CSng(x19.Text)
            My.Settings.xyZ20 = CSng(x20.Text)
            xyzstart = My.Settings.xyzstart
            xyzper = My.Settings.xyzper
            My.Settings.xyzstart = CSng(xyzstartl.Text)
            My.Settings.xyzper = CSng(xyzperl.Text)

            ' SelectedIndex is stored exactly as it is, including -1 when nothing is selected.
            My.Settings.xyZwin = ifwin.SelectedIndex
            My.Settings.xyZlose = iflose.SelectedIndex
            ' CInt rounds a fractional Value half to even before it is stored as the sequence
            ' setting.
            My.Settings.xyZseq = CInt(y1.Value)
            My.Settings.infstartbank = CSng(linfstartbank.Text)
            My.Settings.infpercent = CSng(linfpercent.Text)
            ' Index 0 maps to 1; every other index, including -1 for no selection, maps to 2. The
            ' same mapping is used for the lose option below.
            If linfwin.SelectedIndex = 0 Then
                My.Settings.infwin = 1
            Else
                My.Settings.infwin = 2
            End If
            If linflose.SelectedIndex = 0 Then
                My.Settings.inflose = 1
            Else
                My.Settings.inflose = 2
            End If

            My.Settings.infwinpoints = CSng(linfwinpoints.Value)
            My.Settings.inflosepoints = CSng(linflosepoints.Value)
            Dim suckit As Boolean = linflink.Checked
            If suckit = True Then
                My.Settings.inflink = True
            Else
                My.Settings.inflink = False
            End If
            Dim suckitup As Boolean = upxi.Checked
            If suckitup = True Then
                My.Settings.upxinteger = True
            Else
                My.Settings.upxinteger = False
            End If
            My.Settings.lpstart = CSng(llp28start.Text)
            My.Settings.lppercent = CSng(llp28percent.Text)
            Dim suckita As Boolean = llp28link.Checked
            If suckita = True Then
                My.Settings.lplinkswitch = True
            Else
                My.Settings.lplinkswitch = False
            End If

            My.Settings.recstart = CSng(bperrecstart.Text)
            My.Settings.recpercent = CSng(bperrecpercent.Text)
            ' These counts pass through CInt, so fractional values are rounded half to even; 1.5
            ' becomes 2 and 2.5 becomes 2.
            My.Settings.recamount = CInt(bperrecamount.Value)
            My.Settings.reccycle = CInt(bperreccycle.Value)
            My.Settings.recbets = CInt(bperrecbets.Value)
            Dim reclinkcr As Boolean = bperreclink.Checked
            If reclinkcr = True Then
                My.Settings.reclink = True
            Else
                My.Settings.reclink = False
            End If
            Dim reccomcr As Boolean = bperreccom.Checked
            If reccomcr = True Then
                My.Settings.reccom = True
            Else
                My.Settings.reccom = False
            End If

            Dim recinitialcr As Boolean = bperrecinitialstake.Checked
            If recinitialcr = True Then
                My.Settings.recinitialstake = True
            Else
                My.Settings.recinitialstake = False
            End If

            My.Settings.sawstart = CSng(sawstar.Text)
            My.Settings.sawtarget = CSng(sawtarge.Value)
            ' The stop-loss setting is stored as an integer, while the start and target entries in
            ' this group stay Single.
            My.Settings.sawstoploss = CInt(sawstoplos.Value)
            My.Settings.sawlink = sawlin.Checked
            My.Settings.sawreccom = sawcom.Checked

            My.Settings.rollbank = CSng(rollb.Text)
            My.Settings.rollper = CSng(rollp.Text)
            My.Settings.rolllink = rolll.Checked
            My.Settings.rollanal = rollanal.Checked

            My.Settings.rt21 = CSng(rt2start.Text)
            My.Settings.rt22 = CSng(rt2per.Text)
            My.Settings.rt23 = CInt(rt2bets.Value)
            My.Settings.rt24 = rt2link.Checked

            My.Settings.hightorque1 = CSng(ht1l.Text)
            My.Settings.hightorque2 = CSng(ht2l.Text)
            My.Settings.hightorque3 = CInt(ht3l.Value)
            My.Settings.hightorque4 = ht4l.Checked

            ' The count goes through CInt and the odds through CSng, so only the odds keep a
            ' fractional part.
            My.Settings.bookiev2no = CInt(phantomno.Value)
            My.Settings.bookiev2odds = CSng(phantomodds.Value)

            My.Settings.recthreestartbank = CSng(rec3startbank.Text)
            My.Settings.recthreepercent = CSng(rec3percent.Text)
            My.Settings.recthreerecover = CInt(rec3recover.Value)
            My.Settings.recthreecycles = CInt(rec3cycles.Value)
            My.Settings.recthreebets = CInt(rec3bets.Value)
            ' Each of the three rec3 checkboxes is copied into its own setting, in the same way as
            ' the other checkbox settings.
            Dim rec3dynamicc As Boolean = rec3dynamic.Checked
            If rec3dynamicc = True Then
                My.Settings.recthreedynamic = True
            Else
                My.Settings.recthreedynamic = False
            End If

            Dim rec3comc As Boolean = rec3com.Checked
            If rec3comc = True Then
                My.Settings.recthreecom = True
            Else
                My.Settings.recthreecom = False
            End If
            Dim rec3stakec As Boolean = rec3stake.Checked
            If rec3stakec = True Then
                My.Settings.recthreestake = True
            Else
                My.Settings.recthreestake = False
            End If


            ' As in Part 1, shared variables are refreshed from My.Settings rather than the
            ' controls, after every Part 2 setting has been written.
            labstart = My.Settings.labstartbank
            labostakevalue = My.Settings.labo1
            labohighstakevalue = My.Settings.labo2
            labostop = My.Settings.labo3
            labreverse = My.Settings.labreversemode
            retireodds = My.Settings.retire1
            retirestartbank = My.Settings.retire2
            retirebankpercent = My.Settings.retire3
            bookiebank = My.Settings.bookie1
            bookiebet = My.Settings.bookie2
            bookielinked = My.Settings.bookielink

            xyz1 = My.Settings.xyZ1
            xyz2 = My.Settings.xyZ2
            xyz3 = My.Settings.xyZ3
            xyz4 = My.Settings.xyZ4
            xyz5 = My.Settings.xyZ5
            xyz6 = My.Settings.xyZ6
            xyz7 = My.Settings.xyZ7
            xyz8 = My.Settings.xyZ8
            xyz9 = My.Settings.xyZ9
            xyz10 = My.Settings.xyZ10
            xyz11 = My.Settings.xyZ11
            xyz12 = My.Settings.xyZ12
            xyz13 = My.Settings.xyZ13
            xyz14 = My.Settings.xyZ14
            xyz15 = My.Settings.xyZ15
            xyz16 = My.Settings.xyZ16
            xyz17 = My.Settings.xyZ17
            xyz18 = My.Settings.xyZ18
            xyz19 = My.Settings.xyZ19
            xyz20 = My.Settings.xyZ20
            xyzstart = My.Settings.xyzstart
            xyzper = My.Settings.xyzper
            xyzwin = My.Settings.xyZwin
            xyzlose = My.Settings.xyZlose
            xyzseq = My.Settings.xyZseq
            infinitestartbank = My.Settings.infstartbank
            infinitepercent = My.Settings.infpercent
            ' infwindo and inflosedo receive the 1 or 2 chosen from the combo boxes above, not the
            ' raw SelectedIndex.
            infwindo = My.Settings.infwin
            inflosedo = My.Settings.inflose
            infwindopoints = My.Settings.infwinpoints
            inflosedopoints = My.Settings.inflosepoints
            inflinkswitch = My.Settings.inflink
            upxinteger = My.Settings.upxinteger
            lp28startbank = My.Settings.lpstart
            lp28percent = My.Settings.lppercent
            lp28linkswitch = My.Settings.lplinkswitch
            recstart = My.Settings.recstart
            recpercent = My.Settings.recpercent
            recamount = My.Settings.recamount
            reccycle = My.Settings.reccycle
            reclink = My.Settings.reclink
            recbets = My.Settings.recbets
            reccom = My.Settings.reccom
            recinitialstake = My.Settings.recinitialstake
            sawstart = My.Settings.sawstart
            sawtarget = My.Settings.sawtarget
            sawstoploss = My.Settings.sawstoploss
            sawlink = My.Settings.sawlink
            sawreccom = My.Settings.sawreccom
            rollbank = My.Settings.rollbank
            rollper = My.Settings.rollper
            rolllink = My.Settings.rolllink
            rolla = My.Settings.rollanal
            rt21 = My.Settings.rt21
            rt22 = My.Settings.rt22
            rt23 = My.Settings.rt23
            rt24 = My.Settings.rt24
            ht1 = My.Settings.hightorque1
            ht2 = My.Settings.hightorque2
            ht3 = My.Settings.hightorque3
            ht4 = My.Settings.hightorque4
            bookiev2no = My.Settings.bookiev2no
            bookiev2odds = My.Settings.bookiev2odds
            recthreestart = My.Settings.recthreestartbank
            recthreepercent = My.Settings.recthreepercent
            recthreerecover = My.Settings.recthreerecover
            recthreecycles = My.Settings.recthreecycles
            recthreedynamic = My.Settings.recthreedynamic
            recthreebets = My.Settings.recthreebets
            recthreecom = My.Settings.recthreecom
            recthreestake = My.Settings.recthreestake
            ' Persists every assignment made since the last save.
            My.Settings.Save()
            ' Close runs before reload, and both are still inside the Try. An exception raised by
            ' either one shows the Part 2 message even though the settings were already saved.
            Close()
            reload()
        Catch
            ' As in Part 1, this bare Catch reports every exception as a non-numeric entry. Part 2
            ' assignments made before the failure stay in My.Settings and are persisted by the
            ' next Save call.
            MessageBox.Show("Unable to update settings as one or more of the settings for Back Part 2 Staking Plans are not a number!")
        End Try

    End Sub
End Class
