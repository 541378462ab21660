' Loads saved user settings into the results form's controls at start-up, rebuilds the two combo
' filter lists and the profile list, and moves betting odds up or down by one price step. Values
' come from module-level variables and My.Settings. The results form's controls are filled in
' place. When a saved value cannot be put on its control, defaults are used and written back to
' settings, so the next start-up reads them. The addtick and minustick functions share the same
' price bands but differ on the band edges.
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports System.Reflection


Partial Module Module1


#Region "Sub New"
#End Region

#Region "Methods"
    Public Sub appsettings() 'used at start-up to load results form setting from user settings

        'load commission values
        results.resultsdecimal.Value = decimalplacevalue
        ' The commission value is converted with CDec before it is assigned to the control.
        results.resultscomvalue.Value = CDec(com)
        Dim ti As Integer
        If comswitch = True Then
            results.resultscomonoff.Value = True
        Else
            results.resultscomonoff.Value = False
        End If

        results.resultshorselabel.Text = hlabel

        'load checkbox settings
        If betupdate = True Then
            results.betdata.Value = True
        Else
            results.betdata.Value = False
        End If

        ' If any of these three assignments throws, all three fall back together: min/max is
        ' turned off with stakes 1.0 and 100.0. They are then saved to user settings, so a bad
        ' stored value is replaced rather than met again on every start.
        Try
            results.minmaxbox.Value = useminmax
            results.minbox.Value = minstake
            results.maxbox.Value = maxstake
        Catch ex As Exception
            useminmax = False
            minstake = 1.0
            maxstake = 100.0
            results.minmaxbox.Value = useminmax
            results.minbox.Value = minstake
            results.maxbox.Value = maxstake
            My.Settings.useminmaxs = useminmax
            My.Settings.minstakes = minstake
            My.Settings.maxstakes = maxstake
            My.Settings.Save()
        End Try

        'filters for profile caluations
        Try
            ' Each filter switch is set in its own Try, so one bad value resets only that switch
            ' and its saved setting.
            results.bwdbox.Value = bwdswitch
        Catch ex As Exception
            bwdswitch = False
            results.bwdbox.Value = False
            My.Settings.bwdon = False
            My.Settings.Save()
        End Try
        Try
            results.stakebox.Value = fixstake
        Catch ex As Exception
            fixstake = False
            results.stakebox.Value = False
            My.Settings.setstake = False
            My.Settings.Save()
        End Try

        'Combo calc filters
        ti = 0
        ' The selection is read before the list is rebuilt, because Clear drops it. A value of -1
        ' (nothing selected) becomes 0, which selects "None".
        ti = results.combofilter1.SelectedIndex
        If ti < 0 Then ti = 0

        results.combofilter1.Items.Clear()
        results.combofilter1.Items.Add("None")
        ' The order of items sets each index: 0 is None, 1 to 4 are odds ranges, 5 to 14 are
        ' include filters and 15 to 16 are not-include filters. Restoring the saved index relies
        ' on positions staying in this order.
        results.combofilter1.Items.Add("Odds <= " & filterno1)
        results.combofilter1.Items.Add("Odds > " & filterno2 & " and <= " & filterno3)
        results.combofilter1.Items.Add("Odds > " & filterno4 & " and <= " & filterno5)
        results.combofilter1.Items.Add("Odds > " & filterno6)
        results.combofilter1.Items.Add("Include = " & stringfilter5)
        results.combofilter1.Items.Add("Include = " & stringfilter6)
        results.combofilter1.Items.Add("Include = " & stringfilter9)
        results.combofilter1.Items.Add("Include = " & stringfilter10)
        results.combofilter1.Items.Add("Include = " & stringfilter11)
        results.combofilter1.Items.Add("Include = " & stringfilter12)
        results.combofilter1.Items.Add("Include = " & stringfilter13)
        results.combofilter1.Items.Add("Include = " & stringfilter14)
        results.combofilter1.Items.Add("Include = " & stringfilter15)
        results.combofilter1.Items.Add("Include = " & stringfilter16)
        results.combofilter1.Items.Add("Not Include = " & stringfilter7)
        results.combofilter1.Items.Add("Not Include = " & stringfilter8)
        results.combofilter1.SelectedIndex = ti

        ' The second filter list is rebuilt the same way, with the same items, keeping its own
        ' selection.
        ti = results.combofilter2.SelectedIndex
        If ti < 0 Then ti = 0

        results.combofilter2.Items.Clear()
        results.combofilter2.Items.Add("None")
        results.combofilter2.Items.Add("Odds <= " & filterno1)
        results.combofilter2.Items.Add("Odds > " & filterno2 & " and <= " & filterno3)
        results.combofilter2.Items.Add("Odds > " & filterno4 & " and <= " & filterno5)
        results.combofilter2.Items.Add("Odds > " & filterno6)
        results.combofilter2.Items.Add("Include = " & stringfilter5)
        results.combofilter2.Items.Add("Include = " & stringfilter6)
        results.combofilter2.Items.Add("Include = " & stringfilter9)
        results.combofilter2.Items.Add("Include = " & stringfilter10)
        results.combofilter2.Items.Add("Include = " & stringfilter11)
        results.combofilter2.Items.Add("Include = " & stringfilter12)
        results.combofilter2.Items.Add("Include = " & stringfilter13)
        results.combofilter2.Items.Add("Include = " & stringfilter14)
        results.combofilter2.Items.Add("Include = " & stringfilter15)
        results.combofilter2.Items.Add("Include = " & stringfilter16)
        results.combofilter2.Items.Add("Not Include = " & stringfilter7)
        results.combofilter2.Items.Add("Not Include = " & stringfilter8)
        results.combofilter2.SelectedIndex = ti

    End Sub

    Public Sub addprofiles()

        Dim serial As String = Nothing
        ' The serial is read under the current key before the loop changes SettingsKey.
        serial = My.Settings.serialid
        Dim pi As Integer = 0
        Dim ci As Integer
        Dim firstprofile As String

        'store serial in each profile
        For pi = 0 To profilearray.Count - 1
            ' Changing SettingsKey to a profile name makes the following Save write to that
            ' profile's own store, so each profile gets a copy of the serial.
            My.Settings.SettingsKey = CStr(profilearray(pi))
            My.Settings.serialid = serial
            My.Settings.Save()
        Next

        ' Back to the default key so later reads, including the profile array below, come from the
        ' shared settings; the list is stored there too, where start-up reads it.
        My.Settings.SettingsKey = Nothing
        My.Settings.profilearray = profilearray
        My.Settings.Save()

        ' Needs at least one stored profile; selecting index 0 below needs one too.
        firstprofile = CStr(My.Settings.profilearray(0))

        'fill profile list
        results.profilecombo1.Items.Clear()
        ci = 0
        ' Combo positions match profilearray positions one for one.
        For ci = 0 To profilearray.Count - 1
            results.profilecombo1.Items.Add(profilearray(ci))
        Next

        ' The doaction flag is off only while the first profile is selected, so code that checks
        ' it can tell the change came from here.
        doaction = False
        results.profilecombo1.SelectedIndex = 0
        doaction = True

    End Sub

    ''' <summary>
    ''' Returns the odds one step higher, with the step size set by the band the odds fall in. For
    ''' example, 3.5 gives 3.55 and 10 gives 10.5.
    ''' </summary>
    Public Function addtick(ByVal odds As Double) As Double

        Dim newodds As Double
        ' Each band includes its lower edge, so exactly 10 steps by 0.5, not 0.2. Odds below 1
        ' match no band, and the default 0 is returned.
        If odds >= 100 Then
            newodds = odds + 10
        ElseIf odds >= 50 Then
            newodds = odds + 5
        ElseIf odds >= 30 Then
            newodds = odds + 2
        ElseIf odds >= 20 Then
            newodds = odds + 1
        ElseIf odds >= 10 Then
            newodds = odds + 0.5
        ElseIf odds >= 6 Then
            newodds = odds + 0.2
        ElseIf odds >= 4 Then
            newodds = odds + 0.1
        ElseIf odds >= 3 Then
            newodds = odds + 0.05
        ElseIf odds >= 2 Then
            newodds = odds + 0.02
        ElseIf odds >= 1 Then
            newodds = odds + 0.01
        End If
        Return newodds

    End Function

    ''' <summary>
    ''' Returns the odds one step lower. Bands exclude their lower edge, so stepping down from a
    ''' band edge uses the smaller step below it. For example, 10 gives 9.8, which addtick takes
    ''' back to 10.
    ''' </summary>
    Public Function minustick(ByVal odds As Double) As Double

        Dim newodds As Double
        If odds > 100 Then
            newodds = odds - 10
        ElseIf odds > 50 Then
            newodds = odds - 5
        ElseIf odds > 30 Then
            newodds = odds - 2
        ElseIf odds > 20 Then
            newodds = odds - 1
        ElseIf odds > 10 Then
            newodds = odds - 0.5
        ElseIf odds > 6 Then
            newodds = odds - 0.2
        ElseIf odds > 4 Then
            newodds = odds - 0.1
        ElseIf odds > 3 Then
            newodds = odds - 0.05
        ElseIf odds > 2 Then
            newodds = odds - 0.02
        ElseIf odds > 1 Then
            ' Odds of 1 or less match no band, and 0 is returned.
            newodds = odds - 0.01
        End If
        Return newodds

    End Function
#End Region

  
End Module
