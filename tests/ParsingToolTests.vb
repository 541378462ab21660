Imports System.Net
Imports System.Net.Sockets
Imports RENTELIO.My

''' <summary>
''' The toolbar's "Parsing Tools": the racing index and napstats tools, each reading pages and CSVs
''' served from this machine. The napstats site's fixed address reaches the served ones through
''' the runtime's proxy setting.
''' </summary>
Public Class ParsingToolTests

    ''' <summary>Serves the texts of Pages by path on 127.0.0.1, one request a connection; 404 for any other path.</summary>
    Private Class Site
        Implements IDisposable
        ''' <summary>
        ''' Maps request paths such as "/" to response bodies. Tests fill it after construction, and
        ''' Serve reads it on the thread that runs the accept callback.
        ''' </summary>
        Public ReadOnly Pages As New Dictionary(Of String, String)
        Public ReadOnly Address As String
        ''' <summary>
        ''' Port 0 lets the system choose a free port; the constructor reads the chosen one back
        ''' from LocalEndpoint.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

        Public Sub New()
            listener.Start()
            Address = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port
            ' Accepts are chained: each Serve call starts the next accept, so one accept is
            ' pending at a time.
            listener.BeginAcceptTcpClient(AddressOf Serve, Nothing)
        End Sub

        Private Sub Serve(ar As IAsyncResult)
            ' The ObjectDisposedException caught below comes from ending an accept after Dispose
            ' has stopped the listener.
            Try
                Using client = listener.EndAcceptTcpClient(ar), stream = client.GetStream()
                    ' The next accept begins before this request is handled, so a second
                    ' connection can arrive while this one is answered.
                    listener.BeginAcceptTcpClient(AddressOf Serve, Nothing)
                    Dim reader As New StreamReader(stream)
                    ' A proxied request names the whole URL; either way its path picks the page.
                    Dim path As String = New Uri(New Uri(Address), reader.ReadLine().Split(" "c)(1)).AbsolutePath
                    ' The headers are skipped up to the blank line, and no body is read. If the
                    ' stream ends, ReadLine gives Nothing, which VB compares as equal to "", so
                    ' the loop stops.
                    Do While reader.ReadLine() <> "" : Loop
                    Dim body As String = Nothing
                    Dim found As Boolean = Pages.TryGetValue(path, body)
                    Dim bytes = Text.Encoding.UTF8.GetBytes(If(body, "Not Found"))
                    ' Content-Length is the UTF-8 byte count of the body, so the length stays
                    ' right for non-ASCII text. Connection: close fits the one request served per
                    ' connection.
                    Dim head = Text.Encoding.ASCII.GetBytes(If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(bytes, 0, bytes.Length)
                End Using
            Catch ex As ObjectDisposedException
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            listener.Stop()
        End Sub
    End Class

    ''' <summary>
    ''' The link on the page is relative ("./csv/..."). The file label the test expects names it
    ''' under the napstats site address.
    ''' </summary>
    Private Const NapPage As String = "<html><body><p>Results of 01/01/2014: <a href=""./csv/2014-01-01.csv"">./csv/2014-01-01.csv</a></p></body></html>"
    ''' <summary>
    ''' The Result column holds the places 1, 3 and 5.
    ''' </summary>
    Private Const NapCsv As String = "Horse,Odds,Result" & vbLf & "Alpha,2.5,1" & vbLf & "Bravo,4.0,3" & vbLf & "Charlie,11,5" & vbLf

    ''' <summary>Clicks the main window's menu item of that caption.</summary>
    Private Shared Sub ClickMenu(r As results, caption As String)
        ' Only each strip's top-level drop-down items and their direct children are collected.
        ' Captions must match exactly, including any "&".
        Dim items As New List(Of ToolStripItem)
        For Each strip As ToolStrip In Harness.AllControls(r).OfType(Of ToolStrip)()
            For Each top As ToolStripDropDownItem In strip.Items.OfType(Of ToolStripDropDownItem)()
                items.Add(top)
                items.AddRange(top.DropDownItems.Cast(Of ToolStripItem))
            Next
        Next
        ' First throws if no item has that caption, which fails the test.
        items.First(Function(i) i.Text = caption).PerformClick()
    End Sub

    Private Shared Function Rows(r As results) As String()
        ' The master grid is bound through a BindingSource to a DataView. Reading the DataTable
        ' beneath it gives the stored rows, whose fields are joined with "|".
        Dim tb As DataTable = CType(CType(r.Ninput.DataSource, BindingSource).DataSource, DataView).Table
        Return tb.Rows.Cast(Of DataRow).Select(Function(row) String.Join("|", row.ItemArray)).ToArray()
    End Function

    Private Shared Sub Reset()
        ' The separator and the win/lose strings are module state shared between tests, so each
        ' test sets those its parsed rows depend on.
        Module1.sepglobal = "," : Module1.sepno = 1
        winlosestring.bws = "1" : winlosestring.bequals = True : winlosestring.unfin = "0"
    End Sub

    <Fact>
    Public Sub NapstatsImportsTheCsvLinkedFromTheSitesPage()
        Dim r As results = Harness.MainWindow()
        Reset()
        Using site As New Site
            site.Pages("/") = NapPage
            site.Pages("/csv/2014-01-01.csv") = NapCsv
            Dim runtime As IWebProxy = WebRequest.DefaultWebProxy
            ' With the served address as the default proxy, the requests for the fixed napstats
            ' host reach Site. The previous proxy is restored in Finally even if a click throws.
            WebRequest.DefaultWebProxy = New WebProxy(site.Address)
            Try
                ClickMenu(r, "Napstats Parsing Tool")
                MyProject.Forms.napstats.ButtonX1.PerformClick()
            Finally
                WebRequest.DefaultWebProxy = runtime
            End Try
        End Using
        ' No message was recorded during the import.
        Assert.Empty(Harness.Seen)
        Assert.Equal({"Alpha|2.5|1", "Bravo|4.0|3", "Charlie|11|5"}, Rows(r))
        ' The label shows the napstats URL of the CSV even though its bytes came from Site.
        Assert.Equal("Last File Opened = http://www.napstats.co.uk/csv/2014-01-01.csv", r.file.Text)

        r.Button6.PerformClick()
        ' After Reset, iswin maps the results 1, 3 and 5 to "1", "L" and "L".
        Assert.Equal({"1", "L", "L"}, Module1.excelwinarray.Select(Function(w) winlosestring.iswin(w)).ToArray())
        Assert.Equal(11.0F, Module1.exceloddsarray(2))
    End Sub

    <Fact>
    Public Sub NapstatsReportsACsvTheSiteDoesNotServe()
        Dim r As results = Harness.MainWindow()
        Reset()
        ' The bound source is kept so the test can check that a failed read leaves the master
        ' grid's binding in place.
        Dim before = r.Ninput.DataSource
        Using site As New Site
            site.Pages("/") = NapPage
            Dim runtime As IWebProxy = WebRequest.DefaultWebProxy
            WebRequest.DefaultWebProxy = New WebProxy(site.Address)
            Try
                ClickMenu(r, "Napstats Parsing Tool")
                MyProject.Forms.napstats.ButtonX1.PerformClick()
            Finally
                WebRequest.DefaultWebProxy = runtime
            End Try
        End Using
        Assert.Contains(Harness.Seen, Function(s) s.Contains("Error Reading data"))
        Assert.Same(before, r.Ninput.DataSource)
        ' The test closes the tool's form itself so that a later test does not find it open.
        MyProject.Forms.napstats.Close()
    End Sub

    <Fact>
    Public Sub IndexReadsAServedPageTableOrCsvIntoTheMasterTable()
        Dim r As results = Harness.MainWindow()
        Reset()
        Using site As New Site
            ' The header row uses th cells. The data rows mix a link, an entity, upper-case tags
            ' and padded text. The expected rows show the header dropped, the link text kept,
            ' "&amp;" decoded and " 4 " trimmed.
            site.Pages("/results.html") = "<html><body><table>" & vbLf &
                "<tr><th>Horse</th><th>SP</th><th>Result</th></tr>" & vbLf &
                "<tr class=""odd""><td><a href=""/h/1"">Red Rum</a></td><td>5.5</td><td>1</td></tr>" & vbLf &
                "<TR><TD>Desert Orchid &amp; Co</TD><TD> 4 </TD><TD>L</TD></TR></table></body></html>"
            ' The expected rows show the quotes around "Mill House" removed.
            site.Pages("/results.csv") = "Horse,SP,Result" & vbCrLf & """Mill House"",7,L" & vbCrLf & "Shergar,2.5,1" & vbCrLf

            ClickMenu(r, "Racing Index Parsing Tool")
            MyProject.Forms.index.address.Text = site.Address & "/results.html"
            MyProject.Forms.index.ButtonX1.PerformClick()
            Assert.Equal({"Red Rum|5.5|1", "Desert Orchid & Co|4|L"}, Rows(r))
            ' For an address the label shows only the last path segment.
            Assert.Equal("Last File Opened = results.html", r.file.Text)
            r.Button6.PerformClick()
            Assert.Equal({"Red Rum", "Desert Orchid & Co"}, Module1.excelhorsearray)

            ' The tool is opened from the menu again for the second address.
            ClickMenu(r, "Racing Index Parsing Tool")
            MyProject.Forms.index.address.Text = site.Address & "/results.csv"
            MyProject.Forms.index.ButtonX1.PerformClick()
            ' The CSV's rows replace the HTML rows rather than being added after them.
            Assert.Equal({"Mill House|7|L", "Shergar|2.5|1"}, Rows(r))
        End Using
        Assert.Empty(Harness.Seen)
    End Sub

    <Fact>
    Public Sub IndexReportsAMissingAddressOrAPageWithoutResults()
        Dim r As results = Harness.MainWindow()
        Reset()
        Dim before = r.Ninput.DataSource
        Using site As New Site
            site.Pages("/empty.html") = "<html><body><p>No racing today</p></body></html>"
            ClickMenu(r, "Racing Index Parsing Tool")
            Dim f As index = MyProject.Forms.index
            ' A path missing from Pages gets a 404, which the tool reports as a read error.
            f.address.Text = site.Address & "/gone.csv"
            f.ButtonX1.PerformClick()
            Assert.Contains(Harness.Seen, Function(s) s.Contains("Error Reading data"))
            f.address.Text = site.Address & "/empty.html"
            ' A page served with 200 but holding no table reports no results, and the form stays
            ' open for another address.
            f.ButtonX1.PerformClick()
            Assert.Contains(Harness.Seen, Function(s) s.Contains("No results found at this address"))
            Assert.True(f.Visible)
            f.Close()
        End Using
        ' Neither failure rebinds the master grid.
        Assert.Same(before, r.Ninput.DataSource)
    End Sub

End Class
