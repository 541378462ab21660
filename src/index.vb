Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' Reads a racing index's results into the master table. The address is a web page that holds
''' the results in a table, or a CSV file, as a URL or a file path. The web is read directly, so
''' no browser control is needed.
''' </summary>
Public Class index

    Private Sub index_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strip1.Enabled = False
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim openFileDialog1 As New OpenFileDialog
        openFileDialog1.Filter = "Racing Index Results (*.csv;*.htm;*.html;*.txt)|*.csv;*.htm;*.html;*.txt|All Files (*.*)|*.*"
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then address.Text = openFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Reads the address into a DataTable. A web page gives one row per table row (tr) from the
    ''' text of its cells (td or th); anything else is read as a CSV split on sepChar. The first
    ''' row gives the column names, and a longer row adds columns named by position.
    ''' </summary>
    Public Function Index2DataTable(ByVal filename As String, ByVal sepChar As String) As DataTable

        Dim page As String = New WebClient().DownloadString(filename)
        Dim lines As New List(Of String())
        Dim dt As DataTable = New DataTable

        If page.TrimStart().StartsWith("<") Then
            For Each tr As Match In Regex.Matches(page, "<tr[^>]*>(.*?)</tr>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                Dim cells As MatchCollection = Regex.Matches(tr.Groups(1).Value, "<t[dh][^>]*>(.*?)</t[dh]>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                lines.Add(cells.Cast(Of Match).Select(Function(c) WebUtility.HtmlDecode(Regex.Replace(c.Groups(1).Value, "<[^>]*>", "")).Trim()).ToArray())
            Next
        Else
            For Each another As String In page.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                ' When sepno is 4, sepChar holds a character code, for example "9" for a tab.
                If sepno = 4 Then lines.Add(SplitQuoted(another, Chr(sepChar))) Else lines.Add(SplitQuoted(another, sepChar))
            Next
        End If

        For Each saImportedData As String() In lines
            If dt.Columns.Count = 0 Then
                For Each heading As String In saImportedData
                    Try
                        dt.Columns.Add(heading)
                    Catch
                        MessageBox.Show("Data is unrecognisable. Please send your file to support@helpdesk.example for further help.")
                    End Try
                Next
            Else
                Dim drNewRow As DataRow = dt.NewRow()
                For iColumnNo As Integer = 0 To saImportedData.GetUpperBound(0)
                    If dt.Columns.Count = iColumnNo Then dt.Columns.Add(iColumnNo + 1)
                    drNewRow(iColumnNo) = saImportedData(iColumnNo)
                Next
                dt.Rows.Add(drNewRow)
            End If
            no.Text = dt.Rows.Count
        Next

        Return dt

    End Function

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        strip1.Enabled = True

        Try
            Dim dt As DataTable = Index2DataTable(address.Text.Trim(), sepglobal)
            If dt.Rows.Count = 0 Then
                strip1.Enabled = False
                MessageBox.Show("No results found at this address. It must be a web page with the results in a table, or a CSV file.")
                Exit Sub
            End If
            selectedfile = address.Text.Trim()
            betfair.autosavefilename = selectedfile

            Dim BS As New BindingSource
            BS.DataSource = dt.DefaultView
            results.BindingNavigator1.BindingSource = BS
            results.Ninput.DataSource = BS

            results.file.Text = "Last File Opened = " + selectedfile.Substring(selectedfile.LastIndexOfAny({"/"c, "\"c}) + 1)
            results.masterl.Visible = False
            results.RichTextBox2.Visible = True
            strip1.Enabled = False

            Me.Close()
        Catch
            strip1.Enabled = False
            MessageBox.Show("Error Reading data.. Please Try again. Make sure the address is correct, and for a web address that internet is connected ok and the site is online.")
        End Try

    End Sub
End Class
