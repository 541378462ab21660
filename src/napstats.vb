Imports System.IO
Imports System.Net


Public Class napstats

    Private importing As Boolean = False

    ''' <summary>
    ''' The status strip stays disabled until an import starts, and the browser opens on the stats
    ''' site so its CSV link can be found.
    ''' </summary>
    Private Sub napstats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        strip1.Enabled = False 'Disable status ctrl s that are used only in When we use the scraper
        Dim url As String = Replace(My.Application.Info.DirectoryPath, ":", "|") 'Clean string urls and dir strings
        url = Replace(My.Application.Info.DirectoryPath, "\", "/")
        url = "http://www.napstats.co.uk"
        WebBrowser1.Navigate(New Uri(url))

    End Sub

    ''' <summary>
    ''' Reads a CSV from a URL into a DataTable. The first line gives the column names, and every
    ''' later line becomes one row.
    ''' </summary>
    Public Function CSV2DataTableweb(ByVal filename As String, ByVal sepChar As String) As DataTable

        Dim lineCount As Integer
        lineCount = 0       ' Used to count line no to see total no of lines in a file
        ' The request is made outside the Try, so a failed download throws to the caller instead
        ' of returning an empty table.
        Dim rah As System.Net.WebResponse = System.Net.WebRequest.Create(filename).GetResponse()
        Dim sr As StreamReader = Nothing

        Dim dt As DataTable = New DataTable
        Dim saImportedData As Array
        Dim another As String
        Dim firstLineContainsColumnNames As Boolean = False
        Dim lineNumber As Integer = 1
        Dim lineChecker As Integer = 0

        Try
            Try

                ' Add in exception handling
                sr = New StreamReader(rah.GetResponseStream)

            Catch
                Return dt
            End Try

            While Not sr.EndOfStream
                no.Text = lineCount
                If lineCount Mod 20 = 0 Then
                    ' Yielding every 20 lines lets the line counter repaint, but other UI events
                    ' can also run during the read.
                    Application.DoEvents()
                End If
                lineCount = lineCount + 1 ' KEEP COUNT OF LINE NO  
                another = sr.ReadLine()

                ' Quotes are removed while splitting, so a separator inside a quoted value stays
                ' part of that value.
                If (sepno = 4) Then ' check if char is specified as text or symbol.
                    ' When sepno is 4, sepChar holds a character code, for example "9" becomes a
                    ' tab.
                    saImportedData = SplitQuoted(another, Chr(sepChar))
                Else
                    saImportedData = SplitQuoted(another, sepChar)
                End If

                Dim drNewRow As DataRow
                Dim iColumnNo As Integer = 0

                If firstLineContainsColumnNames = False Then
                    ' First line of data becomes column headings so just add columns
                    For iColumnNo = 0 To saImportedData.GetUpperBound(0)

                        Try ' add a try or catch statment to stop errors with mismatch csv data...
                            ' A duplicate or invalid header gets a generated name after the
                            ' message, so the column count stays equal to the field count.
                            dt.Columns.Add(CStr(saImportedData.GetValue(iColumnNo)))
                        Catch
                            dt.Columns.Add()
                            MessageBox.Show("Data is unrecognisable. Please send your file to support@helpdesk.example for further help.")
                        End Try
                    Next
                    iColumnNo = 0
                    firstLineContainsColumnNames = True

                Else

                    ' Create new row
                    drNewRow = dt.NewRow()

                    For iColumnNo = 0 To saImportedData.GetUpperBound(0)

                        Try  'add in missing columns if needed
                            ' A row with more fields than columns gets extra columns named by
                            ' position. With 3 columns, index 3 adds "4".
                            If dt.Columns.Count = iColumnNo Then
                                dt.Columns.Add(iColumnNo + 1)
                            End If
                            drNewRow(iColumnNo) = saImportedData.GetValue(iColumnNo)

                        Catch
                            MessageBox.Show("Data is unrecognisable. Please try a different CSV seperator or send your file to support@helpdesk.example for further help.")
                        End Try
                    Next
                    iColumnNo = 0

                    dt.Rows.Add(drNewRow)

                End If
            End While


            ' The header line is counted, so 101 lines shows 100.
            no.Text = lineCount - 1

        Finally
            If Not sr Is Nothing Then
                sr.Close()
            End If
        End Try

        Return dt

    End Function


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        If importing Then Exit Sub
        strip1.Enabled = True  ' Enable Status strip on clickig Button

        Try

            ' Searching variables for text search
            Dim file As String = "?"

            If WebBrowser1.Document Is Nothing Then
                ' Mono's browser control loads no page and gives no Document, so the site's page
                ' is read directly.
                firststring = New WebClient().DownloadString("http://www.napstats.co.uk")
            Else
                firststring = WebBrowser1.Document.Body.OuterHtml()  'Get the Outer Html of the web browser in the form.
            End If

            secondstring = "./csv/"
            position = InStr(firststring, secondstring) 'Find Position CSv starts

            If position <> 0 Then
                ' InStr is 1-based, so the 0-based start skips the leading "." and the result
                ' begins with "/csv/". Short HTML throws to the Catch below.
                file = firststring.Substring(position, 19)  'Get the csv file from the firstStirng OUterHTML 
            End If

            If file = "?" Then
                ' Do Nothing
                Exit Sub
            Else
                selectedfile = "http://www.napstats.co.uk" + file 'Form csv HTTP path string to read the file directly from the internet
            End If

            'Globally save file to be used to use with the new table manager class
            betfair.autosavefilename = selectedfile 'create a global string to use with our new table manager class
            importing = True
            Dim dt As DataTable
            Try
                dt = CSV2DataTableweb(selectedfile, sepglobal)   ' return the dt
            Finally
                importing = False
            End Try

            Dim BS As New BindingSource
            BS.DataSource = dt.DefaultView


            results.BindingNavigator1.BindingSource = BS
            results.Ninput.DataSource = BS

            secondstring = "\"
            position = InStr(selectedfile, secondstring)

            ' Removes text up to each backslash, leaving what follows the last one.
            Do Until position = 0
                selectedfile = selectedfile.Remove(0, position)
                position = InStr(selectedfile, secondstring)
            Loop

            results.file.Text = "Last File Opened = " + selectedfile  'Label in results FOrm
            results.masterl.Visible = False
            results.RichTextBox2.Visible = True
            strip1.Enabled = False

            Me.Close()  'CLose the form.
        Catch
            strip1.Enabled = False
            MessageBox.Show("Error Reading data.. Please Try again. Make sure internet is connected ok. Make sure both napstats.co.uk and ixbelix sites are online.")
        End Try


    End Sub
End Class
