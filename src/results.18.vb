' Handles button and menu clicks on the results form: copying the secondary grid Input2 into the
' master grid Ninput, either appended or as a replacement; clearing Input2; opening dialogs;
' running reset-and-reload pairs; and pasting clipboard data into the selections list. Each grid
' copy reads three named cells per row into parallel string arrays and leaves out the grid's final
' row. It then builds a new DataTable with hlabel, odds and WinLose columns and binds it to both
' Ninput and BindingNavigator1 through a fresh BindingSource. Pasted selections build up in the
' shared array betfair.finalselectlist, which grows with each paste until ButtonItem9 sets it to
' Nothing. Errors are reported through customdia.
Imports DevComponents.DotNetBar

Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Merges the secondary grid (Input2) under the rows already in the master grid (Ninput) and
    ''' rebinds Ninput to a new table. If Ninput holds one row or fewer, Input2 replaces it instead.
    ''' A failure of the merge leaves Ninput as it was and shows the error dialog.
    ''' </summary>
    Private Sub ButtonItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem72.Click
        Try
            Dim i As Integer
            ' More than one row means Ninput holds something besides its final row. Arrays with
            ' upper bound Rows.Count - 2 hold Rows.Count - 1 entries, so the final grid row is
            ' never read.
            If Ninput.Rows.Count > 1 Then
                Dim perm(Ninput.Rows.Count - 2) As String
                Dim arr2(Ninput.Rows.Count - 2) As String
                Dim arr3(Ninput.Rows.Count - 2) As String
                Dim r As DataGridViewRow
                Dim rr As DataGridViewRow
                Dim rrr As DataGridViewRow

                i = 0
                ' Each pass stops once the array is full, which is what drops the final row. The
                ' three passes fill parallel arrays, so index i refers to the same grid row in
                ' perm, arr2 and arr3.
                For Each r In Me.Ninput.Rows
                    perm(i) = CStr(r.Cells(hlabel).Value)
                    i += 1
                    If i > UBound(perm) Then Exit For
                Next
                i = 0
                For Each rr In Me.Ninput.Rows
                    arr2(i) = CStr(rr.Cells("odds").Value)
                    i += 1
                    If i > UBound(perm) Then Exit For
                Next
                i = 0
                For Each rrr In Me.Ninput.Rows
                    arr3(i) = CStr(rrr.Cells("WinLose").Value)
                    i += 1
                    If i > UBound(perm) Then Exit For
                Next
                ' If Input2 has one row or fewer, Ninput is not rebound here, yet control still
                ' reaches the success message after the outer Try.
                If Input2.Rows.Count > 1 Then

                    Dim actualcount3 As Integer
                    ' Upper bound is Rows.Count - 2, which leaves out Input2's final row in the
                    ' same way as for Ninput.
                    actualcount3 = Input2.Rows.Count - 2

                    Dim perm3(actualcount3) As String
                    Dim arr4(actualcount3) As String
                    Dim arr5(actualcount3) As String

                    i = 0
                    For Each r In Me.Input2.Rows
                        perm3(i) = CStr(r.Cells("column1").Value)
                        i += 1
                        If i > UBound(perm3) Then Exit For
                    Next
                    i = 0
                    For Each rr In Me.Input2.Rows
                        arr4(i) = CStr(rr.Cells("column2").Value)
                        i += 1
                        If i > UBound(perm3) Then Exit For
                    Next
                    i = 0
                    For Each rrr In Me.Input2.Rows
                        arr5(i) = CStr(rrr.Cells("column3").Value)
                        i += 1
                        If i > UBound(perm3) Then Exit For
                    Next

                    Dim i2 As Integer
                    i2 = 0
                    Dim totalno As Integer
                    Dim no As Integer
                    no = UBound(perm)
                    Dim finalperm1(no) As String
                    Dim finalarr4(no) As String
                    Dim finalarr5(no) As String

                    ' Copies the master rows into the front of the result arrays, whose upper
                    ' bound is no (the master upper bound).
                    For i2 = 0 To UBound(perm)
                        finalperm1(i2) = perm(i2)
                        finalarr4(i2) = arr2(i2)
                        finalarr5(i2) = arr3(i2)
                    Next
                    Dim no3 As Integer
                    no3 = UBound(perm3)
                    ' Combined upper bound. With Ninput at 4 rows (no = 2) and Input2 at 3 rows
                    ' (no3 = 1), totalno = 4, giving five result rows: three from Ninput and two
                    ' from Input2.
                    totalno = no + no3 + 1
                    ReDim Preserve finalperm1(totalno)
                    ReDim Preserve finalarr4(totalno)
                    ReDim Preserve finalarr5(totalno)

                    For i2 = 0 To UBound(perm3)
                        ' Secondary rows start right after the master rows at offset no + 1. In
                        ' the example above they land at indices 3 and 4.
                        finalperm1(i2 + no + 1) = perm3(i2)
                        finalarr4(i2 + no + 1) = arr4(i2)
                        finalarr5(i2 + no + 1) = arr5(i2)
                    Next

                    Dim t2 As DataTable = New DataTable()

                    t2.Columns.Add(hlabel, GetType(System.String))
                    ' odds is Single, so assigning a non-numeric string below throws. Control then
                    ' drops to the outer Catch before Ninput is rebound, so the master grid is kept.
                    t2.Columns.Add("odds", GetType(System.Single))
                    t2.Columns.Add("WinLose", GetType(System.String))

                    Dim dr2 As DataRow
                    '''''''''''''''''''''Fill Dr

                    For i3 = 0 To UBound(finalperm1)
                        ' The row is added to the table before its cells are set, so each
                        ' assignment below goes straight into the table.
                        dr2 = t2.NewRow()
                        t2.Rows.Add(dr2)
                        Dim t, n As Object
                        t = finalperm1(i3)
                        dr2(hlabel) = t
                        n = finalarr4(i3)
                        dr2("odds") = n
                        Dim n2 As Object
                        n2 = finalarr5(i3)
                        dr2("WinLose") = n2
                    Next
                    ' A new BindingSource is shared by the navigator and the grid, so navigation
                    ' follows the newly built table rather than the old binding.
                    Dim BSbs2 As New BindingSource
                    BSbs2.DataSource = t2.DefaultView
                    Me.BindingNavigator1.BindingSource = BSbs2
                    Me.Ninput.DataSource = BSbs2
                End If
            Else

                ' Replace path, used when Ninput has at most its final row. A failure here rebinds
                ' Ninput to an empty three-column table, unlike the merge path, which leaves
                ' Ninput untouched.
                Try

                    If Input2.Rows.Count > 1 Then

                        Dim actualcount3 As Integer
                        ' Upper bound is Rows.Count - 1, so these arrays hold every Input2 row,
                        ' the final one included. The loops below do not stop early.
                        actualcount3 = Input2.Rows.Count - 1

                        Dim perm3(actualcount3) As String
                        Dim arr4(actualcount3) As String
                        Dim arr5(actualcount3) As String

                        Dim r As DataGridViewRow

                        i = 0
                        For Each r In Input2.Rows
                            perm3(i) = CStr(r.Cells("column1").Value)
                            i += 1
                        Next
                        i = 0
                        For Each r In Input2.Rows
                            arr4(i) = CStr(r.Cells("column2").Value)
                            i += 1
                        Next
                        i = 0
                        For Each r In Input2.Rows
                            arr5(i) = CStr(r.Cells("column3").Value)
                            i += 1
                        Next
                        Dim t2 As DataTable = New DataTable()

                        t2.Columns.Add(hlabel, GetType(System.String))
                        t2.Columns.Add("odds", GetType(System.Single))
                        t2.Columns.Add("WinLose", GetType(System.String))

                        ' The fill loop runs only to UBound(arr4) - 1, so the last collected row
                        ' is dropped. With Input2 at 3 rows, the arrays span indices 0 to 2 and
                        ' only rows 0 and 1 are copied.
                        Dim dr2 As DataRow
                        '''''''''''''''''''''Fill Dr

                        For i3 = 0 To UBound(arr4) - 1
                            dr2 = t2.NewRow()
                            t2.Rows.Add(dr2)
                            Dim t As Object
                            t = perm3(i3)
                            dr2(hlabel) = t
                            Dim n As Object
                            n = arr4(i3)
                            dr2("odds") = n
                            Dim n2 As Object
                            n2 = arr5(i3)
                            dr2("WinLose") = n2
                        Next
                        Dim BSbs2 As New BindingSource
                        BSbs2.DataSource = t2.DefaultView
                        Me.BindingNavigator1.BindingSource = BSbs2
                        Me.Ninput.DataSource = BSbs2
                    End If
                Catch
                    ' Binds an empty table with the expected columns so that Ninput keeps the
                    ' master layout even after a failed copy, then reports the failure and leaves
                    ' without the success steps.
                    Dim t2 As DataTable = New DataTable()
                    t2.Columns.Add(hlabel, GetType(System.String))
                    t2.Columns.Add("odds", GetType(System.Single))
                    t2.Columns.Add("WinLose", GetType(System.String))

                    Dim BSbs2 As New BindingSource
                    BSbs2.DataSource = t2.DefaultView
                    Me.BindingNavigator1.BindingSource = BSbs2
                    Me.Ninput.DataSource = BSbs2

                    customdia.desc.Text = "Unable to copy over secondary data grid into primary data grid.Is the data in the staking machine format ? Note - There must be at least 2 rows to copy over."
                    customdia.ShowDialog()
                    Exit Sub
                End Try

                ' Hides these two controls on the replace path. The outer path below hides them
                ' again before the success message.
                Me.masterl.Visible = False
                Me.RichTextBox2.Visible = False
            End If

        Catch

            ' Reached when the merge path throws, for example on an odds value that cannot become
            ' a Single. Ninput keeps its earlier binding.
            customdia.desc.Text = "Unable to copy over secondary data grid into primary data grid.Is the data in the staking machine format ? Note - There must be at least 2 rows to copy over."
            customdia.ShowDialog()
            Exit Sub
        End Try

        Me.masterl.Visible = False
        Me.RichTextBox2.Visible = False
        ' Shown after any run that did not throw, then the form switches to the first tab.
        customdia.desc.Text = "Data appears to have been copied to the Master Table correctly. RENTELIO will now switch to the Master Table. Don't forget to Update the Results."
        customdia.ShowDialog()
        Me.SuperTabControl1.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Replaces Ninput with Input2 whatever Ninput currently holds. It follows the same
    ''' read-then-fill steps as the replace path of ButtonItem72_Click, including dropping Input2's
    ''' last row.
    ''' </summary>
    Private Sub ButtonItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem73.Click
        Try
            ' With one row or fewer nothing is rebound, but the success message below is still
            ' shown.
            If Input2.Rows.Count > 1 Then
                Dim actualcount3 As Integer
                Dim r As DataGridViewRow
                Dim i As Integer

                actualcount3 = Input2.Rows.Count - 1

                Dim perm3(actualcount3) As String
                Dim arr4(actualcount3) As String
                Dim arr5(actualcount3) As String

                i = 0
                For Each r In Input2.Rows
                    perm3(i) = CStr(r.Cells("column1").Value)
                    i += 1
                Next
                i = 0
                For Each r In Input2.Rows
                    arr4(i) = CStr(r.Cells("column2").Value)
                    i += 1
                Next
                i = 0
                For Each r In Input2.Rows
                    arr5(i) = CStr(r.Cells("column3").Value)
                    i += 1
                Next
                Dim t2 As DataTable = New DataTable()

                t2.Columns.Add(hlabel, GetType(System.String))
                t2.Columns.Add("odds", GetType(System.Single))
                t2.Columns.Add("WinLose", GetType(System.String))

                Dim dr2 As DataRow
                '''''''''''''''''''''Fill Dr

                For i3 = 0 To UBound(arr4) - 1
                    dr2 = t2.NewRow()
                    t2.Rows.Add(dr2)
                    Dim t As Object
                    t = perm3(i3)
                    dr2(hlabel) = t

                    Dim n As Object
                    n = arr4(i3)
                    dr2("odds") = n
                    Dim n2 As Object
                    n2 = arr5(i3)
                    dr2("WinLose") = n2
                Next
                Dim BSbs2 As New BindingSource
                BSbs2.DataSource = t2.DefaultView
                Me.BindingNavigator1.BindingSource = BSbs2
                Me.Ninput.DataSource = BSbs2
            End If

        Catch
            ' On failure Ninput is reset to an empty table with the master columns before the
            ' error dialog, and the success steps are skipped.
            Dim t2 As DataTable = New DataTable()
            t2.Columns.Add(hlabel, GetType(System.String))
            t2.Columns.Add("odds", GetType(System.Single))
            t2.Columns.Add("WinLose", GetType(System.String))

            Dim BSbs2 As New BindingSource
            BSbs2.DataSource = t2.DefaultView
            Me.BindingNavigator1.BindingSource = BSbs2
            Me.Ninput.DataSource = BSbs2

            customdia.desc.Text = "Unable to copy over secondary data grid into primary data grid.Is the data in the staking machine format ? Note - There must be at least 2 rows to copy over."
            customdia.ShowDialog()
            Exit Sub
        End Try
        Me.masterl.Visible = False
        Me.RichTextBox2.Visible = False
        customdia.desc.Text = "Data appears to have been copied to the Master Table correctly. RENTELIO will now switch to the Master Table. Don't forget to Update the Results."
        customdia.ShowDialog()
        Me.SuperTabControl1.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Clears Input2 by binding it to an empty table with the master column names hlabel, odds and
    ''' WinLose, and resets the secondary count label to "Zero".
    ''' </summary>
    Private Sub ButtonItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem48.Click
        Dim t2 As DataTable = New DataTable()
        Dim i As Integer
        t2.Columns.Add(hlabel, GetType(System.String))
        t2.Columns.Add("odds", GetType(System.Single))
        t2.Columns.Add("WinLose", GetType(System.String))
        Me.Input2.DataSource = t2.DefaultView
        i = Input2.Rows.Count - 1
        Me.secondarybetcount2.Text = "Zero"
    End Sub

    Private Sub ButtonItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem42.Click
        basset.ShowDialog()
    End Sub

    Private Sub ButtonItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem49.Click
        autosettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each reset button runs its own reset routine first and then reload().
    ''' </summary>
    Private Sub ButtonItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem57.Click
        Resetallinitialvalues()
        reload()
    End Sub

    Private Sub ButtonItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem62.Click
        layResetallinitialvalues()
        reload()
    End Sub

    Private Sub ButtonItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem63.Click
        ewresetallinitialvalues()
        reload()
    End Sub

    ''' <summary>
    ''' Parses the clipboard's comma-separated data into a table shown in the selections grid. It
    ''' then appends that grid's first column to betfair.finalselectlist and rebinds selections to
    ''' the whole accumulated list, so earlier pastes stay visible.
    ''' </summary>
    Sub pastetoselections()
        Try
            Dim iData As IDataObject = Clipboard.GetDataObject()
            If Not iData Is Nothing Then
                If (iData.GetDataPresent(DataFormats.CommaSeparatedValue)) Then

                    ' The CSV clipboard format is read as a stream and parsed line by line.
                    Dim sr As New System.IO.StreamReader(CType(iData.GetData(DataFormats.CommaSeparatedValue), System.IO.Stream))
                    Dim selectedSeparator As Char
                    ' When copypasteedit is set, the separator comes from sepglobal; with sepno
                    ' equal to 4 it is first passed through Chr as a character code. Otherwise a
                    ' comma is used.
                    If copypasteedit = True Then

                        If sepno = 4 Then
                            selectedSeparator = Chr(sepglobal)

                        Else
                            selectedSeparator = sepglobal
                        End If

                    Else
                        selectedSeparator = ","

                    End If


                    Dim dt2 As DataTable = New DataTable()

                    Dim l2 As String
                    Dim a2 As Array, x As Integer
                    Dim dr2 As DataRow

                    ' Peek returns -1 at the end of the stream, which ends the loop.
                    Do While sr.Peek > 0
                        x = 0

                        l2 = sr.ReadLine()
                        ' All double quotes are removed before splitting, so a quoted field
                        ' containing the separator is split. With a comma, the line "A, B",2
                        ' becomes A, B,2 and yields three fields.
                        l2 = l2.Replace(ControlChars.Quote, String.Empty)

                        a2 = l2.Split(selectedSeparator)
                        ' Column count is fixed by the first line. A later line with fewer fields
                        ' leaves the remaining cells empty; one with more fields throws on the
                        ' extra index and ends in the Catch below.
                        If (dt2.Columns.Count <= 0) Then

                            For x = 0 To a2.GetUpperBound(0)

                                dt2.Columns.Add()

                            Next
                            x = 0
                        End If

                        dr2 = dt2.NewRow
                        For x = 0 To a2.GetUpperBound(0)

                            dr2.Item(x) = a2.GetValue(x)

                        Next
                        x = 0
                        dt2.Rows.Add(dr2)

                        dr2 = Nothing
                    Loop

                    sr.Close()
                    ' Temporary binding to the raw parsed table. The rows read back below come
                    ' from this grid.
                    selections.DataSource = dt2.DefaultView
                Else
                    customdia.desc.Text = "Clipboard data does not seem to be copied from Microsoft Excel or Microsoft Works!"
                    customdia.ShowDialog()
                    Exit Sub
                End If
            Else
                customdia.desc.Text = "Clipboard is empty !"
                customdia.ShowDialog()
                Exit Sub

            End If
        Catch ex As Exception
            ' Any parsing or clipboard error is shown and the method returns before
            ' betfair.finalselectlist is changed.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        If Me.selections.Rows.Count > 1 Then

            Dim actualcount As Integer
            Dim n As DataGridViewRow
            Dim nofinalentries, lengthofoldfinallist As Integer

            ' Upper bound for the new entries, leaving out the grid's final row. With 4 grid rows,
            ' 3 entries are added.
            actualcount = Me.selections.Rows.Count - 2

            If betfair.finalselectlist Is Nothing Then

                ' First paste. The list is sized to the new entries and filling starts at index 0.
                ReDim betfair.finalselectlist(actualcount)

                nofinalentries = 0
            Else
                lengthofoldfinallist = betfair.finalselectlist.Length
                ' Later pastes grow the list by Rows.Count - 1 entries and fill from the old
                ' length. With 5 stored entries and 4 grid rows, the new upper bound is 7 and
                ' indices 5 to 7 are filled.
                ReDim Preserve betfair.finalselectlist(actualcount + betfair.finalselectlist.Length)
                nofinalentries = lengthofoldfinallist
            End If


            For Each n In Me.selections.Rows
                Try
                    ' Only the first cell of each row is kept. A row whose value cannot be read is
                    ' stored as "No Data" so that the indices stay in step.
                    betfair.finalselectlist(nofinalentries) = CStr(n.Cells(0).Value)
                    nofinalentries = nofinalentries + 1
                    ' Stops once the array is full, which skips the grid's final row.
                    If nofinalentries > UBound(betfair.finalselectlist) Then Exit For
                Catch
                    betfair.finalselectlist(nofinalentries) = "No Data"
                    nofinalentries = nofinalentries + 1
                    If nofinalentries > UBound(betfair.finalselectlist) Then Exit For
                End Try
            Next


            ' Count of all accumulated entries, not just those from this paste.
            totalentries.Text = betfair.finalselectlist.Length


            If betfair.finalselectlist Is Nothing Then

                Dim s As DataTable

                s = New DataTable()

                s.Columns.Add("Selection Text", GetType(System.String))


                Me.selections.DataSource = s.DefaultView
            Else


                ' Rebuilds selections as a single "Selection Text" column holding every entry in
                ' the list, replacing the raw parsed table bound above.
                Dim s As DataTable = New DataTable()

                s.Columns.Add("Selection Text", GetType(System.String))
                Dim n2 As Integer
                n2 = 0
                Dim dr As DataRow

                For n2 = 0 To UBound(betfair.finalselectlist)
                    dr = s.NewRow
                    s.Rows.Add(dr)
                    dr("Selection Text") = betfair.finalselectlist(n2)
                Next
                Me.selections.DataSource = s.DefaultView

            End If

        End If
    End Sub

    Private Sub PasteDataFromExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteDataFromExcelToolStripMenuItem.Click
        pastetoselections()
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item share the same paste routine.
    ''' </summary>
    Private Sub ButtonItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem40.Click
        pastetoselections()
    End Sub

    Private Sub ButtonX6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        editprofiles.ShowDialog()

    End Sub

    ''' <summary>
    ''' Asks for confirmation before discarding the accumulated selections.
    ''' </summary>
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Dim message, caption As String
        Dim result As DialogResult

        message = "This will clear all the selections in the selection box. Do you wish to continue ?"
        caption = "Clear selections box ?"
        result = MessageBox.Show(message, caption, _
MessageBoxButtons.YesNo)

        If result = DialogResult.Yes Then
            ' Setting the list to Nothing makes the next paste start a fresh list from index 0.
            ' The shared table and the daily update flag are then reset through betfair.
            betfair.finalselectlist = Nothing
            totalentries.Text = "Zero"
            betfair.setselectionstable()
            betfair.hasupdatedtoday = False
        Else

        End If
    End Sub
End Class
