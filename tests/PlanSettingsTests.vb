Imports RENTELIO.My

''' <summary>
''' "Edit Staking Plan Settings" when a stored value will not go into its control (the plan falls
''' back to its defaults), the plan resets, and the remembered tab.
''' </summary>
Public Class PlanSettingsTests
    Implements IDisposable

    ''' <summary>Back to the Back tab, where the other tests start.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.results.SuperTabControl2.SelectedTabIndex = 0
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Opens the tab's plan settings dialog, notes what the controls show once it has loaded, then
    ''' presses "Save Changes" (after the answering tick); messages shown over the dialog are
    ''' closed, and the dialog too if the save left it open.
    ''' </summary>
    Private Shared Function ShownThenSaved(w As results, tab As Integer, shown As Func(Of Form, String())) As String()
        w.SuperTabControl2.SelectedTabIndex = tab
        Application.DoEvents()
        Harness.Watch()
        Dim seen As String() = Nothing, saved As Boolean
        Dim handler As Action(Of Form) = Nothing
        handler = Sub(f)
                      Harness.OnDialog = handler
                      If TypeOf f Is systemsettings AndAlso CType(f, systemsettings).firstload Then Exit Sub
                      If seen Is Nothing Then
                          seen = shown(f)
                          f.BeginInvoke(New Action(Sub()
                                                       CType(f.Controls.Find("ButtonX1", True)(0), Button).PerformClick()
                                                       saved = True
                                                   End Sub))
                      End If
                      For Each m In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f AndAlso x.Modal AndAlso x.Visible).ToList()
                          m.Close()
                      Next
                      If saved Then Harness.OnDialog = Nothing : f.Close()
                  End Sub
        Harness.OnDialog = handler
        MenuItem(w, "Edit Staking Plan Settings").PerformClick()
        Harness.OnDialog = Nothing
        Return seen
    End Function

    <Fact>
    Public Sub BackPlanFallbacksShowAndSaveTheDefaults()
        Dim w = UserSteps.Update(0, "Red Rum,5.5,1", "Arkle,3.25,L")
        ' Pro: a stop loss below the control's range; Labouchere: a low stake above it; Recovery
        ' Type 2: a bet count above it; Fixed: a percentage above it. The other values of those
        ' plans are not their defaults.
        Module1.prodivisor = 7 : Module1.prostoploss = 0
        Module1.advfixed2 = 555 : Module1.advfixed3 = 500 : Module1.advfixed4 = True
        Module1.labostakevalue = 20000 : Module1.labstart = 555
        Module1.rt21 = 500 : Module1.rt22 = 3 : Module1.rt23 = 9 : Module1.rt24 = True
        Dim shown = ShownThenSaved(w, 0, Function(f)
                                             Dim s = CType(f, systemsettings)
                                             Return {s.lprodivisor.Text, s.labolow.Value.ToString(), s.labohigh.Value.ToString(), s.labstartbankl.Text, s.rt2start.Text, s.rt2per.Text, s.rt2bets.Value.ToString(), s.rt2link.Checked.ToString(), s.advfixedstart.Text, s.advfixedper.Value.ToString(), s.advfixedlb.Checked.ToString()}
                                         End Function)
        Dim defaults = {"3", "1", "6", "100", "100", "1", "2", "False", "200", "5", "False"}
        Assert.Equal(defaults, shown)
        Dim st = MySettings.Default
        Assert.Equal(defaults, {st.pro2, st.labo1, st.labo2, st.labstartbank, st.rt21, st.rt22, st.rt23, st.rt24, st.advfixed2, st.advfixed3, st.advfixed4}.Select(Function(v) CStr(v)).ToArray())
    End Sub

    <Fact>
    Public Sub LayPlanFallbacksShowAndSaveTheDefaults()
        Dim w = UserSteps.Update(1, "Red Rum,5.5,1", "Arkle,3.25,L")
        ' Maria and Maria Liab: the last band fraction above its control's range, the other bands
        ' not their defaults and the bands on.
        Module1.laymariabands = True : Module1.laymarialiabbands = True
        Module1.laymarial1 = 4.5 : Module1.laymarial2 = 8.5 : Module1.laymarial3 = 12 : Module1.laymarial4 = 900 : Module1.laymarial5 = 950 : Module1.laymarial6 = 999
        Module1.laymariap1 = 0.9 : Module1.laymariap2 = 0.5 : Module1.laymariap3 = 0.3 : Module1.laymariap4 = 0.15 : Module1.laymariap5 = 0.12 : Module1.laymariap6 = 200
        Module1.laymarialiabl1 = 4.5 : Module1.laymarialiabl2 = 8.5 : Module1.laymarialiabl3 = 12 : Module1.laymarialiabl4 = 900 : Module1.laymarialiabl5 = 950 : Module1.laymarialiabl6 = 999
        Module1.laymarialiabp1 = 0.9 : Module1.laymarialiabp2 = 0.5 : Module1.laymarialiabp3 = 0.3 : Module1.laymarialiabp4 = 0.15 : Module1.laymarialiabp5 = 0.12 : Module1.laymarialiabp6 = 200
        Dim stored As String() = Nothing
        Dim shown = ShownThenSaved(w, 1, Function(f)
                                             Dim s = CType(f, laysystemsettings)
                                             ' Maria Liab's bank, bets and manual switch as stored by the fall-back.
                                             stored = {CStr(MySettings.Default.mliab1), CStr(MySettings.Default.mliab2), CStr(MySettings.Default.mliab3)}
                                             Return New Object() {s.mariab.Checked, s.marial1.Value, s.marial2.Value, s.marial3.Value, s.marial4.Value, s.marial5.Value, s.marial6.Value, s.mariap1.Value, s.mariap2.Value, s.mariap3.Value, s.mariap4.Value, s.mariap5.Value, s.mariap6.Value,
                                                                     s.mliabb.Checked, s.mliab1.Value, s.mliab2.Value, s.mliab3.Value, s.mliab4.Value, s.mliab5.Value, s.mliab6.Value, s.mliabp1.Value, s.mliabp2.Value, s.mliabp3.Value, s.mliabp4.Value, s.mliabp5.Value, s.mliabp6.Value}.Select(Function(v) CDbl(v).ToString()).ToArray()
                                         End Function)
        Assert.Equal({"100", "5", "False"}, stored)
        Dim defaults = {"0", "3.5", "7.5", "11", "980", "990", "1000", "1", "0.6", "0.4", "0.2", "0.1", "0.05"}
        Assert.Equal(defaults.Concat(defaults), shown)
        Dim st = MySettings.Default
        Assert.Equal(defaults.Concat(defaults), New Object() {st.mariabands, st.marial1, st.marial2, st.marial3, st.marial4, st.marial5, st.marial6, st.mariap1, st.mariap2, st.mariap3, st.mariap4, st.mariap5, st.mariap6,
                                                              st.mliabbands, st.mliabl1, st.mliabl2, st.mliabl3, st.mliab4, st.mliab5, st.mliab6, st.mliabp1, st.mliabp2, st.mliabp3, st.mliabp4, st.mliabp5, st.mliabp6}.Select(Function(v) Math.Round(CDbl(v), 2).ToString()))
    End Sub

    <Fact>
    Public Sub PlanResetsLastAfterARestart()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        Dim st = MySettings.Default
        st.proadvancedstart = 555 : st.proadvancedpercent = 7
        st.mliab4 = 900 : st.mliab5 = 950 : st.mliab6 = 999 : st.mliabp4 = 0.3 : st.mliabp5 = 0.25 : st.mliabp6 = 0.15 : st.mliabbands = True
        st.Save()
        Harness.Restart()
        MenuItem(w, "Reset All Back Staking Plan Settings").PerformClick()
        MenuItem(w, "Reset All Lay Staking Plan Settings").PerformClick()
        ' A restart reads what was stored.
        Harness.Restart()
        Assert.Equal({100.0, 2.0}, {CDbl(Module1.proadvancedbank), CDbl(Module1.proadvancedper)})
        Assert.Equal({980.0, 990.0, 1000.0, 0.2, 0.1, 0.05, 0.0}, {Module1.laymarialiabl4, Module1.laymarialiabl5, Module1.laymarialiabl6, Module1.laymarialiabp4, Module1.laymarialiabp5, Module1.laymarialiabp6, CDbl(Module1.laymarialiabbands)}.Select(Function(v) Math.Round(CDbl(v), 2)))
    End Sub

    <Fact>
    Public Sub ChosenTabIsRememberedWhenTheFirstSaveFails()
        Dim w = UserSteps.Update(0, "Red Rum,5.5,1", "Arkle,3.25,L")
        MySettings.Default.Save()
        Dim cfg As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RENTELIO", "settings.xml")
        For Each tab As Integer In {1, 2}
            ' The settings file is out of reach for a moment (a folder in its place for 300 ms).
            File.Delete(cfg)
            Directory.CreateDirectory(cfg)
            Dim freed As New Threading.Timer(Sub(s) Directory.Delete(cfg), Nothing, 300, Threading.Timeout.Infinite)
            w.SuperTabControl2.SelectedTabIndex = tab
            Application.DoEvents()
            freed.Dispose()
            MySettings.Default.Reload()
            Assert.Equal(tab, MySettings.Default.backstart)
        Next
        w.SuperTabControl2.SelectedTabIndex = 0
    End Sub

End Class
