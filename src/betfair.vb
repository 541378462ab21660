''' <summary>
''' The program's side of the link with the betting application: the connection, the market in
''' view, the selection list and its selection systems, the bet life cycle and the session counters.
''' </summary>
Module betfair

    Public ba As New BettingAssistantCom.Application.ComClass
    Public con As Boolean
    Public comrefresh As Integer = 2000
    Public sessionstarttime As Date
    ''' <summary>
    ''' The application builds automated betting was tested with. Its version reads a.b.c.NNxMM
    ''' (results.12.vb): marker "x" with build MM equal to one of these connects; a later "x"
    ''' build connects after a question.
    ''' </summary>
    Public testversion As String = "1.0.0.00x01", testversion35 As String = "1.0.0.00x35", testversionstring As String = "x"
    Public testversionno As String = "01", testversionno2 As String = "02", testversionno3 As String = "03", testversionno4 As String = "04", testversionno5 As String = "05", testversionno6 As String = "06", testversionno7 As String = "07", testversionno8 As String = "08", testversionno9 As String = "09", testversionno10 As String = "10", testversionno11 As String = "11", testversionno12 As String = "12", testversionno13 As String = "13", testversionno14 As String = "14", testversionno15 As String = "15", testversionno16 As String = "16", testversionno17 As String = "17", testversionno18 As String = "18", testversionno19 As String = "19", testversionno20 As String = "20", testversionno21 As String = "21", testversionno22 As String = "22", testversionno23 As String = "23", testversionno24 As String = "24", testversionno25 As String = "25", testversionno26 As String = "26", testversionno27 As String = "27", testversionno28 As String = "28", testversionno29 As String = "29", testversionno30 As String = "30", testversionno31 As String = "31", testversionno32 As String = "32", testversionno33 As String = "33", testversionno34 As String = "34", testversionno35 As String = "35"

    Public tsmmarketid, bamarketid As Integer
    Public markettext As String
    Public markettimeoff As Date
    Public marketexchangeid As Integer
    Public marketinplay, marketsuspended As Boolean
    Public markettotalmatched As Double
    Public secondstilloff As Integer
    Public selectarray() As String
    Public backoddsarray(), layoddsarray() As Single
    Public quickbackup() As String
    Public wait As Integer
    Public spec As Integer = 120

    Public finalselectlist() As String
    Public hasupdatedtoday As Boolean
    Public selectstring As String
    Public excelrow As Integer
    Public initialodds As Double
    Public autorunmin, autorunmax As Integer
    Public inplayc As Boolean

    Public betinprogress, hasupdated1, hasupdated2, betplaced As Boolean
    Public betref As String
    Public lastbetexchangeid, betlength As Integer
    Public session1temp, session2temp, session3temp As Integer
    Public sessionprofit As Single
    Public autosavefilename As String

    Public oExcelApp, oWorkbook, osheet, linkbook, linksheet As Object
    Public isexcellinked As Boolean

    ''' <summary>The selection systems by Module1.betsystem, named as autosettings names their settings.</summary>
    Public ReadOnly systemnames() As String = {"Selection List Only", "Favourites", "Search For String", "Odds Based", "Build Your Own Greyhound Based System", "Build Your Own Favourite Based System", "In Selection List And.....", "Link to Excel Cell", "Favourite Ranking and Odds Based"}
    ''' <summary>Bets an unregistered session may start.</summary>
    Private Const unregisteredbets As Integer = 10
    ''' <summary>When each bet of this run was placed (the licence gate counts those of the session).</summary>
    Private ReadOnly betsstarted As New Generic.List(Of Date)
    Private ReadOnly irishcourses() As String = {"Ballinrobe", "Bellewstown", "Clonmel", "Cork", "Curragh", "Down Royal", "Downpatrick", "Dundalk", "Fairyhouse", "Galway", "Gowran Park", "Kilbeggan", "Killarney", "Laytown", "Leopardstown", "Limerick", "Listowel", "Naas", "Navan", "Punchestown", "Roscommon", "Sligo", "Thurles", "Tipperary", "Tramore", "Wexford"}

#Region "Selection list and systems"
    ''' <summary>Shows finalselectlist in the selections grid as one column "Selection Text".</summary>
    Sub setselectionstable()
        Dim t As New DataTable
        t.Columns.Add("Selection Text", GetType(String))
        If finalselectlist IsNot Nothing Then
            For Each s As String In finalselectlist
                t.Rows.Add(s)
            Next
        End If
        results.selections.DataSource = t.DefaultView
    End Sub

    ''' <summary>Adds a runner to the selection list unless it is listed already, as the list's
    ''' other "add" paths do (the list, its count, the grid).</summary>
    Sub addselection(ByVal name As String)
        If name = "" OrElse (finalselectlist IsNot Nothing AndAlso Array.Exists(finalselectlist, Function(s) samename(s, name))) Then Return
        If finalselectlist Is Nothing Then ReDim finalselectlist(0) Else ReDim Preserve finalselectlist(finalselectlist.Length)
        finalselectlist(UBound(finalselectlist)) = name
        results.totalentries.Text = finalselectlist.Length
        setselectionstable()
    End Sub

    Private Function samename(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(removecountry(a).Trim(), removecountry(b).Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Shows the system in use (Module1.betsystem) in results.autolabel.</summary>
    Sub setautosystem()
        results.autolabel.Text = systemnames(betsystem)
    End Sub

    ''' <summary>The open market's runners with a back price, favourite (lowest price) first; equal
    ''' prices keep the market's order.</summary>
    Private Function favourites() As Integer()
        Dim f As New Generic.List(Of Integer)
        If selectarray IsNot Nothing Then
            For i = 0 To UBound(selectarray)
                If backoddsarray(i) > 0 Then f.Add(i)
            Next
        End If
        f.Sort(Function(a, b) If(backoddsarray(a) = backoddsarray(b), a - b, backoddsarray(a).CompareTo(backoddsarray(b))))
        Return f.ToArray()
    End Function

    ''' <summary>True when favourite number rank has at least per percentage points more chance
    ''' (100 / back price) than the next favourite, or when there is no next one.</summary>
    Private Function chanceover(ByVal f() As Integer, ByVal rank As Integer, ByVal per As Integer) As Boolean
        Return rank >= f.Length OrElse 100 / backoddsarray(f(rank - 1)) - 100 / backoddsarray(f(rank)) >= per
    End Function

    Private Function compare(ByVal a As Single, ByVal op As String, ByVal b As Single) As Boolean
        Return If(op = "<=", a <= b, If(op = ">=", a >= b, a = b))
    End Function

    ''' <summary>The first n of up to four filters "runner idx(k) has a back price &lt;= (op 0) or
    ''' &gt;= (op 1) odds(k)" all hold, and runner idx(0) exists.</summary>
    Private Function filters(ByVal idx() As Integer, ByVal ops() As Integer, ByVal odds() As Single, ByVal n As Integer) As Boolean
        For k = 0 To Math.Min(n, 4) - 1
            If idx(k) < 0 OrElse Not compare(backoddsarray(idx(k)), If(ops(k) = 1, ">=", "<="), odds(k)) Then Return False
        Next
        Return idx(0) >= 0
    End Function

    ''' <summary>The "favourite ranking and odds" test of systems 6 and 8: the rank compares (op
    ''' index into {"=", "&lt;=", "&gt;="}) with want, the back price lies in lower..upper, and with
    ''' peron the chance over the next favourite is at least per points.</summary>
    Private Function rankandodds(ByVal f() As Integer, ByVal rank As Integer, ByVal op As Integer, ByVal want As Integer, ByVal lower As Single, ByVal upper As Single, ByVal peron As Boolean, ByVal per As Integer) As Boolean
        If rank < 1 Then Return False
        Dim o As Single = backoddsarray(f(rank - 1))
        Return compare(rank, If(op = 1, "<=", If(op = 2, ">=", "=")), want) AndAlso o >= lower AndAlso o <= upper AndAlso (Not peron OrElse chanceover(f, rank, per))
    End Function

    ''' <summary>System 1: favourite number favno, if favperon its chance over the next one.</summary>
    Sub betsystemfav()
        Dim f() As Integer = favourites()
        If favno >= 1 AndAlso favno <= f.Length AndAlso (Not favperon OrElse chanceover(f, favno, favperval)) Then addselection(selectarray(f(favno - 1)))
    End Sub

    ''' <summary>System 2: the first runner whose name holds the string in slot strno.</summary>
    Sub betsystemsearchforstring()
        Dim s As String = Choose(strno, str1, str2, str3, str4, str5, str6)
        If s = "" Then Return
        For i = 0 To UBound(selectarray)
            If backoddsarray(i) > 0 AndAlso InStr(selectarray(i), s, CompareMethod.Text) > 0 Then addselection(selectarray(i)) : Return
        Next
    End Sub

    ''' <summary>System 3: the runner priced oddslower..oddsupper nearest the lower end.</summary>
    Sub betsystemoddsbased()
        For Each i In favourites()
            If backoddsarray(i) >= oddslower And backoddsarray(i) <= oddsupper Then addselection(selectarray(i)) : Return
        Next
    End Sub

    ''' <summary>System 4: the greyhound in trap build1 when the first buildno trap filters hold.</summary>
    Sub rungreytrap()
        Dim idx() As Integer = Array.ConvertAll({build1, build2, build3, build4}, AddressOf trapindex)
        If filters(idx, {build11, build22, build33, build44}, {build111, build222, build333, build444}, buildno) Then addselection(selectarray(idx(0)))
    End Sub

    ''' <summary>The runner in a trap: the number its name starts with ("1. Name"), else its place
    ''' in the market; -1 when no runner with a price is in it.</summary>
    Private Function trapindex(ByVal trap As Integer) As Integer
        For i = 0 To UBound(selectarray)
            If backoddsarray(i) > 0 AndAlso If(Val(selectarray(i) & "") > 0, Val(selectarray(i)), i + 1) = trap Then Return i
        Next
        Return -1
    End Function

    ''' <summary>System 5: favourite number fav1 when the first favnumber favourite filters hold and,
    ''' with buildfavswitch, its chance over the next favourite is at least buildfavper points.</summary>
    Sub runbuildfav()
        Dim f() As Integer = favourites()
        Dim idx() As Integer = Array.ConvertAll({fav1, fav2, fav3, fav4}, Function(r) If(r >= 1 And r <= f.Length, f(r - 1), -1))
        If filters(idx, {fav11, fav22, fav33, fav44}, {fav111, fav222, fav333, fav444}, favnumber) AndAlso (Not buildfavswitch OrElse chanceover(f, fav1, buildfavper)) Then addselection(selectarray(idx(0)))
    End Sub

    ''' <summary>System 7: the name in cell cellno of the linked Excel sheet.</summary>
    Sub getexcelselection()
        If Not isexcellinked Then Return
        Try
            addselection(Trim(CStr(linksheet.Range(cellno).Value)))
        Catch
            ' A sheet that can't be read now adds nothing; the next tick reads it again.
        End Try
    End Sub

    ''' <summary>System 8: every runner whose favourite rank compares (select3) with select4, priced
    ''' oddslower3..oddsupper3 and, with favperon3, favperval3 points more likely than the next.</summary>
    Sub multiplebets()
        Dim f() As Integer = favourites()
        For rank = 1 To f.Length
            If rankandodds(f, rank, select3, select4, oddslower3, oddsupper3, favperon3, favperval3) Then addselection(selectarray(f(rank - 1)))
        Next
    End Sub

    ''' <summary>A runner's name without a trailing country tag, e.g. "Sea The Stars (IRE)".</summary>
    Function removecountry(ByVal name As String) As String
        Return Text.RegularExpressions.Regex.Replace(name & "", "\s*\([A-Za-z]{2,3}\)\s*$", "")
    End Function

    ''' <summary>Where an Irish course's name stands in an event name (1-based), else found.</summary>
    Function checkirish(ByVal eventname As String, ByVal found As Integer) As Integer
        For Each c As String In irishcourses
            If InStr(eventname, c) > 0 Then Return InStr(eventname, c)
        Next
        Return found
    End Function
#End Region

#Region "Checks before a bet"
    ''' <summary>True when the market's runners (non-runners, with no price, left out) number
    ''' autorunmin..autorunmax.</summary>
    Function checkrunners(ByVal result As Boolean) As Boolean
        Dim n As Integer = 0
        For i = 0 To UBound(selectarray)
            If backoddsarray(i) > 0 Or layoddsarray(i) > 0 Then n += 1
        Next
        result = n >= autorunmin And n <= autorunmax
        Return result
    End Function

    ''' <summary>
    ''' True when a runner of the open market is in the selection list with a price to bet at (back
    ''' on the Back tab, lay on the Lay tab) within automin..automax, with tickcheck no more than
    ''' tickgap ticks between its back and lay prices, and under system 6 the "In Selection List
    ''' And" criteria; it sets selectstring and excelrow to that runner.
    ''' </summary>
    Function checkifmatch(ByVal result As Boolean) As Boolean
        If finalselectlist Is Nothing Or selectarray Is Nothing Then Return result
        Dim lay As Boolean = results.SuperTabControl2.SelectedTabIndex = 1
        Dim f() As Integer = favourites()
        For i = 0 To UBound(selectarray)
            Dim name As String = selectarray(i), odds As Single = If(lay, layoddsarray(i), backoddsarray(i))
            If odds > 0 AndAlso odds >= automin AndAlso odds <= automax AndAlso Array.Exists(finalselectlist, Function(s) samename(s, name)) AndAlso (Not tickcheck OrElse ticks(backoddsarray(i), layoddsarray(i)) <= tickgap) AndAlso (betsystem <> 6 OrElse rankandodds(f, Array.IndexOf(f, i) + 1, select1, select2, oddslower2, oddsupper2, favperon2, favperval2)) Then
                selectstring = name
                excelrow = i
                Return True
            End If
        Next
        Return result
    End Function

    ''' <summary>Price steps (Module1.addtick) from the back price up to the lay price.</summary>
    Private Function ticks(ByVal back As Double, ByVal lay As Double) As Integer
        Do While back > 0 AndAlso Math.Round(back, 2) < Math.Round(lay, 2)
            back = addtick(back)
            ticks += 1
        Loop
    End Function

    ''' <summary>
    ''' The licence gate, asked before each new bet: True means "start no bet now". An unregistered
    ''' session (level 3) is limited to 10 bets: those counted in the session stats or placed since
    ''' the session started. The stake limit of unregistered and Advanced use is kept in placebets.
    ''' </summary>
    Function checkregistered(ByVal level As Integer, ByVal result As Boolean) As Boolean
        If level = 3 Then result = session3temp >= unregisteredbets OrElse betsstarted.FindAll(Function(d) d >= sessionstarttime).Count >= unregisteredbets
        Return result
    End Function
#End Region

#Region "Bet life cycle"
    ''' <summary>A copy of the table under the master table grid (results.Ninput), to change and
    ''' show again with showmaster (a bound grid here does not follow rows added to its table).</summary>
    Private Function mastertable() As DataTable
        Dim src As Object = results.Ninput.DataSource
        If TypeOf src Is BindingSource Then src = CType(src, BindingSource).DataSource
        If TypeOf src Is DataView Then src = CType(src, DataView).Table
        Return CType(src, DataTable).Copy()
    End Function

    ''' <summary>Shows a table in the master table grid, bound as the program's other master-table
    ''' edits bind it, then updates the results (the plans, the next stake).</summary>
    Private Sub showmaster(ByVal t As DataTable)
        Dim bs As New BindingSource With {.DataSource = t.DefaultView}
        results.BindingNavigator1.BindingSource = bs
        results.Ninput.DataSource = bs
        results.Button6.PerformClick()
    End Sub

    ''' <summary>Records the bet about to be placed as a new master-table entry with the "awaits
    ''' result" string, then updates the results so that the chosen plan works out its stake.</summary>
    Sub updatemastertablestage1(ByVal selection As String, ByVal odds As Double, ByVal unfin As String)
        odds = Math.Round(odds, 2)
        Dim t As DataTable = mastertable()
        t.Rows.Add(selection, odds, unfin)
        betinprogress = True
        hasupdated1 = True
        results.Selection.Text = selection
        results.BackOdds.Text = odds
        results.BetStake.Text = "N/A"
        results.currentstatus.Text = "N/A"
        results.Result.Text = "Not Available"
        showmaster(t)
    End Sub

    ''' <summary>
    ''' Places the recorded bet (selectstring) through the application: back on the Back tab, lay on
    ''' the Lay tab, at the latest price and the plan's next stake (at most 2 for unregistered and
    ''' Advanced use). finalcheck 1 places it only if the odds shortened or stayed, 2 only if they
    ''' lengthened or stayed. An unmatched bet is updated to the latest price (updatebet 0) or
    ''' cancelled and its entry removed (1). Left unplaced, it is tried again on the next tick.
    ''' </summary>
    Sub placebets()
        Dim lay As Boolean = results.SuperTabControl2.SelectedTabIndex = 1
        results.showmarketcom()
        Dim i As Integer = If(selectarray Is Nothing, -1, Array.IndexOf(selectarray, selectstring))
        If i < 0 Then Return
        Dim odds As Double = Math.Round(If(lay, layoddsarray(i), backoddsarray(i)), 2)
        Dim first As Double = Math.Round(initialodds, 2)
        If odds <= 0 Or (finalcheck = 1 And odds > first) Or (finalcheck = 2 And odds < first) Then Return
        Dim stake As Double
        If Not Double.TryParse(results.nextstake2.Text, stake) OrElse stake <= 0 Then Return
        If tsmlevel = 3 Or tsmlevel = 1 Then stake = Math.Min(stake, 2)
        Try
            betref = ba.placeBet(selectstring, If(lay, "L", "B"), odds, stake)
            Dim bet As BettingAssistantCom.Application.BetDetail = ba.getBet(betref, marketexchangeid)
            If bet.betStatus = "U" And updatebet = 1 Then
                ba.cancelBet(betref)
                deletelastentry()
                Return
            ElseIf bet.betStatus = "U" Then
                results.showmarketcom()
                odds = Math.Round(If(lay, layoddsarray(i), backoddsarray(i)), 2)
                ba.updateBet(betref, odds)
                bet = ba.getBet(betref, marketexchangeid)
            End If
            betsstarted.Add(Date.Now)
            lastbetexchangeid = marketexchangeid
            hasupdated2 = True
            betplaced = True
            betlength = 0
            results.betclock.Start()
            If (updateodds And bet.avgPrice > 0) Or updateref Then
                Dim t As DataTable = mastertable()
                Dim entry As DataRow = t.Rows(t.Rows.Count - 1)
                If updateodds And bet.avgPrice > 0 Then entry(1) = bet.avgPrice
                If updateref Then entry(0) = entry(0) & "<BR" & betref & ">"
                showmaster(t)
            End If
            results.BetStake.Text = stake
            results.BackOdds.Text = If(bet.avgPrice > 0, bet.avgPrice, odds)
            results.currentstatus.Text = betref
        Catch ex As Exception
            results.betlabel.Visible = True
            results.betlabel.Text = "Bet not placed - " & ex.Message
            If detlog Then savelog("Bet on " & selectstring & " not placed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>The host's result of the bet: its string into the bet's entry.</summary>
    Sub updatemastertablestage2(ByVal result As String)
        If results.Result.Text <> "Lost" Then results.Result.Text = "Won"
        writeresult(result)
    End Sub

    ''' <summary>A result not from the host (bet timer, "Assumed Loss"): its string into the bet's
    ''' entry, which keeps its bet reference for the results sweep.</summary>
    Sub updatemastertablestage3(ByVal result As String)
        If hasupdated1 Then results.Result.Text = result
        writeresult(result)
    End Sub

    ''' <summary>Writes a result into the entry of the bet in hand (the last), date-stamping the
    ''' selection when datestamp is on, and updates the results.</summary>
    Private Sub writeresult(ByVal result As String)
        Dim t As DataTable = mastertable()
        If Not hasupdated1 OrElse t.Rows.Count = 0 Then Return
        Dim entry As DataRow = t.Rows(t.Rows.Count - 1)
        entry(2) = result
        If datestamp Then entry(0) = Format(Date.Now, "dd/MM/yyyy HH:mm") & " " & entry(0)
        showmaster(t)
    End Sub

    ''' <summary>Removes the last master-table entry (a void or failed bet) and returns to idle.</summary>
    Sub deletelastentry()
        Dim t As DataTable = mastertable()
        If t.Rows.Count > 0 Then t.Rows.RemoveAt(t.Rows.Count - 1)
        resetbetdets()
        showmaster(t)
    End Sub

    ''' <summary>Back to idle: no bet recorded, placed or in progress; the bet clock stops.</summary>
    Sub resetbetdets()
        betinprogress = False
        hasupdated1 = False
        hasupdated2 = False
        betplaced = False
        betlength = 0
        results.betclock.Stop()
    End Sub

    ''' <summary>Puts globalhorse/globalodds/globalwinlose (edited by the results sweep) back into the
    ''' master table, as results.17.vb rebuilds it, and updates the results.</summary>
    Sub copyglobal()
        Dim t As New DataTable
        t.Columns.Add(hlabel, GetType(String))
        t.Columns.Add("odds", GetType(Single))
        t.Columns.Add("WinLose", GetType(String))
        For i = 0 To UBound(globalhorse)
            t.Rows.Add(globalhorse(i), globalodds(i), globalwinlose(i))
        Next
        showmaster(t)
    End Sub

    ''' <summary>After a settled bet: saves the master table as a bet file, to the loaded file
    ''' (savetype 1) or to savestring (2).</summary>
    Sub autosavingsub()
        Dim file As String = If(savetype = 1, autosavefilename, savestring)
        If file = "" Or file = "Not Set" Then Return
        Try
            Using w As New IO.StreamWriter(file)
                If tsmnotes <> "" Then w.WriteLine("<TSMnotes>" & tsmnotes & "</TSMnotes>")
                w.WriteLine(hlabel & ",odds,WinLose")
                For Each r As DataRow In mastertable().Rows
                    w.WriteLine(QuoteField(r(0).ToString, ",") & "," & QuoteField(r(1).ToString, ",") & "," & QuoteField(r(2).ToString, ","))
                Next
            End Using
        Catch ex As Exception
            results.betlabel.Visible = True
            results.betlabel.Text = "Auto save failed - " & ex.Message
        End Try
    End Sub

    ''' <summary>Adds a line to the bet log of the profile in use: betlogs\profile.txt beside the program.</summary>
    Sub savelog(ByVal text As String)
        Try
            Dim folder As String = IO.Path.Combine(Windows.Forms.Application.StartupPath, "betlogs")
            IO.Directory.CreateDirectory(folder)
            Dim profile As String = If(My.Settings.SettingsKey = "", "Default", My.Settings.SettingsKey)
            IO.File.AppendAllText(IO.Path.Combine(folder, profile & ".txt"), Date.Now & " - " & text & vbNewLine)
        Catch
            ' Logging never stops the betting.
        End Try
    End Sub
#End Region

End Module
