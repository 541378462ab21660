' Computes summary statistics for two staking plans, level and combined, from shared arrays of
' stakes, profits, cumulative profits and results, and shows them in three read-only grids. Load
' runs getlist, then getdata, which fills the numbered slots of s1 (level) and s2 (combined), then
' the three display methods, which copy those slots into DataTables bound to grid, grid2 and
' grid3. The CSV export reads back from those bound tables rather than from the arrays, so it
' depends on Load having bound them. Both print handlers capture the form's client area into
' Print_Image, which PrintPage then draws.
Imports System
Imports System.IO
Imports System.Runtime.InteropServices


Public Class ewanalysis

    ''' <summary>
    ''' Read only in getdata, where it prefixes the caption of the editable text box.
    ''' </summary>
    Dim filename As String

    ''' <summary>
    ''' Row captions for the Staking Plan column. Only indexes 0 and 1 are given text, and only
    ''' those two are read by the display methods.
    ''' </summary>
    Dim l(10) As String
    ''' <summary>
    ''' s1 holds level results and s2 combined results, by slot: 0 largest stake, 1 smallest
    ''' positive stake, 2 average stake, 3 largest profit, 4 total stakes, 5 total profit, 6 ROI, 7
    ''' peak, 8 trough, 9 and 10 the largest losing-sequence drop in money and percent, 11 and 12
    ''' the overall peak-to-trough drop in money and percent.
    ''' </summary>
    Dim s1(12), s2(12), s3(12), s4(12), s5(12), s6(12), s7(12), s8(12), s9(12), s10(12), s11(12) As Single

    ''' <summary>
    ''' Must run before any display method, since they read l(0) and l(1) as row captions.
    ''' </summary>
    Sub getlist()
        l(0) = "Level"
        l(1) = "Combined"
        l(2) = ""
        l(3) = ""
        l(4) = ""
        l(5) = ""
        l(6) = ""
        l(7) = ""
        l(8) = ""
        l(9) = ""
        l(10) = ""
    End Sub

    ''' <summary>
    ''' Math.Round on a Single goes through the Double overload with the default to-even midpoint
    ''' rule. For example, 12.3456 becomes 12.35. There is no As clause, so the result comes back as
    ''' an Object holding a Single and is converted when stored into a Single slot. Every stored
    ''' statistic passes through here, so a display format with more than two decimals only adds
    ''' zeros.
    ''' </summary>
    Public Function de(ByVal w As Single)
        w = Math.Round(w, 2)
        Return w
    End Function

    Private Sub ewanalysis_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SuperTabControl1.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Each loop runs from 0 to UBound(exceloddsarray), so the stake, profit, cumulative-profit and
    ''' result arrays must each have at least that many elements, or indexing throws.
    ''' </summary>
    Sub getdata()

        Dim windowToDisplay As Integer
        ' When there is no data, nothing is computed and every slot keeps its current value, which
        ' is zero on a new form.
        If exceloddsarray Is Nothing Then
            windowToDisplay = 2
        Else
            windowToDisplay = 1
            freetext.Text = filename & " -- Editable Text Box Field"
        End If


        If windowToDisplay = 1 Then

            Dim sum As Single, sum1 As Single
            sum = 0 : sum1 = 0
            ' Total stakes go to slot 4 and feed both the ROI and the average stake below.
            For i = 0 To UBound(exceloddsarray)
                sum += ewlevelstakearray(i)
                sum1 += ewcombinedstakearray(i)
            Next
            s1(4) = de(sum)
            s2(4) = de(sum1)

            Dim sum2 As Single, sum3 As Single
            sum2 = 0 : sum3 = 0
            For i = 0 To UBound(exceloddsarray)
                sum2 += ewlevelprofitarray(i)
                sum3 += ewcombinedprofitarray(i)
            Next
            s1(5) = de(sum2)
            s2(5) = de(sum3)

            Dim avg As Single, avg1 As Single
            avg = 0 : avg1 = 0
            ' ROI as a percentage of total stakes. For example, profit 30 on stakes 200 gives 15.
            ' Zero total stakes gives Infinity or NaN from the Single division rather than an
            ' exception.
            avg = sum2 / sum * 100
            avg1 = sum3 / sum1 * 100
            s1(6) = de(avg)
            s2(6) = de(avg1)

            Dim high As Single, high1 As Single
            high = 0 : high1 = 0
            Dim high2 As Single, high3 As Single
            high2 = 0 : high3 = 0

            ' Both maxima are seeded from element 0, so an all-negative series still yields its
            ' true largest value rather than 0.
            For i = 0 To UBound(exceloddsarray)
                If i = 0 Then
                    high2 = ewlevelstakearray(i)
                    high3 = ewcombinedstakearray(i)
                End If
                If ewlevelstakearray(i) > high2 Then high2 = ewlevelstakearray(i)
                If ewcombinedstakearray(i) > high3 Then high3 = ewcombinedstakearray(i)
            Next
            high = high2
            high1 = high3
            s1(0) = de(high)
            s2(0) = de(high1)

            Dim low As Single, low1 As Single
            low = 0 : low1 = 0
            Dim low2 As Single, low3 As Single
            low2 = 0 : low3 = 0
            ' The minimum is seeded from element 0 whatever its sign. After that, only a stake
            ' that is both smaller and above zero replaces it, so zero stakes are skipped.
            For i = 0 To UBound(exceloddsarray)
                If i = 0 Then
                    low2 = ewlevelstakearray(i)
                    low3 = ewcombinedstakearray(i)
                End If
                If ewlevelstakearray(i) < low2 And ewlevelstakearray(i) > 0 Then low2 = ewlevelstakearray(i)
                If ewcombinedstakearray(i) < low3 And ewcombinedstakearray(i) > 0 Then low3 = ewcombinedstakearray(i)
            Next
            low = low2
            low1 = low3
            s1(1) = de(low)
            s2(1) = de(low1)
            Dim avg2 As Single, avg3 As Single
            avg2 = 0 : avg3 = 0
            ' The average divides by number2 rather than by the element count of the arrays.
            avg2 = sum / number2
            avg3 = sum1 / number2
            s1(2) = de(avg2)
            s2(2) = de(avg3)


            Dim high4 As Single, high5 As Single
            high4 = 0 : high5 = 0
            Dim high6 As Single, high7 As Single
            high6 = 0 : high7 = 0
            For i = 0 To UBound(exceloddsarray)
                If i = 0 Then
                    high6 = ewlevelprofitarray(i)
                    high7 = ewcombinedprofitarray(i)
                End If
                If ewlevelprofitarray(i) > high6 Then high6 = ewlevelprofitarray(i)
                If ewcombinedprofitarray(i) > high7 Then high7 = ewcombinedprofitarray(i)
            Next
            high4 = high6
            high5 = high7
            s1(3) = de(high4)
            s2(3) = de(high5)

            Dim high10 As Single, low6 As Single
            high10 = 0 : low6 = 0
            Dim high12 As Single, low8 As Single
            high12 = 0 : low8 = 0
            Dim ptvalue5 As Single, ptvalue6 As Single
            ptvalue6 = 0 : ptvalue5 = 0
            Dim ptvalue7 As Single, ptvalue8 As Single
            ptvalue8 = 0 : ptvalue7 = 0
            Dim high11 As Single, low7 As Single
            Dim high13 As Single, low9 As Single
            Dim lvden As Single, lvdeno As Single, ldvenper As Single, ldvenpero As Single
            ' Single pass that tracks the overall highest and lowest cumulative profit and,
            ' alongside them, the drop within the current losing run.
            For i = 0 To UBound(exceloddsarray)
                If i = 0 Then
                    high10 = ewlevelcumprofitarray(i)
                    low6 = ewlevelcumprofitarray(i)
                    high12 = ewcombinedcumprofitarray(i)
                    low8 = ewcombinedcumprofitarray(i)
                End If
                ' The peak and trough are the overall maximum and minimum, whichever of them
                ' occurs first.
                If high10 < ewlevelcumprofitarray(i) Then high10 = ewlevelcumprofitarray(i)
                If low6 > ewlevelcumprofitarray(i) Then low6 = ewlevelcumprofitarray(i)
                If high12 < ewcombinedcumprofitarray(i) Then high12 = ewcombinedcumprofitarray(i)
                If low8 > ewcombinedcumprofitarray(i) Then low8 = ewcombinedcumprofitarray(i)

                ' And binds tighter than Or, so this reads as (i = 0 And W) Or P: any P item lands
                ' here. Both this branch and the W/P branch below reset the high and low anchors
                ' to the current cumulative value.
                If (i = 0 And (winlosestring.ewiswin(excelwinarray(i)) = "W") Or winlosestring.ewiswin(excelwinarray(i)) = "P") Then
                    high11 = ewlevelcumprofitarray(i)
                    low7 = ewlevelcumprofitarray(i)
                    high13 = ewcombinedcumprofitarray(i)
                    low9 = ewcombinedcumprofitarray(i)
                ElseIf (i = 0 And (winlosestring.ewiswin(excelwinarray(i)) <> "W") And (winlosestring.ewiswin(excelwinarray(i)) <> "P")) Then
                    high11 = ewlevelstartbank
                    low7 = ewlevelcumprofitarray(i)
                    high13 = ewcombinedstart
                    low9 = ewcombinedcumprofitarray(i)
                ElseIf (winlosestring.ewiswin(excelwinarray(i)) = "W") Or (winlosestring.ewiswin(excelwinarray(i)) = "P") Then
                    high11 = ewlevelcumprofitarray(i)
                    low7 = ewlevelcumprofitarray(i)
                    high13 = ewcombinedcumprofitarray(i)
                    low9 = ewcombinedcumprofitarray(i)
                ElseIf (winlosestring.ewiswin(excelwinarray(i)) <> "W") And (winlosestring.ewiswin(excelwinarray(i)) <> "P") Then
                    low7 = ewlevelcumprofitarray(i)
                    low9 = ewcombinedcumprofitarray(i)
                End If

                'level
                Dim ptvalue1 As Single, ptvalue2 As Single

                ' In every branch but the both-negative one, the drop equals high11 minus low7.
                ' Examples: 100 and -20 give 120 and 120%; 50 and 30 give 20 and 40%; -10 and -30
                ' give 20 and 200% once the sign is removed.
                If high11 >= 0 And low7 < 0 Then
                    ptvalue2 = high11 + (-1 * low7)
                    ptvalue1 = (100 / high11) * ptvalue2
                ElseIf high11 = low7 Then
                    ptvalue2 = 0
                    ptvalue1 = 0
                ElseIf low7 < high11 And high11 < 0 Then
                    ptvalue2 = (-1 * low7) - (-1 * high11)
                    ptvalue1 = (100 / high11) * ptvalue2
                ElseIf high11 < 0 And low7 < 0 Then
                    ptvalue2 = (-1 * high11) - (-1 * low7)
                    ptvalue1 = (100 / high11) * ptvalue2
                Else
                    ptvalue2 = high11 - low7
                    ptvalue1 = (100 / high11) * ptvalue2
                End If
                ' Division by zero in Single arithmetic gives Infinity or NaN rather than an
                ' exception, so a zero anchor forces the percentage to 0.
                If high11 = 0 Then ptvalue1 = 0
                ' The percentage is kept as a positive magnitude; displaypage3 negates it for
                ' display.
                If ptvalue1 < 0 Then ptvalue1 = ptvalue1 * -1

                ' Keeps the largest money drop, starting from 0, so only positive drops count and
                ' the first of equal drops wins. The percentage stored is the one for that drop,
                ' not the largest percentage seen.
                If lvden < ptvalue2 Then
                    lvden = ptvalue2
                    ldvenper = ptvalue1
                End If

                'combined
                Dim cmb As Single

                Dim cmb1 As Single

                ' Same drop rules as the level block above, applied to the combined anchors high13
                ' and low9.
                If high13 >= 0 And low9 < 0 Then
                    cmb = high13 + (-1 * low9)
                    cmb1 = (100 / high13) * cmb
                ElseIf high13 = low9 Then
                    cmb = 0
                    cmb1 = 0
                ElseIf low9 < high13 And high13 < 0 Then
                    cmb = (-1 * low9) - (-1 * high13)
                    cmb1 = (100 / high13) * cmb
                ElseIf high13 < 0 And low9 < 0 Then
                    cmb = (-1 * high13) - (-1 * low9)
                    cmb1 = (100 / high13) * cmb
                Else
                    cmb = high13 - low9
                    cmb1 = (100 / high13) * cmb
                End If
                If high13 = 0 Then cmb1 = 0
                If cmb1 < 0 Then cmb1 = cmb1 * -1

                ' Records the largest combined drop and the percentage that goes with that same
                ' drop.
                If lvdeno < cmb Then
                    lvdeno = cmb
                    ldvenpero = cmb1
                End If
            Next

            ' Slots 7 to 10 are written only after the loop, once the whole series has been seen.
            s1(7) = de(high10)
            s2(7) = de(high12)
            s1(8) = de(low6)
            s2(8) = de(low8)
            s1(9) = de(lvden)
            s2(9) = de(lvdeno)
            s1(10) = de(ldvenper)
            s2(10) = de(ldvenpero)


            'level
            If high10 >= 0 And low6 < 0 Then
                ' Since high10 is the maximum and low6 the minimum, this chain always yields
                ' high10 minus low6. For example, 100 and -20 give 120, which is 120% of the peak.
                ptvalue6 = high10 + (-1 * low6)
                ptvalue5 = (100 / high10) * ptvalue6
            ElseIf high10 = low6 Then
                ptvalue6 = 0
                ptvalue5 = 0
            ElseIf low6 < high10 And high10 < 0 Then
                ptvalue6 = (-1 * low6) - (-1 * high10)
                ptvalue5 = (100 / high10) * ptvalue6
            ElseIf high10 < 0 And low6 < 0 Then
                ptvalue6 = (-1 * high10) - (-1 * low6)
                ptvalue5 = (100 / high10) * ptvalue6
            Else
                ptvalue6 = high10 - low6
                ptvalue5 = (100 / high10) * ptvalue6
            End If
            ' Same zero-peak guard as inside the loop, for the same floating-point reason.
            If high10 = 0 Then ptvalue5 = 0
            If ptvalue5 < 0 Then ptvalue5 = ptvalue5 * -1

            'combined
            If high12 >= 0 And low8 < 0 Then
                ' Combined version of the overall drop, using high12 and low8.
                ptvalue8 = high12 + (-1 * low8)
                ptvalue7 = (100 / high12) * ptvalue8
            ElseIf high12 = low8 Then
                ptvalue8 = 0
                ptvalue7 = 0
            ElseIf low8 < high12 And high12 < 0 Then
                ptvalue8 = (-1 * low8) - (-1 * high12)
                ptvalue7 = (100 / high12) * ptvalue8
            ElseIf high12 < 0 And low8 < 0 Then
                ptvalue8 = (-1 * high12) - (-1 * low8)
                ptvalue7 = (100 / high12) * ptvalue8
            Else
                ptvalue8 = high12 - low8
                ptvalue7 = (100 / high12) * ptvalue8
            End If
            If high12 = 0 Then ptvalue7 = 0
            If ptvalue7 < 0 Then ptvalue7 = ptvalue7 * -1


            ' Slots 11 and 12 hold the overall drop and feed the first two numeric columns of
            ' grid3.
            s1(11) = de(ptvalue6)
            s2(11) = de(ptvalue8)
            s1(12) = de(ptvalue5)
            s2(12) = de(ptvalue7)


        End If
    End Sub

    Sub displaypage1()
        ' Builds a standard numeric format such as N2, which displays 1234.5 as 1,234.50 in the
        ' current culture.
        Dim decimalplace As String = "N" & decimalplacevalue
        Dim tabler As DataTable = New DataTable
        ' Column names act as the keys in the row assignments below, so each spelling must match
        ' exactly.
        tabler.Columns.Add("Staking Plan", GetType(String))
        tabler.Columns.Add("Largest Single Stake", GetType(Single))
        tabler.Columns.Add("Smallest Single Stake", GetType(Single))
        tabler.Columns.Add("Average Stake", GetType(Single))
        tabler.Columns.Add("Largest Single Profit", GetType(Single))
        tabler.Columns.Add("Total of All Stakes", GetType(Single))
        tabler.Columns.Add("Cumulative Profit", GetType(Single))
        tabler.Columns.Add("Return On Investment", GetType(Single))

        Dim rows1a As DataRow
        rows1a = tabler.NewRow
        tabler.Rows.Add(rows1a)
        ' The level row takes s1 slots 0 to 6. The combined row below takes the same slots from
        ' s2.
        rows1a("Staking Plan") = l(0) : rows1a("Largest Single Stake") = s1(0) : rows1a("Smallest Single Stake") = s1(1) : rows1a("Average Stake") = s1(2) : rows1a("Largest Single Profit") = s1(3) : rows1a("Total of All Stakes") = s1(4) : rows1a("Cumulative Profit") = s1(5) : rows1a("Return On Investment") = s1(6)
        Dim rows1b As DataRow
        rows1b = tabler.NewRow
        tabler.Rows.Add(rows1b)
        rows1b("Staking Plan") = l(1) : rows1b("Largest Single Stake") = s2(0) : rows1b("Smallest Single Stake") = s2(1) : rows1b("Average Stake") = s2(2) : rows1b("Largest Single Profit") = s2(3) : rows1b("Total of All Stakes") = s2(4) : rows1b("Cumulative Profit") = s2(5) : rows1b("Return On Investment") = s2(6)

        ' The export handler casts grid.DataSource back through BindingSource and DataView to
        ' reach this table, so the binding chain must stay in this shape.
        Dim bindSource As New BindingSource
        bindSource.DataSource = tabler.DefaultView
        Me.grid.DataSource = bindSource
        ' Column indexes follow the order the columns were added. Columns 6 and 7 are cumulative
        ' profit and ROI.
        grid.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid.Columns(5).DefaultCellStyle.BackColor = Color.White
        grid.Columns(6).DefaultCellStyle.BackColor = Color.LightYellow
        grid.Columns(7).DefaultCellStyle.BackColor = Color.LightYellow
        ' The format affects only the Single cells; the Staking Plan text is shown unchanged.
        grid.DefaultCellStyle.Format = decimalplace

    End Sub

    Sub displaypage2()
        ' Shows the peak and trough (slots 7 and 8) and repeats cumulative profit and ROI from
        ' slots 5 and 6.
        Dim decimalplace As String = "N" & decimalplacevalue
        Dim tabler2 As DataTable = New DataTable

        tabler2.Columns.Add("Staking Plan", GetType(String))
        tabler2.Columns.Add("Highest Peak", GetType(Single))
        tabler2.Columns.Add("Lowest Trough", GetType(Single))
        tabler2.Columns.Add("Cumulative Profit", GetType(Single))
        tabler2.Columns.Add("Return On Investment", GetType(Single))

        Dim rows2a As DataRow
        rows2a = tabler2.NewRow
        tabler2.Rows.Add(rows2a)
        rows2a("Staking Plan") = l(0) : rows2a("Highest Peak") = s1(7) : rows2a("Lowest Trough") = s1(8) : rows2a("Cumulative Profit") = s1(5) : rows2a("Return On Investment") = s1(6)
        Dim rows2b As DataRow
        rows2b = tabler2.NewRow
        tabler2.Rows.Add(rows2b)
        rows2b("Staking Plan") = l(1) : rows2b("Highest Peak") = s2(7) : rows2b("Lowest Trough") = s2(8) : rows2b("Cumulative Profit") = s2(5) : rows2b("Return On Investment") = s2(6)

        Dim bindSource2 As New BindingSource
        bindSource2.DataSource = tabler2.DefaultView
        Me.grid2.DataSource = bindSource2
        grid2.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid2.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid2.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid2.Columns(3).DefaultCellStyle.BackColor = Color.Gainsboro
        grid2.Columns(4).DefaultCellStyle.BackColor = Color.Gainsboro
        grid2.DefaultCellStyle.Format = decimalplace

    End Sub

    Sub displaypage3()
        ' Shows the drop figures (slots 9 to 12) and repeats cumulative profit and ROI.
        Dim decimalplace As String = "N" & decimalplacevalue
        Dim tabler3 As DataTable = New DataTable
        tabler3.Columns.Add("Staking Plan", GetType(String))
        ' These names contain a double space before the currency and percent signs, and every
        ' lookup by name must repeat it.
        tabler3.Columns.Add("Largest Peak to Trough in  £", GetType(Single))
        tabler3.Columns.Add("Largest Peak to Trough in  %", GetType(Single))

        tabler3.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(Single))
        tabler3.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(Single))

        tabler3.Columns.Add("Cumulative Profit", GetType(Single))
        tabler3.Columns.Add("Return On Investment", GetType(Single))

        Dim rows3a As DataRow
        rows3a = tabler3.NewRow
        tabler3.Rows.Add(rows3a)
        ' The percentages are negated so drops appear as negative figures, while the money drops
        ' stay positive.
        rows3a("Staking Plan") = l(0) : rows3a("Largest Peak to Trough in  £") = s1(11) : rows3a("Largest Peak to Trough in  %") = -s1(12)
        rows3a("Largest Losing Sequence Peak to Trough in £") = s1(9) : rows3a("Largest Losing Sequence Peak to Trough in %") = -s1(10)
        rows3a("Cumulative Profit") = s1(5) : rows3a("Return On Investment") = s1(6)
        Dim rows3b As DataRow
        rows3b = tabler3.NewRow
        tabler3.Rows.Add(rows3b)
        rows3b("Staking Plan") = l(1) : rows3b("Largest Peak to Trough in  £") = s2(11) : rows3b("Largest Peak to Trough in  %") = -s2(12)
        rows3b("Largest Losing Sequence Peak to Trough in £") = s2(9) : rows3b("Largest Losing Sequence Peak to Trough in %") = -s2(10)
        rows3b("Cumulative Profit") = s2(5) : rows3b("Return On Investment") = s2(6)

        Dim bindSource3 As New BindingSource
        bindSource3.DataSource = tabler3.DefaultView
        Me.grid3.DataSource = bindSource3
        grid3.Columns(0).DefaultCellStyle.BackColor = Color.Black
        grid3.Columns(0).DefaultCellStyle.ForeColor = Color.White
        grid3.Columns(1).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(2).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(3).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(4).DefaultCellStyle.BackColor = Color.White
        grid3.Columns(5).DefaultCellStyle.BackColor = Color.LightYellow
        grid3.Columns(6).DefaultCellStyle.BackColor = Color.LightYellow
        grid3.DefaultCellStyle.Format = decimalplace

    End Sub


    Private Sub grid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid.SelectionChanged
        ' ClearSelection raises SelectionChanged again, but with no selected cells the test fails
        ' and the chain stops. The grid therefore never shows a selection.
        If grid.SelectedCells.Count > 0 Then grid.ClearSelection()
    End Sub

    Private Sub grid2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid2.SelectionChanged
        If grid2.SelectedCells.Count > 0 Then grid2.ClearSelection()
    End Sub

    Private Sub grid3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid3.SelectionChanged
        If grid3.SelectedCells.Count > 0 Then grid3.ClearSelection()
    End Sub

    Private Sub ewanalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: getlist and getdata fill l, s1 and s2 before the display methods read
        ' them.
        getlist()
        getdata()
        displaypage1()
        displaypage2()
        displaypage3()
        SuperTabControl1.SelectedTabIndex = 0
        grid.BackgroundColor = Color.White
        grid2.BackgroundColor = Color.White
        grid3.BackgroundColor = Color.White

    End Sub


    ''' <summary>
    ''' Set only by the two capture handlers. PrintPage draws it, so printing must go through one of
    ''' those handlers first.
    ''' </summary>
    Private Print_Image As Image

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the whole capture on a single page, since HasMorePages is never set.
        e.Graphics.DrawImage(Print_Image, 10, 10)
    End Sub

    ''' <summary>
    ''' Platform invoke declaration for the GDI block-copy function. SetLastError lets
    ''' Marshal.GetLastWin32Error report why a call failed.
    ''' </summary>
    <DllImport("GDI32.DLL", EntryPoint:="BitBlt", CharSet:=CharSet.Auto, SetLastError:=True)> _
       Public Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Int32) As Boolean
    End Function


    Private Sub PrintPreviewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click

        ' Pending paint messages are processed before capture, because CopyFromScreen copies
        ' whatever is on screen, including any window overlapping the form.
        Application.DoEvents()
        Me.Refresh()
        Application.DoEvents()
        Dim surface As Graphics = Me.CreateGraphics()
        Dim bmp As Bitmap
        ' The bitmap is sized to the whole form, but only ClientSize pixels are copied into it, so
        ' its right and bottom edges stay unfilled.
        bmp = New Bitmap(Me.Width, Me.Height, surface)
        Dim gr As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
        gr.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        ' The clone lets bmp be disposed at once while Print_Image stays usable for PrintPage.
        Print_Image = CType(bmp.Clone, Drawing.Image)
        surface.Dispose()
        gr.Dispose()
        bmp.Dispose()
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintPreviewDialog1.Document = PrintDocument1
        ' Mono's preview leaves its own controller on the document; it is set back so Print prints.
        Dim controller As Printing.PrintController = PrintDocument1.PrintController
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = controller


    End Sub


    Private Sub PrintToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

        Application.DoEvents()
        Me.Refresh()
        Application.DoEvents()
        Dim surface As Graphics = Me.CreateGraphics()
        Dim bmp As Bitmap
        bmp = New Bitmap(Me.Width, Me.Height, surface)
        Dim gr As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
        gr.CopyFromScreen(PointToScreen(Point.Empty), Point.Empty, ClientSize)
        Print_Image = CType(bmp.Clone, Drawing.Image)
        surface.Dispose()
        gr.Dispose()
        bmp.Dispose()
        ' A fresh dialog is created on each click, replacing the designer instance.
        PrintDialog1 = New PrintDialog
        PrintDocument1.DefaultPageSettings.Landscape = True

        PrintDialog1.Document = PrintDocument1

        Dim printstatus As DialogResult = PrintDialog1.ShowDialog()

        If printstatus = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Exports both plans as one table of fourteen columns, with a title after the header row.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click

        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
        Else

            ' The dialog can return OK with an empty name, which is reported rather than written.
            If Not SaveFileDialog1.FileName = "" Then

                ' This constructor overwrites any existing file and writes UTF-8 without a
                ' byte-order mark, which matters for the pound signs in the header.
                Dim writer As New StreamWriter(SaveFileDialog1.FileName)
                ' Every column is String, so Rows.Add converts the Single cells with ToString in
                ' the current culture, not with the grid's N format.
                Dim dt2 As New DataTable
                dt2.Columns.Add("Staking Plan", GetType(String))
                dt2.Columns.Add("Largest Single Stake", GetType(String))
                dt2.Columns.Add("Smallest Single Stake", GetType(String))
                dt2.Columns.Add("Average Stake", GetType(String))
                dt2.Columns.Add("Largest Single Profit", GetType(String))
                dt2.Columns.Add("Total of All Stakes", GetType(String))
                dt2.Columns.Add("Highest Peak", GetType(String))
                dt2.Columns.Add("Lowest Trough", GetType(String))
                dt2.Columns.Add("Largest Peak to Trough in  £", GetType(String))
                dt2.Columns.Add("Largest Peak to Trough in  %", GetType(String))
                dt2.Columns.Add("Largest Losing Sequence Peak to Trough in £", GetType(String))
                dt2.Columns.Add("Largest Losing Sequence Peak to Trough in %", GetType(String))
                dt2.Columns.Add("Cumulative Profit", GetType(String))
                dt2.Columns.Add("ROI", GetType(String))
                Dim rows As Integer = 0

                rows = 0
                ' Exactly two rows, level then combined. They are read from the grids' tables,
                ' which keep that order however the grids are sorted.
                Dim table1 As DataTable = CType(CType(grid.DataSource, BindingSource).DataSource, DataView).Table
                Dim table2 As DataTable = CType(CType(grid2.DataSource, BindingSource).DataSource, DataView).Table
                Dim table3 As DataTable = CType(CType(grid3.DataSource, BindingSource).DataSource, DataView).Table
                ' The test comes after the body, so exactly rows 0 and 1 are copied. Each table
                ' must therefore hold at least two rows.
                Do
                    Dim items(13) As Object
                    items(0) = table1.Rows(rows)(0)
                    items(1) = table1.Rows(rows)(1)
                    items(2) = table1.Rows(rows)(2)
                    items(3) = table1.Rows(rows)(3)
                    items(4) = table1.Rows(rows)(4)
                    items(5) = table1.Rows(rows)(5)
                    ' Only the peak and trough come from table2. From table3 come the four drop
                    ' columns plus cumulative profit and ROI, which match the same fields on grid.
                    items(6) = table2.Rows(rows)(1)
                    items(7) = table2.Rows(rows)(2)
                    items(8) = table3.Rows(rows)(1)
                    items(9) = table3.Rows(rows)(2)
                    items(10) = table3.Rows(rows)(3)
                    items(11) = table3.Rows(rows)(4)
                    items(12) = table3.Rows(rows)(5)
                    items(13) = table3.Rows(rows)(6)
                    dt2.Rows.Add(items)
                    rows = rows + 1
                Loop While rows <= 1

                Dim loops, columncount, styley As Integer
                Dim dr As System.Data.DataRow
                columncount = dt2.Columns.Count
                ' DataColumn.ToString returns the column name here, since no column has an
                ' expression.
                For loops = 0 To columncount - 1
                    writer.Write(dt2.Columns(loops))
                    If loops < columncount - 1 Then
                        ' When exportsepno is 4, exportsepglobal is treated as a character code
                        ' and converted with Chr; otherwise it is written as it stands.
                        If exportsepno = 4 Then
                            writer.Write(Chr(exportsepglobal))
                        Else
                            writer.Write(exportsepglobal)
                        End If
                    End If
                Next
                ' These two separators leave one empty column after the last header, so the title
                ' lands in the next column, followed by a trailing separator.
                If exportsepno = 4 Then
                    writer.Write(Chr(exportsepglobal))
                Else
                    writer.Write(exportsepglobal)
                End If

                If exportsepno = 4 Then
                    writer.Write(Chr(exportsepglobal))
                Else
                    writer.Write(exportsepglobal)
                End If
                writer.Write("E/W Analysis Staking Plan Results")

                If exportsepno = 4 Then
                    writer.Write(Chr(exportsepglobal))
                Else
                    writer.Write(exportsepglobal)
                End If

                writer.Write(writer.NewLine)

                For Each dr In dt2.Rows
                    For styley = 0 To columncount - 1
                        ' DBNull cells are written as empty fields between separators.
                        If Not Convert.IsDBNull(dr(styley)) Then writer.Write(dr(styley).ToString())
                        If styley < columncount - 1 Then
                            If exportsepno = 4 Then
                                writer.Write(Chr(exportsepglobal))
                            Else
                                writer.Write(exportsepglobal)

                            End If

                        End If
                    Next
                    writer.Write(writer.NewLine)
                Next
                ' Closing flushes the file before it may be opened with Process.Start below.
                writer.Close()
                MessageBox.Show("Analysis Table Saved Succesfully !")
                ' When csvo is set, the file opens with the shell's associated program and the
                ' results form is minimized. Any failure, such as a missing association, ends in a
                ' message instead of an exception.
                If csvo = True Then
                    Try
                        Process.Start(SaveFileDialog1.FileName)
                        results.WindowState = FormWindowState.Minimized
                    Catch
                        MessageBox.Show("Unable To Open Saved File")

                    End Try
                End If
            Else
                MessageBox.Show("No File Saved!")
            End If
        End If

    End Sub

End Class
