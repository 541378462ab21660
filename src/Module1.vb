' Holds the program's shared state as public module-level fields: flags, numeric settings, and
' many Single arrays whose names pair a profitarray, a cumprofitarray, a stakearray and a
' nextstake value per prefix. A module's members are shared, so every form reads and writes one
' copy, and a value set in one place is what any later reader sees. Arrays are declared without
' bounds and stay Nothing until a caller sizes them with ReDim or assigns an array. Option Strict
' Off lets assignments narrow silently, for example a Double into a Single field.
Option Strict Off
Option Explicit On

Imports System.io
Imports DevComponents.AdvTree
Imports DevComponents.Editors
Imports DevComponents.Tree
Imports System.Security.Cryptography
Partial Module Module1
    ''' <summary>
    ''' Binds the ANSI GetVolumeInformationA entry in kernel32 under another name, and being Private
    ''' only this module can call it. The caller passes a root such as "C:\" with its trailing
    ''' backslash, plus String buffers already filled to the lengths given in the two size
    ''' arguments, since the API writes into them in place. The serial number comes back through the
    ''' ByRef Integer, and a zero result means failure. The native serial is unsigned, so a serial
    ''' of 3,000,000,000 arrives here as -1,294,967,296.
    ''' </summary>
    Private Declare Function GetVolumeSerialNumber Lib "kernel32"  Alias "GetVolumeInformationA"(ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

    ''' <summary>
    ''' These String fields start as Nothing until assigned, so calling a string method on one
    ''' before then throws NullReferenceException.
    ''' </summary>
    Public selectedback As String
    Public selectedlay As String
    Public selectedew As String

    ''' <summary>
    ''' Both Color fields start as Color.Empty, which has alpha 0 and so is fully transparent until
    ''' assigned.
    ''' </summary>
    Public backcolour As System.Drawing.Color
    Public laybackcolour As System.Drawing.Color

    Public dutchmode As Boolean
    ''' <summary>
    ''' In VB.NET one trailing As Single covers every name in the list, so all six are Single
    ''' arrays; each is Nothing until sized, and indexing it first throws NullReferenceException.
    ''' </summary>
    Public dutchodds1(), dutchodds2(), dutchodds3(), dutchodds4(), dutchodds5(), dutchodds6() As Single
    Public resultsdutchnumber As Integer
    ''' <summary>
    ''' All four are Single under the same rule of one As clause covering the whole list.
    ''' </summary>
    Public resultsoddsone, resultsoddstwo, resultsoddsthree, resultsoddsfour As Single

    Public leveli As Integer
    Public email As String
    Public serialid As String

    ''' <summary>
    ''' sepno, sepglobal and csvhead are independent of the export-prefixed fields further down;
    ''' setting one group leaves the other at its own value.
    ''' </summary>
    Public position As Integer
    Public sepno As Integer
    Public sepglobal As String
    Public csvhead As Boolean
    Public copypasteedit As Boolean
    Public applytsmimport As Boolean
    Public applytsmexport As Boolean
    Public exportsepno As Integer
    Public exportsepglobal As String
    Public exportcsvheader As Boolean
    Public csvo As Boolean
    Public betupdate As Boolean

    Public selectedfile As String

    Public hlabel As String

    ''' <summary>
    ''' filternumber is an Integer while the six filterno fields are Single, so under Option Strict
    ''' Off a value of 2.5 stored into filternumber becomes 2 and 3.5 becomes 4, because the
    ''' conversion rounds half to even.
    ''' </summary>
    Public filternumber As Integer
    Public filterno1, filterno2, filterno3, filterno4, filterno5, filterno6 As Single
    ''' <summary>
    ''' The underscore continues the declaration onto the next line, so all twelve stringfilter
    ''' fields share the trailing As String.
    ''' </summary>
    Public stringfilter5, stringfilter6, stringfilter7, stringfilter8, stringfilter9, stringfilter10, _
    stringfilter11, stringfilter12, stringfilter13, stringfilter14, stringfilter15, stringfilter16 As String

    ''' <summary>
    ''' Nothing in these declarations keeps layminstake at or below laymaxstake; both start at 0.
    ''' </summary>
    Public layminstake As Single
    Public laymaxstake As Single
    Public tempodds() As Single

    ''' <summary>
    ''' globalvalue is a Double while the arrays beside it are Single; arithmetic mixing them runs
    ''' in Double, and storing the result back into a Single field narrows it without any warning.
    ''' </summary>
    Public globalvalue As Double
    ''' <summary>
    ''' globalhorse, globalodds and globalwinlose are separate references; nothing here ties their
    ''' lengths, so code that indexes them side by side must size each one.
    ''' </summary>
    Public globalhorse() As String
    Public globalodds() As Single
    Public globalwinlose() As String

    Public volumenumber As String

    Public userid As String

    Public tsmlevel As Integer

    Public ewlocknumber As Integer
    Public strikerate As Single
    ''' <summary>
    ''' Arrays are reference types, so assigning one of these array fields to another copies only
    ''' the reference and both names then share one set of elements.
    ''' </summary>
    Public xyzseries() As Single
    Public layxyzseries() As Single

    Public parlayprofitcounter As Single

    ''' <summary>
    ''' Single keeps about seven significant digits: adding 1 to 16,777,216 in a Single leaves
    ''' 16,777,216, so large running totals kept in these Single arrays can drop small increments.
    ''' </summary>
    Public excelprofitarray() As Single
    Public excelcumarray() As Single
    Public number2 As Integer

    Public ewdiv As Integer
    Public ewlevelprofitarray() As Single
    Public ewlevelcumprofitarray() As Single
    Public ewlevelstakearray() As Single
    Public ewcombinedprofitarray() As Single
    Public ewcombinedcumprofitarray() As Single
    Public ewcombinedstakearray() As Single

    Public ewlevelstake, ewlevelstartbank As Single
    Public ewcombinedper As Single
    Public ewcombinedstart As Single
    Public ewcombinedwinratio, ewcombinedewratio As Integer
    Public ewcombinedratchet As Boolean
    Public ewcombinedrecalc As Integer

    ''' <summary>
    ''' Sixteen lay prefixes each get a profitarray and a cumprofitarray here, a stakearray in the
    ''' block further down and a nextstake scalar later still; the level entry is spelled
    ''' excellaylevel for its profit pair but laylevel for its stake fields, so a search by one
    ''' spelling misses the other.
    ''' </summary>
    Public excellaylevelprofitarray() As Single
    Public excellaylevelcumprofitarray() As Single
    Public layliabprofitarray() As Single
    Public layliabcumprofitarray() As Single
    Public laymixedprofitarray() As Single
    Public laymixedcumprofitarray() As Single
    Public layperliabprofitarray() As Single
    Public layperliabcumprofitarray() As Single
    Public laypercentageprofitarray() As Single
    Public laypercentagecumprofitarray() As Single
    Public laymariaprofitarray() As Single
    Public laymariacumprofitarray() As Single
    Public layladderprofitarray() As Single
    Public layladdercumprofitarray() As Single
    Public laykellyprofitarray() As Single
    Public laykellycumprofitarray() As Single
    Public lay14profitarray() As Single
    Public lay14cumprofitarray() As Single
    Public layhiproprofitarray() As Single
    Public layhiprocumprofitarray() As Single
    Public layperrecprofitarray() As Single
    Public layperreccumprofitarray() As Single
    Public laylaboprofitarray() As Single
    Public laylabocumprofitarray() As Single
    Public layxyzprofitarray() As Single
    Public layxyzcumprofitarray() As Single
    Public layupdownprofitarray() As Single
    Public layupdowncumprofitarray() As Single
    Public laymarialiabprofitarray() As Single
    Public laymarialiabcumprofitarray() As Single
    Public laygoffprofitarray() As Single
    Public laygoffcumprofitarray() As Single

    ''' <summary>
    ''' Twenty-three prefixes follow the same pattern; excellevel and excelonethree pair with the
    ''' level and onethree stake arrays and nextstake fields, again under different spellings.
    ''' </summary>
    Public excellevelprofitarray() As Single
    Public excellevelcumprofitarray() As Single
    Public excelonethreeprofitarray() As Single
    Public excelonethreecumprofitarray() As Single
    Public dalembertprofitarray() As Single
    Public dalembertcumprofitarray() As Single
    Public fibonacciprofitarray() As Single
    Public fibonaccicumprofitarray() As Single
    Public percentageprofitarray() As Single
    Public percentagecumprofitarray() As Single
    Public parlayprofitarray() As Single
    Public parlaycumprofitarray() As Single
    Public proprofitarray() As Single
    Public procumprofitarray() As Single
    Public secprofitarray() As Single
    Public seccumprofitarray() As Single
    Public fixprofitarray() As Single
    Public fixcumprofitarray() As Single
    Public kellyprofitarray() As Single
    Public kellycumprofitarray() As Single
    Public rootprofitarray() As Single
    Public rootcumprofitarray() As Single
    Public laboprofitarray() As Single
    Public labocumprofitarray() As Single
    Public retireprofitarray() As Single
    Public retirecumprofitarray() As Single
    Public bookieprofitarray() As Single
    Public bookiecumprofitarray() As Single
    Public xyzprofitarray() As Single
    Public xyzcumprofitarray() As Single
    Public infiniteprofitarray() As Single
    Public infinitecumprofitarray() As Single
    Public lp28profitarray() As Single
    Public lp28cumprofitarray() As Single
    Public recprofitarray() As Single
    Public reccumprofitarray() As Single
    Public sawprofitarray() As Single
    Public sawcumprofitarray() As Single
    Public rollprofitarray() As Single
    Public rollcumprofitarray() As Single
    ''' <summary>
    ''' rollstakesarray2 is outside the pattern: a separate array from rollstakearray, sized and
    ''' filled independently of it.
    ''' </summary>
    Public rollstakesarray2() As Single
    Public rt2profitarray() As Single
    Public rt2cumprofitarray() As Single
    Public htprofitarray() As Single
    Public htcumprofitarray() As Single
    Public rt3profitarray() As Single
    Public rt3cumprofitarray() As Single

    ''' <summary>
    ''' The sixteen lay stake arrays, in the same order as their profit pairs; each is unbounded,
    ''' and nothing keeps its length equal to that of its profit arrays.
    ''' </summary>
    Public laylevelstakearray() As Single
    Public layliabstakearray() As Single
    Public laymixedstakearray() As Single
    Public layperliabstakearray() As Single
    Public laypercentagestakearray() As Single
    Public laymariastakearray() As Single
    Public layladderstakearray() As Single
    Public laykellystakearray() As Single
    Public lay14stakearray() As Single
    Public layhiprostakearray() As Single
    Public layperrecstakearray() As Single
    Public laylabostakearray() As Single
    Public layxyzstakearray() As Single
    Public layupdownstakearray() As Single
    Public laymarialiabstakearray() As Single
    Public laygoffstakearray() As Single

    ''' <summary>
    ''' The twenty-three stake arrays for the other prefixes, in the same order as their profit
    ''' pairs above.
    ''' </summary>
    Public levelstakearray() As Single
    Public onethreestakearray() As Single
    Public dalembertstakearray() As Single
    Public fibonaccistakearray() As Single
    Public percentagestakearray() As Single
    Public parlaystakearray() As Single
    Public prostakearray() As Single
    Public secstakearray() As Single
    Public fixstakearray() As Single
    Public kellystakearray() As Single
    Public rootstakearray() As Single
    Public labostakearray() As Single
    Public retirestakearray() As Single
    Public bookiestakearray() As Single
    Public xyzstakearray() As Single
    Public infinitestakearray() As Single
    Public lp28stakearray() As Single
    Public recstakearray() As Single
    Public sawstakearray() As Single
    Public rollstakearray() As Single
    Public rt2stakearray() As Single
    Public htstakearray() As Single
    Public rt3stakearray() As Single

    ''' <summary>
    ''' Integer and Single settings sit side by side; under Option Strict Off a Single such as 7.5
    ''' written into dalembertresetlevel becomes 8, since the conversion rounds half to even.
    ''' </summary>
    Public dalembertresetlevel As Integer
    Public dalembertbank As Single
    Public dalembertper As Single
    Public dalembertswitch As Boolean

    ''' <summary>
    ''' The single As Single covers all four names, onethreestart1 included.
    ''' </summary>
    Public leveladvstarty, leveladvpery, leveladvxy, onethreestart1 As Single
    Public onethreeper1 As Single
    Public onethreeratchet1 As Boolean
    Public onethreelb1 As Boolean
    Public fibstart As Single
    Public fibper As Single
    Public fibsequence As Integer
    Public fibresetonoff As Boolean

    Public percentagestakepercent As Single
    Public percentagestart As Single
    Public percentratchet As Boolean
    Public percentman As Boolean
    Public percentwd As Boolean

    Public parlaybank, parlayper, parlayresetlevel As Single
    Public parlaylinkswitch As Boolean

    Public prodivisor, prostoploss As Single
    Public proratchetmode As Boolean
    Public proadvancedbank, proadvancedper As Single
    Public proint As Boolean
    Public advfixed2, advfixed3 As Single
    Public advfixed4 As Boolean

    ''' <summary>
    ''' All five start at 0, and Single division by zero does not throw, so dividing by kellydivisor
    ''' before it is set yields Infinity or NaN that then flows into later results.
    ''' </summary>
    Public kellypercent, kellydivisor, kellystart, rootstart, rootper As Single

    Public squareglobal As Integer

    Public labstart, labostakevalue, labohighstakevalue, labostop As Single
    Public labreverse As Boolean

    Public retireodds, retirestartbank, retirebankpercent As Single

    Public bookiebank, bookiebet As Single
    Public bookielinked As Boolean
    Public retiretargetarray() As Single

    Public recstart, recpercent, recamount As Single
    Public reccycle As Integer
    Public reclink As Boolean
    Public recbets As Integer
    Public reccom, recinitialstake As Boolean

    Public sawstart, sawtarget As Single
    Public sawstoploss As Integer
    Public sawlink, sawreccom As Boolean

    ''' <summary>
    ''' Twenty separate scalars, not an array, so code cannot loop over them by index and must name
    ''' each one; the layxyz fields further down are another twenty independent copies.
    ''' </summary>
    Public xyz1, xyz2, xyz3, xyz4, xyz5, xyz6, xyz7, xyz8, xyz9, xyz10 As Single
    Public xyz11, xyz12, xyz13, xyz14, xyz15, xyz16, xyz17, xyz18, xyz19, xyz20 As Single
    Public xyzstart, xyzper As Single
    Public xyzwin, xyzlose, xyzseq As Integer

    Public infinitestartbank As Single
    Public infinitepercent As Single
    Public infwindo, inflosedo As Integer
    Public infwindopoints, inflosedopoints As Single
    Public inflinkswitch As Boolean
    Public upxinteger As Boolean

    Public lp28startbank As Single
    Public lp28percent As Single
    Public lp28linkswitch As Boolean

    Public rollbank As Single
    Public rollper As Single
    Public rolllink As Boolean
    Public rolla As Boolean

    Public rt21, rt22 As Single
    Public rt23 As Integer
    Public rt24 As Boolean

    Public ht1, ht2 As Single
    Public ht3 As Integer
    Public ht4, ht5 As Boolean

    Public bookiev2no As Integer
    Public bookiev2odds As Single

    Public recthreestart As Single
    Public recthreepercent As Single
    Public recthreecycles, recthreebets As Integer
    Public recthreerecover As Single
    Public recthreestake, recthreecom, recthreedynamic As Boolean

    Public laylevelstart, laylevelper As Single

    Public layliabstart, layliabilityvalue As Single

    Public laymixstart, laymixedstakevalue, laymixedliabvalue, laymixedcutoffvalue As Single
    Public laymixedreverse As Boolean

    Public layperliabilitypercent, layperliabilitybank As Single
    Public layperliabratchet, layperliabmanual As Boolean
    Public laypercentagestakepercent, laypercentagestart As Single
    Public laypercentratchet, laypermanual As Boolean
    Public laymariabank As Single
    Public laymariadaysbets As Integer
    Public laymariaman As Boolean
    ''' <summary>
    ''' The l and p fields are split across two lines in mixed order, l1 to l3 with p4 to p6 and
    ''' then l4 to l6 with p1 to p3; the order has no effect and all twelve are Single.
    ''' </summary>
    Public laymarial1, laymarial2, laymarial3, laymariap4, laymariap5, laymariap6 As Single
    Public laymarial4, laymarial5, laymarial6, laymariap1, laymariap2, laymariap3 As Single
    Public laymariabands As Boolean

    Public laymarialiabbank As Single
    Public laymarialiabdaysbets As Integer
    Public laymarialiabman As Boolean
    Public laymarialiabl1, laymarialiabl2, laymarialiabl3, laymarialiabp1, laymarialiabp2, laymarialiabp3 As Single
    Public laymarialiabl4, laymarialiabl5, laymarialiabl6, laymarialiabp4, laymarialiabp5, laymarialiabp6 As Single
    Public laymarialiabbands As Boolean

    Public layladderstart, layladderper As Single
    Public layladdercutoff As Integer
    Public layladderreccom As Boolean

    Public laykellyliab As Boolean
    Public laykellyexpected, laykellydivisor, laykellybank As Single
    Public laykellyfixed As Boolean

    Public lay14start, lay14per As Single
    Public lay14lastbet As Boolean

    Public layhiprostartbank As Single
    Public layhipropercent As Single
    Public layhiprolastbet As Boolean

    Public layperrecstart, layperrecpercent As Single
    Public layperrecamount, layperreccycle As Integer
    Public layperreclink As Boolean
    Public layperrecbets As Integer
    Public layperreccom, layperrecinitialstake As Boolean

    Public laylabstart, laylabostakevalue, laylabohighstakevalue, laylabostop As Single
    Public laylabreverse As Boolean

    Public layxyz1, layxyz2, layxyz3, layxyz4, layxyz5, layxyz6, layxyz7, layxyz8, layxyz9, layxyz10 As Single
    Public layxyz11, layxyz12, layxyz13, layxyz14, layxyz15, layxyz16, layxyz17, layxyz18, layxyz19, layxyz20 As Single
    Public layxyzstart, layxyzper As Single
    Public layxyzwin, layxyzlose, layxyzseq As Integer

    Public layupdownstart, layupdownper As Single
    Public layupdownwin, layupdownlose As Integer
    Public layupdownlb As Boolean

    Public laygoffstart, laygoffpercent As Single
    Public laygoffswitch As Boolean
    Public laygofflarge As Single
    Public laygoffrecover As Integer

    ''' <summary>
    ''' These thirteen are variables named after numbers, not constants: each holds 0 until assigned
    ''' and any Single afterwards, so one need not equal 1.
    ''' </summary>
    Public one As Single
    Public two As Single
    Public three As Single
    Public four As Single
    Public five As Single
    Public six As Single
    Public seven As Single
    Public eight As Single
    Public nine As Single
    Public ten As Single
    Public eleven As Single
    Public twelve As Single
    Public thirteen As Single

    Public secmaxstake, secstart As Single
    ''' <summary>
    ''' Thirteen numbered Single fields, each independent and starting at 0.
    ''' </summary>
    Public so1, so2, so3, so4, so5, so6, so7, so8, so9, so10, so11, so12, so13 As Single

    Public ewlevelnextstake As Single
    Public ewcombinednextstake As Single

    ''' <summary>
    ''' One nextstake scalar per lay prefix, matching the sixteen lay stake arrays; each is a plain
    ''' Single holding one value and is not linked to any array element.
    ''' </summary>
    Public laylevelnextstake As Single
    Public layliabnextstake As Single
    Public laymixednextstake As Single
    Public layperliabnextstake As Single
    Public laypercentagenextstake As Single
    Public laymarianextstake As Single
    Public layladdernextstake As Single
    Public laykellynextstake As Single
    Public lay14nextstake As Single
    Public layhipronextstake As Single
    Public layperrecnextstake As Single
    Public laylabonextstake As Single
    Public layxyznextstake As Single
    Public layupdownnextstake As Single
    Public laymarialiabnextstake As Single
    Public laygoffnextstake As Single

    ''' <summary>
    ''' Twenty-three nextstake scalars for the other prefixes, in the same order as their stake
    ''' arrays.
    ''' </summary>
    Public levelnextstake As Single
    Public onethreenextstake As Single
    Public dalembertnextstake As Single
    Public fibonaccinextstake As Single
    Public percentagenextstake As Single
    Public parlaynextstake As Single
    Public pronextstake As Single
    Public secnextstake As Single
    Public fixnextstake As Single
    Public kellynextstake As Single
    Public rootnextstake As Single
    Public labonextstake As Single
    Public retirenextstake As Single
    Public bookienextstake As Single
    Public xyznextstake As Single
    Public infinitenextstake As Single
    Public lp28nextstake As Single
    Public recnextstake As Single
    Public sawnextstake As Single
    Public rollnextstake As Single
    Public rt2nextstake As Single
    Public htnextstake As Single
    Public rt3nextstake As Single

    ''' <summary>
    ''' Three unbounded arrays with different element types (String, Single, Integer) whose lengths
    ''' are set independently.
    ''' </summary>
    Public randomhorse() As String
    Public randomodds() As Single
    Public randomwin() As Integer
    Public autowinx As String
    Public autolosex As String
    Public autowinx2 As String
    Public autolosex2 As String
    Public autotimingx As Integer
    Public savetype As Integer
    Public savestring As String

    ''' <summary>
    ''' As with the lay stake limits, nothing here keeps automin at or below automax.
    ''' </summary>
    Public automin As Single
    Public automax As Single

    Public betsystem As Integer

    ''' <summary>
    ''' The six String fields start as Nothing, while strno is a separate Integer.
    ''' </summary>
    Public str1, str2, str3, str4, str5, str6 As String
    Public strno As Integer

    Public bettimer As Boolean
    Public betlimit As Integer
    Public bettimerstring As String

    ''' <summary>
    ''' random1 is an Integer but random2 to random6 are Single, so a fractional value is rounded in
    ''' random1 and kept in the others.
    ''' </summary>
    Public random1 As Integer
    Public random2, random3, random4, random5, random6 As Single

    Public tickcheck As Boolean
    Public tickgap As Integer
    Public matchcheck As Boolean
    Public matchamount As Single

    Public cellno As String
    Public favno As Integer

    ''' <summary>
    ''' Each row has its own type: build1 to build4 and build11 to build44 are Integer, build111 to
    ''' build444 are Single, and the fav rows below repeat that layout.
    ''' </summary>
    Public build1, build2, build3, build4 As Integer
    Public build11, build22, build33, build44 As Integer
    Public build111, build222, build333, build444 As Single
    Public buildno As Integer
    Public fav1, fav2, fav3, fav4 As Integer
    Public fav11, fav22, fav33, fav44 As Integer
    Public fav111, fav222, fav333, fav444 As Single
    Public favnumber As Integer
    Public buildfavper As Integer
    Public buildfavswitch As Boolean

    ''' <summary>
    ''' All four are Integer, while the three update flags after them are Boolean and start False.
    ''' </summary>
    Public select1, select2, updatebet, finalcheck As Integer
    Public updateodds As Boolean
    Public updateref As Boolean
    Public updateses As Boolean

    ''' <summary>
    ''' All six bounds are Single and start at 0; the declarations impose no ordering within an
    ''' upper and lower pair.
    ''' </summary>
    Public oddsupper, oddslower, oddsupper2, oddslower2 As Single
    Public select3, select4 As Integer
    Public oddsupper3, oddslower3 As Single
    Public favperon3 As Boolean
    Public favperval3 As Integer
    Public favperon, favperon2 As Boolean
    Public favperval, favperval2 As Integer

    Public datestamp As Boolean
    ''' <summary>
    ''' session1 to session3 are Integer and session4 and session5 are Single, so only the last two
    ''' keep fractions.
    ''' </summary>
    Public session1, session2, session3 As Integer
    Public session4, session5 As Single

    Public timecon As Boolean
    Public timecon2, timecon3 As Integer

    ''' <summary>
    ''' detlog starts False, as every Boolean field here does until assigned.
    ''' </summary>
    Public detlog As Boolean

End Module
