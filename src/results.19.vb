' Handles the menu, ribbon and settings events on the results form. Pasted tab-separated clipboard
' text becomes a DataTable shown in a grid, and each settings control copies its value into a
' shared field and saves it to My.Settings at once. The odds buttons all follow one path: check
' dutchmode and excelwinarray, copy exceloddsarray into tempodds, transform every entry in
' exceloddsarray and globalodds, then call reload(). converttobf and converttosp map odds between
' two scales with the same piecewise quadratic. Another button reads selection names from an Excel
' workbook through COM and appends them to betfair.finalselectlist.
Imports DevComponents.DotNetBar
Imports System.Data
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar.Controls


Partial Public Class results
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds a DataTable from the clipboard, one row per non-blank line and one column per
    ''' tab-separated field, then binds it to Input2. Any exception shows its message and leaves the
    ''' handler before the panels are hidden and the count is updated.
    ''' </summary>
    Private Sub ButtonItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem50.Click
        Try
            Dim text As String = Clipboard.GetText(TextDataFormat.Text)
            ' Assigning a String to a Char keeps only its first character, so the split is on the
            ' carriage return alone and each line but the first still starts with a line feed.
            Dim splitchar As Char = Environment.NewLine
            Dim splitchar2 As Char = Microsoft.VisualBasic.vbTab
            Dim dt As New DataTable
            Dim lines() As String = text.Split(splitchar)
            For i As Integer = 0 To lines.Length - 1
                ' Trim strips the leading line feed left by the carriage-return split, plus any
                ' other surrounding whitespace.
                lines(i) = lines(i).Trim
                ' Double quotes are removed everywhere in the line, not only around fields.
                lines(i) = lines(i).Replace(Chr(34), String.Empty)
                If lines(i) = "" Then Continue For
                Dim array() As String = lines(i).split(splitchar2)
                Dim ii As Integer = 0
                ' The first non-blank line sets the starting column count, for example three
                ' fields give three unnamed columns.
                If dt.Columns.Count <= 0 Then
                    For iii As Integer = 0 To array.GetUpperBound(0) Step 1
                        dt.Columns.Add()
                        ii = ii + 1
                    Next
                    ii = 0
                End If
                Dim dr As DataRow = dt.NewRow
                For iii As Integer = 0 To array.GetUpperBound(0) Step 1
                    ' A later line with more fields than any line before it adds a column as
                    ' needed, so "a<tab>b" followed by "c<tab>d<tab>e" gives a table of three
                    ' columns, and the first row's third cell stays empty.
                    If ii = dt.Columns.Count Then
                        dt.Columns.Add()
                    End If
                    dr(ii) = array.GetValue(ii)
                    ii = ii + 1
                Next
                ii = 0
                dt.Rows.Add(dr)
                dr = Nothing
            Next
            Input2.DataSource = dt.DefaultView

        Catch ex As Exception
            ' This code executes if anything goes wrong.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        masterl.Visible = False
        RichTextBox2.Visible = False

        Dim rows As Integer

        ' The count shown is one less than the grid's Rows.Count.
        rows = input2.Rows.Count - 1
        secondarybetcount2.Text = rows

    End Sub

  
    Private Sub results_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The instructions dialog opens only while the saved counter is zero. Every time the form
        ' is shown the counter goes up by one and is saved, so the dialog appears once until the
        ' counter is reset.
        If My.Settings.startnumber = 0 Then
            instructions1.ShowDialog()
            My.Settings.startnumber = My.Settings.startnumber + 1
            My.Settings.Save()
        Else
            My.Settings.startnumber = My.Settings.startnumber + 1
            My.Settings.Save()
        End If
        ' Brings the grid-line switch and row-header checkbox into line with the gridlines and
        ' rowheaders fields.
        SwitchButtonItem1.Value = gridlines
        CheckBoxItem1.Checked = rowheaders

    End Sub

    Private Sub ButtonItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem53.Click
        ' Setting the counter back to zero makes results_Shown open the instructions dialog the
        ' next time the form is shown.
        My.Settings.startnumber = 0
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem55.Click
        Try
            Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace)
        Catch
            MessageBox.Show("Unable to open the offline help file. Plesae make sure that the help file is in the same " _
                            & "directory as where you installed RENTELIO.")
        End Try
    End Sub

    Private Sub ButtonItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem60.Click
        instructions1.ShowDialog()

    End Sub

    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        biggraph.ShowDialog()
    End Sub

    Private Sub CheckBoxItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxItem1.Click
        ' While firststart is True the click changes nothing and saves nothing.
        If firststart = True Then Exit Sub
        If CheckBoxItem1.Checked = True Then
            rowheaders = True
        Else
            rowheaders = False
        End If
        ' The setting is saved before setscreencolours() runs, so the saved value and the screen
        ' match.
        My.Settings.rowheaders = rowheaders
        My.Settings.Save()
        setscreencolours()
    End Sub

    Private Sub ButtonItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem51.Click
        ' Check for null variable
        If betfair.autosavefilename Is Nothing Then
            MessageBox.Show("There is no file currently loaded or saved into RENTELIO. Please load or save a RENTELIO file")
            Exit Sub
        End If
        Dim RENTELIOInstringPosition As Integer = 0
        ' Notes are allowed only when the saved file name contains ".RENTELIO" somewhere. InStr returns
        ' 0 when it is absent.
        RENTELIOInstringPosition = InStr(betfair.autosavefilename, ".RENTELIO")

        If RENTELIOInstringPosition > 0 Then
            notes.ShowDialog()
        Else
            MessageBox.Show("The ability to add notes to a file is only supported by RENTELIO files. Please save " _
                            & "your data as a RENTELIO file before using the notes feature.")
        End If

    End Sub

    Private Sub LabelItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelItem1.Click
        SuperTabControl1.SelectedTabIndex = 0

    End Sub


    Private Sub LabelItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelItem2.Click

        SuperTabControl1.SelectedTabIndex = 1

    End Sub


    Private Sub Automated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Automated.Click

        SuperTabControl1.SelectedTabIndex = 2

    End Sub

    Private Sub ButtonItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem52.Click
        ' Each odds button uses the same three guards: dutch mode must be off, the result array
        ' must exist, and its first entry must not be the unfinished marker.
        If dutchmode = True Then
            MessageBox.Show("Dutch Mode is currently switch on. Turn dutch mode off and reload data before adjusting odds")
            Exit Sub
        End If
        If excelwinarray Is Nothing Then
            MessageBox.Show("No data to change odds for !")
            Exit Sub
        End If
        ' Only the first entry is tested, so later unfinished entries do not block the change.
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take " _
                            & "place until at least 1 bet is complete ")
            Exit Sub
        End If
        Dim i As Integer
        ' tempodds is resized to the same upper bound and filled with the odds as they were before
        ' this press. Each press overwrites it, so it holds only the values from just before the
        ' latest change.
        ReDim tempodds(UBound(exceloddsarray))
        exceloddsarray.CopyTo(tempodds, 0)
        For i = 0 To UBound(exceloddsarray)
            ' Each press moves every odd by a single tick from its current value, so two presses
            ' move it two ticks. The result is rounded to two places after each step.
            exceloddsarray(i) = addtick(exceloddsarray(i))
            exceloddsarray(i) = Math.Round(CDbl(exceloddsarray(i)), 2)
        Next
        ' The master table's odds take the same step, each in its own row, filtered out or not.
        For i = 0 To UBound(globalodds) : globalodds(i) = Math.Round(addtick(globalodds(i)), 2) : Next
        ' reload() runs after both exceloddsarray and globalodds have changed, so it sees the two
        ' arrays in step.
        reload()
    End Sub

    Private Sub ButtonItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem76.Click
        If dutchmode = True Then
            MessageBox.Show("Dutch Mode is currently switch on. Turn dutch mode off and reload data before adjusting odds")
            Exit Sub
        End If
        If excelwinarray Is Nothing Then
            MessageBox.Show("No data to change odds for !")
            Exit Sub
        End If
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take " _
                            & "place until at least 1 bet is complete ")
            Exit Sub
        End If
        Dim i As Integer
        ReDim tempodds(UBound(exceloddsarray))
        exceloddsarray.CopyTo(tempodds, 0)

        For i = 0 To UBound(exceloddsarray)
            ' Same as the add-tick handler but steps each odd down with minustick. globalodds
            ' below gets the same change.
            exceloddsarray(i) = minustick(exceloddsarray(i))
            exceloddsarray(i) = Math.Round(CDbl(exceloddsarray(i)), 2)
        Next
        For i = 0 To UBound(globalodds) : globalodds(i) = Math.Round(minustick(globalodds(i)), 2) : Next
        reload()
    End Sub

    Private Sub resultscomvalue_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles resultscomvalue.MouseUp
        ' Only MouseUp is handled, so the value is read and saved once when the mouse is released,
        ' not for every value passed while dragging.
        com = resultscomvalue.Value
        My.Settings.comlevel = com

        My.Settings.Save()
    End Sub


    Private Sub resultscomonoff_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resultscomonoff.ValueChanged
        ' The switch value is copied into comswitch and saved straight away, so it holds after a
        ' restart.
        If resultscomonoff.Value = True Then
            comswitch = True
        Else
            comswitch = False
        End If
        My.Settings.comonoff = comswitch
        My.Settings.Save()
    End Sub


    Private Sub resultsdecimal_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles resultsdecimal.MouseUp
        decimalplacevalue = resultsdecimal.Value
        My.Settings.decimalplace = decimalplacevalue
        My.Settings.Save()
    End Sub

    Private Sub betdata_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles betdata.ValueChanged
        If betdata.Value = True Then
            betupdate = True
        Else
            betupdate = False
        End If

        My.Settings.betlastbet = betupdate
        My.Settings.Save()
    End Sub

    Private Sub stakebox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stakebox.ValueChanged
        fixstake = stakebox.Value
        My.Settings.setstake = (fixstake)
        My.Settings.Save()
    End Sub

    Private Sub bwdbox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bwdbox.ValueChanged
        bwdswitch = bwdbox.Value
        My.Settings.bwdon = bwdswitch
        My.Settings.Save()
    End Sub

    Private Sub minbox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minbox.MouseUp
        ' One control sets both the back and the lay minimum stake, so the two always get the same
        ' value from here. maxbox below does the same for the maximums.
        minstake = Me.minbox.Value
        My.Settings.minstakes = minstake
        layminstake = Me.minbox.Value
        My.Settings.layminstakes = layminstake
        My.Settings.Save()
    End Sub

    Private Sub maxbox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles maxbox.MouseUp
        maxstake = Me.maxbox.Value

        My.Settings.maxstakes = maxstake

        laymaxstake = Me.maxbox.Value

        My.Settings.laymaxstakes = laymaxstake
        My.Settings.Save()
    End Sub
    Private Sub minmaxbox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minmaxbox.ValueChanged
        ' useminmax follows the switch, and the new value is saved on every change.
        useminmax = minmaxbox.Value
        My.Settings.useminmaxs = useminmax
        My.Settings.Save()
    End Sub


    Private Sub ButtonItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem77.Click
        If dutchmode = True Then
            MessageBox.Show("Dutch Mode is currently switch on. Turn dutch mode off and reload data before adjusting odds")
            Exit Sub
        End If
        If excelwinarray Is Nothing Then
            MessageBox.Show("No data to change odds for !")
            Exit Sub
        End If
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take " _
                            & "place until at least 1 bet is complete ")
            Exit Sub
        End If
        Dim i As Integer
        ReDim tempodds(UBound(exceloddsarray))
        exceloddsarray.CopyTo(tempodds, 0)
        For i = 0 To UBound(exceloddsarray)
            ' The odds are converted with converttobf, then rounded again to two places.
            exceloddsarray(i) = converttobf(exceloddsarray(i))
            exceloddsarray(i) = Math.Round(CDbl(exceloddsarray(i)), 2)
        Next
        For i = 0 To UBound(globalodds) : globalodds(i) = Math.Round(converttobf(globalodds(i)), 2) : Next
        reload()
    End Sub

    ''' <summary>
    ''' Maps odds through a quadratic a*s^2 + b*s + c whose coefficients depend on which band the
    ''' input falls in, with bands ending at 2.0, 3.0, 20.0 and 30.0. For example, 2.5 falls in the
    ''' second band: 0.110942121*6.25 + 0.527350857*2.5 + 0.643678995 = 2.6554, returned as 2.66.
    ''' </summary>
    Public Function converttobf(ByVal s As Double) As Double
        ' The input is rounded before its band is chosen, so 2.004 counts as 2.0 and uses the
        ' first band.
        s = Math.Round(s, 2)
        '----------- FIND CONVERSION EXPRESSION -------
        Dim a As Double = Nothing, b As Double = Nothing, c As Double = Nothing
        If s <= 2.0 Then
            a = -0.125472747 : b = 1.507973167 : c = -0.355312639
        ElseIf s <= 3.0 Then
            a = 0.110942121 : b = 0.527350857 : c = 0.643678995
        ElseIf s <= 20.0 Then
            a = 0.021898487 : b = 0.965738949 : c = 0.148764899
        ElseIf s <= 30.0 Then
            a = 0.105314961 : b = -3.51355643 : c = 57.15094488
        Else
            a = 0.017101337 : b = +1.260912371 : c = -8.39162094
        End If
        s = (a * (s * s)) + (b * s) + c
        s = Math.Round(s, 2)
        '----------------------------------------------
        Return s
    End Function

    Private Sub ButtonItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem79.Click
        If dutchmode = True Then
            MessageBox.Show("Dutch Mode is currently switch on. Turn dutch mode off and reload data before adjusting odds")
            Exit Sub
        End If
        If excelwinarray Is Nothing Then
            MessageBox.Show("No data to change odds for !")
            Exit Sub
        End If
        If excelwinarray(0) = winlosestring.unfin Then
            MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take " _
                            & "place until at least 1 bet is complete ")
            Exit Sub
        End If
        Dim i As Integer
        ReDim tempodds(UBound(exceloddsarray))
        exceloddsarray.CopyTo(tempodds, 0)
        For i = 0 To UBound(exceloddsarray)
            exceloddsarray(i) = converttosp(exceloddsarray(i))
            exceloddsarray(i) = Math.Round(CDbl(exceloddsarray(i)), 2)
        Next
        For i = 0 To UBound(globalodds) : globalodds(i) = Math.Round(converttosp(globalodds(i)), 2) : Next
        reload()
    End Sub

    ''' <summary>
    ''' This inverts converttobf by solving a*x^2 + b*x + (c - s) = 0 for x with the same
    ''' coefficients. Its band limits are on the converted scale. They match converttobf at 2.0,
    ''' 3.0, 20.0 and 30.0 (2.16, 3.22, 28.22 and 46.53).
    ''' </summary>
    Public Function converttosp(ByVal s As Double) As Double
        ' The input is rounded before its band is chosen, as in converttobf.
        s = Math.Round(s, 2)
        '----------- FIND CONVERSION EXPRESSION -------
        Dim a As Double = Nothing, b As Double = Nothing, c As Double = Nothing
        If s <= 2.16 Then
            a = -0.125472747 : b = 1.507973167 : c = -0.355312639
        ElseIf s <= 3.22 Then
            a = 0.110942121 : b = 0.527350857 : c = 0.643678995
        ElseIf s <= 28.22 Then
            a = 0.021898487 : b = 0.965738949 : c = 0.148764899
        ElseIf s <= 46.53 Then
            a = 0.105314961 : b = -3.51355643 : c = 57.15094488
        Else
            a = 0.017101337 : b = +1.260912371 : c = -8.39162094
        End If
        c = c - s
        ' Takes the + root of the quadratic formula. With 2.66, the second band gives c =
        ' 0.643678995 - 2.66, a discriminant near 1.1729 and x close to 2.504, so callers round it
        ' to 2.50. This undoes the 2.5 example in converttobf. If the discriminant is negative,
        ' the rounded input is returned unchanged. The result is not rounded here.
        If ((b ^ 2) - (4 * a * c)) >= 0 Then s = (-b + Math.Sqrt((b * b) - (4 * a * c))) / (2 * a)
        '----------------------------------------------
        Return s
    End Function

    ''' <summary>
    ''' Opens a chosen .xls workbook in Excel through COM, reads the names from the "Raw Data"
    ''' sheet, cleans them and appends them to betfair.finalselectlist, then rebuilds the selections
    ''' table. Every exit path after Excel starts closes the workbook without saving, quits Excel
    ''' and releases the COM objects.
    ''' </summary>
    Private Sub ButtonItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem80.Click
        Dim excelFilePath As String = Nothing

        Dim bf As New ArrayList

        Dim openfile As New OpenFileDialog

        Try

            With openfile

                .AddExtension = True

                .Multiselect = False
                .Filter = "Excel files (*.xls)|*.xls"

                Dim r As DialogResult = .ShowDialog

                If r = Windows.Forms.DialogResult.OK Then

                    ' These are the dialog's option flags, which default to True, not checks made
                    ' on the chosen file.
                    If .CheckFileExists And .CheckPathExists Then

                        Dim oExcel As Object

                        Dim oBooks As Object

                        Dim oSheets As Object

                        Try

                            excelFilePath = openfile.FileName

                            ' Late binding through CreateObject needs Excel installed. An error
                            ' here or in opening the workbook exits before any sheet is read.
                            oExcel = CreateObject("Excel.Application")

                            oBooks = oExcel.Workbooks.Open(.FileName)

                        Catch ex As Exception

                            MsgBox("Problem:  Could not open spreadsheet " & excelFilePath)

                            MsgBox(ex.ToString)

                            Exit Sub

                        End Try

                        Try

                            ' A workbook without a sheet named "Raw Data" is closed and Excel quit
                            ' before leaving.
                            oSheets = oBooks.Worksheets("Raw Data")

                        Catch ex As Exception

                            MsgBox("Problem:  Could not find the sheet 'Raw Data' inside " & excelFilePath)

                            oBooks.Close(False)
                            NAR(oBooks)
                            oExcel.Quit()
                            NAR(oExcel)

                            Exit Sub

                        End Try


                        Try
                            Dim count As Integer = 0

                            Dim row As Integer = 3

                            Dim end_of_column As Boolean = False

                            ' Counts the filled cells of column 11, starting at row 3 and stopping
                            ' at the first empty cell.
                            Do Until end_of_column

                                If oSheets.Cells(row, 11).value IsNot Nothing Then

                                    row = row + 1

                                    count = count + 1

                                Else

                                    end_of_column = True

                                End If

                            Loop

                            Dim thecount As Integer = 0

                            ' The names in column 4 begin right after that block. For example, if
                            ' column 11 is filled in rows 3 to 7, then count is 5, the names start
                            ' at row 8, and they run down to the first empty cell in column 4.
                            Dim rownumber As Integer = count + 3

                            Dim end_of_col2 As Boolean = False

                            Do Until end_of_col2

                                If oSheets.Cells(rownumber, 4).value IsNot Nothing Then

                                    rownumber = rownumber + 1

                                    thecount = thecount + 1


                                Else

                                    end_of_col2 = True

                                End If

                            Loop
                            Dim p As Integer = 0
                            Dim currentrow As Integer = count + 3
                            Dim maxrow As Integer = currentrow + thecount - 1

                            For i = currentrow To maxrow Step 1
                                Dim cellVal As String = Nothing

                                ' Each name goes through betfair.removecountry and is then set to
                                ' proper case before it is collected.
                                cellVal = oSheets.Cells(i, 4).Value.ToString

                                cellVal = betfair.removecountry(cellVal)

                                cellVal = StrConv(cellVal, VbStrConv.ProperCase)

                                bf.Add(cellVal)

                                p = p + 1

                            Next

                            ' Releases the sheet first, then closes the workbook without saving,
                            ' then quits Excel, each followed by its COM release.
                            NAR(oSheets)

                            oBooks.Close(False)

                            NAR(oBooks)

                            oExcel.Quit()

                            NAR(oExcel)

                        Catch
                            ' A failure while reading discards every name read so far and exits
                            ' after the same cleanup.
                            MessageBox.Show("An error occured whilst getting the data")
                            NAR(oSheets)
                            oBooks.Close(False)
                            NAR(oBooks)
                            oExcel.Quit()
                            NAR(oExcel)
                            Exit Sub
                        End Try

                        Dim t As Integer
                        Dim v As Integer
                        Try
                            ' t is the new upper bound and v is the first free slot. For example,
                            ' an existing list of 4 plus 3 new names gives t = 6 and v = 4, so
                            ' slots 4 to 6 are filled.
                            If betfair.finalselectlist Is Nothing Then
                                t = bf.Count - 1
                                v = 0
                            Else
                                t = betfair.finalselectlist.Length + bf.Count - 1
                                v = betfair.finalselectlist.Length
                            End If
                        Catch
                            t = 0
                            v = 0
                        End Try
                        Dim increase As Integer = 0
                        ' ReDim Preserve keeps the existing names and also creates the array when
                        ' it is Nothing. With no existing list and no names, t = -1 gives an empty
                        ' array.
                        ReDim Preserve betfair.finalselectlist(t)
                        For s = v To t Step 1
                            Try
                                betfair.finalselectlist(s) = bf(increase)
                                increase = increase + 1
                            Catch
                                Exit For
                            End Try
                        Next

                        ' The label shows the total length of the list, including names that were
                        ' already there.
                        totalentries.Text = betfair.finalselectlist.Length

                        betfair.setselectionstable()

                    End If

                End If

            End With

        Catch

            MessageBox.Show("Unable to open file. Check file exist")

        End Try

    End Sub

    ''' <summary>
    ''' Releases a COM object by calling ReleaseComObject until its reference count reaches zero, so
    ''' Excel is not kept alive by leftover references. Any exception from the release is swallowed.
    ''' </summary>
    Private Sub NAR(ByVal o As Object)

        Try

            While (System.Runtime.InteropServices.Marshal.ReleaseComObject(o) > 0)

            End While

        Catch

        Finally

            o = Nothing

        End Try
    End Sub

End Class
