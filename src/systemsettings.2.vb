' Fills the settings form's controls, one betting system at a time, from shared fields when the
' form loads, and puts any system whose values can't be shown back to built-in defaults. Each
' system has its own Try block that copies its fields into labels, value controls, check boxes and
' combo boxes. If any of those copies throws, the whole system goes to its Catch. The Catch writes
' hard-coded defaults to the fields, the controls and the matching My.Settings keys, then saves.
' Because the sections don't depend on each other, a failure in one leaves the values already
' shown by the others as they are.
Imports Microsoft.VisualBasic
Partial Public Class systemsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads. It writes to My.Settings but never reads from it, so the shared
    ''' fields must already hold the values to display before the form opens.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before any control is touched and cleared only after the last section. Any code that
        ' tests firstload therefore sees True for every control change these assignments cause,
        ' including changes made inside a Catch.
        firstload = True
        ' Handles any queued window messages before the controls are filled; handlers run by those
        ' messages already see firstload as True.
        Application.DoEvents()
        'Level Advancement
        Try
            ' An exception at any of these three lines, for example a value the control rejects,
            ' sends the section to the Catch. The Catch then overwrites all three values, even
            ' those already shown.
            leveladvstart.Text = leveladvstarty
            leveladvper.Text = leveladvpery
            leveladvx.Value = leveladvxy
        Catch
            ' Level advancement defaults: start 200, per 2, x 50. The fields, controls and
            ' settings keys are all set to the same numbers so they agree after a failure.
            leveladvstarty = 200
            leveladvpery = 2
            leveladvxy = 50
            leveladvstart.Text = leveladvstarty
            leveladvper.Text = leveladvpery
            leveladvx.Value = leveladvxy
            ' The settings keys differ from the field names (sleveladvstart for leveladvstarty),
            ' so a new value needs its field and key paired by hand.
            My.Settings.sleveladvstart = leveladvstarty
            My.Settings.sleveladvper = leveladvpery
            My.Settings.sleveladvx = leveladvxy
            save()
        End Try
        'End Level Advancement
        'Start 1326 System
        Try
            ' The check boxes take the Boolean fields directly; a field that can't be used as
            ' Checked throws and triggers the reset.
            onethreestart.Text = onethreestart1
            onethreeper.Text = onethreeper1
            onethreeratchet.Checked = onethreeratchet1
            onethreelastbet.Checked = onethreelb1
        Catch
            ' 1326 defaults: start 100, per 2, ratchet and last-bet options both off.
            onethreestart1 = 100
            onethreeper1 = 2
            onethreeratchet1 = False
            onethreelb1 = False
            onethreestart.Text = onethreestart1
            onethreeper.Text = onethreeper1
            onethreeratchet.Checked = onethreeratchet1
            onethreelastbet.Checked = onethreelb1
            ' The adv1326 keys match the onethree fields one for one: start, per, ratchet, lb.
            My.Settings.adv1326start = onethreestart1
            My.Settings.adv1326per = onethreeper1
            My.Settings.adv1326ratchet = onethreeratchet1
            My.Settings.adv1326lb = onethreelb1
            save()
        End Try
        'End 1326 System
        'Start D'Alembert
        Try
            dalembertstart.Text = dalembertbank
            dalembertpercent.Text = dalembertper
            ' Same effect as assigning dalembertswitch to Checked: True checks the box and False
            ' clears it.
            If dalembertswitch = True Then
                dalembertlink.Checked = True
            Else
                dalembertlink.Checked = False
            End If
            ' Reset levels below 2 are raised to 2 before display, and the raised value stays in
            ' the field. For example, a field holding 0 or 1 shows as 2, while 7 shows as 7. On
            ' this Try path the corrected field isn't written to My.Settings.
            If dalembertresetlevel < 2 Then
                dalembertresetlevel = 2
            End If
            dalembertreset.Value = dalembertresetlevel
        Catch
            ' The default reset level is 10, so the clamp below leaves it at 10. The clamp only
            ' takes effect if this default is set below 2.
            dalembertresetlevel = 10
            dalembertbank = 100
            dalembertper = 2
            dalembertswitch = False
            dalembertstart.Text = dalembertbank
            dalembertpercent.Text = dalembertper
            If dalembertswitch = True Then
                dalembertlink.Checked = True
            Else
                dalembertlink.Checked = False
            End If
            If dalembertresetlevel < 2 Then
                dalembertresetlevel = 2
            End If
            dalembertreset.Value = dalembertresetlevel
            ' dalembert2 is the key that stores the reset level; the other three keys are named
            ' after their controls.
            My.Settings.dalembert2 = dalembertresetlevel
            My.Settings.dalembertstart = dalembertbank
            My.Settings.dalembertpercent = dalembertper
            My.Settings.dalembertlink = dalembertswitch
            save()
        End Try
        'End D'Alembert
        'Start Fibonacci
        Try
            fibperl.Text = fibper
            fibstartl.Text = fibstart
            ' fibsequence 1 checks fibseq1. Any other number, such as 0 or 2, checks fibseq2.
            ' Either way exactly one of the pair ends up checked.
            If fibsequence = 1 Then
                fibseq1.Checked = True
                fibseq2.Checked = False
            Else
                fibseq2.Checked = True
                fibseq1.Checked = False
            End If
            If fibresetonoff = True Then
                fibresetbox.Checked = True
            ElseIf fibresetonoff = False Then
                fibresetbox.Checked = False
            End If
        Catch
            ' Only fibsequence gets a default here. fibper, fibstart and fibresetonoff keep their
            ' current values and are shown again as they are, and fibresetonoff isn't written to
            ' My.Settings in this block.
            fibsequence = 1
            fibperl.Text = fibper
            fibstartl.Text = fibstart
            If fibsequence = 1 Then
                fibseq1.Checked = True
                fibseq2.Checked = False
            Else
                fibseq2.Checked = True
                fibseq1.Checked = False
            End If
            If fibresetonoff = True Then
                fibresetbox.Checked = True
            ElseIf fibresetonoff = False Then
                fibresetbox.Checked = False
            End If
            ' fibstarts and fibpers receive whatever fibstart and fibper held when the Try failed.
            My.Settings.fibstarts = fibstart
            My.Settings.fibpers = fibper
            My.Settings.fibsequence = fibsequence
            save()
        End Try
        'End System Load Fibonacci
        'Start up parlay
        Try
            ' The parlay reset level goes to a text field here, not a value control, like the bank
            ' and percent.
            tparlaystart.Text = parlaybank
            tparlayreset.Text = parlayresetlevel
            tparlaypercent.Text = parlayper
            If parlaylinkswitch = True Then
                tparlaylink.Checked = True
            Else
                tparlaylink.Checked = False
            End If
        Catch
            ' Parlay defaults: bank 100, percent 2, link off, reset level 3. parlay2 is the key
            ' that stores the reset level.
            parlaybank = 100
            parlayper = 2
            parlaylinkswitch = False
            parlayresetlevel = 3
            tparlaystart.Text = parlaybank
            tparlayreset.Text = parlayresetlevel
            tparlaypercent.Text = parlayper
            If parlaylinkswitch = True Then
                tparlaylink.Checked = True
            Else
                tparlaylink.Checked = False
            End If
            My.Settings.parlaystartbank = parlaybank
            My.Settings.parlaypercent = parlayper
            My.Settings.parlayswitch = parlaylinkswitch
            My.Settings.parlay2 = parlayresetlevel
            save()
        End Try
        'End System Load parlay
        'Start Fixed Amount Advanced
        Try
            ' advfixed2 is the start amount, advfixed3 feeds advfixedper's Value, and advfixed4
            ' sets the last-bet box.
            advfixedstart.Text = advfixed2
            advfixedper.Value = advfixed3
            advfixedlb.Checked = advfixed4
        Catch
            ' Fixed-amount defaults: start 200, per 5, last-bet off. Here the field names match
            ' their settings keys exactly.
            advfixed2 = 200
            advfixed3 = 5
            advfixed4 = False
            advfixedstart.Text = advfixed2
            advfixedper.Value = advfixed3
            advfixedlb.Checked = advfixed4
            My.Settings.advfixed2 = advfixed2
            My.Settings.advfixed3 = advfixed3
            My.Settings.advfixed4 = advfixed4
            save()
        End Try
        'End System Advanced Fixed
        'Start Kelly System
        Try
            ' Percent, divisor and start are all shown as text; no value control is involved in
            ' this section.
            tkellypercent.Text = kellypercent
            tkellydivisor.Text = kellydivisor
            tkellystart.Text = kellystart
        Catch
            ' Kelly defaults: percent 40, divisor 2, start 100, stored under kelly1, kelly2 and
            ' kelly3 in that order.
            kellypercent = 40
            kellydivisor = 2
            kellystart = 100
            tkellypercent.Text = kellypercent
            tkellydivisor.Text = kellydivisor
            tkellystart.Text = kellystart
            My.Settings.kelly1 = kellypercent
            My.Settings.kelly2 = kellydivisor
            My.Settings.kelly3 = kellystart
            save()
        End Try
        'End System Kelly
        'Start Pro System Settings
        Try
            ' Six pro values: ratchet and integer flags as check boxes, stop loss as a value, and
            ' bank, percent and divisor as text.
            proratchet.Checked = proratchetmode
            prostartbank.Text = proadvancedbank
            propercenttobet.Text = proadvancedper
            prostoplossvalue.Value = prostoploss
            lprodivisor.Text = prodivisor
            prointcheck.Checked = proint
        Catch
            ' Pro defaults: ratchet off, bank 100, percent 2, stop loss 1000, divisor 3, integer
            ' mode off. prostoplossvalue must accept 1000. The Catch has no guard of its own, so
            ' an exception here leaves the Load handler.
            proratchetmode = False
            proadvancedbank = 100
            proadvancedper = 2
            prostoploss = 1000
            prodivisor = 3
            proint = False
            proratchet.Checked = proratchetmode
            prostartbank.Text = proadvancedbank
            propercenttobet.Text = proadvancedper
            prostoplossvalue.Value = prostoploss
            lprodivisor.Text = prodivisor
            prointcheck.Checked = proint
            ' pro2 holds the divisor and pro3 the stop loss; the other pro keys are named after
            ' what they store.
            My.Settings.pro2 = prodivisor
            My.Settings.pro3 = prostoploss
            My.Settings.proratchetbox = proratchetmode
            My.Settings.proadvancedstart = proadvancedbank
            My.Settings.proadvancedpercent = proadvancedper
            My.Settings.proint = proint
            save()
        End Try
        'End Pro System Settings
        'Start Percentage System
        Try
            percentagetobet.Text = percentagestakepercent
            lpercentagestart.Text = percentagestart
            ' Sets ratchet to match percentratchet, while perman and pwd below take their fields
            ' directly.
            If percentratchet = True Then
                ratchet.Checked = True
            Else
                ratchet.Checked = False
            End If

            perman.Checked = percentman
            pwd.Checked = percentwd
        Catch
            ' Percentage defaults: stake 10 percent, start 100, ratchet, manual and withdraw
            ' options all off.
            percentagestakepercent = 10
            percentagestart = 100
            percentratchet = False
            percentman = False
            percentwd = False
            percentagetobet.Text = percentagestakepercent
            lpercentagestart.Text = percentagestart
            If percentratchet = True Then
                ratchet.Checked = True
            Else
                ratchet.Checked = False
            End If
            perman.Checked = percentman
            pwd.Checked = percentwd
            My.Settings.percent1 = percentagestakepercent
            My.Settings.percent2 = percentagestart
            My.Settings.percent3 = percentratchet
            ' percentman is saved under backpermanual rather than a percent-prefixed key.
            My.Settings.backpermanual = percentman
            My.Settings.percentwd = percentwd
            save()
        End Try
        'End Percentage
        'Start Square/Triangle Root
        Try
            rootstartl.Text = rootstart
            rootperl.Text = rootper
            ' squareglobal 1 selects square1; every other value selects square2, so one of the two
            ' is always checked.
            If squareglobal = 1 Then
                square1.Checked = True
                square2.Checked = False
            Else
                square2.Checked = True
                square1.Checked = False
            End If
        Catch
            ' Root defaults: square1 mode (squareglobal 1), start 100, per 2.
            squareglobal = 1
            rootstart = 100
            rootper = 2
            rootstartl.Text = rootstart
            rootperl.Text = rootper
            If squareglobal = 1 Then
                square1.Checked = True
                square2.Checked = False
            Else
                square2.Checked = True
                square1.Checked = False
            End If
            My.Settings.rootstart = rootstart
            My.Settings.rootper = rootper
            My.Settings.squareglobal = squareglobal
            save()
        End Try
        'End system load root
        'Start system load second
        Try
            ' Thirteen level values go to the labels lone to lthirteen, and thirteen values so1 to
            ' so13 go to the value controls s1 to s13, matched by position. One failure among
            ' these 28 lines resets all of them.
            lone.Text = one
            ltwo.Text = two
            lthree.Text = three
            lfour.Text = four
            lfive.Text = five
            lsix.Text = six
            lseven.Text = seven
            leight.Text = eight
            lnine.Text = nine
            lten.Text = ten
            leleven.Text = eleven
            ltwelve.Text = twelve
            lthirteen.Text = thirteen
            lsecmaxstake.Text = secmaxstake
            secstartl.Text = secstart
            s1.Value = so1
            s2.Value = so2
            s3.Value = so3
            s4.Value = so4
            s5.Value = so5
            s6.Value = so6
            s7.Value = so7
            s8.Value = so8
            s9.Value = so9
            s10.Value = so10
            s11.Value = so11
            s12.Value = so12
            s13.Value = so13
        Catch

            ' Default levels fall from 100 at one to 30 at thirteen, while so1 to so13 rise from
            ' 2.1 to 13. so12 and so13 are both 13. The maximum stake defaults to 10 and the start
            ' to 100.
            one = 100
            two = 90
            three = 85
            four = 80
            five = 75
            six = 70
            seven = 65
            eight = 60
            nine = 55
            ten = 50
            eleven = 45
            twelve = 40
            thirteen = 30
            secmaxstake = 10
            secstart = 100
            so1 = 2.1
            so2 = 2.2
            so3 = 2.3
            so4 = 2.6
            so5 = 3
            so6 = 3.2
            so7 = 3.5
            so8 = 4
            so9 = 4.5
            so10 = 5.5
            so11 = 7
            so12 = 13
            so13 = 13
            lone.Text = one
            ltwo.Text = two
            lthree.Text = three
            lfour.Text = four
            lfive.Text = five
            lsix.Text = six
            lseven.Text = seven
            leight.Text = eight
            lnine.Text = nine
            lten.Text = ten
            leleven.Text = eleven
            ltwelve.Text = twelve
            lthirteen.Text = thirteen
            lsecmaxstake.Text = secmaxstake
            secstartl.Text = secstart
            s1.Value = so1
            s2.Value = so2
            s3.Value = so3
            s4.Value = so4
            s5.Value = so5
            s6.Value = so6
            s7.Value = so7
            s8.Value = so8
            s9.Value = so9
            s10.Value = so10
            s11.Value = so11
            s12.Value = so12
            s13.Value = so13

            ' Each level field has a sec-prefixed key, while the so values keep their own names as
            ' keys.
            My.Settings.secone = one
            My.Settings.sectwo = two
            My.Settings.secthree = three
            My.Settings.secfour = four
            My.Settings.secfive = five
            My.Settings.secsix = six
            My.Settings.secseven = seven
            My.Settings.seceight = eight
            My.Settings.secnine = nine
            My.Settings.secten = ten
            My.Settings.seceleven = eleven
            My.Settings.sectwelve = twelve
            My.Settings.secthirteen = thirteen
            My.Settings.secmax = secmaxstake
            My.Settings.secstart = secstart
            My.Settings.so1 = so1
            My.Settings.so2 = so2
            My.Settings.so3 = so3
            My.Settings.so4 = so4
            My.Settings.so5 = so5
            My.Settings.so6 = so6
            My.Settings.so7 = so7
            My.Settings.so8 = so8
            My.Settings.so9 = so9
            My.Settings.so10 = so10
            My.Settings.so11 = so11
            My.Settings.so12 = so12
            My.Settings.so13 = so13
            ' This block calls My.Settings.Save directly instead of save(), which does the same
            ' thing.
            My.Settings.Save()
        End Try
        'End System Load Second
        'Start System Labouchere
        Try
            ' The low and high stakes go to value controls; the stop loss and start bank are shown
            ' as text.
            labolow.Value = labostakevalue
            labohigh.Value = labohighstakevalue
            labstoploss.Text = labostop
            reverselabouchere.Checked = labreverse
            labstartbankl.Text = labstart
        Catch

            ' Labouchere defaults: low stake 1, high stake 6, stop loss 21, reverse mode off,
            ' start bank 100.
            labostakevalue = 1
            labohighstakevalue = 6
            labostop = 21
            labreverse = False
            labstart = 100
            labolow.Value = labostakevalue
            labohigh.Value = labohighstakevalue
            labstoploss.Text = labostop
            reverselabouchere.Checked = labreverse
            labstartbankl.Text = labstart
            My.Settings.labo1 = labostakevalue
            My.Settings.labo2 = labohighstakevalue
            My.Settings.labo3 = labostop
            My.Settings.labreversemode = labreverse
            My.Settings.labstartbank = labstart
            save()
        End Try
        'End System Labouchere
        'Start Retirement System
        Try
            ' Odds, start bank and bank percent are all shown as text labels.
            lretire1.Text = retireodds
            lretire2.Text = retirestartbank
            lretire3.Text = retirebankpercent
        Catch
            ' Retirement defaults: odds 3, start bank 100, bank percent 1, stored under retire1 to
            ' retire3 in that order.
            retireodds = 3
            retirestartbank = 100
            retirebankpercent = 1
            lretire1.Text = retireodds
            lretire2.Text = retirestartbank
            lretire3.Text = retirebankpercent
            My.Settings.retire1 = retireodds
            My.Settings.retire2 = retirestartbank
            My.Settings.retire3 = retirebankpercent
            save()
        End Try
        'End Retirement System
        'Start Bookie System Load
        Try
            ' The bookie bank and bet go to text, and the link flag goes to a check box.
            book1.Text = bookiebank
            book2.Text = bookiebet
            booklink.Checked = bookielinked
        Catch
            ' Bookie defaults: bank 100, bet 10, link off.
            bookiebank = 100
            bookiebet = 10
            bookielinked = False
            book1.Text = bookiebank
            book2.Text = bookiebet
            booklink.Checked = bookielinked
            My.Settings.bookie1 = bookiebank
            My.Settings.bookie2 = bookiebet
            My.Settings.bookielink = bookielinked
            save()
        End Try
        'End Bookie System Load
        'Start System Load XYZ
        Try
            ' The twenty sequence values x1 to x20 are text. ifwin and iflose take item indexes,
            ' so xyzwin and xyzlose must lie within each list's item range or the assignment
            ' throws.
            x1.Text = xyz1
            x2.Text = xyz2
            x3.Text = xyz3
            x4.Text = xyz4
            x5.Text = xyz5
            x6.Text = xyz6
            x7.Text = xyz7
            x8.Text = xyz8
            x9.Text = xyz9
            x10.Text = xyz10
            x11.Text = xyz11
            x12.Text = xyz12
            x13.Text = xyz13
            x14.Text = xyz14
            x15.Text = xyz15
            x16.Text = xyz16
            x17.Text = xyz17
            x18.Text = xyz18
            x19.Text = xyz19
            x20.Text = xyz20
            xyzstartl.Text = xyzstart
            xyzperl.Text = xyzper
            ifwin.SelectedIndex = xyzwin
            iflose.SelectedIndex = xyzlose
            ' y1 takes the sequence choice xyzseq as its Value.
            y1.Value = xyzseq
        Catch

            ' The defaults number the sequence 1 to 20 in order. xyzwin 3 needs ifwin to hold at
            ' least four items, and xyzlose 0 selects iflose's first item.
            xyz1 = 1
            xyz2 = 2
            xyz3 = 3
            xyz4 = 4
            xyz5 = 5
            xyz6 = 6
            xyz7 = 7
            xyz8 = 8
            xyz9 = 9
            xyz10 = 10
            xyz11 = 11
            xyz12 = 12
            xyz13 = 13
            xyz14 = 14
            xyz15 = 15
            xyz16 = 16
            xyz17 = 17
            xyz18 = 18
            xyz19 = 19
            xyz20 = 20
            xyzstart = 100
            xyzper = 2
            xyzwin = 3
            xyzlose = 0
            xyzseq = 1
            x1.Text = xyz1
            x2.Text = xyz2
            x3.Text = xyz3
            x4.Text = xyz4
            x5.Text = xyz5
            x6.Text = xyz6
            x7.Text = xyz7
            x8.Text = xyz8
            x9.Text = xyz9
            x10.Text = xyz10
            x11.Text = xyz11
            x12.Text = xyz12
            x13.Text = xyz13
            x14.Text = xyz14
            x15.Text = xyz15
            x16.Text = xyz16
            x17.Text = xyz17
            x18.Text = xyz18
            x19.Text = xyz19
            x20.Text = xyz20
            xyzstartl.Text = xyzstart
            xyzperl.Text = xyzper
            ifwin.SelectedIndex = xyzwin
            iflose.SelectedIndex = xyzlose
            y1.Value = xyzseq
            ' Settings keys use the xyZ spelling while the fields use xyz; the start and percent
            ' keys keep the lower-case xyz.
            My.Settings.xyZ1 = xyz1
            My.Settings.xyZ2 = xyz2
            My.Settings.xyZ3 = xyz3
            My.Settings.xyZ4 = xyz4
            My.Settings.xyZ5 = xyz5
            My.Settings.xyZ6 = xyz6
            My.Settings.xyZ7 = xyz7
            My.Settings.xyZ8 = xyz8
            My.Settings.xyZ9 = xyz9
            My.Settings.xyZ10 = xyz10
            My.Settings.xyZ11 = xyz11
            My.Settings.xyZ12 = xyz12
            My.Settings.xyZ13 = xyz13
            My.Settings.xyZ14 = xyz14
            My.Settings.xyZ15 = xyz15
            My.Settings.xyZ16 = xyz16
            My.Settings.xyZ17 = xyz17
            My.Settings.xyZ18 = xyz18
            My.Settings.xyZ19 = xyz19
            My.Settings.xyZ20 = xyz20
            My.Settings.xyzstart = xyzstart
            My.Settings.xyzper = xyzper
            My.Settings.xyZwin = xyzwin
            My.Settings.xyZlose = xyzlose
            My.Settings.xyZseq = xyzseq
            save()
        End Try
        'End System Load XYZ
        'Start System Load Infinite

        Try

            linfstartbank.Text = infinitestartbank
            linfpercent.Text = infinitepercent
            ' infwindo and inflosedo are choice codes: 1 maps to index 0 and any other value to
            ' index 1. For example, infwindo 2 selects the second item of linfwin.
            If infwindo = 1 Then
                linfwin.SelectedIndex = 0
            Else
                linfwin.SelectedIndex = 1
            End If
            If inflosedo = 1 Then
                linflose.SelectedIndex = 0
            Else
                linflose.SelectedIndex = 1
            End If
            ' Only negative point counts are replaced, with 1; zero is kept. So -3 becomes 1 while
            ' 0 stays 0, and the change stays in the field without being saved on this path.
            If infwindopoints < 0 Then
                infwindopoints = 1
            End If
            If inflosedopoints < 0 Then
                inflosedopoints = 1
            End If
            linfwinpoints.Value = infwindopoints
            linflosepoints.Value = inflosedopoints
            linflink.Checked = inflinkswitch
            ' upxinteger is shown here, but it is neither reset in the Catch nor saved in this
            ' section.
            upxi.Checked = upxinteger
        Catch

            ' Infinite defaults: bank 100, percent 2, win code 2 (index 1), lose code 1 (index 0),
            ' win points 3, lose points 1, link off. The negative checks that follow leave these
            ' defaults unchanged.
            infinitestartbank = 100
            infinitepercent = 2
            infwindo = 2
            inflosedo = 1
            infwindopoints = 3
            inflosedopoints = 1
            inflinkswitch = False
            linfstartbank.Text = infinitestartbank
            linfpercent.Text = infinitepercent
            If infwindo = 1 Then
                linfwin.SelectedIndex = 0
            Else
                linfwin.SelectedIndex = 1
            End If
            If inflosedo = 1 Then
                linflose.SelectedIndex = 0
            Else
                linflose.SelectedIndex = 1
            End If
            If infwindopoints < 0 Then
                infwindopoints = 1
            End If
            If inflosedopoints < 0 Then
                inflosedopoints = 1
            End If
            linfwinpoints.Value = infwindopoints
            linflosepoints.Value = inflosedopoints
            linflink.Checked = inflinkswitch
            upxi.Checked = upxinteger
            My.Settings.infstartbank = infinitestartbank
            My.Settings.infpercent = infinitepercent
            My.Settings.infwin = infwindo
            My.Settings.inflose = inflosedo
            My.Settings.infwinpoints = infwindopoints
            My.Settings.inflosepoints = inflosedopoints
            My.Settings.inflink = inflinkswitch
            save()
        End Try
        'End System Load Infinite
        'Start System Load LP28
        Try
            ' The LP28 start and percent are text, and the link flag is a check box.
            llp28start.Text = lp28startbank
            llp28percent.Text = lp28percent
            llp28link.Checked = lp28linkswitch
        Catch

            lp28startbank = 100
            lp28percent = 2
            lp28linkswitch = False
            llp28start.Text = lp28startbank
            llp28percent.Text = lp28percent
            llp28link.Checked = lp28linkswitch
            ' The LP28 values go to lp-prefixed keys: lpstart, lppercent, lplinkswitch.
            My.Settings.lpstart = lp28startbank
            My.Settings.lppercent = lp28percent
            My.Settings.lplinkswitch = lp28linkswitch
            save()
        End Try
        'End System Load LP28
        'Start System Load BP+
        Try
            ' recamount, reccycle and recbets go to value controls; the three If blocks below set
            ' each check box to match its Boolean field.
            bperrecstart.Text = recstart
            bperrecpercent.Text = recpercent
            bperrecamount.Value = recamount
            bperreccycle.Value = reccycle
            bperrecbets.Value = recbets
            If reclink = True Then
                bperreclink.Checked = True
            Else
                bperreclink.Checked = False
            End If
            If reccom = True Then
                bperreccom.Checked = True
            Else
                bperreccom.Checked = False
            End If
            If recinitialstake = True Then
                bperrecinitialstake.Checked = True
            Else
                bperrecinitialstake.Checked = False
            End If

        Catch

            ' BP+ defaults: start 100, percent 2, recover amount 100, cycles 2, bets 4, and the
            ' link, commission and initial-stake options all off.
            recstart = 100
            recpercent = 2
            recamount = 100
            reccycle = 2
            reclink = False
            recbets = 4
            reccom = False
            recinitialstake = False
            bperrecstart.Text = recstart
            bperrecpercent.Text = recpercent
            bperrecamount.Value = recamount
            bperreccycle.Value = reccycle
            bperrecbets.Value = recbets
            If reclink = True Then
                bperreclink.Checked = True
            Else
                bperreclink.Checked = False
            End If
            If reccom = True Then
                bperreccom.Checked = True
            Else
                bperreccom.Checked = False
            End If
            If recinitialstake = True Then
                bperrecinitialstake.Checked = True
            Else
                bperrecinitialstake.Checked = False
            End If
            My.Settings.recstart = recstart
            My.Settings.recpercent = recpercent
            My.Settings.recamount = recamount
            My.Settings.reccycle = reccycle
            My.Settings.reclink = reclink
            My.Settings.recbets = recbets
            My.Settings.reccom = reccom
            My.Settings.recinitialstake = recinitialstake
            save()
        End Try
        'End System Load BP+
        'Start system load saw
        Try
            ' The saw stop loss goes to a value control; the start and target are text.
            sawstar.Text = sawstart
            sawtarge.Text = sawtarget
            sawstoplos.Value = sawstoploss
            sawlin.Checked = sawlink
            sawcom.Checked = sawreccom
        Catch

            ' Saw defaults: start 200, target 2, stop loss 5, link and commission off.
            sawstart = 200
            sawtarget = 2
            sawstoploss = 5
            sawlink = False
            sawreccom = False
            ' sawcom is cleared directly rather than from sawreccom. sawreccom is also False at
            ' this point, so the result is the same.
            sawcom.Checked = False
            sawstar.Text = sawstart
            sawtarge.Text = sawtarget
            sawstoplos.Value = sawstoploss
            sawlin.Checked = sawlink
            My.Settings.sawstart = sawstart
            My.Settings.sawtarget = sawtarget
            My.Settings.sawstoploss = sawstoploss
            My.Settings.sawlink = sawlink
            My.Settings.sawreccom = sawreccom
            save()
        End Try
        'End system load saw
        'Start system load Rolling
        Try
            ' Bank and percent go to text; the link and rolla flags go to check boxes.
            rollb.Text = rollbank
            rollp.Text = rollper
            rolll.Checked = rolllink
            rollanal.Checked = rolla
        Catch

            rollbank = 200
            rollper = 2
            rolllink = False
            ' rolla is the only flag in this handler whose default is True; every other Boolean
            ' default here is False.
            rolla = True
            rollb.Text = rollbank
            rollp.Text = rollper
            rolll.Checked = rolllink
            rollanal.Checked = rolla
            My.Settings.rollbank = rollbank
            My.Settings.rollper = rollper
            My.Settings.rolllink = rolllink
            My.Settings.rollanal = rolla
            save()
        End Try
        'End system load Rolling
        'Start system load Roll Two
        Try
            ' rt21 to rt24 are the Roll Two start, percent, bet count and link flag, in that
            ' order.
            rt2start.Text = rt21
            rt2per.Text = rt22
            rt2bets.Value = rt23
            rt2link.Checked = rt24
        Catch

            ' Roll Two defaults: start 100, percent 1, bets 2, link off. Each field shares its
            ' name with its settings key.
            rt21 = 100
            rt22 = 1
            rt23 = 2
            rt24 = False
            rt2start.Text = rt21
            rt2per.Text = rt22
            rt2bets.Value = rt23
            rt2link.Checked = rt24
            My.Settings.rt21 = rt21
            My.Settings.rt22 = rt22
            My.Settings.rt23 = rt23
            My.Settings.rt24 = rt24
            save()
        End Try
        'End system load Roll Two
        'Start system load High Torque
        Try
            ' This section also fills the phantom controls from bookiev2no and bookiev2odds, so
            ' any failure among the six lines resets High Torque and those two values together.
            ht1l.Text = ht1
            ht2l.Text = ht2
            ht3l.Value = ht3
            ht4l.Checked = ht4
            phantomno.Value = bookiev2no
            phantomodds.Value = bookiev2odds
        Catch

            ' High Torque defaults: start 100, per 2, ht3 5, ht4 off; phantom count 0 and odds 2.
            ht1 = 100
            ht2 = 2
            ht3 = 5
            ht4 = False
            bookiev2no = 0
            bookiev2odds = 2
            ht1l.Text = ht1
            ht2l.Text = ht2
            ' The Catch sets ht3l through Text, while the Try path above sets it through Value.
            ht3l.Text = ht3
            ht4l.Checked = ht4
            phantomno.Value = bookiev2no
            phantomodds.Value = bookiev2odds
            My.Settings.hightorque1 = ht1
            My.Settings.hightorque2 = ht2
            My.Settings.hightorque3 = ht3
            My.Settings.hightorque4 = ht4
            My.Settings.bookiev2no = bookiev2no
            My.Settings.bookiev2odds = bookiev2odds
            save()
        End Try
        'End system load High Torque
        'Start system loadRecovery 3
        Try
            ' Start and percent go to text; recover, cycles and bets go to value controls.
            rec3startbank.Text = recthreestart
            rec3percent.Text = recthreepercent
            rec3recover.Value = recthreerecover
            rec3cycles.Value = recthreecycles
            rec3bets.Value = recthreebets
            ' Each If block gives its check box the same state as the matching recthree flag.
            If recthreedynamic = True Then
                rec3dynamic.Checked = True
            Else
                rec3dynamic.Checked = False
            End If
            If recthreecom = True Then
                rec3com.Checked = True
            Else
                rec3com.Checked = False
            End If
            If recthreestake = True Then
                rec3stake.Checked = True
            Else
                rec3stake.Checked = False
            End If
        Catch

            ' Recovery 3 defaults match BP+ except for the start bank, which is 200 instead of
            ' 100. The dynamic, commission and stake options are all off.
            recthreestart = 200
            recthreepercent = 2
            recthreerecover = 100
            recthreecycles = 2
            recthreedynamic = False
            recthreebets = 4
            recthreecom = False
            recthreestake = False
            rec3startbank.Text = recthreestart
            rec3percent.Text = recthreepercent
            rec3recover.Value = recthreerecover
            rec3cycles.Value = recthreecycles
            rec3bets.Value = recthreebets
            If recthreedynamic = True Then
                rec3dynamic.Checked = True
            Else
                rec3dynamic.Checked = False
            End If
            If recthreecom = True Then
                rec3com.Checked = True
            Else
                rec3com.Checked = False
            End If
            If recthreestake = True Then
                rec3stake.Checked = True
            Else
                rec3stake.Checked = False
            End If
            ' Each recthree field has its own key; only the start uses a longer key name,
            ' recthreestartbank.
            My.Settings.recthreestartbank = recthreestart
            My.Settings.recthreepercent = recthreepercent
            My.Settings.recthreerecover = recthreerecover
            My.Settings.recthreecycles = recthreecycles
            My.Settings.recthreedynamic = recthreedynamic
            My.Settings.recthreebets = recthreebets
            My.Settings.recthreecom = recthreecom
            My.Settings.recthreestake = recthreestake
            save()
        End Try
        'End system loadRecovery 3
        firstload = False
    End Sub


    ''' <summary>
    ''' Writes every user-scoped My.Settings value, as laysystemsettings.save does.
    ''' </summary>
    Public Sub save()
        ' Every Catch block except the one for the thirteen levels ends by calling this. Each
        ' section's defaults are therefore saved as soon as they are set, before the next section
        ' runs.
        My.Settings.Save()
    End Sub

End Class
