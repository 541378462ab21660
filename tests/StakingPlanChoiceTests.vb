Imports RENTELIO.My

''' <summary>
''' "Choose Available Staking Plans" (chooseplans): which back and lay plans the program runs.
''' </summary>
Public Class StakingPlanChoiceTests
    Implements IDisposable

    ''' <summary>Every plan in use again for the other tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Later tests expect every plan available and the Back tab shown, whatever this test
        ' chose.
        AllPlans()
        MyProject.Forms.results.SuperTabControl2.SelectedTabIndex = 0
    End Sub

    ''' <summary>Every plan in use, as on a first start.</summary>
    Private Shared Sub AllPlans()
        ' New ArrayList copies the master lists, so unticking plans in the custom lists never
        ' changes backplans or layplans.
        Module1.custombackplans = New ArrayList(Module1.backplans)
        Module1.customlayplans = New ArrayList(Module1.layplans)
        ' The settings take the same ArrayList objects as Module1, so both hold one list per
        ' family.
        MySettings.Default.customback = Module1.custombackplans
        MySettings.Default.customlay = Module1.customlayplans
        Module1.selectedback = "Level"
        Module1.selectedlay = "Lay Level"
        ' setcustomplans is called only after both lists and both selections are set.
        Module1.setcustomplans()
    End Sub

    ''' <summary>
    ''' Item lists become string arrays so Assert.Equal compares them in order.
    ''' </summary>
    Private Shared Function Items(list As ListBox) As String()
        Return list.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub SavedChoiceIsKeptInOrderAndOnlyThosePlansRun()
        Dim w As results = Harness.MainWindow()
        Harness.Watch() ' the start-up's own dialogs are not this test's
        AllPlans()
        SmallDialogTests.LoadBets(w, "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,L")
        SmallDialogTests.Update(w)
        ' Unticked: Level and Percentage (the plan on show is Level), Lay Level and Maria.
        Harness.OnDialog = Sub(f)
                               Dim c As chooseplans = CType(f, chooseplans)
                               ' The dialog must open with every item ticked, matching AllPlans.
                               Assert.Equal(c.backlist.Items.Count, c.backlist.CheckedItems.Count)
                               For Each plan As String In {"Level", "Percentage"}
                                   ' IndexOf gives -1 for a plan that is not listed, and
                                   ' SetItemChecked then throws, so a missing plan fails the test
                                   ' here.
                                   c.backlist.SetItemChecked(c.backlist.Items.IndexOf(plan), False)
                               Next
                               For Each plan As String In {"Maria", "Lay Level"}
                                   c.laylist.SetItemChecked(c.laylist.Items.IndexOf(plan), False)
                               Next
                               c.ButtonX1.PerformClick()
                           End Sub

        ' Running the handler opens the chooser, and OnDialog answers it once it shows.
        SmallDialogTests.ClickItem(w, "ButtonItem39_Click")

        ' Skip(2) expects Level and Percentage to be the first two back plans, so the kept plans
        ' stay in their original order.
        Dim back() As String = Module1.backplans.Skip(2).ToArray()
        Dim lay() As String = Module1.layplans.Where(Function(p) p <> "Maria" And p <> "Lay Level").ToArray()
        Assert.Equal(back, Module1.custombackplans.Cast(Of String).ToArray())
        Assert.Equal(lay, Module1.customlayplans.Cast(Of String).ToArray())
        Assert.Equal(back, Items(w.ListBox3))
        Assert.Equal(lay, Items(w.ListBox2))
        ' The plan on show was unticked, so selectedback no longer holds "Level"; the same value
        ' is checked again in the reloaded settings.
        Assert.Equal("1326", Module1.selectedback)
        Dim tables As DataTableCollection = CType(w.DataGrid2.DataSource, DataSet).Tables
        ' There is one results table for each back plan still in use, and none for the unticked
        ' plans.
        Assert.Equal(back.Length, tables.Count)
        Assert.False(tables.Contains("Level") Or tables.Contains("Percentage"))
        ' Every dialog seen since Watch is the chooser itself, so no warning appeared.
        Assert.All(Harness.Seen, Sub(d) Assert.StartsWith("Choose Available Staking Plans|", d))
        ' Saved: read back from the settings file, as the next start reads them.
        MySettings.Default.Reload()
        Assert.Equal(back, MySettings.Default.customback.Cast(Of String).ToArray())
        Assert.Equal(lay, MySettings.Default.customlay.Cast(Of String).ToArray())
        Assert.Equal("1326", MySettings.Default.selectedback)

        ' After a restart the Level plans have never run; both families still update.
        Module1.excellevelcumprofitarray = Nothing
        Module1.excellaylevelcumprofitarray = Nothing
        SmallDialogTests.Update(w)
        ' A change of tab rebuilds the tables, now for the lay family, from the last update.
        w.SuperTabControl2.SelectedTabIndex = 1
        tables = CType(w.DataGrid2.DataSource, DataSet).Tables
        Assert.Equal(lay.Length, tables.Count)
        Assert.False(tables.Contains("Lay Level") Or tables.Contains("Maria"))
        ' "N/A" would mean the lay family produced no total.
        Assert.NotEqual("N/A", w.cumtotal.Text)
    End Sub

    <Fact>
    Public Sub EmptyingAFamilyOrCancellingChangesNothing()
        Dim w As results = Harness.MainWindow()
        Harness.Watch() ' the start-up's own dialogs are not this test's
        AllPlans()
        For Each lay As Boolean In {False, True}
            ' Show opens the default instance without blocking, so the test can press its buttons
            ' itself.
            Dim c As chooseplans = MyProject.Forms.chooseplans
            c.Show()
            Dim list As CheckedListBox = If(lay, c.laylist, c.backlist)
            ' Only one family is emptied; the other stays fully ticked.
            For i As Integer = 0 To list.Items.Count - 1
                list.SetItemChecked(i, False)
            Next
            c.ButtonX1.PerformClick()
            ' The warning has an empty title, and the dialog stays open after it.
            Assert.Equal("|Please choose at least one Back and one Lay Staking Plan", Harness.Seen.Last())
            Assert.True(c.Visible)
            ' ButtonX3 leaves the dialog; the asserts after the loop check that it saved nothing.
            c.ButtonX3.PerformClick()
        Next

        Assert.All(Harness.Seen, Sub(d) Assert.Equal("|Please choose at least one Back and one Lay Staking Plan", d))
        ' Both families and both list boxes must still hold every plan in the original order.
        Assert.Equal(Module1.backplans, Module1.custombackplans.Cast(Of String).ToArray())
        Assert.Equal(Module1.layplans, Module1.customlayplans.Cast(Of String).ToArray())
        Assert.Equal(Module1.backplans, Items(w.ListBox3))
        Assert.Equal(Module1.layplans, Items(w.ListBox2))
    End Sub

End Class
