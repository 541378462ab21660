' Loads the program's saved user settings into module-level fields so that other code in the
' module can read them directly. On first use it fills the custom back and lay plan lists from the
' built-in plan arrays, and the profile list from a fixed first name plus six saved profile names,
' then saves. It then copies a long series of setting values into fields one by one, converting a
' few numbers with CInt, CSng or Convert.ToSingle. Finally it turns the stored separator choices
' into the separator strings that later reading and exporting use.
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Module Module1
    ''' <summary>
    ''' Each call overwrites every field assigned below with the current saved value, except
    ''' betsystem, which is always set to zero. Any value changed in memory and not yet saved is
    ''' therefore lost when this runs again.
    ''' </summary>
    Public Sub primespecial()
        Dim i, j As Integer
        ' A Nothing setting means the list has never been stored. The working list is emptied and
        ' then filled with every entry of backplans in index order, so the custom list starts as a
        ' copy of the built-in plans. If a list is already stored, the else branch uses it
        ' instead.
        If My.Settings.customback Is Nothing Then
            custombackplans.Clear()
            My.Settings.customback = New ArrayList
            ' UBound returns the last valid index, so the loop runs from 0 through the final
            ' element. For a zero-length array UBound is -1, and the loop adds nothing.
            For i = 0 To UBound(backplans)
                custombackplans.Add(backplans(i))
            Next i
            ' ArrayList is a reference type, so this assignment makes the setting and
            ' custombackplans point to the same list object. Later Add or Remove calls on
            ' custombackplans change what My.Settings will write on its next Save.
            My.Settings.customback = custombackplans
        Else
            ' The same sharing works the other way here: custombackplans now points to the stored
            ' list itself, not to a copy of it.
            custombackplans = My.Settings.customback
        End If

        ' The lay plan list follows the same seed-or-load pattern as the back plans. It is seeded
        ' from every element of layplans and, once loaded, is the same object as the stored
        ' setting.
        If My.Settings.customlay Is Nothing Then
            customlayplans.Clear()
            My.Settings.customlay = New ArrayList
            For j = 0 To UBound(layplans)
                customlayplans.Add(layplans(j))
            Next j
            My.Settings.customlay = customlayplans
        Else
            customlayplans = My.Settings.customlay
        End If

        ' Saving here writes any newly seeded plan lists before the profile list is handled. When
        ' both plan lists already existed, this only saves values that are unchanged.
        My.Settings.Save()

        ' On first use the profile list gets seven entries: the literal "Default" followed by the
        ' profile2 to profile7 settings, in that order. profilearray is not cleared first, so any
        ' entries it already holds in memory come before these seven.
        If My.Settings.profilearray Is Nothing Then
            My.Settings.profilearray = New ArrayList
            profilearray.Add("Default")
            profilearray.Add(My.Settings.profile2)
            profilearray.Add(My.Settings.profile3)
            profilearray.Add(My.Settings.profile4)
            profilearray.Add(My.Settings.profile5)
            profilearray.Add(My.Settings.profile6)
            profilearray.Add(My.Settings.profile7)
            My.Settings.profilearray = profilearray
            ' This second Save runs only when the profile list was just created, so the newly
            ' built list is written to storage.
            My.Settings.Save()
        Else
            ' As with the plan lists, the field and the setting now share one ArrayList object.
            profilearray = My.Settings.profilearray
        End If

        ' The stored result strings are copied into the members of winlosestring, one member for
        ' each setting.
        winlosestring.bws = My.Settings.bwstring
        winlosestring.lws = My.Settings.lwstring
        winlosestring.eps1 = My.Settings.epstring1
        winlosestring.eps2 = My.Settings.epstring2
        winlosestring.eps3 = My.Settings.epstring3
        winlosestring.eps4 = My.Settings.epstring4
        winlosestring.bequals = My.Settings.backequals
        winlosestring.lequals = My.Settings.layequals
        winlosestring.unfin = My.Settings.unfinshedstring
        ' From here on, each block copies one group of related settings into the module fields
        ' that go with it. No range or sanity checks are applied, so zeros, negative numbers and
        ' empty strings reach the rest of the code exactly as stored.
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
        laypercentratchet = My.Settings.laypercent3
        laypermanual = My.Settings.slayperman

        laymariabank = My.Settings.maria1
        ' CInt converts the stored value to Integer. If the value has a fractional part, halves
        ' round to the nearest even number, so 2.5 gives 2 and 3.5 gives 4. A value outside the
        ' Integer range raises an OverflowException, which nothing here catches.
        laymariadaysbets = CInt(My.Settings.maria2)
        laymariaman = My.Settings.maria3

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
        laymariabands = My.Settings.mariabands

        laymarialiabbank = My.Settings.mliab1
        ' This uses the same CInt rounding and overflow behaviour as the conversion above, applied
        ' to the liability days-or-bets count.
        laymarialiabdaysbets = CInt(My.Settings.mliab2)
        laymarialiabman = My.Settings.mliab3

        laymarialiabl1 = My.Settings.mliabl1
        laymarialiabl2 = My.Settings.mliabl2
        laymarialiabl3 = My.Settings.mliabl3
        laymarialiabp1 = My.Settings.mliabp1
        laymarialiabp2 = My.Settings.mliabp2
        laymarialiabp3 = My.Settings.mliabp3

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
        ' CInt rounds here too, so a stored 1.5 gives 2 and a stored 0.5 gives 0.
        laygoffrecover = CInt(My.Settings.laygoffrecover)

        layladderstart = My.Settings.layladderstart
        layladderper = My.Settings.layladderper
        layladdercutoff = My.Settings.bladder2
        layladderreccom = My.Settings.layladderreccom

        laykellyliab = My.Settings.kellyliab
        ' CSng narrows the stored value to Single, which keeps about seven significant digits. A
        ' stored 0.123456789 therefore reads back as roughly 0.1234568.
        laykellyexpected = CSng(My.Settings.laykelly1)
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

        ' The twenty numbered lay sequence values are copied in order, 1 to 20, into the matching
        ' numbered fields. Their meaning depends on the start, per, win, lose and seq values that
        ' follow them.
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

        ewdiv = My.Settings.ewn
        ewlevelstake = My.Settings.ewstake
        ewlevelstartbank = My.Settings.ewstart

        ewcombinedper = My.Settings.ewcombinedp
        ewcombinedstart = My.Settings.ewcombineds
        ewcombinedwinratio = My.Settings.ewcombinedp1
        ewcombinedewratio = My.Settings.ewcombinedp2
        ewcombinedratchet = My.Settings.ewcombinedr
        ewcombinedrecalc = My.Settings.ewcombinedrecalc

        leveladvstarty = My.Settings.sleveladvstart
        leveladvpery = My.Settings.sleveladvper
        leveladvxy = My.Settings.sleveladvx

        onethreestart1 = My.Settings.adv1326start
        onethreeper1 = My.Settings.adv1326per
        onethreeratchet1 = My.Settings.adv1326ratchet
        onethreelb1 = My.Settings.adv1326lb

        ' CInt rounding applies to the reset level as well: a stored 4.5 gives 4, because halves
        ' round to the even neighbour.
        dalembertresetlevel = CInt(My.Settings.dalembert2)
        dalembertbank = My.Settings.dalembertstart
        dalembertper = My.Settings.dalembertpercent
        dalembertswitch = My.Settings.dalembertlink

        fibstart = My.Settings.fibstarts
        fibper = My.Settings.fibpers
        fibsequence = My.Settings.fibsequence
        fibresetonoff = My.Settings.fibreset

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
        ' These two values are converted to Single. Both fields therefore lose precision beyond
        ' about seven significant digits compared with the stored value.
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

        ' The back-side numbered sequence mirrors the lay-side block: twenty values in index
        ' order, followed by their start, per, win, lose and seq settings.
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
        ht5 = My.Settings.hightorque5

        bookiev2no = My.Settings.bookiev2no
        bookiev2odds = My.Settings.bookiev2odds

        recthreestart = My.Settings.recthreestartbank
        recthreepercent = My.Settings.recthreepercent
        recthreecycles = My.Settings.recthreecycles
        recthreebets = My.Settings.recthreebets
        recthreerecover = My.Settings.recthreerecover
        recthreestake = My.Settings.recthreestake
        recthreecom = My.Settings.recthreecom
        recthreedynamic = My.Settings.recthreedynamic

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

        ' Convert.ToSingle narrows each of the thirteen values to Single. A value outside the
        ' Single range, or text that does not parse as a number, raises an exception. Nothing here
        ' catches it, so every assignment after the failing line is skipped and those fields keep
        ' their earlier values.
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

        ' These general options control locking, decimal places, the selected plans, CSV and
        ' export handling, and stake settings. They are copied as stored and feed the separator
        ' choice just below.
        locksystem = My.Settings.syslock
        ewlocknumber = My.Settings.ewsysnumber
        decimalplacevalue = My.Settings.decimalplace
        selectedback = My.Settings.selectedback
        selectedlay = My.Settings.selectedlay
        selectedew = My.Settings.selectedew
        hlabel = My.Settings.horselabel
        csvo = My.Settings.csvopen
        betupdate = My.Settings.betlastbet
        comswitch = My.Settings.comonoff
        com = My.Settings.comlevel
        bwdswitch = My.Settings.bwdon
        fixstake = My.Settings.setstake
        back = My.Settings.backstart
        sepno = My.Settings.listsepno
        csvhead = My.Settings.csvheader
        savetype = My.Settings.savetype
        savestring = My.Settings.savestring
        copypasteedit = My.Settings.copypasteedit
        exportsepno = My.Settings.exportsepno
        exportcsvheader = My.Settings.exportcsvheader
        applytsmimport = My.Settings.applytsmimp
        applytsmexport = My.Settings.applytsmexp

        ' exportsepno picks the export separator: 0 to 5 map to listsep1 to listsep5 and exportother.
        ' There is no Else branch, so any other number leaves exportsepglobal holding whatever it
        ' held before this call.
        If exportsepno = 0 Then
            exportsepglobal = My.Settings.listsep1
        ElseIf exportsepno = 1 Then
            exportsepglobal = My.Settings.listsep2
        ElseIf exportsepno = 2 Then
            exportsepglobal = My.Settings.listsep3
        ElseIf exportsepno = 3 Then
            exportsepglobal = My.Settings.listsep4
        ElseIf exportsepno = 4 Then
            ' listsep5 goes through CStr, unlike the other separators, so its stored value becomes
            ' a string before it is assigned. If it is stored as a character, it becomes a
            ' one-character string.
            exportsepglobal = CStr(My.Settings.listsep5)
        ElseIf exportsepno = 5 Then
            exportsepglobal = My.Settings.exportother
        End If

        ' sepno uses the same 0 to 4 mapping as the export choice, but 5 selects listsep6 instead
        ' of exportother. As with the export separator, any number outside 0 to 5 leaves sepglobal
        ' unchanged from before this call.
        If sepno = 0 Then
            sepglobal = My.Settings.listsep1
        ElseIf sepno = 1 Then
            sepglobal = My.Settings.listsep2
        ElseIf sepno = 2 Then
            sepglobal = My.Settings.listsep3
        ElseIf sepno = 3 Then
            sepglobal = My.Settings.listsep4
        ElseIf sepno = 4 Then
            sepglobal = CStr(My.Settings.listsep5)
        ElseIf sepno = 5 Then
            sepglobal = My.Settings.listsep6
        End If

        ' The minimum and maximum stake limits for back and lay are loaded next to the useminmax
        ' flag. Whether they apply depends on how other code reads that flag.
        useminmax = My.Settings.useminmaxs
        minstake = My.Settings.minstakes
        maxstake = My.Settings.maxstakes
        layminstake = My.Settings.layminstakes
        laymaxstake = My.Settings.laymaxstakes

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

        ' These automatic-mode strings and odds bounds are loaded here. The run-count limits,
        ' however, are written into members of betfair rather than into this module's fields.
        autowinx = My.Settings.autowinstring
        autolosex = My.Settings.autolosestring
        autowinx2 = My.Settings.autowinstring2
        autolosex2 = My.Settings.autolosestring2
        autotimingx = My.Settings.autotiming
        automin = My.Settings.baminodds
        automax = My.Settings.bamaxodds
        betfair.autorunmin = My.Settings.baminrun
        betfair.autorunmax = My.Settings.bamaxrun

        ' betsystem is not read from settings. It is always reset to zero, so any system chosen
        ' before this call is cleared each time the settings are reloaded.
        betsystem = 0
        str1 = My.Settings.str1
        str2 = My.Settings.str2
        str3 = My.Settings.str3
        str4 = My.Settings.str4
        str5 = My.Settings.str5
        str6 = My.Settings.str6
        strno = My.Settings.strno

        bettimer = My.Settings.bettimer
        bettimerstring = My.Settings.bettimerstring
        betlimit = My.Settings.betlimit

        random1 = My.Settings.random1
        random2 = My.Settings.random2
        random3 = My.Settings.random3
        random4 = My.Settings.random4
        random5 = My.Settings.random5
        random6 = My.Settings.random6

        tickcheck = My.Settings.tickcheck
        tickgap = My.Settings.tickgap

        matchcheck = My.Settings.matchcheck
        matchamount = My.Settings.matchamount

        cellno = My.Settings.cellno

        betfair.inplayc = My.Settings.inplayc

        updateodds = My.Settings.updateodds
        updatebet = My.Settings.updatebet
        finalcheck = My.Settings.finalcheck
        updateref = My.Settings.updateref

        ' The build values come in three sets of four numbered fields, and the fav values below
        ' follow the same three-sets-of-four layout. Each field takes the setting with the same
        ' name.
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
        favno = My.Settings.favno
        favperon = My.Settings.favpercheck
        favperval = My.Settings.favpervalue

        favperon2 = My.Settings.favperon2
        favperval2 = My.Settings.favpervalueb

        select3 = My.Settings.select3
        select4 = My.Settings.select4
        oddslower3 = My.Settings.oddslower3
        oddsupper3 = My.Settings.oddsupper3
        favperon3 = My.Settings.favpercheck2
        ' Of the three fav percentage values, only this one passes through CInt. It is therefore
        ' rounded to an Integer with halves going to even, and it overflows if the stored value is
        ' outside the Integer range.
        favperval3 = CInt(My.Settings.favpervaluec)

        oddslower = My.Settings.oddslower
        oddsupper = My.Settings.oddsupper

        oddslower2 = My.Settings.oddslower2
        oddsupper2 = My.Settings.oddsupper2

        datestamp = My.Settings.datestamp


        ' The five session values and the three time-control values are copied straight across.
        ' The logging flag comes last, so it takes its stored value only if every earlier
        ' conversion succeeded.
        session1 = My.Settings.session1
        session2 = My.Settings.session2
        session3 = My.Settings.session3
        session4 = My.Settings.session4
        session5 = My.Settings.session5

        timecon = My.Settings.timecontrol
        timecon2 = My.Settings.timecontrol2
        timecon3 = My.Settings.timecontrol3
        detlog = My.Settings.logging
    End Sub

End Module
