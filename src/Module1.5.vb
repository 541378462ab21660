Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports DevComponents
Imports DevComponents.DotNetBar
Imports System.Net.Mail
Imports Microsoft.Win32
Partial Module Module1

    ''' <summary>
    ''' Rebuilds the results view from the loaded data: it rebinds DataGrid2 through primespecial,
    ''' restores the tab that back points at, then refreshes settings, the data display, the mini
    ''' graph and the auto system, in that order.
    ''' </summary>
    Public Sub reloadspecial()
        ' The loading screen and wait cursor appear only when globalhorse holds data; after
        ' savedata clears the arrays, the same refresh runs without them.
        If Not globalhorse Is Nothing Then
            loadingscreen2.StartPosition = FormStartPosition.CenterScreen
            loadingscreen2.Show()
            loadingscreen2.Focus()
            ' DoEvents lets the loading screen paint before the long refresh starts, since the
            ' work below runs on the UI thread.
            Application.DoEvents()
            Cursor.Current = Cursors.WaitCursor
            results.DataGrid2.DataBindings.Clear()
            primespecial()
            ' Only values 0, 1 and 2 of back select a tab; any other value leaves SuperTabControl2
            ' on its current tab.
            If back = 0 Then
                results.SuperTabControl2.SelectedTabIndex = 0
            ElseIf back = 1 Then
                results.SuperTabControl2.SelectedTabIndex = 1
            ElseIf back = 2 Then
                results.SuperTabControl2.SelectedTabIndex = 2
            End If
            results.updatedata()

            appsettings()
            displaydata()
            minigraph()
            setautosystem()
            Cursor.Current = Cursors.Default
            loadingscreen2.Close()


        Else

            ' Same refresh sequence as above, with no loading screen or cursor change.
            results.DataGrid2.DataBindings.Clear()
            primespecial()
            If back = 0 Then
                results.SuperTabControl2.SelectedTabIndex = 0
            ElseIf back = 1 Then
                results.SuperTabControl2.SelectedTabIndex = 1
            ElseIf back = 2 Then
                results.SuperTabControl2.SelectedTabIndex = 2
            End If
            results.updatedata()

            appsettings()
            displaydata()
            minigraph()
            setautosystem()
        End If

    End Sub
    ''' <summary>
    ''' Reads the volume serial number of the drive at RootPath and formats it as two four-character
    ''' hex groups joined by a dash.
    ''' </summary>
    Public Function VolumeSerialNumber(ByVal RootPath As String) As String

        Dim filesystemflags As Integer
        Dim filesystemname As String = vbNullString
        Dim filesystemnamesize As Integer
        Dim maxcomponentlength As Integer
        Dim serialnumber As Integer
        Dim tmp As String
        Dim volumename As String = vbNullString
        Dim volumenamesize As Integer
        If GetVolumeSerialNumber(RootPath, volumename, volumenamesize, serialnumber, maxcomponentlength, filesystemflags, filesystemname, filesystemnamesize) Then
            'Make HEX format
            tmp = Hex(serialnumber)
            ' With eight hex digits the halves split cleanly, e.g. 1A2B3C4D gives "1A2B-3C4D";
            ' with fewer digits the halves overlap, e.g. 1A2B3 gives "1A2B-A2B3". Negative serials
            ' always give eight digits, because Hex uses the two's-complement form.
            VolumeSerialNumber = Left$(tmp, 4) & "-" & Right$(tmp, 4)
        Else
            ' A failed lookup still returns a well-formed value, so callers never see an empty
            ' string.
            VolumeSerialNumber = "0000-0000"
        End If

    End Function
    ''' <summary>
    ''' Builds userid from the D drive serial when it is set, otherwise from the C serial, and wraps
    ''' it as "2" + serial + "5". createexcel5 and createexcel6 read userid, so this must run before
    ''' them.
    ''' </summary>
    Public Sub createexcel1()
        If SerialD = Nothing Then
            volumenumber = SerialC
        Else
            volumenumber = SerialD

        End If
        ' For example, a volumenumber of "1A2B-3C4D" gives userid "21A2B-3C4D5", eleven
        ' characters.
        userid = "2" & volumenumber & "5"
    End Sub

    ''' <summary>
    ''' Derives the Advanced registration code from userid and stores it in testserialidadvanced for
    ''' createexcel2 to compare. Each of the first ten characters becomes one digit, and any missing
    ''' position becomes "A".
    ''' </summary>
    Public Sub createexcel5()
        Dim code1 As String = Nothing
        Dim code2 As String = Nothing
        Dim code3 As String = Nothing
        Dim code4 As String = Nothing
        Dim code5 As String = Nothing
        Dim code6a As String = Nothing
        Dim code6 As String = Nothing
        Dim code7 As String = Nothing
        Dim code8 As String = Nothing
        Dim code9 As String = Nothing
        Dim p1 As Integer
        Dim p2 As Integer
        Dim p3 As Integer
        Dim p4 As Integer
        Dim p5 As Integer
        Dim p6 As Integer
        Dim p7 As Integer
        Dim p8 As Integer
        Dim p9 As Integer
        Dim p10 As Integer
        Dim length As Integer
        Dim key As Integer
        length = userid.Length
        Dim ch As Char
        ' Only the first ten characters are captured; longer input is ignored, and shorter input
        ' leaves the remaining codes Nothing.
        For i As Integer = 0 To length - 1
            ch = userid.Chars(i)
            If i = 0 Then
                code1 = ch
            End If
            If i = 1 Then
                code2 = ch
            End If
            If i = 2 Then
                code3 = ch
            End If
            If i = 3 Then
                code4 = ch
            End If
            If i = 4 Then
                code5 = ch
            End If
            If i = 5 Then
                code6 = ch
            End If
            If i = 6 Then
                code6a = ch
            End If
            If i = 7 Then
                code7 = ch
            End If
            If i = 8 Then
                code8 = ch
            End If
            If i = 9 Then
                code9 = ch
            End If
        Next
        p1 = 0
        p2 = 0
        p3 = 0
        p4 = 0
        p5 = 0
        p6 = 0
        p7 = 0
        p8 = 0
        p9 = 0
        p10 = 0
        ' Positions with no character keep a code of 0, which later marks them to be filled with
        ' "A".
        If Not code1 = Nothing Then
            p1 = Asc(code1)
        End If
        If Not code2 = Nothing Then
            p2 = Asc(code2)
        End If
        If Not code3 = Nothing Then
            p3 = Asc(code3)
        End If
        If Not code4 = Nothing Then
            p4 = Asc(code4)
        End If
        If Not code5 = Nothing Then
            p5 = Asc(code5)
        End If
        If Not code6 = Nothing Then
            p6 = Asc(code6)
        End If
        If Not code6a = Nothing Then
            p7 = Asc(code6a)
        End If
        If Not code7 = Nothing Then
            p8 = Asc(code7)
        End If
        If Not code8 = Nothing Then
            p9 = Asc(code8)
        End If
        If Not code9 = Nothing Then
            p10 = Asc(code9)
        End If
        ' The key mixes the character codes at indexes 0, 2, 4 and 6, then the same sum plus index
        ' 8. Because userid always begins with "2", p1 is nonzero for any non-empty userid.
        key = (p1 + p3 + p5 + p7) * (p1 + p3 + p5 + p7 + p9)
        ' Zero codes stay zero, so positions beyond the end of userid are never given a digit. A
        ' key of 0 zeroes every position, which happens only for an empty userid and makes the
        ' whole result filler.
        If Not p1 = 0 Then
            p1 = key * p1
        End If
        If Not p2 = 0 Then
            p2 = key * p2
        End If
        If Not p3 = 0 Then
            p3 = key * p3
        End If
        If Not p4 = 0 Then
            p4 = key * p4
        End If
        If Not p5 = 0 Then
            p5 = key * p5
        End If
        If Not p6 = 0 Then
            p6 = key * p6
        End If
        If Not p7 = 0 Then
            p7 = key * p7
        End If
        If Not p8 = 0 Then
            p8 = key * p8
        End If
        If Not p9 = 0 Then
            p9 = key * p9
        End If
        If Not p10 = 0 Then
            p10 = key * p10
        End If
        Dim k1, k2, k3, k4, k5, k6, k7, k8, k9, k10 As String
        k1 = Nothing
        k2 = Nothing
        k3 = Nothing
        k4 = Nothing
        k5 = Nothing
        k6 = Nothing
        k7 = Nothing
        k8 = Nothing
        k9 = Nothing
        k10 = Nothing
        Dim q1, q2, q3, q4, q5, q6, q7, q8, q9, q10 As Integer
        q1 = 0
        q2 = 0
        q3 = 0
        q4 = 0
        q5 = 0
        q6 = 0
        q7 = 0
        q8 = 0
        q9 = 0
        q10 = 0
        ' The zero test uses the multiplied value. GetChar is 1-based, so asking for the character
        ' at the string's length returns its last decimal digit. For example, a product of 62934
        ' becomes "62934", length 5, and character 5 is "4".
        If Not p1 = 0 Then
            k1 = p1
            q1 = k1.Length
            k1 = GetChar(p1, q1)

        End If
        If Not p2 = 0 Then
            k2 = p2
            q2 = k2.Length
            k2 = GetChar(p2, q2)
        End If
        If Not p3 = 0 Then
            k3 = p3
            q3 = k3.Length
            k3 = GetChar(p3, q3)
        End If
        If Not p4 = 0 Then
            k4 = p4
            q4 = k4.Length
            k4 = GetChar(p4, q4)

        End If
        If Not p5 = 0 Then
            k5 = p5
            q5 = k5.Length
            k5 = GetChar(p5, q5)
        End If
        If Not p6 = 0 Then
            k6 = p6
            q6 = k6.Length
            k6 = GetChar(p6, q6)

        End If
        If Not p7 = 0 Then
            k7 = p7
            q7 = k7.Length
            k7 = GetChar(p7, q7)
        End If
        If Not p8 = 0 Then
            k8 = p8
            q8 = k8.Length
            k8 = GetChar(p8, q8)
        End If
        If Not p9 = 0 Then
            k9 = p9
            q9 = k9.Length
            k9 = GetChar(p9, q9)

        End If
        If Not p10 = 0 Then
            k10 = p10
            q10 = k10.Length
            k10 = GetChar(p10, q10)

        End If
        Dim array() As String
        ' The array has thirteen slots but only ten are computed, so indexes 10 to 12 always start
        ' as Nothing and become filler.
        array = New String(12) {k1, k2, k3, k4, k5, k6, k7, k8, k9, k10, Nothing, Nothing, Nothing}
        For i As Integer = 0 To 12
            If array(i) = Nothing Then
                array(i) = "A"
            End If
        Next
        ' Only indexes 0 to 10 are joined, giving an eleven-character code whose last character is
        ' always the filler "A".
        testserialidadvanced = array(0) & array(1) & array(2) & array(3) & array(4) & array(5) & array(6) & array(7) & array(8) & array(9) & array(10)


    End Sub
    ''' <summary>
    ''' Derives the Pro registration code into testserialidpro, using the same steps as createexcel5
    ''' but with a different key and "P" as filler.
    ''' </summary>
    Public Sub createexcel6()
        Dim code1 As String = Nothing
        Dim code2 As String = Nothing
        Dim code3 As String = Nothing
        Dim code4 As String = Nothing
        Dim code5 As String = Nothing
        Dim code6a As String = Nothing
        Dim code6 As String = Nothing
        Dim code7 As String = Nothing
        Dim code8 As String = Nothing
        Dim code9 As String = Nothing
        Dim p1 As Integer
        Dim p2 As Integer
        Dim p3 As Integer
        Dim p4 As Integer
        Dim p5 As Integer
        Dim p6 As Integer
        Dim p7 As Integer
        Dim p8 As Integer
        Dim p9 As Integer
        Dim p10 As Integer
        Dim length As Integer
        Dim key As Integer
        length = userid.Length
        Dim ch As Char
        For i As Integer = 0 To length - 1
            ch = userid.Chars(i)
            If i = 0 Then
                code1 = ch
            End If
            If i = 1 Then
                code2 = ch
            End If
            If i = 2 Then
                code3 = ch
            End If
            If i = 3 Then
                code4 = ch
            End If
            If i = 4 Then
                code5 = ch
            End If
            If i = 5 Then
                code6 = ch
            End If
            If i = 6 Then
                code6a = ch
            End If
            If i = 7 Then
                code7 = ch
            End If
            If i = 8 Then
                code8 = ch
            End If
            If i = 9 Then
                code9 = ch
            End If
        Next
        p1 = 0
        p2 = 0
        p3 = 0
        p4 = 0
        p5 = 0
        p6 = 0
        p7 = 0
        p8 = 0
        p9 = 0
        p10 = 0
        If Not code1 = Nothing Then
            p1 = Asc(code1)
        End If
        If Not code2 = Nothing Then
            p2 = Asc(code2)
        End If
        If Not code3 = Nothing Then
            p3 = Asc(code3)
        End If
        If Not code4 = Nothing Then
            p4 = Asc(code4)
        End If
        If Not code5 = Nothing Then
            p5 = Asc(code5)
        End If
        If Not code6 = Nothing Then
            p6 = Asc(code6)
        End If
        If Not code6a = Nothing Then
            p7 = Asc(code6a)
        End If
        If Not code7 = Nothing Then
            p8 = Asc(code7)
        End If
        If Not code8 = Nothing Then
            p9 = Asc(code8)
        End If
        If Not code9 = Nothing Then
            p10 = Asc(code9)
        End If
        ' The first factor uses the odd indexes 1, 3, 5 and 7. The second uses index 1 plus
        ' indexes 2, 4, 6 and 8. A userid of one character therefore gives a key of 0 and an
        ' all-"P" result.
        key = (p2 + p4 + p6 + p8) * (p2 + p3 + p5 + p7 + p9)
        If Not p1 = 0 Then
            p1 = key * p1
        End If
        If Not p2 = 0 Then
            p2 = key * p2
        End If
        If Not p3 = 0 Then
            p3 = key * p3
        End If
        If Not p4 = 0 Then
            p4 = key * p4
        End If
        If Not p5 = 0 Then
            p5 = key * p5
        End If
        If Not p6 = 0 Then
            p6 = key * p6
        End If
        If Not p7 = 0 Then
            p7 = key * p7
        End If
        If Not p8 = 0 Then
            p8 = key * p8
        End If
        If Not p9 = 0 Then
            p9 = key * p9
        End If
        If Not p10 = 0 Then
            p10 = key * p10
        End If
        Dim k1, k2, k3, k4, k5, k6, k7, k8, k9, k10 As String
        k1 = Nothing
        k2 = Nothing
        k3 = Nothing
        k4 = Nothing
        k5 = Nothing
        k6 = Nothing
        k7 = Nothing
        k8 = Nothing
        k9 = Nothing
        k10 = Nothing
        Dim q1, q2, q3, q4, q5, q6, q7, q8, q9, q10 As Integer
        q1 = 0
        q2 = 0
        q3 = 0
        q4 = 0
        q5 = 0
        q6 = 0
        q7 = 0
        q8 = 0
        q9 = 0
        q10 = 0
        If Not p1 = 0 Then
            k1 = p1
            q1 = k1.Length
            k1 = GetChar(p1, q1)

        End If
        If Not p2 = 0 Then
            k2 = p2
            q2 = k2.Length
            k2 = GetChar(p2, q2)
        End If
        If Not p3 = 0 Then
            k3 = p3
            q3 = k3.Length
            k3 = GetChar(p3, q3)
        End If
        If Not p4 = 0 Then
            k4 = p4
            q4 = k4.Length
            k4 = GetChar(p4, q4)

        End If
        If Not p5 = 0 Then
            k5 = p5
            q5 = k5.Length
            k5 = GetChar(p5, q5)
        End If
        If Not p6 = 0 Then
            k6 = p6
            q6 = k6.Length
            k6 = GetChar(p6, q6)

        End If
        If Not p7 = 0 Then
            k7 = p7
            q7 = k7.Length
            k7 = GetChar(p7, q7)
        End If
        If Not p8 = 0 Then
            k8 = p8
            q8 = k8.Length
            k8 = GetChar(p8, q8)
        End If
        If Not p9 = 0 Then
            k9 = p9
            q9 = k9.Length
            k9 = GetChar(p9, q9)

        End If
        If Not p10 = 0 Then
            k10 = p10
            q10 = k10.Length
            k10 = GetChar(p10, q10)

        End If
        Dim array() As String
        array = New String(12) {k1, k2, k3, k4, k5, k6, k7, k8, k9, k10, Nothing, Nothing, Nothing}
        For i As Integer = 0 To 12
            If array(i) = Nothing Then
                ' Because index 10 is always filler, the Pro code ends in "P" and the Advanced
                ' code ends in "A", so the two can never be equal.
                array(i) = "P"
            End If
        Next
        testserialidpro = array(0) & array(1) & array(2) & array(3) & array(4) & array(5) & array(6) & array(7) & array(8) & array(9) & array(10)


    End Sub
    ''' <summary>
    ''' Sets the registration level by comparing the saved serialid against the codes from
    ''' createexcel5 and createexcel6, so both must have run first. It then enables the Register,
    ''' Reg and Upgradetsm controls and sets the window title to match.
    ''' </summary>
    Public Sub createexcel2()
        ' Advanced is tested before Pro; since the two codes always differ in their last
        ' character, at most one can match.
        If testserialidadvanced = My.Settings.serialid Then
            results.Register.Enabled = False
            results.Reg.Enabled = True
            ' tsmlevel 1 means Advanced, 2 means Pro and 3 means unregistered; Upgradetsm is
            ' enabled only at level 1.
            tsmlevel = 1
            results.Text = "RENTELIO  Version 4.0 - Registered Mode - Advanced"

            results.Upgradetsm.Enabled = True
        ElseIf testserialidpro = My.Settings.serialid Then
            results.Register.Enabled = False
            results.Reg.Enabled = False
            tsmlevel = 2
            results.Text = "RENTELIO  Version 4.0 - Registered Mode - Pro"
            results.Upgradetsm.Enabled = False
        Else
            results.Register.Enabled = True
            results.Reg.Enabled = True
            tsmlevel = 3
            results.Text = "RENTELIO  Version 4.0 - Unregistered Mode - Restricted to 10 bets at any one time"
            results.Upgradetsm.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Chooses the next each-way level and combined stakes. It either reads them from the stake
    ''' arrays at the first unfinished result or, with no results loaded, falls back to the defaults
    ''' in settings.
    ''' </summary>
    Public Sub ewnextstake()
        Dim runner As Integer = 0

        Dim n As Integer
        ' n is 2 when there are no results or the first slot is empty, and 1 when results exist.
        If excelwinarray Is Nothing Then
            n = 2
        ElseIf excelwinarray(0) Is Nothing Then
            n = 2
        Else
            n = 1
        End If
        If n = 1 Then
            Dim i As Integer = 0
            Dim b As Boolean = False
            ' Finds the index of the first entry equal to winlosestring.unfin, stopping there so i
            ' points at that entry.
            While i <= UBound(excelwinarray)
                If excelwinarray(i) = winlosestring.unfin Then
                    b = True
                    Exit While
                End If
                i += 1
            End While
            If b Then
                ewlevelnextstake = ewlevelstakearray(i)
                ewcombinednextstake = ewcombinedstakearray(i)
            End If
            ' When no entry is unfinished, the loop leaves i at one past the last index of
            ' excelwinarray. The stake arrays are then read at that position, so they are expected
            ' to be at least one element longer.
            If Not b Then
                ewlevelnextstake = ewlevelstakearray(i)
                ewcombinednextstake = ewcombinedstakearray(i)
            End If
        End If
        If n = 2 Then
            ewlevelnextstake = My.Settings.ewstake
            ' VB's "/" is floating-point division, so settings of 10 and 50 give 10 / 100 * 50 =
            ' 5, not 0.
            ewcombinednextstake = My.Settings.ewcombineds / 100 * My.Settings.ewcombinedp
        End If
    End Sub
    ''' <summary>
    ''' Copies the Ninput grid into globalhorse, globalodds and globalwinlose, one element per row
    ''' except the last. It caps very large inputs after asking the user, and clears all the data
    ''' arrays when the grid is too small or the user declines.
    ''' </summary>
    Public Sub savedata()
        If results.Ninput.Rows.Count > 1 Then

            Dim N As Integer
            ' N is the upper bound, so for example a grid of 5 rows gives arrays of 4 elements,
            ' indexes 0 to 3, and the last row is never copied.
            N = results.Ninput.Rows.Count - 2
            ' Above 50,000 elements the memory dialog sets w. A value of 0 keeps everything, 1
            ' truncates to indexes 0 to 49999, and any other value clears the data and stops.
            If N > 49999 Then
                memory.ShowDialog()
                If w = 0 Then
                ElseIf w = 1 Then
                    N = 49999
                Else
                    globalhorse = Nothing
                    globalodds = Nothing
                    globalwinlose = Nothing
                    excelhorsearray = Nothing
                    exceloddsarray = Nothing
                    excelwinarray = Nothing
                    Exit Sub
                End If
            End If
            ' ReDim without Preserve discards any previously saved values before refilling.
            ReDim globalhorse(N)
            ReDim globalodds(N)
            ReDim globalwinlose(N)
            Dim runner As Integer = 0
            ' Each loop stops once runner passes the upper bound, which is what keeps the final
            ' grid row and any rows beyond the cap out of the arrays.
            For Each row As DataGridViewRow In results.Ninput.Rows
                Try
                    globalhorse(runner) = row.Cells(0).Value
                    runner = runner + 1
                    If runner > UBound(globalhorse) Then
                        Exit For
                    End If
                Catch ex As Exception
                    ' A row whose first cell cannot be read still takes a slot, holding "No Data",
                    ' so indexes stay aligned across the three arrays.
                    globalhorse(runner) = "No Data"
                    runner = runner + 1
                    If runner > UBound(globalhorse) Then
                        Exit For
                    End If
                End Try
            Next
            runner = 0
            For Each row As DataGridViewRow In results.Ninput.Rows
                Try
                    globalodds(runner) = row.Cells(1).Value
                    runner = runner + 1
                Catch ex As Exception
                    ' On the first unreadable odds cell the loop stops after one message, leaving
                    ' that slot and all later odds slots unset.
                    MessageBox.Show("Unable to Save data. Missing Odds data. Check that all data is formatted correctly")
                    Exit For
                End Try
                If runner > UBound(globalhorse) Then
                    Exit For
                End If
            Next
            runner = 0
            For Each row As DataGridViewRow In results.Ninput.Rows
                Try
                    globalwinlose(runner) = row.Cells(2).Value
                Catch ex As Exception
                    ' An unreadable win/lose cell is stored as 0 rather than stopping, unlike the
                    ' odds column.
                    globalwinlose(runner) = 0
                End Try
                runner = runner + 1
                If runner > UBound(globalhorse) Then
                    Exit For
                End If
            Next
        Else
            ' With one row or fewer, all six arrays are cleared, which sends reloadspecial and
            ' ewnextstake down their no-data paths.
            globalhorse = Nothing
            globalodds = Nothing
            globalwinlose = Nothing
            excelhorsearray = Nothing
            exceloddsarray = Nothing
            excelwinarray = Nothing

        End If
    End Sub
End Module
