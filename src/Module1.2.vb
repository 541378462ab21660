' Holds program-wide state shared by the forms: the names of the built-in back and lay staking
' plans, three empty ArrayLists per plan, display and stake options, and registration flags.
' setscreencolours, setresultstablejustify and setmastertablewidth apply saved settings and layout
' to the grids on the results form. Stake helpers round to decimalplacevalue, clamp to minstake
' and maxstake, deduct commission, or read tags such as <SS5> and <WD25> from a horse string.
' SplitQuoted reads back what QuoteField writes. decimalplacevalue, useminmax, minstake, maxstake,
' comswitch and com should be set before these helpers run, because all of them read these fields.
Option Strict Off
Option Explicit On
Imports DevComponents.DotNetBar

Module Module1

    ''' <summary>
    ''' Display names of the built-in back plans. The t, r and b lists below are declared in a
    ''' different order, so these declarations do not tie any list to an index in this array.
    ''' </summary>
    Public backplans() As String = _
{"Level", _
 "Percentage", _
 "1326", _
"Fibonacci", _
 "Dalembert", _
 "Parlay", _
 "Pro", _
 "Secure", _
 "Fixed", _
 "Kelly", _
 "Square Root", _
 "Labouchere", _
 "Retirement", _
 "Bookies Bank", _
 "Bookies Bank V2", _
 "XYZ", _
 "Up X Down Y", _
 "LP 28", _
 "Recovery", _
  "Recovery Type 2", _
 "Recovery Type 3", _
 "SAW", _
 "Rolling Doubles"}

    ''' <summary>
    ''' Starts empty and untyped. Items come back as Object and must be cast by whoever reads them.
    ''' </summary>
    Public custombackplans As New ArrayList

    ''' <summary>
    ''' The lay plan lists below use names that differ from these strings (for example tLayMaria for
    ''' "Maria" and tLayHiPro for "Lay HiPro86 SP4"), so a list cannot be found from its display
    ''' string.
    ''' </summary>
    Public layplans() As String = _
    {"Lay Level", _
     "Lay Liability", _
     "Lay Mixed", _
     "Percentage Liability", _
    "Lay Percentage", _
    "Maria", _
    "Basic Lay Ladder", _
    "Lay Kelly", _
    "Lay 1-4", _
    "Lay HiPro86 SP4", _
    "Lay % Recovery", _
    "Lay Labouchere", _
    "Lay XYZ", _
    "Lay % Up Down", _
    "Maria Liab", _
    "Lay Goff"}

    Public customlayplans As New ArrayList

    Public tsmnotes As String = Nothing
    Public profilearray As New ArrayList
    Public graphfirst As Boolean = False
    Public laygraphfirst As Boolean = False
    Public carloplan As String = Nothing
    Public bigstop As Boolean = False
    '************** Back Plans ****************************************************************
    Public tLevel As New ArrayList
    ''' <summary>
    ''' Each back plan has a t, r and b ArrayList (tLevel above is the first t list). All start
    ''' empty and hold untyped items.
    ''' </summary>
    Public t1326 As New ArrayList
    Public tDalembert As New ArrayList
    Public tFibonacci As New ArrayList
    Public tPercentage As New ArrayList
    Public tParlay As New ArrayList
    Public tPro As New ArrayList
    Public tSecure As New ArrayList
    Public tFixed As New ArrayList
    Public tKelly As New ArrayList
    Public tSquare As New ArrayList
    Public tLabouchere As New ArrayList
    Public tRetirement As New ArrayList
    Public tBookiesBank As New ArrayList
    Public tXYZ As New ArrayList
    Public tUpXDownY As New ArrayList
    Public tLP28 As New ArrayList
    Public tRecovery As New ArrayList
    Public tSAW As New ArrayList
    Public tRollingDoubles As New ArrayList
    Public tRecoveryType2 As New ArrayList
    Public tRecoveryType3 As New ArrayList
    Public tBookiesBankV2 As New ArrayList

    Public rLevel As New ArrayList
    Public r1326 As New ArrayList
    Public rDalembert As New ArrayList
    Public rFibonacci As New ArrayList
    Public rPercentage As New ArrayList
    Public rParlay As New ArrayList
    Public rPro As New ArrayList
    Public rSecure As New ArrayList
    Public rFixed As New ArrayList
    Public rKelly As New ArrayList
    Public rSquare As New ArrayList
    Public rLabouchere As New ArrayList
    Public rRetirement As New ArrayList
    Public rBookiesBank As New ArrayList
    Public rXYZ As New ArrayList
    Public rUpXDownY As New ArrayList
    Public rLP28 As New ArrayList
    Public rRecovery As New ArrayList
    Public rSAW As New ArrayList
    Public rRollingDoubles As New ArrayList
    Public rRecoveryType2 As New ArrayList
    Public rRecoveryType3 As New ArrayList
    Public rBookiesBankV2 As New ArrayList

    Public bLevel As New ArrayList
    Public b1326 As New ArrayList
    Public bDalembert As New ArrayList
    Public bFibonacci As New ArrayList
    Public bPercentage As New ArrayList
    Public bParlay As New ArrayList
    Public bPro As New ArrayList
    Public bSecure As New ArrayList
    Public bFixed As New ArrayList
    Public bKelly As New ArrayList
    Public bSquare As New ArrayList
    Public bLabouchere As New ArrayList
    Public bRetirement As New ArrayList
    Public bBookiesBank As New ArrayList
    Public bXYZ As New ArrayList
    Public bUpXDownY As New ArrayList
    Public bLP28 As New ArrayList
    Public bRecovery As New ArrayList
    Public bSAW As New ArrayList
    Public bRollingDoubles As New ArrayList
    Public bRecoveryType2 As New ArrayList
    Public bRecoveryType3 As New ArrayList
    Public bBookiesBankV2 As New ArrayList


    ''' <summary>
    ''' The lay plans follow the same t, r and b pattern as the back plans, one list of each per
    ''' entry in layplans.
    ''' </summary>
    Public tLayLevel As New ArrayList
    Public tLayLiability As New ArrayList
    Public tLayMixed As New ArrayList
    Public tPercentageLiability As New ArrayList
    Public tLayPercentage As New ArrayList
    Public tLayMaria As New ArrayList
    Public tLayBasicLayLadder As New ArrayList
    Public tLayKelly As New ArrayList
    Public tLay14 As New ArrayList
    Public tLayHiPro As New ArrayList
    Public tLayPercentageRecovery As New ArrayList
    Public tLayLabouchere As New ArrayList
    Public tLayXYZ As New ArrayList
    Public tLayPercentageUpDown As New ArrayList
    Public tLayMariaLiab As New ArrayList
    Public tLayGoff As New ArrayList

    Public rLayLevel As New ArrayList
    Public rLayLiability As New ArrayList
    Public rLayMixed As New ArrayList
    Public rPercentageLiability As New ArrayList
    Public rLayPercentage As New ArrayList
    Public rLayMaria As New ArrayList
    Public rLayBasicLayLadder As New ArrayList
    Public rLayKelly As New ArrayList
    Public rLay14 As New ArrayList
    Public rLayHiPro As New ArrayList
    Public rLayPercentageRecovery As New ArrayList
    Public rLayLabouchere As New ArrayList
    Public rLayXYZ As New ArrayList
    Public rLayPercentageUpDown As New ArrayList
    Public rLayMariaLiab As New ArrayList
    Public rLayGoff As New ArrayList

    Public bLayLevel As New ArrayList
    Public bLayLiability As New ArrayList
    Public bLayMixed As New ArrayList
    Public bPercentageLiability As New ArrayList
    Public bLayPercentage As New ArrayList
    Public bLayMaria As New ArrayList
    Public bLayBasicLayLadder As New ArrayList
    Public bLayKelly As New ArrayList
    Public bLay14 As New ArrayList
    Public bLayHiPro As New ArrayList
    Public bLayPercentageRecovery As New ArrayList
    Public bLayLabouchere As New ArrayList
    Public bLayXYZ As New ArrayList
    Public bLayPercentageUpDown As New ArrayList
    Public bLayMariaLiab As New ArrayList
    Public bLayGoff As New ArrayList


    Public datestring As String = "12/06/2013"
    Public newsurl As String = "http://www.betting-news.example/news/news.php"

    Public firststart As Boolean = True
    Public w As Integer = 0
    Public doaction As Boolean = False

    '******************** Form1 design variables**********************************
    Public backgroundcolour As Color

    Public gridlines As Boolean
    Public alternaterows As Integer
    Public rowheaders As Boolean
    ''' <summary>
    ''' Scratch fields that setstake and takemoney overwrite on every call. After a call they still
    ''' hold that call's text and the "&gt;" search string.
    ''' </summary>
    Public firststring As String
    Public secondstring As String
    '**************** Global Variables copied from module 1***************************
    Public decimalplacevalue As Integer
    ''' <summary>
    ''' When False, minmax and layminmax only round the stake and ignore minstake and maxstake.
    ''' </summary>
    Public useminmax As Boolean
    ''' <summary>
    ''' minmax compares these limits with the stake itself, but layminmax compares them with the
    ''' liability, stake * (odds - 1).
    ''' </summary>
    Public minstake As Single
    Public maxstake As Single
    Public comswitch As Boolean = False
    ''' <summary>
    ''' Commission as a percentage. profit deducts it only while comswitch is True: com = 5 keeps
    ''' 95% of the amount.
    ''' </summary>
    Public com As Single = 0.0
    Public back As Integer = 0

    '*************** Serial Numbers ***********************************************
    Public SerialC As String = Nothing
    Public SerialD As String = Nothing
    Public testserialidadvanced As String = Nothing
    Public testserialidpro As String = Nothing
    Public automaticsave As Boolean = False
    Public locksystem As Boolean = True

    ''' <summary>
    ''' Reads the saved alternaterows, gridlines, backgroundcolour and rowheaders settings and
    ''' applies them to the results form. A grid needs this call again after the settings change.
    ''' </summary>
    Public Sub setscreencolours()
        ' Sets a white default first. An alternaterows value outside 0 to 5 keeps this white
        ' background and leaves the alternating row colour as it was.
        results.DataGrid2.BackgroundColor = Color.White
        alternaterows = My.Settings.alternaterows
        ' Case 0 paints both the background and the alternate rows white, so the rows show no
        ' visible banding.
        If alternaterows = 0 Then
            results.DataGrid2.BackgroundColor = Color.White  'alternative 1
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        ElseIf alternaterows = 1 Then
            Dim sHtmlAlpha As String = "#ffffff"
            results.DataGrid2.BackgroundColor = System.Drawing.ColorTranslator.FromHtml(sHtmlAlpha) 'alternative 2
            Dim sHtmlBravo As String = "#E6E6E6"
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.ColorTranslator.FromHtml(sHtmlBravo)

        ElseIf alternaterows = 2 Then
            Dim sHtmlAlpha As String = "#FFEFD5"
            results.DataGrid2.BackgroundColor = System.Drawing.ColorTranslator.FromHtml(sHtmlAlpha) 'alternative 1
            Dim sHtmlBravo As String = "#FFF8EA"
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.ColorTranslator.FromHtml(sHtmlBravo)

        ElseIf alternaterows = 3 Then
            Dim sHtmlAlpha As String = "#ffffff"
            results.DataGrid2.BackgroundColor = System.Drawing.ColorTranslator.FromHtml(sHtmlAlpha) 'alternative 1
            Dim sHtmlBravo As String = "#D3E4E5"
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.ColorTranslator.FromHtml(sHtmlBravo)

        ElseIf alternaterows = 4 Then
            Dim sHtmlAlpha As String = "#F3F5F7"
            results.DataGrid2.BackgroundColor = System.Drawing.ColorTranslator.FromHtml(sHtmlAlpha) 'alternative 1
            Dim sHtmlBravo As String = "#F0F2F4"
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.ColorTranslator.FromHtml(sHtmlBravo)

        ElseIf alternaterows = 5 Then
            Dim sHtmlAlpha As String = "#EBE5D9"
            results.DataGrid2.BackgroundColor = System.Drawing.ColorTranslator.FromHtml(sHtmlAlpha) 'alternative 2
            Dim sHtmlBravo As String = "#F7F4EE"
            results.DataGrid2.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.ColorTranslator.FromHtml(sHtmlBravo)

        End If

        gridlines = My.Settings.gridlines
        If gridlines = True Then
            results.DataGrid2.CellBorderStyle = DataGridViewCellBorderStyle.Single
        Else
            results.DataGrid2.CellBorderStyle = DataGridViewCellBorderStyle.None
        End If
        ' The saved background colour goes to the layout panel, not to the grid, whose colours
        ' come only from the alternaterows cases above.
        backgroundcolour = My.Settings.backgroundcolour

        results.DoubleBufferedTableLayoutPanel2.BackColor = backgroundcolour

        ' Row headers are switched on the Ninput grid, while every other setting here targets
        ' DataGrid2.
        rowheaders = My.Settings.rowheaders
        If rowheaders = True Then
            results.Ninput.RowHeadersVisible = True
        Else
            results.Ninput.RowHeadersVisible = False
        End If
        results.DataGrid2.Invalidate() ' Mono's grid does not repaint itself for a changed style or background
    End Sub
    ''' <summary>
    ''' Centres columns 0, 2 and 3 of DataGrid2 and left-aligns column 1. The grid must already have
    ''' at least four columns, or the column indexer throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub setresultstablejustify()
        Dim columnA As DataGridViewColumn = results.DataGrid2.Columns(0)
        columnA.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dim columnB As DataGridViewColumn = results.DataGrid2.Columns(1)
        columnB.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        Dim columnd As DataGridViewColumn = results.DataGrid2.Columns(2)
        columnd.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dim columne As DataGridViewColumn = results.DataGrid2.Columns(3)
        columne.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
    ''' <summary>
    ''' Splits the Ninput grid's current width 50/25/25 over its first three columns. It must run
    ''' after the grid has its final width and again after a resize.
    ''' </summary>
    Public Sub setmastertablewidth()
        Dim columnA As DataGridViewColumn = results.Ninput.Columns(0)
        Dim columnB As DataGridViewColumn = results.Ninput.Columns(1)
        Dim columnc As DataGridViewColumn = results.Ninput.Columns(2)
        Dim width As Integer = results.Ninput.Width
        Dim width1 As Integer
        Dim width2 As Integer
        Dim width3 As Integer
        ' Option Strict Off lets the Double product convert implicitly to Integer with
        ' round-half-to-even. For width 401: 200.5 becomes 200 and 100.25 becomes 100 twice, so
        ' the columns total 400.
        width1 = width * 0.5
        width2 = width * 0.25
        width3 = width * 0.25
        columnA.Width = width1
        columnB.Width = width2
        columnc.Width = width3
    End Sub
    ''' <summary>
    ''' Clamps a back stake to the limits and then rounds it. Example with minstake 2, maxstake 50
    ''' and decimalplacevalue 2: 1.234 gives 2, 60 gives 50, and 10.456 gives 10.46. A limit value
    ''' is rounded as well, so a limit with more decimals than decimalplacevalue is not returned
    ''' exactly.
    ''' </summary>
    Public Function minmax(ByVal stake As Single) As Single
        If useminmax = True Then
            If stake < minstake Then    ' min limit
                stake = minstake  '' go to min
                stake = Math.Round(stake, decimalplacevalue)
            ElseIf stake > maxstake Then  'max limit
                stake = maxstake  '' go to max
                stake = Math.Round(stake, decimalplacevalue)
            Else
                stake = Math.Round(stake, decimalplacevalue)
            End If
        Else
            stake = Math.Round(stake, decimalplacevalue)
        End If
        Return stake
    End Function
    ' ********************   Fix Stake ********************************************
    Public fixstake As Boolean
    ''' <summary>
    ''' Replaces the stake with the number in an &lt;SSn&gt; tag in the horse text while fixstake is
    ''' True. If the text has no tag, the stake comes back unchanged and unrounded.
    ''' </summary>
    Public Function setstake(ByVal stake As Single, ByVal horse As String) As Single
        If fixstake = True Then
            ' Removes <LB> first so that its ">" cannot be taken as the end of the <SS tag.
            horse = horse.Replace("<LB>", "")

            Dim start As Integer
            Dim finish As Integer
            Dim value As String
            Dim singlevalue As Single

            firststring = horse
            secondstring = "<SS"
            ' InStr is 1-based. For "Red Rum<SS12.5>", start is 8 and finish is 15, so
            ' Substring(10, 4) yields "12.5".
            start = InStr(firststring, secondstring)
            secondstring = ">"
            finish = InStr(firststring, secondstring)

            ' A ">" before "<SS" (for example "<WD10><SS5>") means a different tag closes first.
            ' The text up to and including that ">" is cut off and both positions are searched
            ' again, once only.
            If finish < start Then
                firststring = firststring.Remove(0, finish)
                secondstring = "<SS"
                start = InStr(firststring, secondstring)
                secondstring = ">"
                finish = InStr(firststring, secondstring)
            End If


            If start > 0 Then
                Try
                    ' If the positions give a negative length, the Catch sets value to "0", and
                    ' the stake becomes 0.
                    value = firststring.Substring(start + 2, (finish - start) - 3)
                Catch
                    value = 0
                End Try

                Try
                    ' An empty tag "<SS>" yields "", which cannot convert to Single, so the
                    ' original stake is returned unrounded.
                    singlevalue = CType(value, Single)
                Catch
                    Return stake
                End Try

                stake = singlevalue
                stake = Math.Round(stake, decimalplacevalue)

            Else
            End If
            Return stake
        Else
            Return stake
        End If
    End Function

    '**************** BWD <WD100> *************************************************
    Public bwdswitch As Boolean
    ''' <summary>
    ''' Works like setstake but for a &lt;WDn&gt; tag, and subtracts n from the running bank instead
    ''' of replacing it. For cum 100 with "&lt;WD25&gt;", the result is 75. It does nothing while
    ''' bwdswitch is False.
    ''' </summary>
    Public Function takemoney(ByVal cum As Single, ByVal horse As String) As Single

        If bwdswitch = True Then
            horse = horse.Replace("<LB>", "")
            Dim start As Integer
            Dim finish As Integer
            Dim value As String
            Dim singlevalue As Single


            firststring = horse
            secondstring = "<WD"
            start = InStr(firststring, secondstring)
            secondstring = ">"
            finish = InStr(firststring, secondstring)

            ' This uses the same single retry as setstake when a ">" from another tag comes before
            ' "<WD".
            If finish < start Then
                firststring = firststring.Remove(0, finish)
                secondstring = "<WD"
                start = InStr(firststring, secondstring)
                secondstring = ">"
                finish = InStr(firststring, secondstring)
            End If
            If start > 0 Then
                Try
                    value = firststring.Substring(start + 2, (finish - start) - 3)
                Catch
                    value = 0
                End Try

                Try
                    singlevalue = CType(value, Single)
                Catch
                    Return cum
                End Try

                ' The amount is subtracted with no lower bound, so the bank can go below zero.
                cum = cum - singlevalue
                cum = Math.Round(cum, decimalplacevalue)
            Else
            End If
            Return cum
        Else
            Return cum
        End If
    End Function
    ''' <summary>
    ''' Limits the lay liability, stake * (odds - 1), rather than the stake. With odds 3 and stake
    ''' 10 the liability is 20; if minstake is 25, the stake becomes 25 / 2 = 12.5. Odds must be
    ''' above 1 for the divisor to be non-zero.
    ''' </summary>
    Public Function layminmax(ByVal stake As Single, ByVal odds As Single) As Single
        If useminmax = True Then
            If stake * odds - stake < minstake Then    ' min limit
                stake = minstake / (odds - 1)  '' go to min
                stake = Math.Round(stake, decimalplacevalue)
            ElseIf stake * odds - stake > maxstake Then  'max limit
                stake = maxstake / (odds - 1)  '' go to max
                stake = Math.Round(stake, decimalplacevalue)
            Else
                stake = Math.Round(stake, decimalplacevalue)
            End If
        Else
            stake = Math.Round(stake, decimalplacevalue)
        End If
        Return stake
    End Function

    ''' <summary>
    ''' Applies commission by percentage and then rounds. Example: x = 10 and com = 5 give 10 / 100
    ''' * 95 = 9.5. The deduction scales whatever x is passed.
    ''' </summary>
    Public Function profit(ByVal x As Single) As Single
        If comswitch = True Then
            x = (x / 100) * (100 - com)
        Else

        End If
        x = Math.Round(x, decimalplacevalue)
        Return x
    End Function

    ''' <summary>
    ''' Rounds to the configured decimal places with no limits or commission. Math.Round uses
    ''' round-half-to-even, so 2.125 at two places can come out as 2.12.
    ''' </summary>
    Public Function decplace(ByVal x As Single) As Single
        x = Math.Round(x, decimalplacevalue)
        Return x
    End Function
    ''' <summary>
    ''' Carries the running bank over an entry that a plan skips for odds of zero or less: its slot
    ''' holds the previous entry's bank, or the start bank on the first entry.
    ''' </summary>
    Public Sub carrybank(ByVal j As Integer, ByVal start As Single, ByVal plancum() As Single)
        ' Both excelcumarray and plancum must have at least j + 1 slots. Entries must be processed
        ' in ascending j, because a carried entry copies slot j - 1.
        If j = 0 Then
            excelcumarray(j) = start
        Else
            excelcumarray(j) = excelcumarray(j - 1)
        End If
        ' Copies the carried value into the plan's own array so that both arrays agree at j.
        plancum(j) = excelcumarray(j)
    End Sub
    ''' <summary>
    ''' Always rounds to two places, whatever decimalplacevalue is set to.
    ''' </summary>
    Public Function twodec(ByVal x As Single) As Single
        x = Math.Round(x, 2)
        Return x
    End Function
    ''' <summary>
    ''' A value as the bet files write it: in double quotes when it holds sep, so that SplitQuoted
    ''' reads it back as one value.
    ''' </summary>
    Public Function QuoteField(ByVal value As String, ByVal sep As String) As String
        ' The test looks for the whole sep string, while SplitQuoted splits only on its first
        ' character. For a one-character separator the two match.
        If InStr(value, sep) > 0 Then Return """" & value & """"
        Return value
    End Function
    ''' <summary>
    ''' Splits a delimited line on the first character of sep. Double quotes are dropped, and a
    ''' separator between them stays part of the value: a,"b,c",d gives a / b,c / d.
    ''' </summary>
    Public Function SplitQuoted(ByVal line As String, ByVal sep As String) As String()
        ' For a,"b,c",d: the quote toggles inQuotes on, the comma inside is appended, and the next
        ' quote toggles it off, giving a / b,c / d. Two quotes in a row cancel out and leave
        ' nothing in the value.
        Dim fields As New System.Collections.Generic.List(Of String)
        Dim current As New System.Text.StringBuilder
        Dim inQuotes As Boolean = False
        For Each c As Char In line
            If c = """"c Then
                inQuotes = Not inQuotes
            ElseIf Not inQuotes AndAlso sep.Length > 0 AndAlso c = sep(0) Then
                fields.Add(current.ToString())
                ' Setting Length to 0 clears the builder so it can be reused for the next field.
                current.Length = 0
            Else
                current.Append(c)
            End If
        Next
        ' The last field is added after the loop, so n separators always give n + 1 fields: an
        ' empty line gives one empty field, and "a," gives "a" and "".
        fields.Add(current.ToString())
        Return fields.ToArray()
    End Function
    '***************** 1326 ********************************************************

    Public onethreeseries(3) As Single

    ''' <summary>
    ''' VB array bounds are upper indexes, so this array has 9 elements and onethreeseries has 4.
    ''' </summary>
    Public fibonacciseriesarray(8) As Single
    ''' <summary>
    ''' These three arrays are Nothing until assigned. Indexing them before that throws
    ''' NullReferenceException.
    ''' </summary>
    Public excelhorsearray() As String = Nothing
    Public exceloddsarray() As Single = Nothing
    Public excelwinarray() As String = Nothing

    Public updatesweep As Boolean = False


End Module
