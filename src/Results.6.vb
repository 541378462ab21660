' Shows one staking plan's results at a time, loads a saved .RENTELIO delimited file into the
' input grid, and writes the current results table back out as one. Changing the list selection
' rebinds DataGrid2 to the matching table and shows that plan's next stake and start bank. It then
' runs the display, mini-graph, bankruptcy and last-bet routines and saves the choice to the
' application settings. Loading and saving both set betfair.autosavefilename to the full path,
' then show only the file name. Both share the module-level selectedfile, secondstring and
' position variables. Separators come from the global import and export settings, and a comma is
' used when those settings are off.
Imports DevComponents.DotNetBar
Imports System.IO

Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch compares the selected item's text exactly and sets DataMember to a table of the
    ''' same name, except "Dalembert", which binds "D'Alembert". If no branch matches, nothing is
    ''' rebound and the previous selectedback is saved again. In every branch the grid is rebound
    ''' and selectedback is set before displaydata, minigraph, bankrupttest and checklastbet run.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged


        ' Runs before the branch test, so it happens even when the selected text matches no plan.
        resetnextstakefont(10)

        If ListBox3.SelectedItem = "Level" Then
            DataGrid2.DataMember() = "Level"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = levelnextstake
            globallabel.text = "Level Start Bank = " & leveladvstarty
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "1326" Then
            DataGrid2.DataMember() = "1326"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = onethreenextstake
            globallabel.text = "1326 Start Bank = " & onethreestart1
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()

            checklastbet()

        ElseIf ListBox3.SelectedItem = "Dalembert" Then
            ' The table name differs from the list text, while selectedback keeps the list text
            ' "Dalembert", so the saved setting matches the list entry rather than the table.
            DataGrid2.DataMember() = "D'Alembert"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = dalembertnextstake
            globallabel.text = "D'Alembert Start Bank = " & dalembertbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Fibonacci" Then
            DataGrid2.DataMember() = "Fibonacci"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = fibonaccinextstake
            globallabel.text = "Fibonacci Start Bank = " & fibstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Percentage" Then
            DataGrid2.DataMember() = "Percentage"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = percentagenextstake
            globallabel.text = "Percentage Start Bank = " & percentagestart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Parlay" Then
            DataGrid2.DataMember() = "Parlay"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = parlaynextstake
            globallabel.text = "Parlay Start Bank = " & parlaybank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Pro" Then
            DataGrid2.DataMember() = "Pro"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = pronextstake
            globallabel.text = "Pro Start Bank = " & proadvancedbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Secure" Then
            DataGrid2.DataMember() = "Secure"
            selectedback = ListBox3.SelectedItem
            ' A stake of -10 is handled as "no stake yet", and a prompt is shown in its place.
            ' Only the Secure, Fixed, Kelly, SAW, Bookies Bank V2 and Recovery Type 3 branches
            ' check for it. The other branches show their stake value as it is.
            If secnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = secnextstake
            End If

            globallabel.text = "Secure Start Bank = " & secstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Fixed" Then
            DataGrid2.DataMember() = "Fixed"
            selectedback = ListBox3.SelectedItem
            If fixnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = fixnextstake
            End If
            globallabel.text = "Fixed Start Bank = " & advfixed2
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Kelly" Then
            DataGrid2.DataMember() = "Kelly"
            selectedback = ListBox3.SelectedItem
            If kellynextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = kellynextstake
            End If
            globallabel.text = "kelly Start Bank = " & kellystart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Square Root" Then
            DataGrid2.DataMember() = "Square Root"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = rootnextstake
            globallabel.text = "Square Root Start Bank = " & rootstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Labouchere" Then
            DataGrid2.DataMember() = "Labouchere"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = labonextstake
            globallabel.text = "Labouchere Start Bank = " & labstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Retirement" Then
            DataGrid2.DataMember() = "Retirement"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = retirenextstake
            globallabel.text = "Retirement Start Bank = " & retirestartbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Bookies Bank" Then
            DataGrid2.DataMember() = "Bookies Bank"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = bookienextstake
            globallabel.text = "Bookie Start Bank = " & bookiebank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "XYZ" Then
            DataGrid2.DataMember() = "XYZ"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = xyznextstake
            globallabel.text = "XYZ Start Bank = " & xyzstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Up X Down Y" Then
            DataGrid2.DataMember() = "Up X Down Y"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = infinitenextstake
            globallabel.text = "Up X Down Y Start Bank = " & infinitestartbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "LP 28" Then
            DataGrid2.DataMember() = "LP 28"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = lp28nextstake
            globallabel.text = "L.P. 28 Start Bank = " & lp28startbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Recovery" Then
            DataGrid2.DataMember() = "Recovery"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = recnextstake
            globallabel.text = "Recovery Start Bank = " & recstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "SAW" Then
            DataGrid2.DataMember() = "SAW"
            selectedback = ListBox3.SelectedItem
            If sawnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = sawnextstake
            End If
            globallabel.text = "SAW Start Bank = " & sawstart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox3.SelectedItem = "Rolling Doubles" Then
            DataGrid2.DataMember() = "Rolling Doubles"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = rollnextstake
            globallabel.text = "Rolling Doubles Start Bank = " & rollbank
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Recovery Type 2" Then
            DataGrid2.DataMember() = "Recovery Type 2"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = rt2nextstake
            globallabel.text = "Recovery Type 2 Start Bank = " & rt21
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Bookies Bank V2" Then
            DataGrid2.DataMember() = "Bookies Bank V2"
            selectedback = ListBox3.SelectedItem
            nextstake2.Text = htnextstake
            globallabel.text = "Bookies Bank V2 Start Bank = " & ht1
            ' This check decides what the label finally shows. When htnextstake is -10, the prompt
            ' replaces the value written just above.
            If htnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = htnextstake
            End If
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()

        ElseIf ListBox3.SelectedItem = "Recovery Type 3" Then
            DataGrid2.DataMember() = "Recovery Type 3"
            selectedback = ListBox3.SelectedItem
            If rt3nextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = rt3nextstake
            End If
            globallabel.text = "Recovery Type 3 Start Bank = " & recthreestart
            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        End If

        ' Persists the chosen plan so it can be restored later. If the first save throws, the code
        ' waits one second and tries once more. A second failure is not caught and leaves this
        ' handler as an exception.
        Try
            My.Settings.selectedback = selectedback
            My.Settings.Save()
        Catch
            System.Threading.Thread.Sleep(1000)
            My.Settings.selectedback = selectedback
            My.Settings.Save()
        End Try

    End Sub

    ''' <summary>
    ''' Asks for a single .RENTELIO file, parses it into a DataTable and binds it to the navigator
    ''' and the Ninput grid. Cancelling the dialog changes nothing.
    ''' </summary>
    Sub loadprevioustsmfile()
        Dim openFileDialog1 As New OpenFileDialog

        Try

            openFileDialog1.AddExtension = True
            openFileDialog1.Multiselect = False

            openFileDialog1.Filter = "RENTELIO files (*.RENTELIO)|*.RENTELIO"

            Dim dr As DialogResult = openFileDialog1.ShowDialog()
            If dr = System.Windows.Forms.DialogResult.OK Then
                Dim test As Boolean
                ' CheckFileExists and CheckPathExists are the dialog's validation options, not
                ' results read from the chosen file. With both left True, the dialog itself
                ' refuses a missing file, so test is True whenever those options are on.
                test = openFileDialog1.CheckFileExists And openFileDialog1.CheckPathExists
                If test = True Then
                    selectedfile = openFileDialog1.FileName

                    Dim data_table As DataTable

                    ' The import separator is sepglobal only when applytsmimport is set, and
                    ' otherwise a comma. A file saved with a different separator will not split
                    ' into the expected columns.
                    If applytsmimport = True Then
                        data_table = CSV2DataTable(selectedfile, sepglobal)
                    Else
                        data_table = CSV2DataTable(selectedfile, ",")
                    End If

                    ' One BindingSource over the table's DefaultView is shared by the navigator
                    ' and Ninput, so moving through records in one moves the other.
                    Dim data_source As New BindingSource()
                    data_source.DataSource = data_table.DefaultView
                    Me.BindingNavigator1.BindingSource = data_source
                    Me.Ninput.DataSource = data_source
                    ' The full path is stored for autosave before selectedfile is cut down to the
                    ' bare file name below.
                    betfair.autosavefilename = selectedfile
                    secondstring = "\"
                    ' Strips the folder part so only the file name is shown. Each pass removes
                    ' everything up to and including the first backslash. For example,
                    ' "C:\bets\a.RENTELIO" becomes "bets\a.RENTELIO", then "a.RENTELIO", and the loop ends when
                    ' InStr returns 0.
                    position = InStr(selectedfile, secondstring)
                    While position <> 0
                        selectedfile = selectedfile.Remove(0, position)
                        position = InStr(selectedfile, secondstring)
                    End While
                    file.Text = "Last File Opened = " & selectedfile
                    masterl.Visible = False
                    RichTextBox2.Visible = True
                End If
            End If
        Catch
            ' Any exception from the dialog, the parse or the binding ends up here with the same
            ' message. In that case the labels and visibility are left as they were.
            MessageBox.Show("Unable to Load File")
        Finally
            ' Disposed in Finally so the dialog is released on success, on cancel and on error
            ' alike.
            openFileDialog1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes an optional notes line, a header of three column names, then one line per row of the
    ''' first table in DataGrid2's DataSet, all joined by the export separator.
    ''' </summary>
    Sub quicksaveas()

        Dim stringofwriting As String = Nothing

        ' When export settings apply and exportsepno is 4, exportsepglobal is treated as a
        ' character code and converted with Chr. Any other exportsepno uses it as text. With
        ' export settings off, a comma is used.
        If applytsmexport = True Then
            If exportsepno = 4 Then
                stringofwriting = Chr(exportsepglobal)
            Else
                stringofwriting = exportsepglobal
            End If
        Else
            stringofwriting = ","
        End If



        Dim datarowsaveas As DataRow
        Dim datatablesaveas As DataTable
        Dim o As Integer
        Me.SaveFileDialog1.Filter = "RENTELIO files (*.RENTELIO)|*.RENTELIO"
        ' Cancelling, or an empty file name, goes to the "No File Saved!" branch without creating
        ' a file.
        If Me.SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK And Me.SaveFileDialog1.FileName <> "" Then
            Dim writer As New StreamWriter(Me.SaveFileDialog1.FileName)
            ' The notes line is written only when tsmnotes is not Nothing. An empty string still
            ' writes the opening and closing tags with nothing between them.
            If tsmnotes Is Nothing Then
            Else
                writer.Write("<TSMnotes>" & tsmnotes & "</TSMnotes>")
                writer.Write(writer.NewLine)
            End If

            ' Tables(0) of the bound DataSet is written whatever DataMember is showing. The table
            ' must have at least four columns, since indexes 1 to 3 are read and column 0 is never
            ' written.
            datatablesaveas = CType(DataGrid2.DataSource, DataSet).Tables(0)
            For i As Integer = 1 To 3
                ' Writing a DataColumn writes its ToString text, which is the column name, so the
                ' header holds the names of columns 1 to 3.
                writer.Write(datatablesaveas.Columns(i))
                If i < 3 Then
                    writer.Write(stringofwriting)
                End If
            Next
            writer.Write(writer.NewLine)

            For Each datarowsaveas In datatablesaveas.Rows
                For o = 1 To 3
                    ' A DBNull value writes nothing, but the separator after it is still written,
                    ' so every line keeps three fields. For example, a null middle value gives
                    ' "x,,y".
                    If Not Convert.IsDBNull(datarowsaveas(o)) Then
                        ' A value that contains the separator is quoted, so it reads back as
                        ' one field.
                        writer.Write(QuoteField(datarowsaveas(o).ToString, stringofwriting))
                    End If
                    ' The separator goes only between fields, so no line ends with one.
                    If o < 3 Then
                        writer.Write(stringofwriting)
                    End If
                Next
                writer.Write(writer.NewLine)
            Next
            writer.Close()
            ' As in loading, autosave gets the full path and only the file name is shown in the
            ' label.
            selectedfile = Me.SaveFileDialog1.FileName
            betfair.autosavefilename = selectedfile
            secondstring = "\"
            position = InStr(selectedfile, secondstring)
            While position <> 0
                selectedfile = selectedfile.Remove(0, position)
                position = InStr(selectedfile, secondstring)
            End While
            file.Text = "Last File Saved = " & selectedfile
            masterl.Visible = False
            RichTextBox2.Visible = True
        Else
            MessageBox.Show("No File Saved!")
        End If
    End Sub


End Class
