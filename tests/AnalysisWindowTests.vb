Imports RENTELIO.My

''' <summary>
''' The analysis and graph windows opened from the main window's "Analysis" and "Graphs" menus.
''' </summary>
Public Class AnalysisWindowTests
    Implements IDisposable

    ''' <summary>Back to the Back tab, where the other tests start.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.results.SuperTabControl2.SelectedTabIndex = 0
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Opens a window from the main menu and runs the action on it once it has loaded (its loading
    ''' screen closed, or two seconds passed); returns what the opening or the action threw.
    ''' </summary>
    Private Shared Function OnWindow(w As results, menu As String, act As Action(Of Form)) As Exception
        Dim err As Exception = Nothing, window As Form = Nothing
        Dim handler As Action(Of Form) = Nothing, waits As Integer = 0
        handler = Sub(f)
                      ' A message shown over the window while it loads (the program's error message) is closed first.
                      Dim top As Form = Application.OpenForms.Cast(Of Form)().Last(Function(x) x.Modal AndAlso x.Visible)
                      If top IsNot f Then
                          If err Is Nothing Then err = New Exception("message while loading: " & top.Text)
                          top.Close() : Harness.OnDialog = handler : Exit Sub
                      End If
                      waits += 1
                      If MyProject.Forms.loadingscreen2.Visible And waits < 40 Then Harness.OnDialog = handler : Exit Sub
                      window = f
                      Try
                          act(f)
                      Catch ex As Exception
                          err = ex
                      End Try
                      f.Close()
                  End Sub
        Harness.OnDialog = handler
        Try
            MenuItem(w, menu).PerformClick()
        Catch ex As Exception
            err = ex
        End Try
        Harness.OnDialog = Nothing
        ' A closed dialog is only hidden; disposed, the next opening loads it afresh.
        If window IsNot Nothing Then window.Dispose()
        Return err
    End Function

    ''' <summary>
    ''' "Print Preview" on the Back, Lay and E/W analysis windows copies the window as shown and goes
    ''' on to Mono's preview, which shows the page, or without a printer ends in Mono's printer
    ''' message; the program keeps running.
    ''' </summary>
    <Fact>
    Public Sub PrintPreviewCopiesEachAnalysisWindow()
        Dim w = Harness.MainWindow()
        Steps.LoadBets("Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
        For tab As Integer = 0 To 2
            w.SuperTabControl2.SelectedTabIndex = tab
            Dim copy As Bitmap = Nothing, waits As Integer = 0, pages As Integer = 0
            ' The preview stays open until it has drawn its pages, which asks for the printer.
            Dim preview As Action(Of Form) = Nothing
            preview = Sub(p)
                          waits += 1
                          ' Mono's preview keeps the pages it has drawn in a private field.
                          If TypeOf p Is PrintPreviewDialog Then pages = If(CType(GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(CType(p, PrintPreviewDialog).PrintPreviewControl), Array)?.Length, 0)
                          ' The analysis window (under the menu's own message loop) and the preview wait until the page is drawn; a message is answered.
                          If p.GetType().Name <> "MessageBoxForm" AndAlso pages = 0 AndAlso waits < 100 Then Harness.OnDialog = preview Else p.Close()
                      End Sub
            Harness.Seen.Clear()
            ' After the answering timer's tick, so that the preview and its message are answered.
            Harness.OnDialog = Sub(f) f.BeginInvoke(Sub()
                                                        Harness.OnDialog = preview
                                                        Steps.ClickIn(f, "Print Options", "Print Preview")
                                                        copy = CType(f.GetType().GetField("Print_Image", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Bitmap)
                                                        f.Close()
                                                    End Sub)
            Steps.Click("Analysis")
            Assert.NotNull(copy)
            Dim colours As New HashSet(Of Integer)
            For x As Integer = 0 To copy.Width - 1 Step 7
                For y As Integer = 0 To copy.Height - 1 Step 7
                    colours.Add(copy.GetPixel(x, y).ToArgb())
                Next
            Next
            Assert.True(colours.Count > 2, "blank copy on tab " & tab)
            Assert.True(pages > 0 OrElse Harness.Seen.Any(Function(s) s.Contains("No printers are installed.")), "no page and no printer message on tab " & tab)
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Application.DoEvents()
        Assert.False(w.IsDisposed)
    End Sub

    <Fact>
    Public Sub EveryBackAndLayPlanHasADrawdown()
        For tab As Integer = 0 To 1
            Dim w = UserSteps.Update(tab, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
            Dim drawn As New List(Of String)
            Dim err = OnWindow(w, "Cumulative Draw Down", Sub(f)
                                                              Dim d = CType(f, drawdown)
                                                              For Each plan In d.ComboBox2.Items.Cast(Of String)().ToList()
                                                                  d.ComboBox2.SelectedItem = plan
                                                                  If d.zg1.GraphPane.CurveList(0).Points.Count = 3 Then drawn.Add(plan)
                                                              Next
                                                          End Sub)
            Assert.Null(err)
            Assert.Equal(If(tab = 0, Module1.custombackplans, Module1.customlayplans).Cast(Of String)(), drawn)
        Next
    End Sub

    <Fact>
    Public Sub LayGraphWorksWithoutTheLayLevelPlan()
        Harness.MainWindow()
        Dim lays = Module1.customlayplans
        Module1.customlayplans = New ArrayList(lays.Cast(Of String)().Where(Function(p) p <> "Lay Level").ToArray())
        Module1.excellaylevelcumprofitarray = Nothing
        Module1.setcustomplans()
        Module1.selectedlay = "Lay Liability"
        Module1.laygraphfirst = False
        Try
            Dim w = UserSteps.Update(1, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
            Dim points As Integer
            Dim err = OnWindow(w, "Cumulative Total ", Sub(f) points = CType(f, laygraph).zg1.GraphPane.CurveList("Lay Liability").Points.Count)
            Assert.Null(err)
            Assert.Equal(3, points)
        Finally
            Module1.customlayplans = lays
            Module1.setcustomplans()
            Module1.laygraphfirst = False
        End Try
    End Sub

    <Fact>
    Public Sub LayGraphYRangeStartsAtTheLowestPlottedPoint()
        Module1.laygraphfirst = False
        Dim w = UserSteps.Update(1, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L", "Mill House,6,L")
        Dim lowest, highest As Double, scale As ZedGraph.Scale = Nothing
        Dim err = OnWindow(w, "Cumulative Total ", Sub(f)
                                                       Dim g = CType(f, laygraph)
                                                       For i As Integer = 0 To g.CheckedListBox1.Items.Count - 1
                                                           g.CheckedListBox1.SetItemChecked(i, {"Lay Level", "Lay Liability"}.Contains(CStr(g.CheckedListBox1.Items(i))))
                                                       Next
                                                       g.Button2.PerformClick()
                                                       Dim ys = g.zg1.GraphPane.CurveList.Cast(Of ZedGraph.CurveItem)().SelectMany(Function(c) Enumerable.Range(0, c.Points.Count).Select(Function(k) c.Points(k).Y)).ToList()
                                                       lowest = ys.Min() : highest = ys.Max()
                                                       scale = g.zg1.GraphPane.YAxis.Scale
                                                   End Sub)
        Assert.Null(err)
        Assert.Equal(lowest, scale.Min, 2)
        Assert.True(scale.Max >= highest)
    End Sub

    <Fact>
    Public Sub OddsFrequencyCountsOddsOfOnePointFiveInTheFirstBand()
        Dim wins As Func(Of String, Boolean)() = {Function(r) winlosestring.iswin(r) = "1", Function(r) winlosestring.layiswin(r) <> "1", Function(r) {"W", "P"}.Contains(winlosestring.ewiswin(r))}
        For tab As Integer = 0 To 2
            Dim w = UserSteps.Update(tab, "Red Rum,1.5,1", "Arkle,1.5,L", "Mill House,3,L")
            Dim all, won As ZedGraph.IPointList
            Dim err = OnWindow(w, "Odds Frequency ", Sub(f)
                                                         Dim o = CType(f, oddsfreq)
                                                         o.ComboBox1.SelectedIndex = 2 ' all odds and winning odds
                                                         all = o.zed1.GraphPane.CurveList(0).Points
                                                         won = o.zed1.GraphPane.CurveList(1).Points
                                                     End Sub)
            Assert.Null(err)
            Assert.Equal(2.0, all(0).Y)
            Assert.Equal(3.0, Enumerable.Range(0, all.Count).Sum(Function(k) all(k).Y))
            Assert.Equal(CDbl({"1", "L"}.Count(wins(tab))), won(0).Y)
        Next
    End Sub

End Class
