' Handles the button that rebuilds three parallel output arrays (excelhorsearray, exceloddsarray,
' excelwinarray) from the global horse, odds and win/lose arrays. Control runs in a fixed order:
' settings are saved, the Ninput grid is checked for three columns, blank rows are removed and
' odds are checked as numbers, the data is saved, and then one path is chosen by whether odds
' exist, whether dutchmode is on, and what combofilter1 and combofilter2 show. When either filter
' is set, the globals are copied into local arrays and narrowed by the first filter and then the
' second, each in a count-then-fill pass. Output is capped at ten rows when demomode is False, and
' reload runs at the end of every path that gets past the checks.
Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each early Exit Sub leaves the excel arrays as they were, because they are only reassigned
    ''' after savedata. saveappsettings runs before any check, so it happens even when the column or
    ''' numeric check rejects the grid.
    ''' </summary>
    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        saveappsettings()
        ' The six local arrays start as Nothing. The filter path uses temphorse, tempodds and
        ' tempwinlose as the working set and the three tempfilt arrays as the result buffer of one
        ' filter pass, all kept aligned by index.
        Dim tempodds() As Single
        Dim tempwinlose() As String
        Dim temphorse() As String
        Dim demomode As Boolean = False
        Dim tempfiltodds() As Single
        Dim tempfiltwinlose() As String
        Dim tempfilthorse() As String
        ' demomode depends only on the Register control: disabled gives True, enabled gives False.
        ' Below, demomode False is the case that caps output at ten rows and turns dutch mode off,
        ' so changing this test changes both behaviours.
        If Register.Enabled = False Then demomode = True Else demomode = False
        ' Any column count other than exactly three stops here, before the row checks and
        ' savedata, because the loop below reads cells 0, 1 and 2 of every row and takes the odds
        ' from column 1.
        If Ninput.ColumnCount <> 3 Then MessageBox.Show("There must be 3 columns of data. Cannot update results grid until 3 columns of data are displayed.") : Exit Sub


        'To check that all cells are filled in the Ninput grid

        If Ninput.Rows.Count > 1 Then
            ' i counts the rows checked so far and gives the 1-based row number in the error
            ' message. A grid with one row or none skips the whole loop, so that single row is
            ' neither checked nor deleted.
            Dim i As Integer = 0
            For Each r As DataGridViewRow In Ninput.Rows.Cast(Of DataGridViewRow).ToList() ' a copy: a blank row is removed inside the loop
                Dim list1 As String = Nothing
                Dim list2 As String = Nothing
                Dim list3 As String = Nothing
                ' Each cell is read in its own Try. A Nothing value counts as empty, and so does
                ' any value whose conversion to String throws, such as DBNull from a bound table,
                ' because the Catch sets it to empty.
                Try
                    list1 = r.Cells.Item(0).Value
                    ' Trim(" ") removes only space characters, so a cell holding tabs or other
                    ' whitespace is not treated as blank.
                    If list1 Is Nothing Then
                        list1 = ""
                    Else
                        'Trailing and leading spaces trimmed prior to check
                        list1 = list1.Trim(" ")
                    End If

                Catch
                    ' A failure to read or convert the cell can only make the row more likely to
                    ' be treated as blank, never less.
                    list1 = ""
                End Try
                ' Column 1 is read the same way. It is the odds column, which the numeric check
                ' further down reads again straight from the cell rather than from list2.
                Try
                    list2 = r.Cells.Item(1).Value
                    If list2 Is Nothing Then
                        list2 = ""
                    Else
                        'Trailing and leading spaces trimmed prior to check
                        list2 = list2.Trim(" ")
                    End If
                    list2 = list2.Trim(" ")

                Catch
                    list2 = ""
                End Try
                ' Column 2 is read the same way; in this loop only its emptiness matters.
                Try
                    list3 = r.Cells.Item(2).Value
                    If list3 Is Nothing Then
                        list3 = ""
                    Else
                        'Trailing and leading spaces trimmed prior to check
                        list3 = list3.Trim(" ")
                    End If
                    list3 = list3.Trim(" ")

                Catch
                    list3 = ""
                End Try
                ' A row counts as blank only when all three trimmed values are empty. A row with
                ' any single cell filled is kept and goes on to the odds check. Example: spaces in
                ' column 0 and nothing in columns 1 and 2 is blank, but a 3 in column 1 alone
                ' keeps the row.
                If list1 = "" And list2 = "" And list3 = "" Then
                    ' The grid's new-row placeholder is left alone because there is no bound row
                    ' behind it. Every other blank row is deleted through its DataRowView, and the
                    ' CType succeeds only when the grid is bound to a data table or view.
                    If Ninput.Rows(r.Index).IsNewRow = True Then
                    Else
                        CType(r.DataBoundItem, DataRowView).Delete() ' from the bound table: Mono's Rows.RemoveAt drops the grid row only
                    End If
                End If

                ' The odds check runs for every row in the copied list, including a row that was
                ' just deleted, and it reads column 1 directly.
                Dim tempodds1 As String
                Try
                    tempodds1 = r.Cells.Item(1).Value
                    ' Multiplying by 1 forces a conversion of the cell text to a number. Text such
                    ' as 2.5 passes, while text such as abc throws and reaches the Catch. The
                    ' product is stored only as a string and nothing after this check reads it.
                    tempodds1 = CStr(tempodds1 * 1)

                Catch
                    ' i + 1 turns the zero-based count into a row number for the user. Exit Sub
                    ' skips savedata and everything after it, so the user must edit the value and
                    ' click again.
                    MessageBox.Show("Odds Data in row " & i + 1 & " is not a numerical number. Please edit this before Updating Results Grid !")
                    Exit Sub
                End Try
                ' i advances for every row in the copied list, deleted or not, so the numbering
                ' follows the grid as it stood before the loop.
                i = i + 1
            Next

        End If


        ' savedata is reached only when every checked row passed the numeric test. The global
        ' arrays read below are used as they stand after this call.
        savedata()

        ' globalodds, not globalhorse, decides this first branch. With no odds the three output
        ' arrays are cleared and the view reloaded, and neither dutch mode nor the filters are
        ' considered.
        If globalodds Is Nothing Then
            excelhorsearray = Nothing
            exceloddsarray = Nothing
            excelwinarray = Nothing
            reload()
        Else

            ' The dutch path needs dutchmode, SuperTabControl2 on its first or second tab (index 0
            ' or 1) and demomode True. It runs calcdutch, then sets both filter combos back to
            ' index 0 and filternumber to 0 before reload. The excel arrays are not touched on
            ' this path.
            If dutchmode = True And SuperTabControl2.SelectedTabIndex <= 1 And demomode = True Then
                calcdutch()
                combofilter1.SelectedIndex = 0
                combofilter2.SelectedIndex = 0
                filternumber = 0
                reload()
            Else
                ' When dutchmode is on but demomode is False, dutch mode is switched off, the
                ' dutch control is unticked if ticked, and a message is shown. Control then falls
                ' through to the output path below in the same click.
                If dutchmode = True And demomode = False Then
                    dutchmode = False
                    If dutch.Value = True Then dutch.Value = False
                    MessageBox.Show("Dutch Mode is currently only available to Registered Users")
                End If
                ' The filter blocks below skip index 0, so index 0 applies no filter. Only when
                ' both combos show index 0 are the globals copied across unchanged; if either is
                ' non-zero, the filter path in the Else runs.
                If combofilter1.SelectedIndex = 0 And combofilter2.SelectedIndex = 0 Then
                    ' globalhorse can be Nothing here even though globalodds was set. In that case
                    ' the outputs are cleared, and reload still runs after this If.
                    If globalhorse Is Nothing Then
                        MessageBox.Show("No data to Save to The Staking Machine")
                        excelhorsearray = Nothing
                        exceloddsarray = Nothing
                        excelwinarray = Nothing
                    ElseIf demomode = False Then
                        ' The UBound of globalhorse sizes all three copies, so globalodds and
                        ' globalwinlose must have at least as many elements or the copy throws.
                        ' With 15 horses UBound is 14, which is over 9, so size becomes 9. After
                        ' the modal trial dialog closes, indices 0 to 9, ten rows, are copied.
                        Dim size As Integer = UBound(globalhorse)
                        If size > 9 Then
                            size = 9
                            trial.ShowDialog()
                        End If
                        ' ReDim without Preserve replaces the old contents, so no rows from a
                        ' previous click remain in the output arrays.
                        ReDim excelhorsearray(size)
                        ReDim exceloddsarray(size)
                        ReDim excelwinarray(size)
                        Dim count As Integer = 0
                        ' Copying by the same index into all three arrays keeps them parallel:
                        ' entry k in each describes the same row.
                        For count = 0 To size
                            excelhorsearray(count) = globalhorse(count)
                            exceloddsarray(count) = globalodds(count)
                            excelwinarray(count) = globalwinlose(count)

                        Next
                    Else
                        ' With demomode True the full length is copied with no cap and no dialog.
                        Dim size As Integer = UBound(globalhorse)

                        ReDim excelhorsearray(size)
                        ReDim exceloddsarray(size)
                        ReDim excelwinarray(size)
                        Dim count As Integer = 0
                        For count = 0 To size
                            excelhorsearray(count) = globalhorse(count)
                            exceloddsarray(count) = globalodds(count)
                            excelwinarray(count) = globalwinlose(count)

                        Next
                    End If
                    ' reload runs for all three outcomes of the no-filter branch, including the
                    ' case where the arrays were cleared.
                    reload()
                Else

                    ' The filter path works only on local copies, so filtering never changes
                    ' globalhorse, globalodds or globalwinlose.
                    tempodds = Nothing
                    tempwinlose = Nothing
                    temphorse = Nothing
                    tempfiltodds = Nothing
                    tempfiltwinlose = Nothing
                    tempfilthorse = Nothing
                    ' With no globalhorse the temp arrays stay Nothing. Both filter blocks then
                    ' skip, which leads to the "No Data Matches Filter Criteria" message below.
                    If globalhorse Is Nothing Then

                        tempodds = Nothing
                        tempwinlose = Nothing
                        temphorse = Nothing
                    Else
                        ' As in the no-filter branch, globalhorse's upper bound sizes all three
                        ' copies, so the odds and win/lose globals must be at least as long.
                        Dim listtempcount As Integer = UBound(globalhorse)
                        ReDim tempodds(listtempcount)
                        ReDim tempwinlose(listtempcount)
                        ReDim temphorse(listtempcount)
                        Dim count As Integer = 0
                        For count = 0 To listtempcount
                            temphorse(count) = globalhorse(count)
                            tempodds(count) = globalodds(count)
                            tempwinlose(count) = globalwinlose(count)

                        Next
                    End If
                    ' The first filter works in two passes. This loop only counts matching entries
                    ' so the result buffers can be sized exactly, and the loop over count2 fills
                    ' them using the same tests. Indexes 1 to 4 test odds, 5 to 14 keep entries
                    ' whose horse text contains a filter string, and 15 and 16 keep entries whose
                    ' text does not contain one. Any index above 16 matches nothing.
                    If combofilter1.SelectedIndex <> 0 And Not temphorse Is Nothing Then
                        Dim listtempcount As Integer = 0
                        Dim count As Integer = 0
                        ' The loop is bounded by tempodds but also reads temphorse. Both were
                        ' sized from the same upper bound, so they have the same length.
                        For count = 0 To UBound(tempodds)

                            ' All these Ifs test the same SelectedIndex, so for any one selection
                            ' at most one test applies and each entry is counted no more than
                            ' once.
                            If combofilter1.SelectedIndex = 1 Then
                                If tempodds(count) <= filterno1 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 2 Then
                                ' Indexes 2 and 3 keep odds above the lower bound and at or below
                                ' the upper bound. Example with filterno2 = 2 and filterno3 = 4:
                                ' odds of 2 are left out, 3 and 4 are kept, and 4.5 is left out.
                                ' Index 1 has only an upper bound and includes it.
                                If tempodds(count) > filterno2 And tempodds(count) <= filterno3 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 3 Then
                                If tempodds(count) > filterno4 And tempodds(count) <= filterno5 Then listtempcount = listtempcount + 1
                            End If

                            ' Index 4 has no upper bound: every odds value above filterno6 is
                            ' kept.
                            If combofilter1.SelectedIndex = 4 Then
                                If tempodds(count) > filterno6 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 5 Then
                                Dim strfound5 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter5
                                ' InStr returns the 1-based position of secondstring inside
                                ' firststring, or 0 when it is absent, so any non-zero position
                                ' counts as a match. Example: the text Red Rum searched for Rum
                                ' gives 5 and is counted.
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound5 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 6 Then
                                Dim strfound6 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter6
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound6 = True : listtempcount = listtempcount + 1
                            End If

                            ' Index 7 reads stringfilter9, not stringfilter7. Indexes 7 to 14 map
                            ' to stringfilter9 through stringfilter16, while stringfilter7 and
                            ' stringfilter8 belong to the exclusion tests at indexes 15 and 16.
                            If combofilter1.SelectedIndex = 7 Then
                                Dim strfound9 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter9
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound9 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 8 Then
                                Dim strfound10 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter10
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound10 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 9 Then
                                Dim strfound11 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter11
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound11 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 10 Then
                                Dim strfound12 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter12
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound12 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 11 Then
                                Dim strfound13 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter13
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound13 = True : listtempcount = listtempcount + 1
                            End If


                            If combofilter1.SelectedIndex = 12 Then
                                Dim strfound14 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter14
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound14 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 13 Then
                                Dim strfound15 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter15
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound15 = True : listtempcount = listtempcount + 1
                            End If


                            If combofilter1.SelectedIndex = 14 Then
                                Dim strfound16 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter16
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound16 = True : listtempcount = listtempcount + 1
                            End If


                            If combofilter1.SelectedIndex = 15 Then
                                Dim strfound7 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter7
                                position = InStr(firststring, secondstring)
                                ' Indexes 15 and 16 invert the test: an entry counts when position
                                ' is 0, that is, when its text does not contain stringfilter7, or
                                ' stringfilter8 at index 16.
                                If position = 0 Then strfound7 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 16 Then
                                Dim strfound8 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter8
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound8 = True : listtempcount = listtempcount + 1
                            End If
                        Next
                        ' The match count becomes the upper bound for ReDim: 3 matches give ReDim
                        ' (2), which is three slots. Zero matches leave 0, which gives one slot
                        ' that the fill pass never writes, so it stays Nothing, and the check
                        ' after the fill treats the result as empty.
                        If listtempcount = 0 Then
                            listtempcount = 0
                        Else
                            listtempcount = listtempcount - 1
                        End If

                        ' The three result buffers share one upper bound, which keeps horse, odds
                        ' and win/lose aligned by index.
                        ReDim tempfilthorse(listtempcount)
                        ReDim tempfiltodds(listtempcount)
                        ReDim tempfiltwinlose(listtempcount)
                        ' listtempcount is reused as the write position. It starts at 0 and moves
                        ' on only after a match, so the matches are packed from index 0 in their
                        ' original order.
                        listtempcount = 0
                        Dim count2 As Integer = 0
                        ' This fill pass must use exactly the tests of the counting pass. If the
                        ' two differed, a match here beyond the counted size would write past the
                        ' buffer and throw.
                        For count2 = 0 To UBound(tempodds)
                            If combofilter1.SelectedIndex = 1 Then
                                If tempodds(count2) <= filterno1 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 2 Then
                                If tempodds(count2) > filterno2 And tempodds(count2) <= filterno3 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 3 Then
                                If tempodds(count2) > filterno4 And tempodds(count2) <= filterno5 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 4 Then
                                If tempodds(count2) > filterno6 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 5 Then
                                Dim strfound5 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter5
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound5 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 6 Then
                                Dim strfound6 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter6
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound6 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 7 Then
                                Dim strfound9 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter9
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound9 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 8 Then
                                Dim strfound10 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter10
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound10 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 9 Then
                                Dim strfound11 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter11
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound11 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 10 Then
                                Dim strfound12 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter12
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound12 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 11 Then
                                Dim strfound13 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter13
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound13 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 12 Then
                                Dim strfound14 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter14
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound14 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 13 Then
                                Dim strfound15 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter15
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound15 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If


                            If combofilter1.SelectedIndex = 14 Then
                                Dim strfound16 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter16
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound16 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If


                            If combofilter1.SelectedIndex = 15 Then
                                Dim strfound7 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter7
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound7 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter1.SelectedIndex = 16 Then
                                Dim strfound8 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter8
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound8 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If
                        Next
                        ' A Nothing first slot means no entry matched (see the sizing rule above).
                        ' All three temp arrays then become Nothing, so the second filter is
                        ' skipped and the message below is shown.
                        If tempfilthorse Is Nothing Or tempfilthorse(0) Is Nothing Then
                            tempodds = Nothing
                            tempwinlose = Nothing
                            temphorse = Nothing

                        Else
                            ' Copying the buffers back into temphorse, tempodds and tempwinlose
                            ' makes the second filter run on the first filter's output, so the two
                            ' filters combine as an AND. Example: of 20 entries, 8 pass filter 1
                            ' and 3 of those pass filter 2, which leaves 3.
                            listtempcount = UBound(tempfilthorse)
                            ReDim tempodds(listtempcount)
                            ReDim tempwinlose(listtempcount)
                            ReDim temphorse(listtempcount)
                            Dim count3 As Integer = 0
                            For count3 = 0 To listtempcount
                                temphorse(count3) = tempfilthorse(count3)
                                tempodds(count3) = tempfiltodds(count3)
                                tempwinlose(count3) = tempfiltwinlose(count3)

                            Next
                        End If

                    End If


                    ' The second filter repeats the first with combofilter2, using the same index
                    ' meanings, thresholds and filter strings. It works on what filter 1 left, or
                    ' on the full copy when combofilter1 is 0, and it is skipped when the data is
                    ' already empty.
                    If combofilter2.SelectedIndex <> 0 And Not temphorse Is Nothing Then
                        Dim listtempcount As Integer = 0
                        Dim count As Integer
                        ' This count loop is bounded by temphorse, while the fill loop below is
                        ' bounded by tempodds. Both were redimensioned together, so the bounds are
                        ' equal.
                        For count = 0 To UBound(temphorse)

                            If combofilter2.SelectedIndex = 1 Then
                                If tempodds(count) <= filterno1 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 2 Then
                                If tempodds(count) > filterno2 And tempodds(count) <= filterno3 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 3 Then
                                If tempodds(count) > filterno4 And tempodds(count) <= filterno5 Then listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 4 Then
                                If tempodds(count) > filterno6 Then listtempcount = listtempcount + 1
                            End If

                            ' The string tests read temphorse, the already narrowed list, not
                            ' globalhorse.
                            If combofilter2.SelectedIndex = 5 Then
                                Dim strfound5 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter5
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound5 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 6 Then
                                Dim strfound6 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter6
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound6 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 7 Then
                                Dim strfound9 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter9
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound9 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 8 Then
                                Dim strfound10 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter10
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound10 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 9 Then
                                Dim strfound11 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter11
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound11 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 10 Then
                                Dim strfound12 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter12
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound12 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 11 Then
                                Dim strfound13 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter13
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound13 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 12 Then
                                Dim strfound14 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter14
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound14 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 13 Then
                                Dim strfound15 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter15
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound15 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 14 Then
                                Dim strfound16 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter16
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound16 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 15 Then
                                Dim strfound7 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter7
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound7 = True : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 16 Then
                                Dim strfound8 As Boolean = True
                                firststring = temphorse(count)
                                secondstring = stringfilter8
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound8 = True : listtempcount = listtempcount + 1
                            End If
                        Next
                        ' The sizing rule is the same as in the first filter: N matches give upper
                        ' bound N - 1, and zero matches give one slot left Nothing.
                        If listtempcount = 0 Then
                            listtempcount = 0
                        Else
                            listtempcount = listtempcount - 1
                        End If


                        ReDim tempfilthorse(listtempcount)
                        ReDim tempfiltodds(listtempcount)
                        ReDim tempfiltwinlose(listtempcount)
                        listtempcount = 0
                        Dim count2 As Integer = 0
                        ' The refill uses combofilter2's tests and packs the matches from index 0
                        ' with listtempcount as the write position.
                        For count2 = 0 To UBound(tempodds)
                            If combofilter2.SelectedIndex = 1 Then
                                If tempodds(count2) <= filterno1 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 2 Then
                                If tempodds(count2) > filterno2 And tempodds(count2) <= filterno3 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 3 Then
                                If tempodds(count2) > filterno4 And tempodds(count2) <= filterno5 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 4 Then
                                If tempodds(count2) > filterno6 Then tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 5 Then
                                Dim strfound5 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter5
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound5 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 6 Then
                                Dim strfound6 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter6
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound6 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 7 Then
                                Dim strfound9 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter9
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound9 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 8 Then
                                Dim strfound10 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter10
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound10 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 9 Then
                                Dim strfound11 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter11
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound11 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 10 Then
                                Dim strfound12 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter12
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound12 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 11 Then
                                Dim strfound13 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter13
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound13 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 12 Then
                                Dim strfound14 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter14
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound14 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 13 Then
                                Dim strfound15 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter15
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound15 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 14 Then
                                Dim strfound16 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter16
                                position = InStr(firststring, secondstring)
                                If position <> 0 Then strfound16 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 15 Then
                                Dim strfound7 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter7
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound7 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If

                            If combofilter2.SelectedIndex = 16 Then
                                Dim strfound8 As Boolean = True
                                firststring = temphorse(count2)
                                secondstring = stringfilter8
                                position = InStr(firststring, secondstring)
                                If position = 0 Then strfound8 = True : tempfilthorse(listtempcount) = temphorse(count2) : tempfiltodds(listtempcount) = tempodds(count2) : tempfiltwinlose(listtempcount) = tempwinlose(count2) : listtempcount = listtempcount + 1
                            End If
                        Next
                        ' After this check tempfilthorse holds the second filter's result, and the
                        ' demomode True branch below reads its size from that buffer.
                        If tempfilthorse Is Nothing Or tempfilthorse(0) Is Nothing Then
                            tempodds = Nothing
                            tempwinlose = Nothing
                            temphorse = Nothing

                        Else
                            listtempcount = UBound(tempfilthorse)
                            ReDim tempodds(listtempcount)
                            ReDim tempwinlose(listtempcount)
                            ReDim temphorse(listtempcount)
                            Dim count3 As Integer = 0
                            For count3 = 0 To listtempcount
                                temphorse(count3) = tempfilthorse(count3)
                                tempodds(count3) = tempfiltodds(count3)
                                tempwinlose(count3) = tempfiltwinlose(count3)
                            Next
                        End If
                    End If

                    ' temphorse is Nothing in three cases: no globalhorse, no match in filter 1,
                    ' or no match in filter 2. Each clears the outputs, and anal3, reload and
                    ' appsettings still run afterwards.
                    If temphorse Is Nothing Then
                        MessageBox.Show("No Data Matches Filter Criteria")
                        excelhorsearray = Nothing
                        exceloddsarray = Nothing
                        excelwinarray = Nothing
                    Else
                        ' With demomode False the output is capped at ten entries, indices 0 to 9.
                        ' Here a message box is shown, where the no-filter branch shows the trial
                        ' dialog. Example: 12 filtered entries give UBound 11, and indices 0 to 9
                        ' are copied.
                        If demomode = False Then
                            Dim size As Integer = UBound(temphorse)
                            If size > 9 Then
                                size = 9
                                MessageBox.Show("Unregistered version. Only first ten rows will be copied over. Unlock RENTELIO to allow full functionality.")
                            End If

                            ' Each ReDim replaces the old output, and the loop copies entry k of
                            ' all three temp arrays into slot k, so the output stays parallel.
                            ReDim excelhorsearray(size)
                            ReDim exceloddsarray(size)
                            ReDim excelwinarray(size)
                            Dim count As Integer = 0
                            For count = 0 To size
                                excelhorsearray(count) = temphorse(count)
                                exceloddsarray(count) = tempodds(count)
                                excelwinarray(count) = tempwinlose(count)

                            Next
                        Else
                            ' size comes from tempfilthorse, the buffer of the last filter that
                            ' ran. temphorse was just copied from that buffer, so both have the
                            ' same upper bound and every filtered entry is copied.
                            Dim size As Integer = UBound(tempfilthorse)

                            ReDim excelhorsearray(size)
                            ReDim exceloddsarray(size)
                            ReDim excelwinarray(size)
                            Dim count As Integer = 0
                            For count = 0 To size
                                excelhorsearray(count) = temphorse(count)
                                exceloddsarray(count) = tempodds(count)
                                excelwinarray(count) = tempwinlose(count)

                            Next
                        End If

                    End If
                    ' anal3, reload and appsettings run only on this filter path, after the excel
                    ' arrays have been set. The no-filter path calls reload alone, and the dutch
                    ' path calls calcdutch before its reload.
                    anal3()
                    reload()
                    appsettings()
                End If
            End If
        End If
    End Sub

End Class
