Imports RENTELIO.My

''' <summary>
''' The settings dialogs and resets (each change shows in the next results and is kept in the
''' saved settings), and the profiles.
''' </summary>
Public Class SettingsTests

    ''' <summary>The saved settings, read afresh as the next start reads them.</summary>
    Private Shared Function Saved() As MySettings
        Return New MySettings()
    End Function

    <Fact>
    Public Sub PlanSettingsDialogsAndResets()
        Dim r = Harness.MainWindow()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        OnWindow(Of systemsettings)(Sub(d)
                                        d.leveladvper.Text = "5"
                                        d.ButtonX1.PerformClick()
                                    End Sub)
        Click("Edit Staking Plan Settings")
        ' Level 5% of 200 = 10.
        Assert.Equal({"10", "-10"}, Column("Profit"))
        Assert.Equal(5, Saved.sleveladvper)
        Click("Reset Settings", "Reset All Back Staking Plan Settings")
        Assert.Equal({"4", "-4"}, Column("Profit"))
        r.SuperTabControl2.SelectedTabIndex = 1
        r.ListBox2.SelectedItem = "Lay Level"
        OnWindow(Of laysystemsettings)(Sub(d)
                                           d.laylevelperl.Text = "4"
                                           d.ButtonX1.PerformClick()
                                       End Sub)
        Click("Edit Staking Plan Settings")
        ' Lay 4% of 100 = 4: Alpha won, the lay loses 4 x (2 - 1).
        Assert.Equal({"-4", "4"}, Column("Profit"))
        Assert.Equal(4, Saved.laylevelper)
        Click("Reset Settings", "Reset All Lay Staking Plan Settings")
        Assert.Equal({"-2", "2"}, Column("Profit"))
        r.SuperTabControl2.SelectedTabIndex = 2
        r.ListBox1.SelectedIndex = 0
        OnWindow(Of ewsettings)(Sub(d)
                                    d.ewlevel1.Text = "6"
                                    d.ButtonX1.PerformClick()
                                End Sub)
        Click("Edit Staking Plan Settings")
        ' E/W 3 + 3 on Alpha at 2: 3 x 1 + 3 x 0.25.
        Assert.Equal({"3.75", "-6"}, Column("Profit"))
        Assert.Equal(6, Saved.ewstake)
        Click("Reset Settings", "Reset All E/W Staking Plan Settings")
        Assert.Equal({"1.25", "-2"}, Column("Profit"))
    End Sub

    <Fact>
    Public Sub WinLoseStringsAndFilters()
        Dim r = Harness.MainWindow()
        LoadBets("Alpha,2,1", "Bravo,3,L")
        OnWindow(Of newwinlose)(Sub(d)
                                    d.backstringtext.Text = "L"
                                    d.ButtonX1.PerformClick()
                                End Sub)
        Click("Edit Win/Lose Strings")
        ' "L" now marks a back win: Bravo wins 4 x 2, Alpha loses 4.
        Assert.Equal({"-4", "8"}, Column("Profit"))
        Assert.Equal("L", Saved.bwstring)
        Click("Reset Settings", "Reset All Win/Lose Strings")
        Assert.Equal({"4", "-4"}, Column("Profit"))
        OnWindow(Of changefilters)(Sub(d)
                                       d.box1.Text = "2.5"
                                       d.string5.Text = "ra"
                                       d.ButtonX1.PerformClick()
                                   End Sub)
        Click("Edit Filter Settings")
        Assert.Equal("Odds <= 2.5", r.combofilter1.Items(1))
        Assert.Equal("Include = ra", r.combofilter2.Items(5))
        Assert.Equal({"2.5", "ra"}, {CStr(Saved.filt1), Saved.stringfilt5})
        r.combofilter1.SelectedIndex = 5
        r.Button6.PerformClick()
        Assert.Equal({"Bravo"}, Column("Horse"))
        ' The "Filter 1" label opens the same dialog.
        ClickControl(r.LabelX2)
        Assert.StartsWith("Edit/Set Your Filters |", Harness.Seen.Last())
        r.combofilter1.SelectedIndex = 0
    End Sub

    ''' <summary>A new profile joins the list; choosing it switches the settings key, the title
    ''' and the settings in use, and "Default" switches back.</summary>
    <Fact>
    Public Sub AddAndSwitchProfiles()
        Dim r = Harness.MainWindow()
        LoadBets("Alpha,2,1")
        OnWindow(Of editprofiles)(Sub(d)
                                      d.newprofile.Text = "Flat"
                                      Harness.Answers.Enqueue("Yes")
                                      d.ButtonX2.PerformClick()
                                      d.ButtonX1.PerformClick()
                                  End Sub)
        r.ButtonX6.PerformClick()
        Assert.Contains("Flat", r.profilecombo1.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
        r.profilecombo1.SelectedItem = "Flat"
        Assert.Equal("Flat", MySettings.Default.SettingsKey)
        Assert.Equal("RENTELIO - Flat", r.Text)
        ' Each profile keeps its own settings: an E/W stake saved under "Flat" stays there.
        Dim stake As Single = Module1.ewlevelstake
        MySettings.Default.ewstake = stake + 5.5!
        ' Closing saves the settings of the profile in use; the next start reads the list from the
        ' default ones.
        MySettings.Default.Save()
        Assert.Contains("Flat", Saved.profilearray.Cast(Of Object)().Select(Function(i) CStr(i)))
        r.profilecombo1.SelectedItem = "Default"
        Assert.True(String.IsNullOrEmpty(MySettings.Default.SettingsKey))
        Assert.EndsWith(" - Unregistered", r.Text)
        Assert.Equal(stake, Module1.ewlevelstake)
        r.profilecombo1.SelectedItem = "Flat"
        Assert.Equal(stake + 5.5!, Module1.ewlevelstake)
        r.profilecombo1.SelectedItem = "Default"
    End Sub

End Class
