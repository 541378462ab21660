' Edits the automation settings in a modal dialog. Load copies shared fields such as favno, strno,
' cellno and the build*, fav* and select* values into the controls, and ButtonX1 copies the
' controls back into those fields and into My.Settings before calling My.Settings.Save. The
' ValueChanged and CheckedChanged handlers enable only the trap or favourite rows in use and the
' percentage boxes tied to check boxes, and Load's own assignments to no, fno and the check boxes
' are what first trigger them. Cancel closes without saving, ButtonX5 opens the Excel form
' modally, and each ExpandablePanel handler widens its panel to fit a group panel when it expands.
Partial Public Class autosettings
    Inherits Form

    ''' <summary>
    ''' Fills every control from the shared fields so the dialog opens showing the current settings;
    ''' nothing is read from My.Settings here, so the fields must already hold the loaded values
    ''' before the form is shown.
    ''' </summary>
    Private Sub autosettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown1.Value = favno
        checkfavper.Checked = favperon
        favpervalue.Value = favperval
        ' strno picks one of six radio buttons; any value outside 1 to 6, for example 0 or 7,
        ' falls to the Else branch.
        If strno = 1 Then
            RadioButton1.Checked = True
        ElseIf strno = 2 Then
            RadioButton2.Checked = True
        ElseIf strno = 3 Then
            RadioButton3.Checked = True
        ElseIf strno = 4 Then
            RadioButton4.Checked = True
        ElseIf strno = 5 Then
            RadioButton5.Checked = True
        ElseIf strno = 6 Then
            RadioButton6.Checked = True
        Else
            ' The shared field itself is corrected to 1, not just the radio button, so other code
            ' reading strno sees the same choice the dialog shows.
            strno = 1
            RadioButton1.Checked = True
        End If
        t1.Text = str1
        t2.Text = str2
        t3.Text = str3
        t4.Text = str4
        t5.Text = str5
        t6.Text = str6
        ' These two odds bounds are copied as they are; nothing here compares them, so a lower
        ' bound above the upper one is shown unchanged.
        NumericUpDown2.Value = oddslower
        NumericUpDown3.Value = oddsupper
        ' Assigning no runs no_ValueChanged when the value changes, which enables only the first
        ' buildno trap and odds controls; for example buildno = 2 leaves tr3, tr4, o3 and o4
        ' disabled.
        no.Value = buildno
        tr1.Value = build1
        tr2.Value = build2
        tr3.Value = build3
        tr4.Value = build4
        ' The build11 to build44 values are list positions, not item text, so they only mean the
        ' same thing while the lists keep their item order.
        l1.SelectedIndex = build11
        l2.SelectedIndex = build22
        l3.SelectedIndex = build33
        l4.SelectedIndex = build44
        o1.Value = build111
        o2.Value = build222
        o3.Value = build333
        o4.Value = build444
        selectand1.SelectedIndex = select1
        selectand2.Value = select2
        min.Value = oddslower2
        max.Value = oddsupper2
        ' The second and third filter groups load the same way as the first: a select index, a
        ' count, an odds range and a percentage switch with its value.
        checkfavper2.Checked = favperon2
        favpervalueb.Value = favperval2
        selectand3.SelectedIndex = select3
        selectand4.Value = select4
        min2.Value = oddslower3
        max2.Value = oddsupper3
        checkfavper3.Checked = favperon3
        favpervaluec.Value = favperval3
        owncell.Text = cellno
        ' Only the favourite group below is guarded; an exception from any assignment above leaves
        ' Load at that point without reaching this block.
        Try
            ' Enabled is set directly because assigning buildfavon.Checked further down raises
            ' CheckedChanged only when the checked state actually changes.
            If buildfavswitch = True Then
                buildfavvalue.Enabled = True
            Else
                buildfavvalue.Enabled = False
            End If
            ' Assigning fno runs fno_ValueChanged on a change, enabling only the first favnumber
            ' rows of f and v controls.
            fno.Value = favnumber
            f1.Value = fav1
            f2.Value = fav2
            f3.Value = fav3
            f4.Value = fav4
            a1.SelectedIndex = fav11
            a2.SelectedIndex = fav22
            a3.SelectedIndex = fav33
            a4.SelectedIndex = fav44
            v1.Value = fav111
            v2.Value = fav222
            v3.Value = fav333
            v4.Value = fav444
            buildfavvalue.Value = buildfavper
            buildfavon.Checked = buildfavswitch
        Catch
            ' Any failure in the block, for example a stored value a control will not accept,
            ' replaces the whole favourite group with defaults: one favourite, numbers 1 to 4,
            ' index 0, value 5 and the switch off with 10 percent.
            favnumber = 1
            ' The defaults 1, 2, 3 and 4 are distinct, so they pass the duplicate favourite check
            ' in ButtonX1 unchanged.
            fav1 = 1
            fav2 = 2
            fav3 = 3
            fav4 = 4
            fav11 = 0
            fav22 = 0
            fav33 = 0
            fav44 = 0
            fav111 = 5
            fav222 = 5
            fav333 = 5
            fav444 = 5
            buildfavper = 10
            buildfavswitch = False
            ' The controls are filled a second time from the defaults so the dialog shows what the
            ' fields now hold.
            fno.Value = favnumber
            f1.Value = fav1
            f2.Value = fav2
            f3.Value = fav3
            f4.Value = fav4
            a1.SelectedIndex = fav11
            a2.SelectedIndex = fav22
            a3.SelectedIndex = fav33
            a4.SelectedIndex = fav44
            v1.Value = fav111
            v2.Value = fav222
            v3.Value = fav333
            v4.Value = fav444
            buildfavvalue.Value = buildfavper
            buildfavon.Checked = buildfavswitch
            ' These writes change My.Settings only in memory; this form calls My.Settings.Save
            ' only from ButtonX1, so cancelling after a reset leaves the defaults in the fields
            ' and in unsaved settings.
            My.Settings.favnumber = favnumber
            My.Settings.fav1 = fav1
            My.Settings.fav2 = fav2
            My.Settings.fav3 = fav3
            My.Settings.fav4 = fav4
            My.Settings.fav11 = fav11
            My.Settings.fav22 = fav22
            My.Settings.fav33 = fav33
            My.Settings.fav44 = fav44
            My.Settings.fav111 = fav111
            My.Settings.fav222 = fav222
            My.Settings.fav333 = fav333
            My.Settings.fav444 = fav444
            ' The switch and percentage are kept under the keys buildfav1 and buildfav2, unlike
            ' their field names.
            My.Settings.buildfav1 = buildfavswitch
            My.Settings.buildfav2 = buildfavper
        End Try
        ' Opens on the first tab whatever tab was active when the designer last saved the form.
        SuperTabControl1.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' Enables the first no.Value trap and odds rows and disables the rest; a value outside 1 to 4
    ''' matches no branch and leaves every Enabled state as it was.
    ''' </summary>
    Private Sub no_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles no.ValueChanged
        If no.Value = 1 Then
            'enable 1
            o1.Enabled = True
            o2.Enabled = False
            o3.Enabled = False
            o4.Enabled = False
            tr1.Enabled = True
            tr2.Enabled = False
            tr3.Enabled = False
            tr4.Enabled = False
        ElseIf no.Value = 2 Then
            'enable 2
            o1.Enabled = True
            o2.Enabled = True
            o3.Enabled = False
            o4.Enabled = False
            tr1.Enabled = True
            tr2.Enabled = True
            tr3.Enabled = False
            tr4.Enabled = False
        ElseIf no.Value = 3 Then
            'enable 3
            o1.Enabled = True
            o2.Enabled = True
            o3.Enabled = True
            o4.Enabled = False
            tr1.Enabled = True
            tr2.Enabled = True
            tr3.Enabled = True
            tr4.Enabled = False
        ElseIf no.Value = 4 Then
            'enable 4
            o1.Enabled = True
            o2.Enabled = True
            o3.Enabled = True
            o4.Enabled = True
            tr1.Enabled = True
            tr2.Enabled = True
            tr3.Enabled = True
            tr4.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the favourite rows: fno.Value = 3 enables f1 to f3 and v1 to v3 and
    ''' disables f4 and v4, and values outside 1 to 4 change nothing.
    ''' </summary>
    Private Sub fno_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fno.ValueChanged
        If fno.Value = 1 Then
            'enable 1
            v1.Enabled = True
            v2.Enabled = False
            v3.Enabled = False
            v4.Enabled = False
            f1.Enabled = True
            f2.Enabled = False
            f3.Enabled = False
            f4.Enabled = False
        ElseIf fno.Value = 2 Then
            'enable 2
            v1.Enabled = True
            v2.Enabled = True
            v3.Enabled = False
            v4.Enabled = False
            f1.Enabled = True
            f2.Enabled = True
            f3.Enabled = False
            f4.Enabled = False
        ElseIf fno.Value = 3 Then
            'enable 3
            v1.Enabled = True
            v2.Enabled = True
            v3.Enabled = True
            v4.Enabled = False
            f1.Enabled = True
            f2.Enabled = True
            f3.Enabled = True
            f4.Enabled = False
        ElseIf fno.Value = 4 Then
            'enable 4
            v1.Enabled = True
            v2.Enabled = True
            v3.Enabled = True
            v4.Enabled = True
            f1.Enabled = True
            f2.Enabled = True
            f3.Enabled = True
            f4.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Keeps the first percentage box usable only while its check box is ticked; Load relies on
    ''' this handler rather than setting favpervalue.Enabled itself.
    ''' </summary>
    Private Sub checkfavper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkfavper.CheckedChanged
        If checkfavper.Checked = True Then
            favpervalue.Enabled = True
        Else
            favpervalue.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles buildfavvalue with buildfavon; the values are still read and saved from both
    ''' controls when the box is disabled.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buildfavon.CheckedChanged
        If buildfavon.Checked = True Then
            buildfavvalue.Enabled = True
        Else
            buildfavvalue.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies each group of controls into its field and My.Settings entry in turn. A group that
    ''' throws is reset to its own defaults without affecting the others. The checks run first, so
    ''' a rejected save changes nothing.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        'save settings
        ' All four trap numbers must differ even when no.Value enables fewer filters. For example,
        ' traps 1, 2, 2, 4 are rejected with no = 1. The checks come before anything is copied,
        ' so returning here keeps the dialog open with every field and setting unchanged.
        If tr1.Value <> tr2.Value And tr1.Value <> tr3.Value And tr1.Value <> tr4.Value And tr2.Value <> tr3.Value And tr2.Value <> tr4.Value And tr3.Value <> tr4.Value Then
            'they are all different and its ok
        Else
            MessageBox.Show("You cannot select the same trap number more than once. Each Trap Number must be different. Look at each filter and check for any duplications. Even if you are only using 1 or 2 filters, all 4 filters used still need to have a different trap number.")
            Return
        End If
        ' Same rule for all four favourite numbers, whatever fno.Value is.
        If f1.Value <> f2.Value And f1.Value <> f3.Value And f1.Value <> f4.Value And f2.Value <> f3.Value And f2.Value <> f4.Value And f3.Value <> f4.Value Then
            'they are all different and its ok
        Else
            MessageBox.Show("You cannot select the same Favourite number more than once. Each Favourite Number must be different. Look at each filter and check for any duplications. Even if you are only using 1 or 2 filters, all 4 filters used still need to have a different favourite number.")
            Return
        End If
        ' An empty reference keeps the dialog open without saving.
        If owncell.Text = "" Then
            MessageBox.Show("Cell Reference for Excel Cell Automated System can not be empty")
            Return
        ElseIf owncell.Text Is Nothing Then
            MessageBox.Show("Cell Reference for Excel Cell Automated System can not be empty")
            Return
        Else
            ' cellno is updated before the other groups, but nothing reaches disk until
            ' My.Settings.Save at the end of this method.
            cellno = owncell.Text
            My.Settings.cellno = cellno
        End If
        'first favnumber
        Try
            ' Each Try group writes its fields and then My.Settings; if a conversion throws part
            ' way, the Catch overwrites every member of the group with defaults, so a group never
            ' mixes new and default values.
            favno = CInt(NumericUpDown1.Value)
            favperon = CBool(checkfavper.Checked)
            favperval = CInt(favpervalue.Value)

            My.Settings.favno = favno
            My.Settings.favpercheck = favperon
            My.Settings.favpervalue = favperval
        Catch
            favno = 1
            favperon = False
            favperval = 10
            My.Settings.favno = favno
            My.Settings.favpercheck = favperon
            My.Settings.favpervalue = favperval
        End Try
        ' If no radio button is checked, no branch matches and strno keeps its previous value,
        ' which is still written to My.Settings.strno below.
        If RadioButton1.Checked = True Then
            strno = 1
        ElseIf RadioButton2.Checked = True Then
            strno = 2
        ElseIf RadioButton3.Checked = True Then
            strno = 3
        ElseIf RadioButton4.Checked = True Then
            strno = 4
        ElseIf RadioButton5.Checked = True Then
            strno = 5
        ElseIf RadioButton6.Checked = True Then
            strno = 6
        End If
        ' All six text boxes are saved whichever one is selected, so the unselected entries are
        ' kept for later use.
        str1 = t1.Text
        str2 = t2.Text
        str3 = t3.Text
        str4 = t4.Text
        str5 = t5.Text
        str6 = t6.Text
        My.Settings.str1 = str1
        My.Settings.str2 = str2
        My.Settings.str3 = str3
        My.Settings.str4 = str4
        My.Settings.str5 = str5
        My.Settings.str6 = str6
        My.Settings.strno = strno
        ' The odds bounds are not inside a Try, so a failure here would leave the method before
        ' Save and Close run.
        oddslower = CSng(NumericUpDown2.Value)
        oddsupper = CSng(NumericUpDown3.Value)
        My.Settings.oddslower = oddslower

        My.Settings.oddsupper = oddsupper
        Try
            buildno = CInt(no.Value)
            My.Settings.buildno = buildno
        Catch
            buildno = 1
            My.Settings.buildno = buildno
        End Try
        Try

            ' If this group fails, the defaults 1 to 4 are still distinct, keeping the rule
            ' checked at the top of this method.
            build1 = CInt(tr1.Value)
            build2 = CInt(tr2.Value)
            build3 = CInt(tr3.Value)
            build4 = CInt(tr4.Value)
            My.Settings.build1 = build1
            My.Settings.build2 = build2
            My.Settings.build3 = build3
            My.Settings.build4 = build4
        Catch
            build1 = 1
            build2 = 2
            build3 = 3
            build4 = 4

            My.Settings.build1 = build1
            My.Settings.build2 = build2
            My.Settings.build3 = build3
            My.Settings.build4 = build4
        End Try
        Try

            ' Like Load, this stores list positions; ComboBox.SelectedIndex itself does not throw,
            ' so this Catch only covers the settings writes.
            build11 = l1.SelectedIndex
            build22 = l2.SelectedIndex
            build33 = l3.SelectedIndex
            build44 = l4.SelectedIndex

            My.Settings.build11 = build11
            My.Settings.build22 = build22
            My.Settings.build33 = build33
            My.Settings.build44 = build44
        Catch
            build11 = 0
            build22 = 0
            build33 = 0
            build44 = 0

            My.Settings.build11 = build11
            My.Settings.build22 = build22
            My.Settings.build33 = build33
            My.Settings.build44 = build44
        End Try
        Try
            ' Odds values are stored as Single; their default on failure is 5 for all four rows.
            build111 = CSng(o1.Value)
            build222 = CSng(o2.Value)
            build333 = CSng(o3.Value)
            build444 = CSng(o4.Value)

            My.Settings.build111 = build111
            My.Settings.build222 = build222
            My.Settings.build333 = build333
            My.Settings.build444 = build444
        Catch
            build111 = 5
            build222 = 5
            build333 = 5
            build444 = 5
            My.Settings.build111 = build111
            My.Settings.build222 = build222
            My.Settings.build333 = build333
            My.Settings.build444 = build444
        End Try
        Try

            ' Saved separately from the favourite numbers so a bad count does not reset f1 to f4.
            favnumber = CInt(fno.Value)
            My.Settings.favnumber = favnumber
        Catch
            favnumber = 1
            My.Settings.favnumber = favnumber
        End Try
        Try

            ' buildfav1 holds the switch and buildfav2 the percentage, matching what Load's Catch
            ' writes.
            buildfavswitch = CBool(buildfavon.Checked)
            buildfavper = CInt(buildfavvalue.Value)
            My.Settings.buildfav1 = buildfavswitch
            My.Settings.buildfav2 = buildfavper
        Catch
            buildfavswitch = False
            buildfavper = 10
            My.Settings.buildfav1 = buildfavswitch
            My.Settings.buildfav2 = buildfavper
        End Try
        Try
            ' On failure the defaults 1 to 4 keep the favourite numbers distinct, as the check at
            ' the top requires.
            fav1 = CInt(f1.Value)
            fav2 = CInt(f2.Value)
            fav3 = CInt(f3.Value)
            fav4 = CInt(f4.Value)
            My.Settings.fav1 = fav1
            My.Settings.fav2 = fav2
            My.Settings.fav3 = fav3
            My.Settings.fav4 = fav4
        Catch
            fav1 = 1
            fav2 = 2
            fav3 = 3
            fav4 = 4
            My.Settings.fav1 = fav1
            My.Settings.fav2 = fav2
            My.Settings.fav3 = fav3
            My.Settings.fav4 = fav4
        End Try
        Try

            fav11 = a1.SelectedIndex
            fav22 = a2.SelectedIndex
            fav33 = a3.SelectedIndex
            fav44 = a4.SelectedIndex

            My.Settings.fav11 = fav11
            My.Settings.fav22 = fav22
            My.Settings.fav33 = fav33
            My.Settings.fav44 = fav44
        Catch
            fav11 = 0
            fav22 = 0
            fav33 = 0
            fav44 = 0
            My.Settings.fav11 = fav11
            My.Settings.fav22 = fav22
            My.Settings.fav33 = fav33
            My.Settings.fav44 = fav44
        End Try
        Try
            fav111 = CSng(v1.Value)
            fav222 = CSng(v2.Value)
            fav333 = CSng(v3.Value)
            fav444 = CSng(v4.Value)
            My.Settings.fav111 = fav111
            My.Settings.fav222 = fav222
            My.Settings.fav333 = fav333
            My.Settings.fav444 = fav444
        Catch
            fav111 = 5
            fav222 = 5
            fav333 = 5
            fav444 = 5
            My.Settings.fav111 = fav111
            My.Settings.fav222 = fav222
            My.Settings.fav333 = fav333
            My.Settings.fav444 = fav444
        End Try

        ' The second filter's six values share one Try, so any failure resets all of them
        ' together: index 0, count 1, switch off at 10 percent, and odds 1 to 100.
        Try
            favperon2 = checkfavper2.Checked
            favperval2 = CInt(favpervalueb.Value)
            select1 = selectand1.SelectedIndex
            select2 = CInt(selectand2.Value)
            oddslower2 = CSng(min.Value)
            oddsupper2 = CSng(max.Value)
            My.Settings.select1 = select1
            My.Settings.select2 = select2
            My.Settings.favperon2 = favperon2
            ' The percentage is saved under favpervalueb, named after its control rather than the
            ' field favperval2.
            My.Settings.favpervalueb = favperval2
            My.Settings.oddslower2 = oddslower2
            My.Settings.oddsupper2 = oddsupper2
        Catch
            select1 = 0
            select2 = 1
            favperon2 = False
            favperval2 = 10
            oddslower2 = 1
            oddsupper2 = 100

            My.Settings.select1 = select1
            My.Settings.select2 = select2
            My.Settings.favperon2 = favperon2
            My.Settings.favpervalueb = favperval2
            My.Settings.oddslower2 = oddslower2
            My.Settings.oddsupper2 = oddsupper2
        End Try
        Try
            favperon3 = checkfavper3.Checked
            favperval3 = CInt(favpervaluec.Value)
            select3 = selectand3.SelectedIndex
            select4 = CInt(selectand4.Value)
            oddslower3 = CSng(min2.Value)
            oddsupper3 = CSng(max2.Value)


            My.Settings.select3 = select3
            My.Settings.select4 = select4
            ' The third filter's switch is saved under favpercheck2, not favperon3, so code
            ' reading settings back must use that key.
            My.Settings.favpercheck2 = favperon3
            My.Settings.favpervaluec = favperval3
            My.Settings.oddslower3 = oddslower3
            My.Settings.oddsupper3 = oddsupper3
        Catch
            select3 = 0
            select4 = 1
            favperon3 = False
            favperval3 = 10
            oddslower3 = 1
            oddsupper3 = 100
            My.Settings.select3 = select3
            My.Settings.select4 = select4
            My.Settings.favpercheck2 = favperon3
            My.Settings.favpervaluec = favperval3
            My.Settings.oddslower3 = oddslower3
            My.Settings.oddsupper3 = oddsupper3
        End Try

        ' Save persists every My.Settings value written above, including any default written by
        ' Load's Catch, and only then does the dialog close.
        My.Settings.Save()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without touching the fields or calling Save; the message appears after Close returns,
    ''' so it shows once the dialog has closed.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
        MessageBox.Show("No changes will be saved !")
    End Sub

    ''' <summary>
    ''' On expanding, the panel takes its group panel's width less 5, for example 400 becomes 395;
    ''' collapsing leaves the width as it is.
    ''' </summary>
    Private Sub ExpandablePanel1_Expanded(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel1.ExpandedChanged
        If ExpandablePanel1.Expanded = True Then
            Dim a As Integer = GroupPanel1.Width
            ExpandablePanel1.Width = a - 5
        Else

        End If

    End Sub
    ''' <summary>
    ''' Same sizing for the second panel, measured against GroupPanel3.
    ''' </summary>
    Private Sub ExpandablePanel2_ExpandedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel2.ExpandedChanged
        If ExpandablePanel2.Expanded = True Then
            Dim a As Integer = GroupPanel3.Width
            ExpandablePanel2.Width = a - 5
        Else

        End If
    End Sub

    Private Sub ExpandablePanel3_ExpandedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel3.ExpandedChanged
        If ExpandablePanel3.Expanded = True Then
            Dim a As Integer = GroupPanel4.Width
            ExpandablePanel3.Width = a - 5
        Else

        End If
    End Sub

    ''' <summary>
    ''' This panel keeps a margin of 2 instead of 5, so a GroupPanel5 width of 400 gives 398.
    ''' </summary>
    Private Sub ExpandablePanel4_ExpandedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel4.ExpandedChanged
        If ExpandablePanel4.Expanded = True Then
            Dim a As Integer = GroupPanel5.Width
            ExpandablePanel4.Width = a - 2
        Else

        End If
    End Sub

    ''' <summary>
    ''' This panel takes the full width of GroupPanel6 with no margin.
    ''' </summary>
    Private Sub ExpandablePanel5_ExpandedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel5.ExpandedChanged
        If ExpandablePanel5.Expanded = True Then
            Dim a As Integer = GroupPanel6.Width
            ExpandablePanel5.Width = a

        Else

        End If
    End Sub

    ''' <summary>
    ''' Also full width, here from GroupPanel7.
    ''' </summary>
    Private Sub ExpandablePanel6_ExpandedChanging(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel6.ExpandedChanged
        If ExpandablePanel6.Expanded = True Then
            Dim a As Integer = GroupPanel7.Width
            ExpandablePanel6.Width = a
        Else

        End If
    End Sub

    ''' <summary>
    ''' Back to a margin of 5, measured against GroupPanel8.
    ''' </summary>
    Private Sub ExpandablePanel7_ExpandedChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel7.ExpandedChanged
        If ExpandablePanel7.Expanded = True Then
            Dim a As Integer = GroupPanel8.Width
            ExpandablePanel7.Width = a - 5
        Else

        End If
    End Sub

    ''' <summary>
    ''' Opens the Excel form's default instance modally, so this dialog waits until that form
    ''' closes; owncell is not reloaded from cellno when it returns.
    ''' </summary>
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        My.Forms.Excel.ShowDialog()
    End Sub

End Class
