Imports RENTELIO.My

''' <summary>
''' What a user does on the main window, done through the program's own code: a bet file read into
''' the Master Table, a menu item clicked.
''' </summary>
Public Module UserSteps

    ''' <summary>A bet table read by the program's reader from a comma file with a header.</summary>
    Public Function Bets(ParamArray rows As String()) As DataTable
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllLines(path, {"Horse,odds,WinLose"}.Concat(rows).ToArray())
        Module1.csvhead = True
        Module1.sepno = 0
        Return MyProject.Forms.results.CSV2DataTable(path, ",")
    End Function

    ''' <summary>Shows the table in the Master Table, as a loaded file is shown.</summary>
    Public Sub Enter(w As results, tb As DataTable)
        Dim bs As New BindingSource With {.DataSource = tb.DefaultView}
        w.BindingNavigator1.BindingSource = bs
        w.Ninput.DataSource = bs
    End Sub

    ''' <summary>Chooses the Back (0), Lay (1) or E/W (2) tab, enters the bets and runs "Update Results" (no filter, no Dutch mode).</summary>
    Public Function Update(tab As Integer, ParamArray rows As String()) As results
        Dim w As results = Harness.MainWindow()
        w.SuperTabControl2.SelectedTabIndex = tab
        Application.DoEvents()
        Enter(w, Bets(rows))
        Module1.dutchmode = False : w.combofilter1.SelectedIndex = 0 : w.combofilter2.SelectedIndex = 0
        w.Button6.PerformClick()
        Application.DoEvents()
        Harness.Watch()
        Return w
    End Function

    ''' <summary>The menu item (at any depth) of a form's bars with this caption; the last one when captions repeat.</summary>
    Public Function MenuItem(f As Control, text As String) As ToolStripItem
        Dim found As ToolStripItem = Nothing
        For Each s As ToolStrip In Harness.AllControls(f).OfType(Of ToolStrip)()
            Dim hit = Find(s.Items, text)
            If hit IsNot Nothing Then found = hit
        Next
        Return found
    End Function

    Private Function Find(items As ToolStripItemCollection, text As String) As ToolStripItem
        Dim found As ToolStripItem = Nothing
        For Each i As ToolStripItem In items
            If i.Text = text Then found = i
            Dim d = TryCast(i, ToolStripDropDownItem)
            If d IsNot Nothing AndAlso Find(d.DropDownItems, text) IsNot Nothing Then found = Find(d.DropDownItems, text)
        Next
        Return found
    End Function

End Module
