Imports RENTELIO.My

''' <summary>
''' The analysis and graph windows opened from the main window's "Analysis" and "Graphs" menus.
''' </summary>
Public Class AnalysisWindowTests

    ''' <summary>Opens a window from the main menu and runs the action on it once it is shown.</summary>
    Private Shared Function OnWindow(w As results, menu As String, act As Action(Of Form)) As Exception
        Dim err As Exception = Nothing
        Harness.OnDialog = Sub(f)
                               Try
                                   act(f)
                               Catch ex As Exception
                                   err = ex
                               End Try
                               f.Close()
                           End Sub
        MenuItem(w, menu).PerformClick()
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

End Class
