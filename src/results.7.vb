' Moves name, odds and WinLose rows between the Ninput grid, shared arrays and delimited text
' files. savemastertableonly writes the grid to a file the user picks, optionally led by a notes
' line that CSV2DataTable later reads into tsmnotes and skips, and loadpreviouscsvfile reads a
' file back through CSV2DataTable and binds it to the grid. The other readers build narrower
' tables, either every column or one chosen field per line. Separators come from shared settings,
' where a separator number of 4 means the setting holds a character code. Saving and loading both
' store the full path in betfair.autosavefilename, which quicksavetsmfile later overwrites without
' a dialog.
Imports System.Data
Imports System.Math
Partial Public Class results
    Inherits System.Windows.Forms.Form

    Public Sub savemastertableonly()

        ' Stays 0 when the grid holds no more than one row, so the writer below emits only the
        ' header line.
        Dim tablenrows As Integer = 0
        Dim horses() As String = Nothing
        Dim odds() As String = Nothing
        Dim winlose() As String = Nothing

        If Ninput.Rows.Count > 1 Then
            ' Count - 1 is the upper bound, so ReDim makes Count elements and every grid row,
            ' including the new-entry row, gets a slot; e.g. three filled rows plus the new-entry
            ' row give Count 4, bound 3 and indices 0 to 3.
            tablenrows = Ninput.Rows.Count - 1

            ReDim horses(tablenrows)
            ReDim odds(tablenrows)
            ReDim winlose(tablenrows)

            Dim row As DataGridViewRow
            Dim i As Integer = 0
            ' Three passes fill the arrays with the same running index, so entry i of each array
            ' comes from grid row i.
            For Each row In Ninput.Rows
                horses(i) = row.Cells(hlabel).Value
                i = i + 1
            Next
            i = 0
            Dim rowz As DataGridViewRow
            For Each rowz In Ninput.Rows
                odds(i) = rowz.Cells("odds").Value
                i = i + 1
            Next
            i = 0
            Dim rowx As DataGridViewRow
            For Each rowx In Ninput.Rows
                winlose(i) = rowx.Cells("WinLose").Value
                i = i + 1
            Next

        End If

        Dim F As String
        F = Nothing

        ' With the export option set, an exportsepno of 4 means exportsepglobal holds a character
        ' code that Chr turns into the separator, e.g. 59 gives ";"; any other number means it
        ' already holds the separator text. Without the option the file is comma-separated.
        If applytsmexport = True Then
            If exportsepno = 4 Then
                F = Chr(exportsepglobal)
            Else
                F = exportsepglobal
            End If
        Else
            F = ","
        End If


        SaveFileDialog1.Filter = "RENTELIO files (*.RENTELIO)|*.RENTELIO"
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName <> "" Then

            ' Opening the writer this way replaces any existing file with the same name.
            Dim objWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)

            ' The notes line has to be first: CSV2DataTable looks for both tags only on the first
            ' line and then drops that line from the table.
            If tsmnotes Is Nothing Then
            Else
                objWriter.Write("<TSMnotes>" & tsmnotes & "</TSMnotes>")
                objWriter.Write(objWriter.NewLine)
            End If

            ' The header joins the grid's name column label and the fixed odds and WinLose titles
            ' with F.
            objWriter.Write(hlabel)
            objWriter.Write(F)
            objWriter.Write("odds")
            objWriter.Write(F)
            objWriter.Write("WinLose")

            objWriter.Write(objWriter.NewLine)

            If tablenrows <> 0 Then
                Dim b As Integer
                For b = 0 To tablenrows
                    ' In VB, comparing a string with Nothing treats Nothing as empty, so a blank
                    ' name also fails this test: its row is skipped, as the new-entry row is.
                    If horses(b) <> Nothing Then
                        objWriter.Write(QuoteField(horses(b), F))
                        objWriter.Write(F)
                        objWriter.Write(QuoteField(odds(b), F))
                        objWriter.Write(F)
                        objWriter.Write(QuoteField(winlose(b), F))
                        objWriter.Write(objWriter.NewLine)
                    End If
                Next
            End If

            objWriter.Close()

            ' The full path goes into betfair.autosavefilename before selectedfile is cut down to
            ' the bare file name below; quicksavetsmfile later writes to that stored path.
            selectedfile = SaveFileDialog1.FileName
            betfair.autosavefilename = selectedfile

            secondstring = "\"
            ' InStr returns the 1-based position of the backslash, so Remove(0, position) drops
            ' everything up to and including it. For example, "C:\a\b.RENTELIO" becomes "b.RENTELIO".
            position = InStr(selectedfile, secondstring)

            While position <> 0

                selectedfile = selectedfile.Remove(0, position)
                position = InStr(selectedfile, secondstring)

            End While

            file.Text = "Last File Saved = " & selectedfile
            masterl.Visible = False
            RichTextBox2.Visible = True


        Else
            ' Reached when the dialog is cancelled or returns an empty name; nothing is written.
            MessageBox.Show("No File Saved!")
        End If

    End Sub

    ''' <summary>
    ''' Returns an empty table after a message if the file cannot be opened; notes found on the
    ''' first line go into tsmnotes rather than the table.
    ''' </summary>
    Function CSV2DataTable(ByVal filename As String, ByVal sepChar As String) As DataTable

        Dim tb As New DataTable
        Dim blnCreateColums As Boolean = False
        Dim nline As Integer = 1
        Dim checknotes As Boolean = False

        Dim i As Integer = 0

        ' Cleared first, so a file without notes does not keep notes from the file loaded before
        ' it.
        tsmnotes = Nothing

        Dim objReader As System.IO.StreamReader = Nothing
        Try

            ' This first reader only inspects the first line for the notes tags; the file is then
            ' opened again so the main loop starts from the top.
            objReader = New System.IO.StreamReader(filename)
            Dim Line As String
            Line = objReader.ReadLine

            Dim start1 As Integer = 0
            Dim start2 As Integer = 0

            Dim one As String = "<TSMnotes>"
            Dim two As String = "</TSMnotes>"

            start1 = InStr(Line, one)
            start2 = InStr(Line, two)

            ' InStr gives 1-based positions and 0 when a tag is absent, so notes count only when
            ' both tags are on the first line.
            If start1 > 0 And start2 > 0 Then
                'inset saving notes
                tsmnotes = Line.Substring(start1 + 9, start2 - (start1 + 10))
                checknotes = True

            Else
                tsmnotes = Nothing
                checknotes = False
            End If

            objReader.Close()


        Catch

            MessageBox.Show("Cannot open file. Is it being used by another program ?")
            Return tb

        End Try

        Try
            objReader = New System.IO.StreamReader(filename)

        Catch

            MessageBox.Show("Cannot open file. Is it being used by another program ?")
            Return tb

        End Try

        Try

            Dim sLine As String
            Dim arrList() As String

            Dim DataP As DataRow
            Dim DataPz As DataRow
            Dim l As Integer

            While objReader.Peek() >= 0

                sLine = objReader.ReadLine
                ' Quotes are removed while splitting, so a separator inside a quoted value stays
                ' part of that value.


                ' As in saving, sepno 4 means sepChar holds a character code rather than the
                ' separator itself, unless the caller passed the comma for a RENTELIO file.
                If sepno = 4 And sepChar <> "," Then
                    arrList = SplitQuoted(sLine, Chr(sepChar))
                Else
                    arrList = SplitQuoted(sLine, sepChar)
                End If


                l = 0
                ' While checknotes is set, the line just read is the notes line: it is skipped
                ' once and the flag cleared, so the following line is treated as the header.
                If checknotes = False Then


                    ' With csvhead set, the first remaining line names the columns and later lines
                    ' become rows; otherwise every line is data and columns are named by their
                    ' 1-based position.
                    If csvhead = True Then

                        If blnCreateColums = False Then

                            For l = 0 To arrList.GetUpperBound(0)

                                Try
                                    ' If a name is rejected, for example a duplicate, the message
                                    ' is shown and the column gets a generated name, so the table
                                    ' keeps one column for each header field.
                                    tb.Columns.Add(CStr(arrList.GetValue(l)))
                                Catch
                                    tb.Columns.Add()
                                    MessageBox.Show("Data is unrecognisable. Please send your file to support@help.example for further help.")

                                End Try

                            Next l
                            l = 0
                            blnCreateColums = True

                        Else

                            DataP = tb.NewRow()

                            For l = 0 To arrList.GetUpperBound(0)
                                Try
                                    ' A row longer than the header grows the table: when l equals
                                    ' the column count, a column named l + 1 is added first, e.g.
                                    ' a fourth field on a three-column table creates column "4".
                                    ' Shorter rows leave their remaining cells empty.
                                    If tb.Columns.Count = l Then
                                        tb.Columns.Add(CStr(l + 1))
                                    End If
                                    DataP.Item(l) = arrList.GetValue(l)
                                Catch
                                    MessageBox.Show("Data is unrecognisable. Please try a different CSV seperator or send your file to support@help.example for further help.")

                                End Try
                            Next l
                            l = 0
                            tb.Rows.Add(DataP)

                        End If

                    Else

                        DataPz = tb.NewRow()

                        For l = 0 To arrList.GetUpperBound(0)

                            ' Only the first data line, where i is 0, creates columns "1", "2" and
                            ' so on; the Count check below then finds them present and adds
                            ' columns only for later, longer lines.
                            If i = 0 Then
                                tb.Columns.Add(CStr(l + 1))
                            End If

                            Try
                                If tb.Columns.Count = l Then
                                    tb.Columns.Add(CStr(l + 1))
                                End If
                                DataPz.Item(l) = arrList.GetValue(l)
                            Catch
                                MessageBox.Show("Data is unrecognisable. Please try a different CSV seperator or send your file to support@help.example for further help.")

                            End Try
                        Next l
                        l = 0
                        i = i + 1

                        tb.Rows.Add(DataPz)

                    End If
                Else
                    checknotes = False
                End If

            End While

            ' Reaching the end of the file returns the table; the Finally block closes the reader
            ' on every way out of this Try.
            Return tb

        Finally

            If objReader IsNot Nothing Then
                objReader.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Unlike CSV2DataTable, no notes line is looked for and no header setting is read: the first
    ''' line always supplies the column names.
    ''' </summary>
    Function CSV2DataTableRENTELIO(ByVal filename As String, ByVal sepChar As String) As DataTable

        Dim tb As New DataTable
        Dim blnCreateColums As Boolean = False
        Dim nline As Integer = 1

        Dim objReader As System.IO.StreamReader = Nothing
        Try

            objReader = New System.IO.StreamReader(filename)

        Catch

            MessageBox.Show("Cannot open file. Is it being used by another program ?")
            Return tb

        End Try

        Try

            Dim sLine As String
            Dim arrList() As String
            Dim DataR As DataRow
            Dim i As Integer = 0
            Dim l As Integer

            While objReader.Peek() >= 0
                sLine = objReader.ReadLine
                ' Every double quote is removed before a plain split, so quoting has no effect on
                ' where fields break.
                sLine = sLine.Replace(Chr(34), String.Empty)
                arrList = sLine.Split(sepChar)

                i = 0

                If blnCreateColums = False Then

                    For l = 0 To arrList.GetUpperBound(0)

                        Try
                            ' A rejected name shows a message and, unlike CSV2DataTable, adds no
                            ' column in its place.
                            tb.Columns.Add(CStr(arrList.GetValue(l)))
                        Catch
                            MessageBox.Show("Data is unrecognisable. Please send your file to support@help.example for further help.")
                        End Try

                    Next
                    l = 0
                    blnCreateColums = True

                Else

                    DataR = tb.NewRow()


                    For l = 0 To arrList.GetUpperBound(0)
                        Try
                            If tb.Columns.Count = l Then
                                tb.Columns.Add(CStr(l + 1))
                            End If
                            DataR.Item(l) = arrList.GetValue(l)
                        Catch
                            MessageBox.Show("Data is unrecognisable. Please try a different CSV seperator or send your file to support@help.example for further help.")

                        End Try
                    Next
                    l = 0


                    tb.Rows.Add(DataR)

                End If

            End While

            Return tb

        Finally

            If objReader IsNot Nothing Then
                objReader.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Builds a one-column table from 0-based field y of each line: the first line's field y names
    ''' the column, and each later value goes through betfair.removecountry and proper casing.
    ''' </summary>
    Function CSV2DataTableAdvanced(ByVal filename As String, ByVal sepChar As String, ByVal y As Integer) As DataTable

        Dim tb As New DataTable
        Dim blnCreateColums As Boolean = False

        Dim objReader As System.IO.StreamReader = Nothing
        Try

            objReader = New System.IO.StreamReader(filename)

        Catch

            MessageBox.Show("Cannot open file. Is it being used by another program ?")
            Return tb

        End Try

        Try

            Dim sLine As String
            Dim arrList() As String
            Dim DataR As DataRow
            Dim l As Integer = 0

            While objReader.Peek() >= 0
                sLine = objReader.ReadLine
                sLine = sLine.Replace(Chr(34), String.Empty)
                ' With sepno 4, sepChar holds a character code that Chr turns into the separator,
                ' as in CSV2DataTable.
                arrList = sLine.Split(If(sepno = 4, Chr(sepChar), sepChar))

                ' A line with fewer than two fields, such as a blank line that splits into one
                ' empty field, ends reading and returns the rows gathered so far.
                If UBound(arrList) < 1 Then
                    Return tb
                End If

                If blnCreateColums = False Then

                    Try
                        tb.Columns.Add(CStr(arrList.GetValue(y)))
                    Catch
                        MessageBox.Show("Data is unrecognisable. Please send your file to support@help.example for further help.")
                    End Try

                    blnCreateColums = True

                Else

                    DataR = tb.NewRow()

                    Dim c As String = Nothing

                    Try

                        ' If the line is too short for index y, GetValue throws and the exception
                        ' is ignored, so an empty row is still added below.
                        c = arrList.GetValue(y)
                        c = betfair.removecountry(c)
                        ' ProperCase capitalises the first letter of each word and lowers the
                        ' rest, e.g. "BIG STAR" becomes "Big Star".
                        c = StrConv(c, VbStrConv.ProperCase)
                        DataR.Item(0) = c

                    Catch

                    End Try

                    tb.Rows.Add(DataR)

                End If

            End While

            Return tb

        Finally

            If objReader IsNot Nothing Then
                objReader.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Works like CSV2DataTableAdvanced but is fixed to the fourth field, index 3, and keeps only
    ''' lines whose first field equals look; the column name still comes from the first line's
    ''' fourth field.
    ''' </summary>
    Function CSV2FormGenie(ByVal filename As String, ByVal sepChar As String, ByVal look As String) As DataTable

        Dim tb As New DataTable
        Dim blnCreateColums As Boolean = False
        Dim nline As Integer = 1

        Dim objReader As System.IO.StreamReader = Nothing
        Try

            objReader = New System.IO.StreamReader(filename)

        Catch

            MessageBox.Show("Cannot open file. Is it being used by another program ?")
            Return tb

        End Try

        Try

            Dim sLine As String
            Dim arrList() As String
            Dim DataR As DataRow
            Dim l As Integer = 0

            While objReader.Peek() >= 0
                sLine = objReader.ReadLine
                sLine = sLine.Replace(Chr(34), String.Empty)
                arrList = sLine.Split(If(sepno = 4, Chr(sepChar), sepChar))

                ' As in CSV2DataTableAdvanced, a line with fewer than two fields, such as a blank
                ' one, stops reading and returns the rows found so far.
                If UBound(arrList) < 1 Then
                    Return tb

                End If

                If blnCreateColums = False Then

                    Try
                        tb.Columns.Add(CStr(arrList.GetValue(3)))
                    Catch
                        MessageBox.Show("Data is unrecognisable. Please send your file to support@help.example for further help.")
                    End Try

                    blnCreateColums = True

                Else

                    DataR = tb.NewRow()

                    Dim c As String = Nothing
                    Dim a As String = Nothing

                    Try

                        a = arrList.GetValue(0)

                        If a = look Then
                            ' A matching line too short for index 3 throws here and shows the
                            ' separator message, and no row is added for it; lines that do not
                            ' match add nothing.
                            c = arrList.GetValue(3)
                            c = betfair.removecountry(c)
                            c = StrConv(c, VbStrConv.ProperCase)
                            DataR.Item(0) = c
                            tb.Rows.Add(DataR)
                        Else
                        End If

                    Catch
                        MessageBox.Show("Data is unrecognisable. Please try a different CSV seperator or send your file to support@help.example for further help.")
                    End Try
                End If
            End While

            Return tb

        Finally

            If objReader IsNot Nothing Then
                objReader.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Jumps to the last row, taking the row count from excelhorsearray; e.g. 5 entries select row
    ''' index 4. An array that is Nothing, or longer than the grid, raises an exception whose
    ''' message is shown.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Try

            Dim b As Integer = excelhorsearray.Length
            DataGrid2.CurrentCell = DataGrid2(0, (b - 1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' Jumps to the first row; the exception from an empty grid is ignored.
            DataGrid2.CurrentCell = DataGrid2(0, 0)
        Catch
        End Try
    End Sub

    Public Sub loadpreviouscsvfile()

        Dim openCSVFileDialog1 As New OpenFileDialog

        Try

            openCSVFileDialog1.AddExtension = True
            openCSVFileDialog1.Multiselect = False
            openCSVFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"

            Dim result2 As DialogResult = openCSVFileDialog1.ShowDialog

            If result2 = DialogResult.OK Then

                ' These are dialog options rather than tests of the chosen file; both default to
                ' True, so after OK this branch is normally taken.
                If openCSVFileDialog1.CheckFileExists And openCSVFileDialog1.CheckPathExists Then

                    selectedfile = openCSVFileDialog1.FileName

                    Dim newdata As DataTable = Nothing

                    ' The load reads with sepglobal, so a file's separator must match the current
                    ' setting for its fields to split correctly.
                    newdata = CSV2DataTable(selectedfile, sepglobal)

                    Dim bsource As BindingSource = New BindingSource
                    ' One BindingSource over the table's DefaultView keeps the navigator and
                    ' Ninput on the same current row.
                    bsource.DataSource = newdata.DefaultView
                    BindingNavigator1.BindingSource = bsource
                    Me.Ninput.DataSource = bsource
                    ' The full path is stored before selectedfile is reduced to the file name, as
                    ' in savemastertableonly.
                    betfair.autosavefilename = selectedfile

                    secondstring = "\"
                    position = InStr(selectedfile, secondstring)

                    While position <> 0

                        selectedfile = selectedfile.Remove(0, position)
                        position = InStr(selectedfile, secondstring)

                    End While

                    file.Text = "Last File Opened = " & selectedfile
                    masterl.Visible = False
                    RichTextBox2.Visible = True

                Else
                End If
            End If
        Catch
            ' Any failure while loading or binding shows this one message; the dialog is disposed
            ' in Finally either way.
            MessageBox.Show("Unable to Load File")
        Finally
            openCSVFileDialog1.Dispose()
        End Try


    End Sub

    Private Sub InsertRowIntoMasterTableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertRowIntoMasterTableToolStripMenuItem.Click
        ' An enabled Register control marks trial mode, in which this action is refused.
        If Register.Enabled = True Then
            MessageBox.Show("This feature is disabled in the trial")
        Else


            'save to the master table
            Dim x As Integer

            Try
                ' With no current row, CurrentRow is Nothing and reading Index throws, so the
                ' handler stops here.
                x = Ninput.CurrentRow.Index
            Catch
                MessageBox.Show("There is nothing to insert into !")
                Exit Sub

            End Try

            savedata()

            Try

                Dim max As Integer = UBound(globalhorse)
                ' The locals keep references to the old arrays; ReDim without Preserve then
                ' allocates new arrays, so the old contents survive only through these locals and
                ' are copied back below.
                Dim ghorses() As String = globalhorse
                Dim gprices() As Single = globalodds
                Dim glose() As String = globalwinlose

                ' All six arrays grow to max + 2 elements, one more than before, and receive the
                ' same values.
                ReDim globalhorse(max + 1)
                ReDim globalodds(max + 1)
                ReDim globalwinlose(max + 1)
                ReDim excelhorsearray(max + 1)
                ReDim exceloddsarray(max + 1)
                ReDim excelwinarray(max + 1)

                Dim l As Integer

                ' Entries before x are copied, x gets the placeholder row with odds 1.0 and
                ' WinLose 0, and later entries move up one; e.g. three entries and x = 1 give old
                ' 0, New Row, old 1, old 2.
                For l = 0 To UBound(globalhorse)
                    If l < x Then
                        globalhorse(l) = ghorses(l)
                        excelhorsearray(l) = ghorses(l)
                        globalodds(l) = gprices(l)
                        exceloddsarray(l) = gprices(l)
                        globalwinlose(l) = glose(l)
                        excelwinarray(l) = glose(l)
                    ElseIf l = x Then
                        globalhorse(l) = "New Row"
                        excelhorsearray(l) = "New Row"
                        globalodds(l) = 1.0
                        exceloddsarray(l) = 1.0
                        globalwinlose(l) = 0
                        excelwinarray(l) = 0
                    ElseIf l > x Then
                        globalhorse(l) = ghorses(l - 1)
                        excelhorsearray(l) = ghorses(l - 1)
                        globalodds(l) = gprices(l - 1)
                        exceloddsarray(l) = gprices(l - 1)
                        globalwinlose(l) = glose(l - 1)
                        excelwinarray(l) = glose(l - 1)
                    End If
                Next l

            Catch
                ' Also reached when globalhorse is Nothing, since UBound then throws; reload is
                ' skipped.
                MessageBox.Show("There is nothing to insert into !")
                Exit Sub
            End Try

            reload()

            Try
                ' Reselects the inserted position, falling back to the first row if index x no
                ' longer exists after reload.
                Ninput.CurrentCell = Ninput.Rows(x).Cells(0)
            Catch
                Ninput.CurrentCell = Ninput.Rows(0).Cells(0)
            End Try


        End If

    End Sub

    Private Sub DeleteSelectedRowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteSelectedRowToolStripMenuItem.Click
        If Register.Enabled = True Then
            MessageBox.Show("This feature is disabled in the trial")
        Else

            Try

                ' An exception during removal is swallowed and leaves the remaining selected rows
                ' in place, but savedata still runs afterwards.
                For Each row As DataGridViewRow In Ninput.SelectedRows

                    Ninput.Rows.Remove(row)


                Next

            Catch
            End Try
            savedata()
            MessageBox.Show("Highlighted Selections Deleted in Master Table. Results Grid will not show any changes until you Update the Results Grid")
        End If
    End Sub

    Private Sub dutch_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dutch.ValueChanged
        ' Turning dutch on sets dutchmode and resets both filter combos to their first entry;
        ' turning it off only clears the flag.
        If dutch.Value = True Then
            dutchmode = True
            combofilter1.SelectedIndex = 0
            combofilter2.SelectedIndex = 0
        Else
            dutchmode = False
        End If
    End Sub

    Public Sub quicksavetsmfile()
        Try
            ' DataGrid2 must be bound to a DataSet; any other source throws and the Save As
            ' message is shown before the file is opened.
            Dim Table As DataTable = CType(DataGrid2.DataSource, DataSet).Tables(0)
            ' Writes straight to betfair.autosavefilename without a dialog; an empty or unset path
            ' throws and shows the Save As message, and Using closes the file even if a write
            ' fails.
            Using objWriter As New System.IO.StreamWriter(betfair.autosavefilename)
            Dim C As Integer
            Dim r As DataRow
            Dim b As Integer


            ' Only columns 1 to 3 are written, leaving out column 0, and the separator is always a
            ' comma whatever the export settings.
            For C = 1 To 3

                objWriter.Write(Table.Columns(C))

                If C < 3 Then
                    objWriter.Write(",")
                End If

            Next
            objWriter.Write(objWriter.NewLine)

            For Each r In Table.Rows
                For b = 1 To 3
                    ' A DBNull value writes nothing, but its comma still follows, so every line
                    ' keeps three fields.
                    If Not Convert.IsDBNull(r(b)) Then
                        objWriter.Write(QuoteField(r(b).ToString, ","))
                    End If

                    If b < 3 Then
                        objWriter.Write(",")
                    End If
                Next

                objWriter.Write(objWriter.NewLine)
            Next

            End Using

            ' After savemastertableonly or loadpreviouscsvfile, selectedfile holds only the bare
            ' file name, so the message shows the name without its folder.
            MessageBox.Show("Results Table Data Saved Succesfully to" & selectedfile)

        Catch
            MessageBox.Show("An error has occured. Please use Save As!")
        End Try


    End Sub


End Class
