Imports RENTELIO.My

''' <summary>
''' The analysis and graph windows opened from the main window's "Analysis" and "Graphs" menus.
''' </summary>
Public Class AnalysisWindowTests

    ''' <summary>
    ''' Opens a window from the main menu and runs the action on it once it has loaded (its loading
    ''' screen closed); returns what the action threw.
    ''' </summary>
    Private Shared Function OnWindow(w As results, menu As String, act As Action(Of Form)) As Exception
        Dim err As Exception = Nothing
        Dim handler As Action(Of Form) = Nothing
        handler = Sub(f)
                      If MyProject.Forms.loadingscreen2.Visible Then Harness.OnDialog = handler : Exit Sub
                      Try
                          act(f)
                      Catch ex As Exception
                          err = ex
                      End Try
                      f.Close()
                  End Sub
        Harness.OnDialog = handler
        MenuItem(w, menu).PerformClick()
        Harness.OnDialog = Nothing
        Return err
    End Function

    <Fact>
    Public Sub EWAnalysisPrintItemsReachTheirHandlers()
        ' Running the handlers is left out: their screen copy calls GDI32 BitBlt, which Mono lacks,
        ' and the device contexts it leaves held stop the process when they are finalized.
        Dim f As New ewanalysis
        Dim click = GetType(DevComponents.DotNetBar.BaseItem).GetField("ClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each item In {Tuple.Create(f.ButtonItem2, "Print Preview ", "PrintPreviewToolStripMenuItem1_Click"), Tuple.Create(f.ButtonItem3, "Print", "PrintToolStripMenuItem2_Click")}
            Assert.Equal(item.Item2, item.Item1.Text)
            Dim handlers = CType(click.GetValue(item.Item1), EventHandler)
            Assert.NotNull(handlers)
            Assert.Contains(item.Item3, handlers.GetInvocationList().Select(Function(d) d.Method.Name))
        Next
        f.Dispose()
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

End Class
