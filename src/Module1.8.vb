' Loads the user's saved configuration from My.Settings into module-level fields through the
' single routine prime. When no custom back list, lay list or profile list has been stored yet,
' prime seeds it from the built-in backplans and layplans arrays or from the profile settings,
' writes it back to My.Settings and saves. On later runs it reads those stored lists instead. It
' then copies a long run of scalar settings into globals and into members of winlosestring and
' betfair, picks the list and export separators from stored index numbers, reads volume serial
' numbers, and finally calls four createexcel routines.
Imports BettingAssistantCom
Imports DevComponents.DotNetBar
Imports ZedGraph
Imports System.Math
Imports System
Imports System.Windows.Forms
Imports System.Diagnostics.FileVersionInfo
Imports System.Reflection
Partial Module Module1

    ''' <summary>
    ''' Each call reads every value again from My.Settings, so a second call discards any change
    ''' made only to these fields and not to My.Settings; betsystem and tsmlevel are set to fixed
    ''' values rather than read.
    ''' </summary>
    Public Sub prime()

        Dim loop1 As Integer
        Dim loop2 As Integer
        ' A Nothing value means no custom back-plan list has been stored yet, so one is built from
        ' backplans and stored.
        If My.Settings.customback Is Nothing Then
            My.Settings.customback = New System.Collections.ArrayList

            ' UBound gives the last index, so every element of backplans from index 0 onward is
            ' appended to whatever custombackplans already holds; for an empty array UBound is -1
            ' and nothing is added.
            For loop1 = 0 To UBound(backplans)
                custombackplans.Add(backplans(loop1))
            Next
            ' This replaces the ArrayList created just above, so the stored value is
            ' custombackplans itself, with the seeded entries.
            My.Settings.customback = custombackplans
        Else
            ' Once a list is stored it is taken as it is and backplans is ignored, so later
            ' changes to the built-in plans do not reach a user who already has a saved list.
            custombackplans = My.Settings.customback
        End If

        ' Same seeding rule as the back plans, applied to layplans and customlayplans.
        If My.Settings.customlay Is Nothing Then
            My.Settings.customlay = New System.Collections.ArrayList

            For loop2 = 0 To UBound(layplans)
                customlayplans.Add(layplans(loop2))
            Next
            My.Settings.customlay = customlayplans
        Else
            customlayplans = My.Settings.customlay
        End If
        ' This Save persists both plan lists and runs on every call, even when both lists were
        ' only read.
        My.Settings.Save()

        ' The profile list is seeded only when none is stored; after that, changes to the profile2
        ' to profile7 settings are not picked up by this routine.
        If My.Settings.profilearray Is Nothing Then

            My.Settings.profilearray = New System.Collections.ArrayList

            ' Index 0 is always the literal "Default" and indexes 1 to 6 take profile2 to
            ' profile7, giving seven entries when profilearray starts empty.
            profilearray.Add("Default")
            profilearray.Add(My.Settings.profile2)
            profilearray.Add(My.Settings.profile3)
            profilearray.Add(My.Settings.profile4)
            profilearray.Add(My.Settings.profile5)
            profilearray.Add(My.Settings.profile6)
            profilearray.Add(My.Settings.profile7)

            My.Settings.profilearray = profilearray

            ' This second Save runs only on the seeding branch, because the earlier Save ran
            ' before the profile list was set.
            My.Settings.Save()

        Else

            profilearray = My.Settings.profilearray

        End If

        ' These values go onto winlosestring members rather than module fields; eps1 to eps4 read
        ' epstring1 to epstring4, bequals and lequals read backequals and layequals, and unfin
        ' reads unfinshedstring.
        winlosestring.bws = My.Settings.bwstring
        winlosestring.lws = My.Settings.lwstring

        winlosestring.eps1 = My.Settings.epstring1
        winlosestring.eps2 = My.Settings.epstring2
        winlosestring.eps3 = My.Settings.epstring3
        winlosestring.eps4 = My.Settings.epstring4

        winlosestring.bequals = My.Settings.backequals
        winlosestring.lequals = My.Settings.layequals

        winlosestring.unfin = My.Settings.unfinshedstring

        ' Most field names below match their setting keys, but several do not, so check the
        ' right-hand key when adding or renaming a setting.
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
        ' layperliabmanual reads slayperliabman, and laypermanual below reads slayperman; each key
        ' carries an s prefix that the field name lacks.
        layperliabmanual = My.Settings.slayperliabman


        laypercentagestakepercent = My.Settings.laypercent1
        laypercentagestart = My.Settings.laypercent2
        laypercentratchet = My.Settings.laypercent3
        laypermanual = My.Settings.slayperman

        laymariabands = My.Settings.mariabands
        laymariabank = My.Settings.maria1
        laymariadaysbets = My.Settings.maria2
        laymariaman = My.Settings.maria3

        ' laymarial1 to laymarial6 and laymariap1 to laymariap6 come from marial1 to marial6 and
        ' mariap1 to mariap6, loaded in two blocks of three.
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
        laymarialiabman = My.Settings.mliab3


        laymarialiabl1 = My.Settings.mliabl1
        laymarialiabl2 = My.Settings.mliabl2
        laymarialiabl3 = My.Settings.mliabl3

        laymarialiabp1 = My.Settings.mliabp1
        laymarialiabp2 = My.Settings.mliabp2
        laymarialiabp3 = My.Settings.mliabp3

        ' Unlike laymarialiabl1 to laymarialiabl3, which read mliabl1 to mliabl3, these three read
        ' mliab4 to mliab6, continuing the mliab1 to mliab3 keys used for laymarialiabbank,
        ' laymarialiabdaysbets and laymarialiabman.
        laymarialiabl4 = My.Settings.mliab4
        laymarialiabl5 = My.Settings.mliab5
        laymarialiabl6 = My.Settings.mliab6

        laymarialiabp4 = My.Settings.mliabp4
        laymarialiabp5 = My.Settings.mliabp5
        laymarialiabp6 = My.Settings.mliabp6

        laymarialiabbands = My.Settings.mliabbands

        laygoffstart = My.Settings.laygoffstart
        laygoffpercent = My.Settings.laygoffpercent
        laygoffswitch = My.Settings.laygoffswitch
        laygofflarge = My.Settings.laygofflarge
        laygoffrecover = My.Settings.laygoffrecover

        layladderstart = My.Settings.layladderstart
        layladderper = My.Settings.layladderper
        ' layladdercutoff is loaded from the key bladder2, whose name does not follow the lay
        ' prefix used by the keys around it.
        layladdercutoff = My.Settings.bladder2
        layladderreccom = My.Settings.layladderreccom

        laykellyliab = My.Settings.kellyliab
        laykellyexpected = My.Settings.laykelly1
        laykellydivisor = My.Settings.laykelly2
        laykellybank = My.Settings.laykelly3
        laykellyfixed = My.Settings.laykelly4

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

        laylabstart = My.Settings.laylabstart
        laylabostakevalue = My.Settings.laylabo1
        laylabohighstakevalue = My.Settings.laylabo2
        laylabostop = My.Settings.laylabo3
        laylabreverse = My.Settings.laylabo4

        ' Twenty numbered values, each layxyz field reading the layxyZ key with the same number;
        ' the capital Z appears only in the setting key.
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


        ' ewdiv reads the key ewn; the other each-way fields read ewstake, ewstart and the
        ' ewcombined keys.
        ewdiv = My.Settings.ewn
        ewlevelstake = My.Settings.ewstake
        ewlevelstartbank = My.Settings.ewstart

        ewcombinedper = My.Settings.ewcombinedp
        ewcombinedstart = My.Settings.ewcombineds
        ewcombinedwinratio = My.Settings.ewcombinedp1
        ewcombinedewratio = My.Settings.ewcombinedp2
        ewcombinedratchet = My.Settings.ewcombinedr
        ewcombinedrecalc = My.Settings.ewcombinedrecalc

        ' The leveladv fields read keys with an s prefix, such as sleveladvstart for
        ' leveladvstarty.
        leveladvstarty = My.Settings.sleveladvstart
        leveladvpery = My.Settings.sleveladvper
        leveladvxy = My.Settings.sleveladvx

        ' The onethree fields read the adv1326 keys, matching field to key by the start, per,
        ' ratchet and lb suffixes.
        onethreestart1 = My.Settings.adv1326start
        onethreeper1 = My.Settings.adv1326per
        onethreeratchet1 = My.Settings.adv1326ratchet
        onethreelb1 = My.Settings.adv1326lb

        dalembertresetlevel = My.Settings.dalembert2
        dalembertbank = My.Settings.dalembertstart
        dalembertper = My.Settings.dalembertpercent
        dalembertswitch = My.Settings.dalembertlink

        fibstart = My.Settings.fibstarts
        fibper = My.Settings.fibpers
        fibsequence = My.Settings.fibsequence
        fibresetonoff = My.Settings.fibreset


        ' percentman reads backpermanual, while the other percentage fields read percent1 to
        ' percent3 and percentwd.
        percentagestakepercent = My.Settings.percent1
        percentagestart = My.Settings.percent2
        percentratchet = My.Settings.percent3
        percentman = My.Settings.backpermanual
        percentwd = My.Settings.percentwd

        parlaybank = My.Settings.parlaystartbank
        parlayper = My.Settings.parlaypercent
        parlaylinkswitch = My.Settings.parlayswitch
        parlayresetlevel = My.Settings.parlay2

        prodivisor = My.Settings.pro2
        prostoploss = My.Settings.pro3
        proratchetmode = My.Settings.proratchetbox
        proadvancedbank = My.Settings.proadvancedstart
        proadvancedper = My.Settings.proadvancedpercent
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

        ' The back counterpart of the layxyz block: xyz1 to xyz20 read xyZ1 to xyZ20 by number.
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

        ' infwindo and inflosedo read the shorter keys infwin and inflose, and inflinkswitch reads
        ' inflink.
        infinitestartbank = My.Settings.infstartbank
        infinitepercent = My.Settings.infpercent
        infwindo = My.Settings.infwin
        inflosedo = My.Settings.inflose
        infwindopoints = My.Settings.infwinpoints
        inflosedopoints = My.Settings.inflosepoints
        inflinkswitch = My.Settings.inflink
        upxinteger = My.Settings.upxinteger
        ' The lp28 fields read keys named without the 28: lpstart, lppercent and lplinkswitch.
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

        ' ht1 to ht5 read hightorque1 to hightorque5.
        ht1 = My.Settings.hightorque1
        ht2 = My.Settings.hightorque2
        ht3 = My.Settings.hightorque3
        ht4 = My.Settings.hightorque4
        ht5 = My.Settings.hightorque5

        bookiev2no = My.Settings.bookiev2no
        bookiev2odds = My.Settings.bookiev2odds

        ' recthreestart reads recthreestartbank; the other recthree fields match their keys by
        ' suffix.
        recthreestart = My.Settings.recthreestartbank
        recthreepercent = My.Settings.recthreepercent
        recthreecycles = My.Settings.recthreecycles
        recthreebets = My.Settings.recthreebets


        recthreerecover = My.Settings.recthreerecover
        recthreestake = My.Settings.recthreestake
        recthreecom = My.Settings.recthreecom
        recthreedynamic = My.Settings.recthreedynamic

        ' one to thirteen read secone to secthirteen, and secmaxstake reads secmax.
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

        ' so1 to so13 are the only values passed through Convert.ToSingle. If a stored value
        ' cannot be converted, the exception ends prime here, so none of the fields below are
        ' loaded and neither the serial reads nor the createexcel calls run.
        so1 = Convert.ToSingle(My.Settings.so1)
        so2 = Convert.ToSingle(My.Settings.so2)
        so3 = Convert.ToSingle(My.Settings.so3)
        so4 = Convert.ToSingle(My.Settings.so4)
        so5 = Convert.ToSingle(My.Settings.so5)
        so6 = Convert.ToSingle(My.Settings.so6)
        so7 = Convert.ToSingle(My.Settings.so7)
        so8 = Convert.ToSingle(My.Settings.so8)
        so9 = Convert.ToSingle(My.Settings.so9)
        so10 = Convert.ToSingle(My.Settings.so10)
        so11 = Convert.ToSingle(My.Settings.so11)
        so12 = Convert.ToSingle(My.Settings.so12)
        so13 = Convert.ToSingle(My.Settings.so13)

        ' locksystem reads syslock and ewlocknumber reads ewsysnumber.
        locksystem = My.Settings.syslock
        ewlocknumber = My.Settings.ewsysnumber

        selectedback = My.Settings.selectedback
        selectedlay = My.Settings.selectedlay
        selectedew = My.Settings.selectedew

        ' decimalplacevalue reads decimalplace.
        decimalplacevalue = My.Settings.decimalplace

        random1 = My.Settings.random1
        random2 = My.Settings.random2
        random3 = My.Settings.random3
        random4 = My.Settings.random4
        random5 = My.Settings.random5
        random6 = My.Settings.random6

        hlabel = My.Settings.horselabel
        csvo = My.Settings.csvopen
        betupdate = My.Settings.betlastbet

        ' comswitch and com read comonoff and comlevel, and back reads backstart.
        comswitch = My.Settings.comonoff
        com = My.Settings.comlevel
        back = My.Settings.backstart

        ' sepno is only an index; the separator text itself is chosen by the If chain further
        ' down.
        sepno = My.Settings.listsepno
        csvhead = My.Settings.csvheader
        bwdswitch = My.Settings.bwdon
        fixstake = My.Settings.setstake

        copypasteedit = My.Settings.copypasteedit
        exportsepno = My.Settings.exportsepno
        exportcsvheader = My.Settings.exportcsvheader

        ' The applytsm flags read the shortened keys applytsmimp and applytsmexp.
        applytsmimport = My.Settings.applytsmimp
        applytsmexport = My.Settings.applytsmexp
        ' exportsepno picks listsep1 to listsep5 or exportother for values 0 to 5. For example, 3
        ' selects listsep4. Any other value leaves exportsepglobal as it was before prime ran.
        If exportsepno = 0 Then
            exportsepglobal = My.Settings.listsep1
        ElseIf exportsepno = 1 Then
            exportsepglobal = My.Settings.listsep2
        ElseIf exportsepno = 2 Then
            exportsepglobal = My.Settings.listsep3
        ElseIf exportsepno = 3 Then
            exportsepglobal = My.Settings.listsep4
        ElseIf exportsepno = 4 Then
            exportsepglobal = My.Settings.listsep5
        ElseIf exportsepno = 5 Then
            exportsepglobal = My.Settings.exportother
        End If


        ' sepno maps 0 to 4 the same way as exportsepno, but 5 selects listsep6 where the export
        ' chain selects exportother; any value outside 0 to 5 leaves sepglobal unchanged.
        If sepno = 0 Then
            sepglobal = My.Settings.listsep1
        ElseIf sepno = 1 Then
            sepglobal = My.Settings.listsep2
        ElseIf sepno = 2 Then
            sepglobal = My.Settings.listsep3
        ElseIf sepno = 3 Then
            sepglobal = My.Settings.listsep4
        ElseIf sepno = 4 Then
            sepglobal = My.Settings.listsep5
        ElseIf sepno = 5 Then
            sepglobal = My.Settings.listsep6
        End If



        ' useminmax reads useminmaxs, and the stake limits read the plural keys minstakes,
        ' maxstakes, layminstakes and laymaxstakes.
        useminmax = My.Settings.useminmaxs
        minstake = My.Settings.minstakes
        maxstake = My.Settings.maxstakes
        layminstake = My.Settings.layminstakes
        laymaxstake = My.Settings.laymaxstakes

        ' filterno1 to filterno6 read filt1 to filt6, while the string filters below run from 5 to
        ' 16 and read stringfilt5 to stringfilt16.
        filterno1 = My.Settings.filt1
        filterno2 = My.Settings.filt2
        filterno3 = My.Settings.filt3
        filterno4 = My.Settings.filt4
        filterno5 = My.Settings.filt5
        filterno6 = My.Settings.filt6

        stringfilter5 = My.Settings.stringfilt5
        stringfilter6 = My.Settings.stringfilt6
        stringfilter7 = My.Settings.stringfilt7
        stringfilter8 = My.Settings.stringfilt8
        stringfilter9 = My.Settings.stringfilt9
        stringfilter10 = My.Settings.stringfilt10
        stringfilter11 = My.Settings.stringfilt11
        stringfilter12 = My.Settings.stringfilt12
        stringfilter13 = My.Settings.stringfilt13
        stringfilter14 = My.Settings.stringfilt14
        stringfilter15 = My.Settings.stringfilt15
        stringfilter16 = My.Settings.stringfilt16

        ' autowinx and autolosex read autowinstring and autolosestring; the variants ending in 2
        ' read the keys ending in 2.
        autowinx = My.Settings.autowinstring
        autolosex = My.Settings.autolosestring
        autowinx2 = My.Settings.autowinstring2
        autolosex2 = My.Settings.autolosestring2

        autotimingx = My.Settings.autotiming

        ' automin and automax read baminodds and bamaxodds; the matching run limits further down
        ' go onto betfair from baminrun and bamaxrun.
        automin = My.Settings.baminodds
        automax = My.Settings.bamaxodds



        ' betsystem is not loaded from settings; each call sets it to 0, whatever value it held
        ' before.
        betsystem = 0

        str1 = My.Settings.str1
        str2 = My.Settings.str2
        str3 = My.Settings.str3
        str4 = My.Settings.str4
        str5 = My.Settings.str5
        str6 = My.Settings.str6
        strno = My.Settings.strno

        savetype = My.Settings.savetype
        savestring = My.Settings.savestring

        bettimer = My.Settings.bettimer
        bettimerstring = My.Settings.bettimerstring

        betlimit = My.Settings.betlimit

        tickcheck = My.Settings.tickcheck
        tickgap = My.Settings.tickgap

        ' These two values, and inplayc below, are written onto betfair members instead of module
        ' fields.
        betfair.autorunmin = My.Settings.baminrun
        betfair.autorunmax = My.Settings.bamaxrun

        matchcheck = My.Settings.matchcheck
        matchamount = My.Settings.matchamount
        cellno = My.Settings.cellno

        betfair.inplayc = My.Settings.inplayc
        updateodds = My.Settings.updateodds
        updatebet = My.Settings.updatebet
        finalcheck = My.Settings.finalcheck
        updateref = My.Settings.updateref

        ' The build and fav values come in three groups of four each: single, doubled and tripled
        ' digits. Each group matches its key name exactly, and buildno and favnumber follow as
        ' separate values.
        build1 = My.Settings.build1
        build2 = My.Settings.build2
        build3 = My.Settings.build3
        build4 = My.Settings.build4

        build11 = My.Settings.build11
        build22 = My.Settings.build22
        build33 = My.Settings.build33
        build44 = My.Settings.build44

        build111 = My.Settings.build111
        build222 = My.Settings.build222
        build333 = My.Settings.build333
        build444 = My.Settings.build444

        buildno = My.Settings.buildno

        fav1 = My.Settings.fav1
        fav2 = My.Settings.fav2
        fav3 = My.Settings.fav3
        fav4 = My.Settings.fav4

        fav11 = My.Settings.fav11
        fav22 = My.Settings.fav22
        fav33 = My.Settings.fav33
        fav44 = My.Settings.fav44

        fav111 = My.Settings.fav111
        fav222 = My.Settings.fav222
        fav333 = My.Settings.fav333
        fav444 = My.Settings.fav444
        favnumber = My.Settings.favnumber

        buildfavswitch = My.Settings.buildfav1
        buildfavper = My.Settings.buildfav2

        select1 = My.Settings.select1
        select2 = My.Settings.select2
        select3 = My.Settings.select3
        select4 = My.Settings.select4

        ' In this third set of odds and favourite-percent values, favperon3 reads favpercheck2 and
        ' favperval3 reads favpervaluec, not keys numbered 3.
        oddslower3 = My.Settings.oddslower3
        oddsupper3 = My.Settings.oddsupper3
        favperon3 = My.Settings.favpercheck2
        favperval3 = My.Settings.favpervaluec

        ' favperon reads favpercheck and favperval reads favpervalue, while favperon2 reads
        ' favperon2 and favperval2 reads favpervalueb.
        favno = My.Settings.favno
        favperon = My.Settings.favpercheck
        favperval = My.Settings.favpervalue

        favperon2 = My.Settings.favperon2
        favperval2 = My.Settings.favpervalueb

        oddslower = My.Settings.oddslower
        oddsupper = My.Settings.oddsupper
        oddslower2 = My.Settings.oddslower2
        oddsupper2 = My.Settings.oddsupper2

        datestamp = My.Settings.datestamp

        session1 = My.Settings.session1
        session2 = My.Settings.session2
        session3 = My.Settings.session3
        session4 = My.Settings.session4
        session5 = My.Settings.session5

        ' timecon to timecon3 read timecontrol to timecontrol3, and detlog reads logging.
        timecon = My.Settings.timecontrol
        timecon2 = My.Settings.timecontrol2
        timecon3 = My.Settings.timecontrol3

        detlog = My.Settings.logging

        ' tsmlevel is fixed at 3 on each call rather than read from settings.
        tsmlevel = 3

        ' number counts how many of the two serial strings equal "0000-0000", and only a count of
        ' 2 shows the message.
        Dim number As Integer
        number = 0

        ' D: is read only when the read of C: throws. When C: succeeds, SerialD keeps whatever it
        ' held before prime ran, and that value is still counted below.
        Try
            SerialC = VolumeSerialNumber("C:\")

        Catch
            ' A failed read of D: leaves SerialD unset, as a failed read of C: leaves SerialC.
            Try
                SerialD = VolumeSerialNumber("D:\")
            Catch
            End Try

        End Try

        ' The trailing = True compares the Boolean result with True, so the test is the same as
        ' SerialC = "0000-0000".
        If SerialC = "0000-0000" = True Then

            number = number + 1

        End If

        If SerialD = "0000-0000" = True Then

            number = number + 1

        End If


        ' For example, if the C: read fails and D: returns "0000-0000", the count reaches 2 only
        ' when SerialC's earlier value also equals that string. The message box waits until it is
        ' closed, and prime then goes on to the createexcel calls.
        If number = 2 Then
            MessageBox.Show("Unable To Create User ID. Please contact us at admin@company.example")
        End If


        ' These four calls run last, after every field above is loaded, in the order 1, 5, 6, 2.
        ' Nothing here catches their exceptions, so any exception they raise leaves prime.
        createexcel1()
        createexcel5()
        createexcel6()
        createexcel2()



    End Sub

End Module
