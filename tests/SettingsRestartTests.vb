Imports RENTELIO.My

''' <summary>
''' Settings as they come back after a restart (prime) or a profile switch (primespecial).
''' </summary>
Public Class SettingsRestartTests

    ''' <summary>Chooses a profile in the Application Settings panel, as a user does.</summary>
    Private Shared Sub ChooseProfile(w As results, name As String)
        ' Setting SelectedItem raises the combo's selection change, and DoEvents lets the profile
        ' switch it starts finish before the caller asserts.
        w.profilecombo1.SelectedItem = name
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SessionLimitsSurviveAProfileSwitch()
        Dim w = UserSteps.Update(0, "Red Rum,5.5,1", "Arkle,3.25,L")
        MySettings.Default.session4 = 4
        MySettings.Default.session5 = 5
        ' These limits are stored under the Default profile, so the switch back to Default has
        ' them to read.
        MySettings.Default.Save()
        Try
            ChooseProfile(w, "Slot2")
            ' Going to Slot2 and back makes Default's stored values the ones Module1 holds, which
            ' is what the asserts check.
            ChooseProfile(w, "Default")
            Assert.Equal(4, Module1.session4)
            Assert.Equal(5, Module1.session5)
        Finally
            ' No session limits (the defaults) for the tests after this one.
            MySettings.Default.session4 = 0 : MySettings.Default.session5 = 0 : MySettings.Default.Save()
            ' Module1's copies are reset too, because later tests read Module1 as well as the
            ' stored settings.
            Module1.session4 = 0 : Module1.session5 = 0
        End Try
    End Sub

    <Fact>
    Public Sub EachProfileOpensOnItsOwnTab()
        Dim w = UserSteps.Update(0, "Red Rum,5.5,1", "Arkle,3.25,L")
        ChooseProfile(w, "Slot2")
        ' Tab 1 is chosen while Slot2 is in use; Default should still open on tab 0 and Slot2 on
        ' tab 1.
        w.SuperTabControl2.SelectedTabIndex = 1
        Application.DoEvents()
        ChooseProfile(w, "Default")
        Assert.Equal(0, w.SuperTabControl2.SelectedTabIndex)
        ChooseProfile(w, "Slot2")
        Assert.Equal(1, w.SuperTabControl2.SelectedTabIndex)
        ' Slot2 goes back to tab 0 and the test ends on Default, leaving both profiles as the
        ' other tests expect.
        w.SuperTabControl2.SelectedTabIndex = 0
        ChooseProfile(w, "Default")
    End Sub

    <Fact>
    Public Sub DelimiterChoicesSurviveARestartAndAProfileSwitch()
        Dim w = UserSteps.Update(0, "Red Rum,5.5,1", "Arkle,3.25,L")
        ' The handler sets both separators and untick both checks, then saves; only the export
        ' separator and the two checks are asserted.
        Harness.OnDialog = Sub(f)
                               Dim d = CType(f, importexport)
                               d.RadioButton1.Checked = True
                               d.TextBox1.Text = "~"
                               d.RadioButton666.Checked = True
                               d.TextBox3.Text = "#"
                               d.applytsmimportcheck.Checked = False
                               d.applytsmexportcheck.Checked = False
                               d.ButtonX1.PerformClick()
                           End Sub
        MenuItem(w, "Import/Export Settings").PerformClick()
        Application.DoEvents()
        Assert.Equal("#", Module1.exportsepglobal)

        ' After the restart, and again after a profile round trip, the three values must match
        ' what the dialog saved.
        Harness.Restart()
        Assert.Equal({"#", "False", "False"}, {Module1.exportsepglobal, CStr(Module1.applytsmimport), CStr(Module1.applytsmexport)})
        ChooseProfile(w, "Slot2")
        ChooseProfile(w, "Default")
        Assert.Equal({"#", "False", "False"}, {Module1.exportsepglobal, CStr(Module1.applytsmimport), CStr(Module1.applytsmexport)})

        ' Back to the defaults for the tests after this one.
        Module1.applytsmimport = True : Module1.applytsmexport = True : Module1.exportsepno = 0 : Module1.exportsepglobal = ","
        ' These stored values are set back together with the Module1 copies above, so a later
        ' restart or profile switch also reads the defaults.
        MySettings.Default.applytsmimp = True : MySettings.Default.applytsmexp = True : MySettings.Default.exportsepno = 0
        MySettings.Default.Save()
    End Sub

    <Fact>
    Public Sub ProfileSettingsLeavesTheShownProfileInUse()
        Dim w = Harness.MainWindow()
        Harness.Watch()
        ChooseProfile(w, "Slot2")
        ' Closed with its Ok button, then with the window's close box.
        For Each ok As Boolean In {True, False}
            Harness.OnDialog = Sub(f)
                                   If ok Then CType(f, editprofiles).ButtonX1.PerformClick() Else f.Close()
                               End Sub
            w.ButtonX6.PerformClick()
            ' Both the combo and the settings key must still show Slot2, whichever way the dialog
            ' was closed.
            Assert.Equal("Slot2", CStr(w.profilecombo1.SelectedItem))
            Assert.Equal("Slot2", MySettings.Default.SettingsKey)
        Next
        ' Later tests start on Default.
        ChooseProfile(w, "Default")
    End Sub

End Class
