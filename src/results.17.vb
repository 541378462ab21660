' Event handlers for the results form. Most of them act on three parallel global arrays,
' globalhorse, globalodds and globalwinlose, which line up by index. The reverse, double and
' shuffle handlers first call savedata, then change those arrays, then build a fresh three-column
' DataTable and bind it to Ninput and BindingNavigator1 through a new BindingSource. Other
' handlers store display choices in My.Settings and repaint through setscreencolours. The rest
' reset the grid from the excel arrays, switch plan level and paste clipboard CSV into Input2.
Imports DevComponents.DotNetBar
Imports System.Runtime.InteropServices

Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reverses the row order of the current data. Each handler's first step is savedata. If it
    ''' throws, the message is shown and the arrays are never touched.
    ''' </summary>
    Private Sub ButtonItem66_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem66.Click
        Try
            savedata()
        Catch
            MessageBox.Show("No data to reverse or data in incorrect format")
            Exit Sub
        End Try

        Try

            ' Guards against an empty session, where savedata returned normally but no array was
            ' ever allocated.
            If globalhorse Is Nothing Then
                MessageBox.Show("No data to work with !")
                Exit Sub
            End If

            ' All three arrays are reversed in the same way, so index i still refers to one
            ' record. This holds only while the arrays have equal length; a longer array would be
            ' misaligned after reversing.
            Array.Reverse(globalhorse)
            Array.Reverse(globalodds)
            Array.Reverse(globalwinlose)

            'bind information back to grid
            Dim expertbindingSource1 As New BindingSource
            ' The column names hlabel, "odds" and "WinLose" match those used by the other
            ' rebinding handlers, so the grid shows the same columns whichever handler built the
            ' table.
            Dim expertTable As New DataTable

            expertTable.Columns.Add(hlabel, GetType(System.String))
            expertTable.Columns.Add("odds", GetType(Single))
            expertTable.Columns.Add("WinLose", GetType(System.String))

            ' Runs from 0 to the last index of globalhorse. globalodds and globalwinlose must be
            ' at least that long, or indexing throws and falls into the generic error message.
            For i = 0 To UBound(globalhorse)
                Dim row As DataRow = expertTable.NewRow()
                expertTable.Rows.Add(row)
                Dim horse = globalhorse(i)
                row(hlabel) = horse
                Dim odds = globalodds(i)
                row("odds") = odds
                Dim winlose = globalwinlose(i)
                row("WinLose") = winlose

            Next

            ' The navigator and the grid share one BindingSource, so navigator position and grid
            ' row stay in step. Assigning Ninput.DataSource also triggers
            ' Ninput_DataSourceChanged.
            expertbindingSource1.DataSource = expertTable.DefaultView
            BindingNavigator1.BindingSource = expertbindingSource1
            Ninput.DataSource = expertbindingSource1

            masterl.Visible = False
            RichTextBox2.Visible = True


            MessageBox.Show("Sequence Reversed. Remember to Update Results Grid to View Updated Results")
        Catch
            MessageBox.Show("An error has occured. Contact Support")

        End Try
    End Sub

    ''' <summary>
    ''' Appends a copy of the whole sequence to itself, within a limit of 40,000 rows.
    ''' </summary>
    Private Sub ButtonItem67_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem67.Click

        '26th March 2013
        'significant improvement in efficiency.

        Try
            savedata()
        Catch
            MessageBox.Show("No data to reverse or data in incorrect format")
            Exit Sub
        End Try


        Try
            If globalhorse Is Nothing Then
                MessageBox.Show("No data to work with !")
                Exit Sub
            End If

            ' An empty array gives upperbound -1 and doublecount -1. VB allocates that as an empty
            ' array, so the copy loops do nothing.
            Dim upperbound As Integer = globalhorse.Length - 1

            ' With 40,000 or more rows, the handler stops before any array is changed.
            If upperbound >= 39999 Then

                MessageBox.Show("To make sure there are no memory failures maximum data size is set at 40,000 rows. You have already reached the maximum allowed. No changes will be made.")
                Exit Sub
            End If

            ' The last index of the doubled array. For example, 10 rows give upperbound 9 and
            ' doublecount 19, which is 20 slots.
            Dim doublecount As Integer = upperbound * 2 + 1

            ' doublecount is always odd, so it never equals 40000 exactly. For example, 25,000
            ' rows give 49,999, which is capped to 39,999 (40,000 slots). The second half then
            ' holds only the first 15,000 original rows.
            If doublecount > 40000 Then
                MessageBox.Show("To make sure there are no memory failures maximum data size is set at 40,000 rows. Your data will be cut at 40,000 rows.")
                doublecount = 39999
            End If

            Dim globalhorse_new(doublecount) As String
            Dim globalodds_new(doublecount) As Single
            Dim globalwinlose_new(doublecount) As String

            For i As Integer = 0 To upperbound
                globalhorse_new(i) = globalhorse(i)
                globalodds_new(i) = globalodds(i)
                globalwinlose_new(i) = globalwinlose(i)
            Next i

            ' Slot i takes the original element at i minus the original row count. This makes the
            ' second half restart from element 0.
            For i = upperbound + 1 To doublecount
                globalhorse_new(i) = globalhorse(i - (upperbound + 1))
                globalodds_new(i) = globalodds(i - (upperbound + 1))
                globalwinlose_new(i) = globalwinlose(i - (upperbound + 1))
            Next

            ' ReDim without Preserve discards the old contents. That is why the data is staged in
            ' the _new arrays and copied back afterwards.
            ReDim globalhorse(doublecount)
            ReDim globalodds(doublecount)
            ReDim globalwinlose(doublecount)


            For g = 0 To doublecount
                globalhorse(g) = globalhorse_new(g)
                globalodds(g) = globalodds_new(g)
                globalwinlose(g) = globalwinlose_new(g)
            Next

            ' Drops the staging arrays so that only one doubled copy stays referenced.
            globalhorse_new = Nothing
            globalodds_new = Nothing
            globalwinlose_new = Nothing

            'bind information back to grid
            Dim expertbindingSource1 As New BindingSource
            Dim expertTable As New DataTable

            expertTable.Columns.Add(hlabel, GetType(System.String))
            expertTable.Columns.Add("odds", GetType(Single))
            expertTable.Columns.Add("WinLose", GetType(System.String))


            For i = 0 To UBound(globalhorse)
                Dim row As DataRow = expertTable.NewRow()
                expertTable.Rows.Add(row)
                Dim horse = globalhorse(i)
                row(hlabel) = horse
                Dim odds = globalodds(i)
                row("odds") = odds
                Dim winlose = globalwinlose(i)
                row("WinLose") = winlose

            Next

            expertbindingSource1.DataSource = expertTable.DefaultView
            BindingNavigator1.BindingSource = expertbindingSource1
            Ninput.DataSource = expertbindingSource1

            masterl.Visible = False
            RichTextBox2.Visible = True

            MessageBox.Show("Sequence Doubled. Remember to Update Results Grid to View Updated Results")
        Catch
            MessageBox.Show("An error has occured. Contact Support")

        End Try

    End Sub

    ''' <summary>
    ''' Same save, guard and rebind sequence as the other handlers, with a shuffle in the middle.
    ''' </summary>
    Private Sub ButtonItem68_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem68.Click
        Try
            savedata()
        Catch
            MessageBox.Show("No data to reverse or data in incorrect format")
            Exit Sub
        End Try
        Try
            If globalhorse Is Nothing Then
                MessageBox.Show("No data to work with !")
                Exit Sub
            End If

            ' The three arrays go to shuffle together, so they can be permuted as one set. The 7
            ' is passed through unchanged.
            shuffle(globalhorse, globalodds, globalwinlose, 7)

            'bind information back to grid
            Dim expertbindingSource1 As New BindingSource
            Dim expertTable As New DataTable

            expertTable.Columns.Add(hlabel, GetType(System.String))
            expertTable.Columns.Add("odds", GetType(Single))
            expertTable.Columns.Add("WinLose", GetType(System.String))


            For i = 0 To UBound(globalhorse)
                Dim row As DataRow = expertTable.NewRow()
                expertTable.Rows.Add(row)
                Dim horse = globalhorse(i)
                row(hlabel) = horse
                Dim odds = globalodds(i)
                row("odds") = odds
                Dim winlose = globalwinlose(i)
                row("WinLose") = winlose

            Next

            expertbindingSource1.DataSource = expertTable.DefaultView
            BindingNavigator1.BindingSource = expertbindingSource1
            Ninput.DataSource = expertbindingSource1

            masterl.Visible = False
            RichTextBox2.Visible = True


            MessageBox.Show("Sequence Shuffled. Remember to Update Results Grid to View Updated Results")

        Catch
            MessageBox.Show("An error has occured. Contact Support")
        End Try

    End Sub


    ''' <summary>
    ''' Replaces whatever is bound to Ninput after a Yes/No confirmation. Any other answer leaves
    ''' the grid untouched.
    ''' </summary>
    Private Sub ButtonItem69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem69.Click
        Dim care As String = "This will reset the Master Table to contain only the data in the Results Grid. Do you wish to continue ?"
        Dim cate As String = "Reset Master Table Data ?"

        Dim style = MessageBoxButtons.YesNo


        Dim caus As DialogResult

        caus = MessageBox.Show(care, cate, style)


        If caus = Windows.Forms.DialogResult.Yes Then

            Dim Table1 As New DataTable

            ' The column is created with RENTELIO.hlabel but rows are written with hlabel, so both
            ' must name the same column.
            Table1.Columns.Add(RENTELIO.hlabel, GetType(System.String))
            Table1.Columns.Add("odds", GetType(Single))
            Table1.Columns.Add("WinLose", GetType(System.String))
            Dim dutchormon As Integer
            'determine if dutch or quick.. 1 = quick, 2 = dutch

            If Module1.exceloddsarray Is Nothing Then

                dutchormon = 2
            Else
                dutchormon = 1
            End If

            ' In the quick branch, the table is filled row by row from the excel arrays, which
            ' line up by index.
            If dutchormon = 1 Then

                ' Bounded by excelhorsearray. exceloddsarray and excelwinarray must be at least as
                ' long. There is no Try here, so an exception is not caught.
                For i = 0 To UBound(excelhorsearray)
                    Dim row As DataRow = Table1.NewRow()
                    Table1.Rows.Add(row)
                    Dim horse = excelhorsearray(i)
                    row(hlabel) = horse
                    Dim odds = exceloddsarray(i)
                    row("odds") = odds
                    Dim winlose = excelwinarray(i)
                    row("WinLose") = winlose


                Next

                Dim BindingSource2 As New BindingSource
                BindingSource2.DataSource = Table1.DefaultView
                BindingNavigator1.BindingSource = BindingSource2
                Ninput.DataSource = BindingSource2


                masterl.Visible = False
                RichTextBox2.Visible = True

            End If

            ' In the dutch branch, the table keeps only its columns, so the grid is bound empty
            ' and masterl is shown instead.
            If dutchormon = 2 Then


                Dim BindingSource22 As New BindingSource
                BindingSource22.DataSource = Table1.DefaultView
                BindingNavigator1.BindingSource = BindingSource22
                Ninput.DataSource = BindingSource22


                masterl.Visible = True



            End If

            ' Runs after both branches, so RichTextBox2 ends up hidden even though the quick
            ' branch had just made it visible.
            RichTextBox2.Visible = False


        Else


        End If

    End Sub

    ''' <summary>
    ''' Opens the percent dialog only when dutch mode is off and the excel win/lose data has been
    ''' loaded.
    ''' </summary>
    Private Sub ButtonItem70_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem70.Click

        If dutchmode = False Then


            If excelwinarray Is Nothing Then
                MessageBox.Show("No data to change odds for !")
                Exit Sub
            Else
                ' Only element 0 is compared with winlosestring.unfin. Later unfinished entries do
                ' not block the dialog.
                If excelwinarray(0) = winlosestring.unfin Then
                    MessageBox.Show("Your first bet appears to contain an 'Awaits Result' String. Analysis can not take place until at least 1 bet is complete ")

                Else
                    percent.ShowDialog()
                End If

            End If

        Else
            MessageBox.Show("Dutch Mode is currently switch on. Turn dutch mode off and reload data before adjusting odds")

        End If


    End Sub

    Private Sub ButtonItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem35.Click
        ' Each alternate-row button stores its own style number (0, 1, 2, 3, 4 or 5) in
        ' Module1.alternaterows, saves it to My.Settings at once, then repaints through
        ' setscreencolours.
        Module1.alternaterows = 0
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub ButtonItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem38.Click
        Module1.alternaterows = 1
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub SwitchButtonItem1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwitchButtonItem1.ValueChanged
        ' While firststart is True the change is ignored. A value set during startup therefore
        ' neither rewrites the setting nor repaints.
        If firststart = True Then Exit Sub

        If SwitchButtonItem1.Value = False Then
            gridlines = False
        Else
            gridlines = True
        End If

        My.Settings.gridlines = gridlines
        My.Settings.Save()

        Call setscreencolours()

    End Sub

    Private Sub ButtonItem71_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem71.Click
        Module1.alternaterows = 2
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub ButtonItem73_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Module1.alternaterows = 3
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub ButtonItem74_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem74.Click
        Module1.alternaterows = 4
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub ButtonItem75_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem75.Click
        Module1.alternaterows = 5
        My.Settings.alternaterows = alternaterows
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub ColorPickerDropDown1_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerDropDown1.SelectedColorChanged
        ' The picked colour is kept in backgroundcolour, saved to settings immediately, then
        ' applied by the shared repaint routine.
        backgroundcolour = ColorPickerDropDown1.SelectedColor
        My.Settings.backgroundcolour = backgroundcolour
        My.Settings.Save()

        Call setscreencolours()
    End Sub

    Private Sub Ninput_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ninput.CellClick
        ' Any cell click in Ninput hides masterl.
        masterl.Visible = False
    End Sub

    Private Sub Ninput_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ninput.DataSourceChanged
        ' Once the current cell has been on the empty last line, Mono's grid keeps a flag that no
        ' new binding clears, and while it is set the last row of every table bound after it is
        ' taken for the empty last line (shown blank, skipped by Update Results). Clear the flag
        ' (it exists only in Mono's library) and have the grid make its empty last line again.
        Dim newrowediting As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' When the field is not found, the handler returns early, so the AllowUserToAddRows toggle
        ' below runs only where the field exists.
        If newrowediting Is Nothing Then Exit Sub
        newrowediting.SetValue(Ninput, False)
        ' Switching the property off and back on makes the grid drop and rebuild its empty last
        ' line against the newly bound table.
        Ninput.AllowUserToAddRows = False
        Ninput.AllowUserToAddRows = True
    End Sub

    Private Sub Ninput_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Ninput.CellFormatting
        ' Only the current cell gets the LightSteelBlue selection colour. Other selected cells
        ' fall back to the default, so the current cell stands out within a multi-cell selection.
        ' With no current cell, styles are left unchanged.
        If (Ninput.CurrentCell IsNot Nothing) Then
            If (e.RowIndex = Ninput.CurrentCell.RowIndex And e.ColumnIndex = Ninput.CurrentCell.ColumnIndex) Then
                e.CellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
            Else
                e.CellStyle.SelectionBackColor = Ninput.DefaultCellStyle.SelectionBackColor
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog. This message appears for any
    ''' column's conversion error, not only odds.
    ''' </summary>
    Private Sub Ninput_DataError1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Ninput.DataError
        MessageBox.Show("Error entering the data. Please make sure the data is in the correct format. Odds Column MUST contain a decimal number")
    End Sub

    Private Sub results_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim expandwidth As Integer

        ' When the panel is collapsed its width is left alone. When expanded, it tracks
        ' NewPanel6's width on every resize.
        If ExpandablePanel1.Expanded = False Then Exit Sub

        If ExpandablePanel1.Expanded = True Then
            expandwidth = NewPanel6.Width
            ExpandablePanel1.Width = expandwidth
        End If
    End Sub

    Private Sub DataGrid2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid2.SelectionChanged

        ' Clears any selection as soon as one appears. ClearSelection raises SelectionChanged
        ' again, but the count is then 0, so it does not recurse further.
        If DataGrid2.SelectedCells.Count > 0 Then
            DataGrid2.ClearSelection()
        End If

    End Sub


    Private Sub ButtonItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem39.Click
        chooseplans.ShowDialog()
    End Sub

    ''' <summary>
    ''' Binds an empty table with the standard three columns. The global arrays are left as they
    ''' were.
    ''' </summary>
    Private Sub ButtonItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem41.Click
        'clear meta data grid
        Dim expertbindingSource1 As New BindingSource
        Dim expertTable As New DataTable

        expertTable.Columns.Add(hlabel, GetType(System.String))
        expertTable.Columns.Add("odds", GetType(Single))
        expertTable.Columns.Add("WinLose", GetType(System.String))


        expertbindingSource1.DataSource = expertTable.DefaultView
        BindingNavigator1.BindingSource = expertbindingSource1
        Ninput.DataSource = expertbindingSource1

    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click
        changefilters.ShowDialog()
    End Sub

    Private Sub LabelX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX3.Click
        changefilters.ShowDialog()
    End Sub

    Private Sub DeleteSelectionToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectionToolStripMenuItem.Click
        ' A SelectedIndex of -1 means nothing is selected, so nothing is removed.
        Dim index As Integer = quick.SelectedIndex

        If index = -1 Then
        Else
            quick.Items.RemoveAt(index)

            Try

                Dim Indexchk As Integer = quick.Items.Count

                ' If the removed item was last, the previous item is selected. Otherwise the same
                ' index now points at the item that followed. For example, with 5 items, deleting
                ' index 4 selects 3, and deleting index 2 selects the item that was at 3. Removing
                ' the only item gives -1.
                If index = Indexchk Then index = index - 1 'last one deleted


                quick.SelectedIndex = index

            Catch
                ' If setting the index throws, selection falls back to the first item.
                quick.SelectedIndex = 0
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Sets tsmlevel to 2, checks the drive serials, runs createexcel1 and createexcel6, stores the
    ''' professional serial in settings, then calls createexcel2.
    ''' </summary>
    Private Sub ButtonItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem34.Click
        'Professional Plan
        tsmlevel = 2

        'confirm serial id exists. If not display error.

        'serial id
        Dim serialid As Integer = 0

        ' SerialD is read only when reading drive C throws. On a normal run it keeps whatever
        ' value it held before.
        Try
            SerialC = VolumeSerialNumber("C:\")
        Catch
            SerialD = VolumeSerialNumber("D:\")
        End Try

        If SerialC = "0000-0000" Then
            serialid = serialid + 1
        End If
        If SerialD = "0000-0000" Then
            serialid = serialid + 1
        End If

        ' The message appears only when both serials match the fixed string. Execution then
        ' continues to the steps below either way.
        If serialid = 2 Then
            MessageBox.Show("Unable To Create User ID. Please contact us at admin@helpdesk.example")
        End If

        createexcel1() 'try this function to check if needed.. seems to resolve startup issues.
        createexcel6()

        ' The settings are assigned here without calling My.Settings.Save.
        My.Settings.serialid = testserialidpro
        My.Settings.email = "admin@helpdesk2.example"

        createexcel2()


    End Sub

    ''' <summary>
    ''' Same sequence as the professional plan, but with tsmlevel 1, createexcel5 and the advanced
    ''' test serial.
    ''' </summary>
    Private Sub ButtonItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem36.Click

        'Advanced Plan

        tsmlevel = 1

        'confirm serial id exists. If not display error.
        Dim serialid As Integer = 0

        Try
            SerialC = VolumeSerialNumber("C:\")
        Catch
            SerialD = VolumeSerialNumber("D:\")
        End Try

        If SerialC = "0000-0000" Then
            serialid = serialid + 1
        End If
        If SerialD = "0000-0000" Then
            serialid = serialid + 1
        End If

        If serialid = 2 Then
            MessageBox.Show("Unable To Create User ID. Please contact us at admin@helpdesk.example")
        End If

        createexcel1() 'try this function to check if needed.. seems to resolve startup issues.
        createexcel5()

        My.Settings.serialid = testserialidadvanced
        My.Settings.email = "admin@helpdesk2.example"

        createexcel2()

    End Sub


    ''' <summary>
    ''' Clears the stored serial, sets a literal e-mail value, then rebuilds through createexcel2.
    ''' tsmlevel is not changed here.
    ''' </summary>
    Private Sub ButtonItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem37.Click

        'Basic Plan
        My.Settings.serialid = Nothing
        My.Settings.email = "None"

        createexcel2()


    End Sub

    ''' <summary>
    ''' Pastes clipboard CSV into Input2 as a new untyped DataTable, then updates the row-count
    ''' label.
    ''' </summary>
    Private Sub ButtonItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem43.Click
        Try
            ' Retrieve clipboard data.
            ' A DataObject holds the data; it is used to retrieve the data in a particular format.
            Dim ido As IDataObject = Clipboard.GetDataObject()

            ' Check if there is data in the clipboard and in proper format.
            If Not ido Is Nothing Then

                Dim s As String

                ' CommaSeparatedValue text format contains fields separated by commas and
                ' records separated by CR characters.

                If (ido.GetDataPresent(DataFormats.CommaSeparatedValue)) Then

                    ' Retrieve clipboard data and put it to StreamReader object.
                    Using str As New System.IO.StreamReader(CType(ido.GetData(DataFormats.CommaSeparatedValue), System.IO.Stream))

                    ' If copy/paste editing, then convert separator to a CHR character, if decimal char,
                    ' long integer is expected, so, no alt+0 character input is allowed. For other cases
                    ' use common char value.

                    Dim sep As Char

                    ' In copy/paste edit mode the separator comes from settings. With sepno 4,
                    ' sepglobal is treated as a character code through Chr; otherwise it is
                    ' converted to a Char directly. Outside that mode a comma is used.
                    If copypasteedit = True Then

                        If sepno = 4 Then
                            sep = Chr(sepglobal)
                        Else
                            sep = sepglobal
                        End If

                    Else

                        sep = ","

                    End If

                    ' Load data to DataTable object.
                    Dim dt As New DataTable

                    ' Peek returns -1 at end of stream, and 0 when the next character is NUL.
                    ' Reading stops at either.
                    Do While (str.Peek > 0)

                        Dim i As Integer = 0

                        s = str.ReadLine()

                        ' Double quotes are removed while splitting, so a separator inside a quoted
                        ' field stays part of that field.
                        Dim arr() As String = SplitQuoted(s, sep)

                        ' The first line fixes the column count, with the default names Column1,
                        ' Column2 and so on. A header line is therefore kept as an ordinary data
                        ' row. For example, "a,b,c" creates three columns.
                        If dt.Columns.Count <= 0 Then
                            For i = 0 To arr.GetUpperBound(0)
                                dt.Columns.Add()
                            Next
                            i = 0
                        End If

                        ' Create DataRow instance.
                        Dim row As DataRow = dt.NewRow

                        ' A later line with fewer fields leaves the remaining cells empty. A line
                        ' with more fields throws on row(i), which is caught below and shown as
                        ' the exception message.
                        For i = 0 To arr.GetUpperBound(0)
                            row(i) = arr.GetValue(i)
                        Next

                        i = 0

                        dt.Rows.Add(row)
                        row = Nothing

                    Loop

                    str.Close()

                    ' Bind DataTable object with DataView of the DataGrid control.
                    Input2.DataSource = dt.DefaultView
                    End Using
                Else

                    ' A clipboard without CSV data ends the paste here, leaving Input2 and the
                    ' labels unchanged.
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

            ' Any failure, including a clipboard object that cannot be cast to a Stream, shows the
            ' raw exception text and skips the visibility and count updates.
            MsgBox(ex.Message)
            Exit Sub

        End Try

        ' These run only after a successful paste.
        masterl.Visible = False
        RichTextBox2.Visible = False


        ' One less than Input2's row count. When the grid shows its empty last line, this equals
        ' the number of pasted lines, including any header line.
        Dim last As Integer = Input2.Rows.Count - 1
        secondarybetcount2.Text = last

    End Sub

End Class
