' Restores fixed default values for several groups of variables, saves them to the application's
' settings, and refreshes the main display. Each reset routine works in two passes. First it
' assigns hard-coded defaults to variables declared outside these routines. Then it copies each
' variable into a My.Settings entry and calls My.Settings.Save once at the end.
' Resetallinitialvalues and layResetallinitialvalues both write useminmax, so that flag is shared
' between them. reload shows a loading screen and a wait cursor while it rebuilds the results
' grid, the displays and the settings in a fixed order.
Partial Module Module1

    ''' <summary>
    ''' Sets the variables before the settings so that each settings entry receives the new default.
    ''' If a value is added to one pass and not the other, the variable and its stored setting end
    ''' up holding different values.
    ''' </summary>
    Public Sub ewresetallinitialvalues()


        ewdiv = 4

        ewlevelstake = 2

        ewlevelstartbank = 100

        ' Settings keys here do not follow the variable names: ewdiv goes to ewn and ewlevelstake
        ' to ewstake. Read the pairing line by line when adding or renaming a value.
        My.Settings.ewn = ewdiv

        My.Settings.ewstake = ewlevelstake

        My.Settings.ewstart = ewlevelstartbank

        ewcombinedper = 2
        ewcombinedstart = 100
        ' The two ratios reset to 40 and 60, which add up to 100.
        ewcombinedwinratio = 40
        ewcombinedewratio = 60
        ewcombinedratchet = 0

        'EW Combined recalc resets
        ewcombinedrecalc = 3000

        ' The per value goes to ewcombinedp, and the two ratios go to ewcombinedp1 and
        ' ewcombinedp2.
        My.Settings.ewcombinedp = ewcombinedper
        My.Settings.ewcombineds = ewcombinedstart
        My.Settings.ewcombinedp1 = ewcombinedwinratio
        My.Settings.ewcombinedp2 = ewcombinedewratio

        My.Settings.ewcombinedr = ewcombinedratchet

        My.Settings.ewcombinedrecalc = ewcombinedrecalc

        ' Save writes the user-scoped settings to storage. Without it, the assignments above last
        ' only for the running session.
        My.Settings.Save()


    End Sub


    ''' <summary>
    ''' Resets every group listed below using the same two passes. A single Save at the end persists
    ''' all groups together.
    ''' </summary>
    Public Sub Resetallinitialvalues()


        ' layResetallinitialvalues also resets useminmax and writes it to the same useminmaxs
        ' setting. Running either routine therefore resets this shared value.
        useminmax = 0

        minstake = 1


        maxstake = 100

        leveladvstarty = 200

        leveladvpery = 2


        leveladvxy = 50
        onethreestart1 = 100
        onethreeper1 = 2
        onethreeratchet1 = 0
        onethreelb1 = 0

        'Dalembert Resets
        dalembertresetlevel = 10
        dalembertbank = 100
        dalembertper = 2
        dalembertswitch = 0

        'Fib resets
        fibstart = 100
        fibper = 2
        fibsequence = 1
        ' The stake percent resets to 10, the same default the lay routine gives
        ' laypercentagestakepercent.
        percentagestakepercent = 10
        percentagestart = 100
        percentratchet = 0
        percentman = 0

        'weekly disabled check
        percentwd = 0


        'Parlay Resets
        parlaybank = 100
        parlayper = 2
        parlaylinkswitch = 0
        parlayresetlevel = 3

        'Pro resets
        prodivisor = 3
        prostoploss = 1000
        proratchetmode = 0
        proadvancedbank = 100
        proadvancedper = 2

        advfixed2 = 200
        advfixed3 = 5
        advfixed4 = 0


        'Kelly Resets
        kellypercent = 40
        kellydivisor = 2
        kellystart = 100


        rootstart = 100
        rootper = 2

        'Square root resets
        squareglobal = 1


        ' Stake value, high stake value and stop reset to 1, 6 and 21. The lay Labouchere group
        ' resets to the same three numbers.
        labostakevalue = 1
        labohighstakevalue = 6
        labostop = 21
        labreverse = 0
        labstart = 100


        'Should I Retire? Resets
        retireodds = 3
        retirestartbank = 100
        retirebankpercent = 1


        bookiebank = 100
        bookiebet = 10

        'xyz resets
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
        ' xyz1 to xyz20 above reset to their own index, 1 through 20. Start and per reset to 100
        ' and 2, the pattern many other groups use.
        xyzstart = 100
        xyzper = 2
        xyzwin = 3
        xyzlose = 0
        xyzseq = 1

        'section s resets
        one = 100
        ' one to thirteen fall from 100: first to 90, then by 5 each step down to 40, and finally
        ' to 30. They are saved as secone to secthirteen.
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
        ' so1 to so13 rise from 2.1 to 13, with so12 and so13 both set to 13. They are saved under
        ' settings keys with the same names.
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

        infinitestartbank = 100
        infinitepercent = 2
        infwindo = 2
        inflosedo = 1
        infwindopoints = 3
        inflosedopoints = 1
        inflinkswitch = 0

        lp28startbank = 100
        lp28percent = 2
        lp28linkswitch = 0

        recstart = 100
        recpercent = 2
        recamount = 100
        reccycle = 2
        reclink = 0
        recbets = 4
        reccom = 0
        recinitialstake = 0

        sawstart = 200
        sawtarget = 2
        sawstoploss = 5
        sawlink = 0
        sawreccom = 0


        rollbank = 200
        rollper = 2
        rolllink = 0

        rt21 = 100
        rt22 = 1
        rt23 = 2
        rt24 = 0


        ht1 = 200
        ht2 = 2
        ht3 = 10
        ht4 = 0

        bookiev2no = 0
        bookiev2odds = 2

        'RecoveryThree
        recthreestart = 200
        ' RecoveryThree uses the same percent, recover amount, cycles and bets as the Recovery
        ' group (2, 100, 2 and 4). Its start differs: 200 here, 100 there.
        recthreepercent = 2
        recthreerecover = 100
        recthreecycles = 2
        recthreedynamic = 0
        recthreebets = 4
        recthreecom = 0
        recthreestake = 0


        ' Second pass: each variable is copied into its settings entry. Several keys differ from
        ' their variable names, for example dalembertresetlevel to dalembert2, prodivisor to pro2
        ' and percentman to backpermanual. Match entries by the right-hand side, not by the key.
        My.Settings.useminmaxs = useminmax
        'Put in the reset rows
        My.Settings.minstakes = minstake

        My.Settings.maxstakes = maxstake

        My.Settings.sleveladvstart = leveladvstarty
        My.Settings.sleveladvper = leveladvpery
        My.Settings.sleveladvx = leveladvxy


        My.Settings.adv1326start = onethreestart1
        My.Settings.adv1326per = onethreeper1
        My.Settings.adv1326ratchet = onethreeratchet1
        My.Settings.adv1326lb = onethreelb1
        My.Settings.dalembert2 = dalembertresetlevel
        My.Settings.dalembertstart = dalembertbank
        My.Settings.dalembertpercent = dalembertper
        My.Settings.dalembertlink = dalembertswitch
        My.Settings.fibstarts = fibstart
        My.Settings.fibpers = fibper
        My.Settings.fibsequence = fibsequence
        My.Settings.percent1 = percentagestakepercent
        My.Settings.percent2 = percentagestart
        My.Settings.percent3 = percentratchet
        My.Settings.backpermanual = percentman
        My.Settings.percentwd = percentwd

        My.Settings.parlaystartbank = parlaybank
        My.Settings.parlaypercent = parlayper
        My.Settings.parlayswitch = parlaylinkswitch
        My.Settings.parlay2 = parlayresetlevel
        My.Settings.pro2 = prodivisor
        My.Settings.pro3 = prostoploss
        My.Settings.proratchetbox = proratchetmode
        My.Settings.proadvancedstart = proadvancedbank
        My.Settings.proadvancedpercent = proadvancedper

        My.Settings.advfixed2 = advfixed2
        My.Settings.advfixed3 = advfixed3
        My.Settings.advfixed4 = advfixed4

        My.Settings.kelly1 = kellypercent
        My.Settings.kelly2 = kellydivisor
        My.Settings.kelly3 = kellystart

        My.Settings.rootstart = rootstart
        My.Settings.rootper = rootper

        My.Settings.squareglobal = squareglobal

        My.Settings.labstartbank = labstart

        My.Settings.labo1 = labostakevalue
        My.Settings.labo2 = labohighstakevalue
        My.Settings.labo3 = labostop
        My.Settings.labreversemode = labreverse

        My.Settings.retire1 = retireodds
        My.Settings.retire2 = retirestartbank
        My.Settings.retire3 = retirebankpercent


        My.Settings.bookie1 = bookiebank
        My.Settings.bookie2 = bookiebet

        'Xyz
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


        'Infinite
        My.Settings.infstartbank = infinitestartbank
        My.Settings.infpercent = infinitepercent

        My.Settings.infwin = infwindo
        My.Settings.inflose = inflosedo

        My.Settings.infwinpoints = infwindopoints
        My.Settings.inflosepoints = inflosedopoints
        My.Settings.inflink = inflinkswitch

        'Liability Profit
        My.Settings.lpstart = lp28startbank
        My.Settings.lppercent = lp28percent
        My.Settings.lplinkswitch = lp28linkswitch

        'Recovery
        My.Settings.recstart = recstart
        My.Settings.recpercent = recpercent

        My.Settings.recamount = recamount
        My.Settings.reccycle = reccycle
        My.Settings.reclink = reclink
        My.Settings.recbets = recbets
        My.Settings.reccom = reccom

        My.Settings.recinitialstake = recinitialstake

        'Waterfall (Saw)
        My.Settings.sawstart = sawstart
        My.Settings.sawtarget = sawtarget
        My.Settings.sawstoploss = sawstoploss
        My.Settings.sawlink = sawlink
        My.Settings.sawreccom = sawreccom

        'Rollercoaster
        My.Settings.rollbank = rollbank
        My.Settings.rollper = rollper
        My.Settings.rolllink = rolllink

        My.Settings.rt21 = rt21
        My.Settings.rt22 = rt22
        My.Settings.rt23 = rt23
        My.Settings.rt24 = rt24

        'High torque
        My.Settings.hightorque1 = ht1
        My.Settings.hightorque2 = ht2
        My.Settings.hightorque3 = ht3
        My.Settings.hightorque4 = ht4

        'bookiev2
        My.Settings.bookiev2no = bookiev2no
        My.Settings.bookiev2odds = bookiev2odds

        'recover textfile
        My.Settings.recthreestartbank = recthreestart
        My.Settings.recthreepercent = recthreepercent
        My.Settings.recthreerecover = recthreerecover
        My.Settings.recthreecycles = recthreecycles
        My.Settings.recthreedynamic = recthreedynamic
        My.Settings.recthreebets = recthreebets
        My.Settings.recthreecom = recthreecom
        My.Settings.recthreestake = recthreestake


        'Sectiond3
        My.Settings.secone = one
        ' Only the section values change names on the way to settings (one to secone and so on).
        ' The so values keep their own names.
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


        'section s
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

        'save the settings
        My.Settings.Save()


    End Sub
    ''' <summary>
    ''' Follows the same two-pass layout as Resetallinitialvalues for the lay-prefixed groups and
    ''' ends with its own Save. Apart from useminmax, it leaves the other routine's values alone.
    ''' </summary>
    Public Sub layResetallinitialvalues()


        ' Shares the useminmax variable and useminmaxs setting with Resetallinitialvalues, so
        ' resetting the lay groups also resets that value.
        useminmax = 0

        layminstake = 1


        laymaxstake = 100

        laylevelstart = 100
        laylevelper = 2


        'Liability
        layliabstart = 100
        layliabilityvalue = 20

        'Mixed
        laymixstart = 100
        laymixedstakevalue = 2
        laymixedliabvalue = 20
        laymixedcutoffvalue = 11
        laymixedreverse = 0

        'Percentage of Liability
        layperliabilitypercent = 4
        layperliabilitybank = 100
        ' These ratchet and manual values reset to False rather than 0, so their settings entries
        ' receive Boolean values. The percentage-of-stakes ratchet and manual values below also
        ' use False.
        layperliabratchet = False
        layperliabmanual = False

        'Percentage of stakes
        laypercentagestakepercent = 10
        laypercentagestart = 100
        laypercentratchet = False
        laypermanual = False

        'Maria
        laymariabank = 3000
        ' laymarial1 to laymarial6 rise (3.5, 7.5, 11, 980, 990, 1000) while laymariap1 to
        ' laymariap6 fall from 1 to 0.05. Maria Liability resets to the same twelve numbers and
        ' the same days-bets, but its bank starts at 100 instead of 3000.
        laymariadaysbets = 5
        laymariaman = 0
        laymariabands = 0
        laymarial1 = 3.5
        laymarial2 = 7.5
        laymarial3 = 11
        laymariap1 = 1
        laymariap2 = 0.6
        laymariap3 = 0.4
        laymarial4 = 980
        laymarial5 = 990
        laymarial6 = 1000
        laymariap4 = 0.2
        laymariap5 = 0.1
        laymariap6 = 0.05

        'Maria Liability
        laymarialiabbank = 100
        laymarialiabdaysbets = 5
        laymarialiabman = 0
        laymarialiabbands = 0
        laymarialiabl1 = 3.5
        laymarialiabl2 = 7.5
        laymarialiabl3 = 11
        laymarialiabl4 = 980
        laymarialiabl5 = 990
        laymarialiabl6 = 1000
        laymarialiabp1 = 1
        laymarialiabp2 = 0.6
        laymarialiabp3 = 0.4
        laymarialiabp4 = 0.2
        laymarialiabp5 = 0.1
        laymarialiabp6 = 0.05

        'Ladder
        layladderstart = 100
        layladderper = 2
        layladdercutoff = 3
        layladderreccom = 0

        'Kelly
        laykellyexpected = 3
        laykellydivisor = 2
        laykellybank = 1000
        laykellyfixed = 0

        '1-4
        lay14start = 100
        lay14per = 2
        lay14lastbet = 1

        'High-pro
        layhiprostartbank = 1000
        layhipropercent = 1
        layhiprolastbet = 0

        'Percentage of liability rec
        layperrecstart = 100
        layperrecpercent = 2
        layperrecamount = 100
        layperreccycle = 2
        layperreclink = 0
        layperrecbets = 4
        layperreccom = 0
        layperrecinitialstake = 0


        'Labouchere
        laylabstart = 100
        laylabostakevalue = 1
        laylabohighstakevalue = 6
        laylabostop = 21
        laylabreverse = 0


        'Xyzs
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
        ' Resets to the same numbers as the xyz group in Resetallinitialvalues: 1 to 20, then
        ' start 100, per 2, win 3, lose 0 and seq 1.
        layxyzstart = 100
        layxyzper = 2
        layxyzwin = 3
        layxyzlose = 0
        layxyzseq = 1

        'Up/down
        layupdownstart = 200
        layupdownper = 2
        ' -20 is the only negative default in these routines.
        layupdownwin = -20
        layupdownlose = 100
        layupdownlb = 0

        'Laygoff
        laygoffstart = 200
        laygoffpercent = 2
        laygoffrecover = 2
        laygofflarge = 200
        laygoffswitch = 0


        'Liability
        My.Settings.useminmaxs = useminmax
        My.Settings.layminstakes = layminstake
        My.Settings.laymaxstakes = laymaxstake
        My.Settings.laylevelstart = laylevelstart
        My.Settings.laylevelper = laylevelper

        My.Settings.layliabstart = layliabstart
        My.Settings.layliability1 = layliabilityvalue

        My.Settings.laymixstart = laymixstart
        My.Settings.laymixed1 = laymixedstakevalue
        My.Settings.laymixed2 = laymixedliabvalue
        My.Settings.laymixed3 = laymixedcutoffvalue
        My.Settings.laymixreverse = laymixedreverse

        'Percentage of liability
        My.Settings.layperliability1 = layperliabilitypercent
        My.Settings.layperliability2 = layperliabilitybank
        My.Settings.perliabratch = layperliabratchet
        My.Settings.slayperliabman = layperliabmanual

        'Laypercentage
        My.Settings.laypercent1 = laypercentagestakepercent
        My.Settings.laypercent2 = laypercentagestart
        My.Settings.laypercent3 = laypercentratchet
        My.Settings.slayperman = laypermanual


        'Maria
        My.Settings.maria1 = laymariabank
        My.Settings.maria2 = laymariadaysbets
        My.Settings.maria3 = laymariaman
        My.Settings.mariabands = laymariabands
        My.Settings.marial1 = laymarial1
        My.Settings.marial2 = laymarial2
        My.Settings.marial3 = laymarial3
        My.Settings.mariap1 = laymariap1
        My.Settings.mariap2 = laymariap2
        My.Settings.mariap3 = laymariap3
        My.Settings.marial4 = laymarial4
        My.Settings.marial5 = laymarial5
        My.Settings.marial6 = laymarial6
        My.Settings.mariap4 = laymariap4
        My.Settings.mariap5 = laymariap5
        My.Settings.mariap6 = laymariap6

        'Maria Liability
        My.Settings.mliab1 = laymarialiabbank
        My.Settings.mliab2 = laymarialiabdaysbets
        My.Settings.mliab3 = laymarialiabman
        My.Settings.mliabl1 = laymarialiabl1
        My.Settings.mliabl2 = laymarialiabl2
        My.Settings.mliabl3 = laymarialiabl3
        My.Settings.mliabp1 = laymarialiabp1
        My.Settings.mliabp2 = laymarialiabp2
        My.Settings.mliabp3 = laymarialiabp3
        ' l1 to l3 go to mliabl1 to mliabl3, but l4 to l6 go to mliab4 to mliab6. Those share the
        ' mliab prefix with the bank, days-bets and manual keys mliab1 to mliab3.
        My.Settings.mliab4 = laymarialiabl4
        My.Settings.mliab5 = laymarialiabl5
        My.Settings.mliab6 = laymarialiabl6
        My.Settings.mliabp4 = laymarialiabp4
        My.Settings.mliabp5 = laymarialiabp5
        My.Settings.mliabp6 = laymarialiabp6
        My.Settings.mliabbands = laymarialiabbands

        'Ladder
        My.Settings.layladderstart = layladderstart
        My.Settings.layladderper = layladderper
        My.Settings.bladder2 = layladdercutoff
        My.Settings.layladderreccom = layladderreccom

        'Kelly
        My.Settings.laykelly1 = laykellyexpected
        My.Settings.laykelly2 = laykellydivisor
        My.Settings.laykelly3 = laykellybank
        My.Settings.laykelly4 = laykellyfixed


        '1-4
        My.Settings.lay14start = lay14start
        My.Settings.lay14per = lay14per
        My.Settings.lay14lastbet = lay14lastbet

        'High-Pro
        My.Settings.hipro3 = layhiprostartbank
        My.Settings.hipro4 = layhipropercent
        My.Settings.hipro5 = layhiprolastbet

        'Percentage of Liability rec
        My.Settings.perrecstart = layperrecstart
        My.Settings.perrecpercent = layperrecpercent
        My.Settings.perrecamount = layperrecamount
        My.Settings.perreccycle = layperreccycle
        My.Settings.perreclink = layperreclink
        My.Settings.perrecbets = layperrecbets
        My.Settings.perreccom = layperreccom
        My.Settings.perrecinitialstake = layperrecinitialstake


        'Labouchere
        My.Settings.laylabstart = laylabstart
        My.Settings.laylabo1 = laylabostakevalue
        My.Settings.laylabo2 = laylabohighstakevalue
        My.Settings.laylabo3 = laylabostop
        My.Settings.laylabo4 = laylabreverse

        'Xyzs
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

        'Up/Down
        My.Settings.layupdownstart = layupdownstart
        My.Settings.layupdownper = layupdownper
        My.Settings.layupdownwin = layupdownwin
        My.Settings.layupdownlose = layupdownlose
        My.Settings.layupdownlb = layupdownlb

        'Laygoff
        My.Settings.laygoffstart = laygoffstart
        My.Settings.laygoffpercent = laygoffpercent
        ' These keys are written in a different order from the assignments above. Order does not
        ' matter here, because each write stands alone and only Save persists them.
        My.Settings.laygoffswitch = laygoffswitch
        My.Settings.laygofflarge = laygofflarge
        My.Settings.laygoffrecover = laygoffrecover

        'save the settings
        My.Settings.Save()

    End Sub


    ''' <summary>
    ''' Clears DataGrid2's bindings, then runs results.updatedata, displaydata, minigraph and
    ''' appsettings in that order. Clearing first means no binding from an earlier load stays
    ''' attached while updatedata runs. Each call runs one after another on the calling thread.
    ''' </summary>
    Public Sub reload()

        ' Uses the form's default instance. Closing it at the end disposes that instance, so the
        ' next reload gets a fresh one when Show is called.
        loadingscreen2.StartPosition = FormStartPosition.CenterScreen
        loadingscreen2.Show()
        loadingscreen2.Focus()
        ' DoEvents lets the loading screen paint before the work below starts. Without it, the
        ' form could stay blank until the calls finish.
        Application.DoEvents()

        'set the cursor to wait
        Cursor.Current = Cursors.WaitCursor


        'unbind the top strategy data
        results.DataGrid2.DataBindings.Clear()

        'update the top strategy winners
        results.updatedata()

        'display current pic and level points
        Call displayingdata.displaydata()

        'redisplay mini graph

        Call displayminigraph.minigraph()

        'redisplay the latest

        Call appsettings()

        ' The cursor goes back to default only after appsettings returns, so the wait cursor
        ' covers every refresh step.
        Cursor.Current = Cursors.Default


        ' The loading screen closes last, so it stays visible for the whole sequence.
        loadingscreen2.Close()


    End Sub


End Module
