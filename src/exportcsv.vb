''' <summary>
''' Writes the tables behind the results form's DataGrid2 to a file the user picks, as
''' separator-delimited text, for bet lists and for staking-plan results. Each routine takes the
''' same path: it sets the SaveFileDialog1 filter, shows the dialog, takes a DataTable out of the
''' DataSet bound to DataGrid2, writes a header line and then one line per row, and can open the
''' written file afterwards. The separator, whether the bet header is written, and whether the file
''' is opened come from the shared values exportsepno, exportsepglobal, exportcsvheader and csvo,
''' which are set outside these routines. exportcsvplan and exportplantext choose a table from the
''' selected tab of SuperTabControl2 and the selected plan name, then call exportcsvplanb or
''' exporttxtplanb with a table name, or write the EW tables themselves. The CSV and text routines
''' differ only in the dialog filter and a message, so a change to the file layout has to be made in
''' each copy.
''' </summary>
Module exportcsv
    ''' <summary>
    ''' Saves only columns 1 to 3 of table 0 of the DataSet bound to DataGrid2, leaving out column
    ''' 0. The whole body sits inside one Try, so any failure ends in the single message at the
    ''' bottom of the method.
    ''' </summary>
    Public Sub exportcsvbets()
        Try
            ' The same dialog is shared by every export in this module, so the filter is set again
            ' on each call rather than left from the previous export.
            results.SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
            ' On Cancel only a message is shown, and control falls past the Else without creating
            ' or touching any file.
            If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                MessageBox.Show("Save Cancelled")
            Else
                ' An empty FileName after a non-Cancel result leads to the No File Saved message
                ' instead of an attempt to create a file.
                If results.SaveFileDialog1.FileName <> "" Then
                    Dim dRow As DataRow
                    ' StreamWriter creates the chosen file or overwrites an existing one. The
                    ' Using block disposes the writer even when a write throws, which releases the
                    ' file before the outer Catch shows its message.
                    Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                    '======================================================================
                    'Write Bets Headers
                    Dim dTable As DataTable = CType(results.DataGrid2.DataSource, DataSet).Tables(0)
                    ' i and j both run from 1 to 3, so table 0 needs at least four columns; a
                    ' smaller table makes the column or row indexer throw, and that error reaches
                    ' the outer Catch.
                    Dim i As Integer
                    Dim j As Integer
                    ' The separator as written between fields, for quoting the values that hold it.
                    Dim sep As String = If(exportsepno = 4, Microsoft.VisualBasic.Chr(exportsepglobal), exportsepglobal)
                    ' The bet header row is optional and is controlled by exportcsvheader; with it
                    ' off, the file begins directly with the first data line.
                    If exportcsvheader = True Then
                        For i = 1 To 3 'total headers from column headers
                            ' Write(Object) writes the DataColumn's ToString text, which for a
                            ' column without an expression is its ColumnName.
                            objWriter.Write(dTable.Columns(i))
                            If i < 3 Then ' Apply comma seperator
                                ' When exportsepno is 4, exportsepglobal is passed through Chr as
                                ' a character code; otherwise its value is written as it stands.
                                ' This same test comes before every separator written in this
                                ' module and matches how sep is built above.
                                If exportsepno = 4 Then
                                    objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                Else
                                    objWriter.Write(exportsepglobal)
                                End If
                            End If

                        Next i

                        ' Ending the header with NewLine puts the data on its own line. No
                        ' separator follows the third name, so the header and the data lines both
                        ' carry three fields.
                        objWriter.Write(objWriter.NewLine)
                    Else

                    End If
                    '======================================================================
                    'Write Bets data
                    For Each dRow In dTable.Rows  ' process one row
                        ' Uses the same column indexes 1 to 3 as the header, so each value lines
                        ' up under its heading. Example with a comma separator: the values 2.5,
                        ' DBNull and 10 come out as 2.5,,10.
                        For j = 1 To 3 'total headers from column headers
                            ' A DBNull cell writes nothing, but its separator still follows, so
                            ' every row keeps the same field count. Values go out through ToString,
                            ' quoted when they contain the separator so that they read back as one
                            ' field.
                            If Not Convert.IsDBNull(dRow(j)) Then
                                objWriter.Write(QuoteField(dRow(j).ToString, sep))
                            End If
                            ' No separator is written after the third field, so lines end without
                            ' a trailing separator.
                            If j < 3 Then
                                If exportsepno = 4 Then
                                    objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                Else
                                    objWriter.Write(exportsepglobal)
                                End If
                            End If

                        Next j
                        ' Each row ends with the writer's NewLine, which is Environment.NewLine
                        ' unless it is changed on the writer.
                        objWriter.Write(objWriter.NewLine)
                    Next
                    ' Close flushes the buffered text to the file before the success message
                    ' appears; disposing the already closed writer at End Using then has no
                    ' further effect.
                    objWriter.Close()
                    End Using
                    ' Reached only when every row has been written without an exception.
                    MessageBox.Show("Results Table Bet Data Saved Succesfully !")
                    ' With csvo set, the saved path itself is handed to Process.Start, so the file
                    ' is opened by whatever program the system associates with it. A failure here
                    ' shows its own message and leaves the file that was already written in place.
                    If csvo = True Then
                        Try
                            System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                            ' The results form is minimized only after Start returns without
                            ' throwing.
                            results.WindowState = FormWindowState.Minimized
                        Catch
                            MessageBox.Show("Unable To Open Saved File for Printing")
                        End Try

                    End If
                Else
                    MessageBox.Show("No File Saved!")
                End If
            End If

        Catch
            ' The Catch has no filter, so an error from the dialog, from the cast of DataSource to
            ' DataSet, from the column indexes or from the file write all give this same message.
            MessageBox.Show("Unable to Save File. This may be due to a file with the same name already being open elsewhere.")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps and produces the same output as exportcsvbets; only the dialog filter
    ''' is switched to TXT, so the fields are still joined by the export separator, and a layout
    ''' change in one routine needs the same change here.
    ''' </summary>
    Public Sub exporttextbets()
        Try
            results.SaveFileDialog1.Filter = "TEXT files (*.TXT)|*.TXT"
            If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                MessageBox.Show("Save Cancelled")
            Else
                If results.SaveFileDialog1.FileName <> "" Then
                    Dim dRow As DataRow
                    ' As in the CSV version, the file is created or overwritten here and released
                    ' by the Using block even when an error occurs.
                    Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                    '======================================================================
                    'Write Bets Headers
                    Dim dTable As DataTable = CType(results.DataGrid2.DataSource, DataSet).Tables(0)
                    Dim i As Integer
                    Dim j As Integer
                    ' The separator as written between fields, for quoting the values that hold it.
                    Dim sep As String = If(exportsepno = 4, Microsoft.VisualBasic.Chr(exportsepglobal), exportsepglobal)
                    ' The header switch is the same exportcsvheader value used by the CSV bet
                    ' export, so both exports follow one setting.
                    If exportcsvheader = True Then
                        For i = 1 To 3 'total headers from column headers
                            objWriter.Write(dTable.Columns(i))
                            If i < 3 Then ' Apply comma seperator
                                If exportsepno = 4 Then
                                    objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                Else
                                    objWriter.Write(exportsepglobal)
                                End If
                            End If

                        Next i

                        objWriter.Write(objWriter.NewLine)
                    Else

                    End If
                    '======================================================================
                    'Write Bets data
                    For Each dRow In dTable.Rows  ' process one row
                        ' The field handling matches the CSV bet loop exactly, including empty
                        ' DBNull fields and quoting through QuoteField with sep.
                        For j = 1 To 3 'total headers from column headers
                            If Not Convert.IsDBNull(dRow(j)) Then
                                objWriter.Write(QuoteField(dRow(j).ToString, sep))
                            End If
                            If j < 3 Then
                                If exportsepno = 4 Then
                                    objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                Else
                                    objWriter.Write(exportsepglobal)
                                End If
                            End If

                        Next j
                        ' Each line ends the same way as in the CSV export, with the writer's
                        ' NewLine after the third field.
                        objWriter.Write(objWriter.NewLine)
                    Next
                    objWriter.Close()
                    End Using
                    MessageBox.Show("Results Table Bet Data Saved Succesfully !")
                    ' Same optional open-and-minimize step as the CSV bet export, driven by the
                    ' same csvo value.
                    If csvo = True Then
                        Try
                            System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                            results.WindowState = FormWindowState.Minimized
                        Catch
                            MessageBox.Show("Unable To Open Saved File for Printing")
                        End Try

                    End If
                Else
                    MessageBox.Show("No File Saved!")
                End If
            End If

        Catch
            ' Any failure in the dialog, the table access or the write ends here, the same as in
            ' exportcsvbets.
            MessageBox.Show("Unable to Save File. This may be due to a file with the same name already being open elsewhere.")
        End Try
    End Sub

    ''' <summary>
    ''' Exports every column of the DataSet table whose name is title, so title must match a table
    ''' name in the DataSet bound to DataGrid2. The header line is written unconditionally and
    ''' carries the title text after the column names. There is no Try in this method, so an error
    ''' from the cast, the lookup or the write passes to the caller.
    ''' </summary>
    Public Sub exportcsvplanb(ByVal title As String)
        results.SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        ' Cancel leaves the method at once with Exit Sub, where the bet exports instead fall
        ' through their Else.
        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        End If
        ' An empty file name shows No File Saved and writes nothing.
        If results.SaveFileDialog1.FileName <> "" Then
            Dim dRow As DataRow
            Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
            '======================================================================
            'Write Headers
            Dim dTable As DataTable
            ' Tables(title) finds the table by name. If no table has that name it returns Nothing,
            ' and the next line then throws when Columns is read.
            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(title)

            ' Every column from index 0 is exported here, unlike the three columns of the bet
            ' exports. The same count drives both the header loop and the data loop, so header
            ' names and data fields line up.
            Dim totalcolumns As Integer = dTable.Columns.Count
            For i = 0 To totalcolumns - 1 'total headers from column headers
                objWriter.Write(dTable.Columns(i))
                If i < totalcolumns - 1 Then ' Apply comma seperator
                    If exportsepno = 4 Then
                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                    Else
                        objWriter.Write(exportsepglobal)
                    End If
                End If

            Next i
            ' After the last column name, two separators are written, then the title text, then a
            ' trailing separator, so the header line has three more fields than each data line.
            ' Example with a comma, columns A, B and C, and title Level: the header reads
            ' A,B,C,,Level Staking System Results, which splits into six fields against three on
            ' each data line.
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            ' title is the table name passed in by exportcsvplan, so the file shows that name, for
            ' example D'alembert where the selection string was Dalembert.
            objWriter.Write(title & " Staking System Results")
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            ' Ends the header line; the data lines follow directly with no blank line between.
            objWriter.Write(objWriter.NewLine)
            '======================================================================
            'Write data
            For Each dRow In dTable.Rows  ' process one row
                ' A DBNull cell leaves an empty field between separators, so every data line has
                ' totalcolumns fields. Values are written from ToString, which formats numbers in
                ' the current culture. Example with three columns and a comma: the values 1,
                ' DBNull and 7 give 1,,7.
                For j = 0 To totalcolumns - 1 'total headers from column headers
                    If Not Convert.IsDBNull(dRow(j)) Then
                        objWriter.Write(dRow(j).ToString)
                    End If
                    ' The test against totalcolumns - 1 keeps a separator off the end of each data
                    ' line, unlike the header, which ends with one.
                    If j < totalcolumns - 1 Then ' Apply comma seperator
                        If exportsepno = 4 Then
                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                        Else
                            objWriter.Write(exportsepglobal)
                        End If
                    End If

                Next j
                objWriter.Write(objWriter.NewLine)
            Next
            objWriter.Close()
            End Using
            ' This success message names no table; the text version puts the title into its
            ' message.
            MessageBox.Show("Results Table Saved Succesfully !")
            ' Same optional open-and-minimize step as the bet exports; a failure to open the file
            ' leaves the saved file in place.
            If csvo = True Then
                Try
                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                    results.WindowState = FormWindowState.Minimized
                Catch
                    MessageBox.Show("Unable To Open Saved File for Printing")
                End Try
            End If
        Else
            MessageBox.Show("No File Saved!")
        End If

    End Sub
    ''' <summary>
    ''' Routes a CSV export by the selected tab of SuperTabControl2. Tab 0 reads selectedback and
    ''' tab 1 reads selectedlay, each mapped to a table name for exportcsvplanb; tab 2 writes one of
    ''' the two EW tables chosen in ListBox1 itself. A name with no match, or any other tab, shows
    ''' no dialog and writes no file.
    ''' </summary>
    Public Sub exportcsvplan()
        ' These are separate If statements, not ElseIf, but each compares against a different
        ' string, so at most one export runs for the tab.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            If selectedback = "Level" Then exportcsvplanb("Level")
            If selectedback = "1326" Then exportcsvplanb("1326")
            ' The selection string and the table name differ here: Dalembert selects the table
            ' named D'alembert.
            If selectedback = "Dalembert" Then exportcsvplanb("D'alembert")
            If selectedback = "Fibonacci" Then exportcsvplanb("Fibonacci")
            If selectedback = "Percentage" Then exportcsvplanb("Percentage")
            If selectedback = "Parlay" Then exportcsvplanb("Parlay")
            If selectedback = "Pro" Then exportcsvplanb("Pro")
            If selectedback = "Secure" Then exportcsvplanb("Secure")
            If selectedback = "Fixed" Then exportcsvplanb("Fixed")
            ' Kelly also appears in the lay list below; the tab test keeps the two apart, while
            ' both look up a table named Kelly.
            If selectedback = "Kelly" Then exportcsvplanb("Kelly")
            If selectedback = "Square Root" Then exportcsvplanb("Square Root")
            If selectedback = "Labouchere" Then exportcsvplanb("Labouchere")
            If selectedback = "Retirement" Then exportcsvplanb("Retirement")
            If selectedback = "Bookies Bank" Then exportcsvplanb("Bookies Bank")
            If selectedback = "XYZ" Then exportcsvplanb("XYZ")
            If selectedback = "Up X Down Y" Then exportcsvplanb("Up X Down Y")
            If selectedback = "LP 28" Then exportcsvplanb("LP 28")
            If selectedback = "Recovery" Then exportcsvplanb("Recovery")
            If selectedback = "SAW" Then exportcsvplanb("SAW")
            If selectedback = "Rolling Doubles" Then exportcsvplanb("Rolling Doubles")
            If selectedback = "Recovery Type 2" Then exportcsvplanb("Recovery Type 2")
            If selectedback = "Bookies Bank V2" Then exportcsvplanb("Bookies Bank V2")
            If selectedback = "Recovery Type 3" Then exportcsvplanb("Recovery Type 3")
        End If
        ' Lay plans are chosen through selectedlay; for most of them the table name equals the
        ' selection string.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then
            If selectedlay = "Lay Level" Then exportcsvplanb("Lay Level")
            If selectedlay = "Lay Liability" Then exportcsvplanb("Lay Liability")
            If selectedlay = "Lay Mixed" Then exportcsvplanb("Lay Mixed")
            If selectedlay = "Percentage Liability" Then exportcsvplanb("Percentage Liability")
            If selectedlay = "Lay Percentage" Then exportcsvplanb("Lay Percentage")
            If selectedlay = "Maria" Then exportcsvplanb("Maria")
            If selectedlay = "Basic Lay Ladder" Then exportcsvplanb("Basic Lay Ladder")
            If selectedlay = "Lay Kelly" Then exportcsvplanb("Lay Kelly")
            If selectedlay = "Lay 1-4" Then exportcsvplanb("Lay 1-4")
            ' A plain Kelly selection on the lay tab uses the same table name as the back tab's
            ' Kelly entry.
            If selectedlay = "Kelly" Then exportcsvplanb("Kelly")
            If selectedlay = "Lay HiPro86 SP4" Then exportcsvplanb("Lay HiPro86 SP4")
            If selectedlay = "Lay % Recovery" Then exportcsvplanb("Lay % Recovery")
            If selectedlay = "Lay Labouchere" Then exportcsvplanb("Lay Labouchere")
            If selectedlay = "Lay XYZ" Then exportcsvplanb("Lay XYZ")
            ' The selection Lay % Up Down maps to the table named Lay UpDown, so the table lookup
            ' uses the shorter name.
            If selectedlay = "Lay % Up Down" Then exportcsvplanb("Lay UpDown")
            If selectedlay = "Maria Liab" Then exportcsvplanb("Maria Liab")
            If selectedlay = "Lay Goff" Then exportcsvplanb("Lay Goff")
        End If
        ' Tab 2 calls no helper; both EW tables are written inline below and are taken by position
        ' in the DataSet rather than by name.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then
            Try
                ' ListBox1 index 0 exports table 0 and index 1 exports table 1; any other index,
                ' including -1 when nothing is selected, does nothing.
                Select Case results.ListBox1.SelectedIndex
                    'Export Detailed EW Level Table
                    Case 0
                        results.SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
                        ' Exit Sub on Cancel leaves from inside the Try and skips the rest of
                        ' exportcsvplan.
                        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                            MessageBox.Show("Save Cancelled")
                            Exit Sub
                        End If
                        If results.SaveFileDialog1.FileName <> "" Then
                            Dim dRow As DataRow
                            Dim objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                            '======================================================================
                            'Write Headers
                            Dim dTable As DataTable
                            ' The detailed EW table is taken by position as table 0 rather than by
                            ' a name.
                            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(0)

                            Dim totalcolumns As Integer = dTable.Columns.Count
                            For i = 0 To totalcolumns - 1 'total headers from column headers
                                objWriter.Write(dTable.Columns(i))
                                If i < totalcolumns - 1 Then ' Apply comma seperator
                                    If exportsepno = 4 Then
                                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                    Else
                                        objWriter.Write(exportsepglobal)
                                    End If
                                End If

                            Next i
                            ' Same header tail as exportcsvplanb, two separators, title, then a
                            ' trailing separator, but with a fixed title in place of the
                            ' parameter.
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            objWriter.Write("EW Level Staking System Results")
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            objWriter.Write(objWriter.NewLine)
                            '======================================================================
                            'Write data
                            For Each dRow In dTable.Rows  ' process one row
                                ' Same data loop as exportcsvplanb: totalcolumns fields per line,
                                ' with DBNull cells left empty.
                                For j = 0 To totalcolumns - 1 'total headers from column headers
                                    If Not Convert.IsDBNull(dRow(j)) Then
                                        objWriter.Write(dRow(j).ToString)
                                    End If
                                    If j < totalcolumns - 1 Then ' Apply comma seperator
                                        If exportsepno = 4 Then
                                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                        Else
                                            objWriter.Write(exportsepglobal)
                                        End If
                                    End If

                                Next j
                                objWriter.Write(objWriter.NewLine)
                            Next
                            ' Close releases the file, and the success message follows only when
                            ' no write threw.
                            objWriter.Close()
                            MessageBox.Show("Results Table Saved Succesfully !")
                            If csvo = True Then
                                Try
                                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                                    results.WindowState = FormWindowState.Minimized
                                Catch
                                    MessageBox.Show("Unable To Open Saved File for Printing")
                                End Try
                            End If
                        Else
                            MessageBox.Show("No File Saved!")
                        End If
                    ' Same layout as Case 0, but for table 1 and a Combined title, with the writer
                    ' held in a Using block.
                    Case 1
                        'Exporting Combined Data
                        results.SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
                        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                            MessageBox.Show("Save Cancelled")
                            Exit Sub
                        End If
                        If results.SaveFileDialog1.FileName <> "" Then
                            Dim dRow As DataRow
                            Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                            '======================================================================
                            'Write Headers
                            Dim dTable As DataTable
                            ' Table 1 must exist; when the DataSet holds only one table, indexing
                            ' 1 throws and the Catch below shows its message.
                            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(1)

                            Dim totalcolumns As Integer = dTable.Columns.Count
                            For i = 0 To totalcolumns - 1 'total headers from column headers
                                objWriter.Write(dTable.Columns(i))
                                If i < totalcolumns - 1 Then ' Apply comma seperator
                                    If exportsepno = 4 Then
                                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                    Else
                                        objWriter.Write(exportsepglobal)
                                    End If
                                End If

                            Next i
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            ' The title text written here is the only thing that sets the combined
                            ' file's header apart from the detailed one.
                            objWriter.Write("EW Combined Staking System Results")
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            objWriter.Write(objWriter.NewLine)
                            '======================================================================
                            'Write data
                            For Each dRow In dTable.Rows  ' process one row
                                For j = 0 To totalcolumns - 1 'total headers from column headers
                                    If Not Convert.IsDBNull(dRow(j)) Then
                                        objWriter.Write(dRow(j).ToString)
                                    End If
                                    If j < totalcolumns - 1 Then ' Apply comma seperator
                                        If exportsepno = 4 Then
                                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                        Else
                                            objWriter.Write(exportsepglobal)
                                        End If
                                    End If

                                Next j
                                objWriter.Write(objWriter.NewLine)
                            Next
                            objWriter.Close()
                            End Using
                            ' Shown after End Using, once the writer has been disposed and the
                            ' file released.
                            MessageBox.Show("Results Table Saved Succesfully !")
                            If csvo = True Then
                                Try
                                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                                    results.WindowState = FormWindowState.Minimized
                                Catch
                                    MessageBox.Show("Unable To Open Saved File for Printing")
                                End Try
                            End If
                        Else
                            MessageBox.Show("No File Saved!")
                        End If
                End Select
            Catch
                ' Only the tab 2 branch is inside this Try; errors from the exportcsvplanb calls
                ' for tabs 0 and 1 are not caught here.
                MessageBox.Show("Unable to Save File. This may be due to a file with the same name already being open elsewhere.")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Text-filtered twin of exportcsvplanb: the same lookup of the table by title, the same header
    ''' with the title after the column names, and the same data loop. Only the filter string and
    ''' the success message, which names the title, are different.
    ''' </summary>
    Public Sub exporttxtplanb(ByVal title As String)
        results.SaveFileDialog1.Filter = "Text files (*.TXT)|*.TXT"
        ' Cancel ends the method at once, as in exportcsvplanb.
        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        End If
        If results.SaveFileDialog1.FileName <> "" Then
            Dim dRow As DataRow
            Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
            '======================================================================
            'Write Headers
            Dim dTable As DataTable
            ' Same lookup by name; a title with no matching table leaves dTable as Nothing, and
            ' the Columns access on the next line throws to the caller.
            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(title)
            Dim totalcolumns As Integer = dTable.Columns.Count
            For i = 0 To totalcolumns - 1 'total headers from column headers
                objWriter.Write(dTable.Columns(i))
                If i < totalcolumns - 1 Then ' Apply comma seperator
                    If exportsepno = 4 Then
                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                    Else
                        objWriter.Write(exportsepglobal)
                    End If
                End If

            Next i
            ' Two separators go between the last column name and the title, as in the CSV version,
            ' so a reader sees the same field layout in both files.
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            ' Example: title Maria gives the header text Maria Staking System Results after the
            ' two separators.
            objWriter.Write(title & " Staking System Results")
            If exportsepno = 4 Then
                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
            Else
                objWriter.Write(exportsepglobal)
            End If
            objWriter.Write(objWriter.NewLine)
            '======================================================================
            'Write data
            For Each dRow In dTable.Rows  ' process one row
                For j = 0 To totalcolumns - 1 'total headers from column headers
                    If Not Convert.IsDBNull(dRow(j)) Then
                        ' Values go out from ToString with the current culture's number format,
                        ' the same as in the CSV plan export.
                        objWriter.Write(dRow(j).ToString)
                    End If
                    If j < totalcolumns - 1 Then ' Apply comma seperator
                        If exportsepno = 4 Then
                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                        Else
                            objWriter.Write(exportsepglobal)
                        End If
                    End If

                Next j
                objWriter.Write(objWriter.NewLine)
            Next
            objWriter.Close()
            End Using
            ' The message includes the title, so a Level export reports Level Table Saved
            ' Succesfully !
            MessageBox.Show(title & " Table Saved Succesfully !")
            ' Same optional open-and-minimize step as the CSV routines, driven by csvo.
            If csvo = True Then
                Try
                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                    results.WindowState = FormWindowState.Minimized
                Catch
                    MessageBox.Show("Unable To Open Saved File for Printing")
                End Try
            End If
        Else
            MessageBox.Show("No File Saved!")
        End If

    End Sub
    ''' <summary>
    ''' Text-file counterpart of exportcsvplan, with the same tab and name mapping but calling
    ''' exporttxtplanb, so when a plan is added both lists must be kept in step.
    ''' </summary>
    Public Sub exportplantext()
        If results.SuperTabControl2.SelectedTabIndex = 0 Then
            If selectedback = "Level" Then exporttxtplanb("Level")
            If selectedback = "1326" Then exporttxtplanb("1326")
            ' As in the CSV routing, Dalembert selects the table named D'alembert.
            If selectedback = "Dalembert" Then exporttxtplanb("D'alembert")
            If selectedback = "Fibonacci" Then exporttxtplanb("Fibonacci")
            If selectedback = "Percentage" Then exporttxtplanb("Percentage")
            If selectedback = "Parlay" Then exporttxtplanb("Parlay")
            If selectedback = "Pro" Then exporttxtplanb("Pro")
            If selectedback = "Secure" Then exporttxtplanb("Secure")
            If selectedback = "Fixed" Then exporttxtplanb("Fixed")
            If selectedback = "Kelly" Then exporttxtplanb("Kelly")
            If selectedback = "Square Root" Then exporttxtplanb("Square Root")
            If selectedback = "Labouchere" Then exporttxtplanb("Labouchere")
            If selectedback = "Retirement" Then exporttxtplanb("Retirement")
            If selectedback = "Bookies Bank" Then exporttxtplanb("Bookies Bank")
            If selectedback = "XYZ" Then exporttxtplanb("XYZ")
            If selectedback = "Up X Down Y" Then exporttxtplanb("Up X Down Y")
            If selectedback = "LP 28" Then exporttxtplanb("LP 28")
            If selectedback = "Recovery" Then exporttxtplanb("Recovery")
            If selectedback = "SAW" Then exporttxtplanb("SAW")
            If selectedback = "Rolling Doubles" Then exporttxtplanb("Rolling Doubles")
            If selectedback = "Recovery Type 2" Then exporttxtplanb("Recovery Type 2")
            If selectedback = "Bookies Bank V2" Then exporttxtplanb("Bookies Bank V2")
            If selectedback = "Recovery Type 3" Then exporttxtplanb("Recovery Type 3")
        End If
        ' With tab 1 selected, the lay selection decides the table, and a string not listed here
        ' exports nothing.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then
            If selectedlay = "Lay Level" Then exporttxtplanb("Lay Level")
            If selectedlay = "Lay Liability" Then exporttxtplanb("Lay Liability")
            If selectedlay = "Lay Mixed" Then exporttxtplanb("Lay Mixed")
            If selectedlay = "Percentage Liability" Then exporttxtplanb("Percentage Liability")
            If selectedlay = "Lay Percentage" Then exporttxtplanb("Lay Percentage")
            If selectedlay = "Maria" Then exporttxtplanb("Maria")
            If selectedlay = "Basic Lay Ladder" Then exporttxtplanb("Basic Lay Ladder")
            If selectedlay = "Lay Kelly" Then exporttxtplanb("Lay Kelly")
            If selectedlay = "Lay 1-4" Then exporttxtplanb("Lay 1-4")
            If selectedlay = "Kelly" Then exporttxtplanb("Kelly")
            If selectedlay = "Lay HiPro86 SP4" Then exporttxtplanb("Lay HiPro86 SP4")
            If selectedlay = "Lay % Recovery" Then exporttxtplanb("Lay % Recovery")
            If selectedlay = "Lay Labouchere" Then exporttxtplanb("Lay Labouchere")
            If selectedlay = "Lay XYZ" Then exporttxtplanb("Lay XYZ")
            ' Lay % Up Down maps to the table named Lay UpDown, as in the CSV routing.
            If selectedlay = "Lay % Up Down" Then exporttxtplanb("Lay UpDown")
            If selectedlay = "Maria Liab" Then exporttxtplanb("Maria Liab")
            If selectedlay = "Lay Goff" Then exporttxtplanb("Lay Goff")
        End If
        ' Tab 2 writes the EW tables inline by position, the same way as in exportcsvplan.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then
            Try
                ' Index 0 writes table 0 and index 1 writes table 1; any other index writes
                ' nothing.
                Select Case results.ListBox1.SelectedIndex
                    'Export Detailed EW Level Table
                    Case 0
                        results.SaveFileDialog1.Filter = "Text files (*.TXT)|*.TXT"
                        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                            MessageBox.Show("Save Cancelled")
                            Exit Sub
                        End If
                        If results.SaveFileDialog1.FileName <> "" Then
                            Dim dRow As DataRow
                            Dim objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                            '======================================================================
                            'Write Headers
                            Dim dTable As DataTable
                            ' The detailed EW table is table 0 of the bound DataSet, taken by
                            ' position.
                            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(0)

                            Dim totalcolumns As Integer = dTable.Columns.Count
                            For i = 0 To totalcolumns - 1 'total headers from column headers
                                objWriter.Write(dTable.Columns(i))
                                If i < totalcolumns - 1 Then ' Apply comma seperator
                                    If exportsepno = 4 Then
                                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                    Else
                                        objWriter.Write(exportsepglobal)
                                    End If
                                End If

                            Next i
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            ' A fixed title stands in for a plan name here, giving the same header
                            ' layout as exporttxtplanb.
                            objWriter.Write("EW Level Staking System Results")
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            objWriter.Write(objWriter.NewLine)
                            '======================================================================
                            'Write data
                            For Each dRow In dTable.Rows  ' process one row
                                For j = 0 To totalcolumns - 1 'total headers from column headers
                                    If Not Convert.IsDBNull(dRow(j)) Then
                                        objWriter.Write(dRow(j).ToString)
                                    End If
                                    If j < totalcolumns - 1 Then ' Apply comma seperator
                                        If exportsepno = 4 Then
                                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                        Else
                                            objWriter.Write(exportsepglobal)
                                        End If
                                    End If

                                Next j
                                objWriter.Write(objWriter.NewLine)
                            Next
                            ' The file is released by this Close call before the success message.
                            objWriter.Close()
                            MessageBox.Show("Results Table Saved Succesfully !")
                            If csvo = True Then
                                Try
                                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                                    results.WindowState = FormWindowState.Minimized
                                Catch
                                    MessageBox.Show("Unable To Open Saved File for Printing")
                                End Try
                            End If
                        Else
                            MessageBox.Show("No File Saved!")
                        End If
                    ' Same steps as Case 0, applied to table 1 with the Combined title and with
                    ' the writer in a Using block.
                    Case 1
                        'Exporting Combined EW Level Data
                        results.SaveFileDialog1.Filter = "Text files (*.TXT)|*.TXT"
                        If results.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                            MessageBox.Show("Save Cancelled")
                            Exit Sub
                        End If
                        If results.SaveFileDialog1.FileName <> "" Then
                            Dim dRow As DataRow
                            Using objWriter As New System.IO.StreamWriter(results.SaveFileDialog1.FileName)
                            '======================================================================
                            'Write Headers
                            Dim dTable As DataTable
                            ' Requires a second table in the bound DataSet; without one, indexing
                            ' 1 throws and the Catch at the end of this branch shows its message.
                            dTable = CType(results.DataGrid2.DataSource, DataSet).Tables(1)

                            Dim totalcolumns As Integer = dTable.Columns.Count
                            For i = 0 To totalcolumns - 1 'total headers from column headers
                                objWriter.Write(dTable.Columns(i))
                                If i < totalcolumns - 1 Then ' Apply comma seperator
                                    If exportsepno = 4 Then
                                        objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                    Else
                                        objWriter.Write(exportsepglobal)
                                    End If
                                End If

                            Next i
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            ' The Combined title is the only header text that sets this file apart
                            ' from the Case 0 file.
                            objWriter.Write("EW Combined Staking System Results")
                            If exportsepno = 4 Then
                                objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                            Else
                                objWriter.Write(exportsepglobal)
                            End If
                            objWriter.Write(objWriter.NewLine)
                            '======================================================================
                            'Write data
                            For Each dRow In dTable.Rows  ' process one row
                                For j = 0 To totalcolumns - 1 'total headers from column headers
                                    If Not Convert.IsDBNull(dRow(j)) Then
                                        objWriter.Write(dRow(j).ToString)
                                    End If
                                    If j < totalcolumns - 1 Then ' Apply comma seperator
                                        If exportsepno = 4 Then
                                            objWriter.Write(Microsoft.VisualBasic.Chr(exportsepglobal))
                                        Else
                                            objWriter.Write(exportsepglobal)
                                        End If
                                    End If

                                Next j
                                objWriter.Write(objWriter.NewLine)
                            Next
                            objWriter.Close()
                            End Using
                            MessageBox.Show("Results Table Saved Succesfully !")
                            If csvo = True Then
                                Try
                                    System.Diagnostics.Process.Start(results.SaveFileDialog1.FileName)
                                    results.WindowState = FormWindowState.Minimized
                                Catch
                                    MessageBox.Show("Unable To Open Saved File for Printing")
                                End Try
                            End If
                        Else
                            MessageBox.Show("No File Saved!")
                        End If
                End Select
            Catch
                ' As in exportcsvplan, this Catch covers only the inline tab 2 exports, not the
                ' exporttxtplanb calls above.
                MessageBox.Show("Unable to Save File. This may be due to a file with the same name already being open elsewhere.")
            End Try
        End If

    End Sub
End Module
