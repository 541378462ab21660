''' <summary>
''' A settings form for CSV import and export options that copies a set of program-wide variables
''' (sepno, exportsepno, csvo, csvhead, copypasteedit, exportcsvheader and the apply flags) into its
''' controls when it loads. Two independent groups of six radio buttons each pick a delimiter index
''' from 0 to 5, and their CheckedChanged handlers keep each group to a single checked button. The
''' save button validates both groups, writes the chosen values back to the same variables and to
''' My.Settings, persists them, closes the form and calls reload. The cancel button closes the form
''' without writing anything.
''' </summary>
Public Class importexport

    ''' <summary>
    ''' Each control mirrors the current value of a variable, so the form shows the live state
    ''' rather than defaults. A delimiter index outside 0 to 5 leaves its group with nothing
    ''' checked, and the save button handles that case.
    ''' </summary>
    Private Sub importexport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If copypasteedit = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If applytsmimport = True Then
            applytsmimportcheck.Checked = True
        Else
            applytsmimportcheck.Checked = False
        End If
        If applytsmexport = True Then
            applytsmexportcheck.Checked = True

        Else
            applytsmexportcheck.Checked = False
        End If
        If csvo = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If

        ' Index n selects RadioButton(n+1); for example, sepno = 3 checks RadioButton4. The save
        ' button uses the same mapping in reverse, so the two must change together.
        If sepno = 0 Then
            RadioButton1.Checked = True
        ElseIf sepno = 1 Then
            RadioButton2.Checked = True
        ElseIf sepno = 2 Then
            RadioButton3.Checked = True
        ElseIf sepno = 3 Then
            RadioButton4.Checked = True
        ElseIf sepno = 4 Then
            RadioButton5.Checked = True
        ElseIf sepno = 5 Then
            RadioButton6.Checked = True
        End If
        ' The custom import delimiter text is shown whichever button is checked, but the save
        ' button writes it back only when RadioButton6 is selected.
        TextBox1.Text = My.Settings.listsep6

        'headers for import
        CheckBox1.Checked = csvhead


        ' The export group uses the same 0 to 5 mapping onto RadioButton111 through
        ' RadioButton666, independently of the import group.
        If exportsepno = 0 Then
            RadioButton111.Checked = True
        ElseIf exportsepno = 1 Then
            RadioButton222.Checked = True
        ElseIf exportsepno = 2 Then
            RadioButton333.Checked = True
        ElseIf exportsepno = 3 Then
            RadioButton444.Checked = True
        ElseIf exportsepno = 4 Then
            RadioButton555.Checked = True
        ElseIf exportsepno = 5 Then
            RadioButton666.Checked = True
        End If
        ' The stored custom export delimiter is shown here and is saved back only when
        ' RadioButton666 is selected.
        TextBox3.Text = My.Settings.exportother
        CheckBox2.Checked = exportcsvheader


    End Sub
#Region "FIRST DIALOG"
    ''' <summary>
    ''' Each handler in this region unchecks the other five import buttons when its own button
    ''' becomes checked. Setting a button to False raises that button's CheckedChanged, but its If
    ''' test fails, so the handlers do not recurse.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            RadioButton2.Checked = True
            RadioButton1.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            RadioButton3.Checked = True
            RadioButton2.Checked = False
            RadioButton1.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            RadioButton4.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton1.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            RadioButton5.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton1.Checked = False
            RadioButton6.Checked = False
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            RadioButton6.Checked = True
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton1.Checked = False
        End If
    End Sub

#End Region
#Region "SECOND DIALOG"
    ''' <summary>
    ''' These handlers do the same for the six export buttons and never touch the import group, so
    ''' the two delimiters can differ.
    ''' </summary>
    Private Sub RadioButton111_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton111.CheckedChanged
        If RadioButton111.Checked = True Then
            RadioButton111.Checked = True
            RadioButton222.Checked = False
            RadioButton333.Checked = False
            RadioButton444.Checked = False
            RadioButton555.Checked = False
            RadioButton666.Checked = False
        End If
    End Sub

    Private Sub RadioButton222_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton222.CheckedChanged
        If RadioButton222.Checked = True Then
            RadioButton222.Checked = True
            RadioButton111.Checked = False
            RadioButton333.Checked = False
            RadioButton444.Checked = False
            RadioButton555.Checked = False
            RadioButton666.Checked = False
        End If
    End Sub

    Private Sub RadioButton333_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton333.CheckedChanged
        If RadioButton333.Checked = True Then
            RadioButton333.Checked = True
            RadioButton222.Checked = False
            RadioButton111.Checked = False
            RadioButton444.Checked = False
            RadioButton555.Checked = False
            RadioButton666.Checked = False
        End If
    End Sub

    Private Sub RadioButton444_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton444.CheckedChanged
        If RadioButton444.Checked = True Then
            RadioButton444.Checked = True
            RadioButton222.Checked = False
            RadioButton333.Checked = False
            RadioButton111.Checked = False
            RadioButton555.Checked = False
            RadioButton666.Checked = False
        End If
    End Sub

    Private Sub RadioButton555_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton555.CheckedChanged
        If RadioButton555.Checked = True Then
            RadioButton555.Checked = True
            RadioButton222.Checked = False
            RadioButton333.Checked = False
            RadioButton444.Checked = False
            RadioButton111.Checked = False
            RadioButton666.Checked = False
        End If
    End Sub

    Private Sub RadioButton666_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton666.CheckedChanged
        If RadioButton666.Checked = True Then
            RadioButton666.Checked = True
            RadioButton222.Checked = False
            RadioButton333.Checked = False
            RadioButton444.Checked = False
            RadioButton555.Checked = False
            RadioButton111.Checked = False
        End If
    End Sub
#End Region

#Region "SAVE"

    ''' <summary>
    ''' The import group is checked first, and an empty import group aborts the save with nothing
    ''' changed. Each index is stored both in a variable and in My.Settings, and the matching
    ''' delimiter string goes into sepglobal or exportsepglobal. My.Settings.Save runs only after
    ''' the export delimiter is resolved without error.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click


        ' Nothing has been written at this point, so exiting here leaves every variable and
        ' setting as it was.
        If RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton3.Checked = False And RadioButton4.Checked = False And RadioButton5.Checked = False And RadioButton6.Checked = False Then
            MessageBox.Show("Please select a CSV delimiter to use !")
            Exit Sub
        End If
        'delimiter for 1st dialog
        If RadioButton1.Checked = True Then
            ' For example, RadioButton1 gives sepno = 0 and takes its delimiter from listsep1.
            ' Buttons 2 to 5 follow the same pattern with listsep2 to listsep5.
            sepno = 0
            My.Settings.listsepno = sepno
            sepglobal = My.Settings.listsep1
        ElseIf RadioButton2.Checked = True Then
            sepno = 1
            My.Settings.listsepno = sepno
            sepglobal = My.Settings.listsep2

        ElseIf RadioButton3.Checked = True Then
            sepno = 2
            My.Settings.listsepno = sepno
            sepglobal = My.Settings.listsep3

        ElseIf RadioButton4.Checked = True Then
            sepno = 3
            My.Settings.listsepno = sepno
            sepglobal = My.Settings.listsep4

        ElseIf RadioButton5.Checked = True Then
            sepno = 4
            My.Settings.listsepno = sepno
            ' CStr turns the listsep5 setting into a string before it is assigned to sepglobal.
            sepglobal = CStr(My.Settings.listsep5)

        ElseIf RadioButton6.Checked = True Then
            sepno = 5
            My.Settings.listsepno = sepno
            ' The custom text is stored in the setting first and then read back, so sepglobal
            ' always equals what the user typed in TextBox1.
            My.Settings.listsep6 = TextBox1.Text
            sepglobal = My.Settings.listsep6
        End If
        'delimiter for 2nd dialog
        If RadioButton111.Checked = False And RadioButton222.Checked = False And RadioButton333.Checked = False And RadioButton444.Checked = False And RadioButton555.Checked = False And RadioButton666.Checked = False Then
            ' Only RadioButton111 is checked here; exportsepno keeps its old value, the remaining
            ' options below are skipped, and the form stays open. Pressing save again then takes
            ' the Else branch with index 0. The import values set above stay changed in memory but
            ' are not saved during this pass.
            MessageBox.Show("Default comma delimiter will be used !")
            RadioButton111.Checked = True

        Else
            ' Any exception while resolving the export delimiter resets it to index 0 and
            ' listsep1, then exits. The checkbox options and the final Save are skipped, and the
            ' form stays open.
            Try
                If RadioButton111.Checked = True Then
                    exportsepno = 0
                    My.Settings.exportsepno = exportsepno
                    exportsepglobal = My.Settings.listsep1
                ElseIf RadioButton222.Checked = True Then
                    exportsepno = 1
                    My.Settings.exportsepno = exportsepno
                    exportsepglobal = My.Settings.listsep2

                ElseIf RadioButton333.Checked = True Then
                    exportsepno = 2
                    My.Settings.exportsepno = exportsepno
                    exportsepglobal = My.Settings.listsep3

                ElseIf RadioButton444.Checked = True Then
                    exportsepno = 3
                    My.Settings.exportsepno = exportsepno
                    exportsepglobal = My.Settings.listsep4

                ElseIf RadioButton555.Checked = True Then
                    exportsepno = 4
                    My.Settings.exportsepno = exportsepno
                    exportsepglobal = CStr(My.Settings.listsep5)

                ElseIf RadioButton666.Checked = True Then
                    exportsepno = 5
                    My.Settings.exportsepno = exportsepno
                    ' As with the import group, the custom text is copied into exportother before
                    ' it becomes exportsepglobal.
                    My.Settings.exportother = TextBox3.Text
                    exportsepglobal = My.Settings.exportother
                End If
            Catch
                MessageBox.Show("Unable to save CSV Export Delimiter. Default comma will be used.")
                exportsepno = 0
                My.Settings.exportsepno = exportsepno
                exportsepglobal = My.Settings.listsep1
                Exit Sub

            End Try

            'copy paste
            If CheckBox4.Checked = True Then
                copypasteedit = True
                My.Settings.copypasteedit = copypasteedit
                My.Settings.Save()
            Else
                copypasteedit = False
                My.Settings.copypasteedit = copypasteedit
                My.Settings.Save()
            End If
            'open csv
            If CheckBox5.Checked = True Then
                csvo = True
                My.Settings.csvopen = csvo
                My.Settings.Save()
            Else
                csvo = False
                My.Settings.csvopen = csvo
                My.Settings.Save()
            End If
            'headers for import
            If CheckBox1.Checked = True Then
                csvhead = True
                My.Settings.csvheader = csvhead

            Else
                csvhead = False
                My.Settings.csvheader = csvhead

            End If
            'apply to import
            If applytsmimportcheck.Checked = True Then
                applytsmimport = True
            Else
                applytsmimport = False
            End If
            'apply to export
            If applytsmexportcheck.Checked = True Then
                applytsmexport = True
            Else
                applytsmexport = False
            End If
            My.Settings.applytsmimp = applytsmimport
            My.Settings.applytsmexp = applytsmexport

            If CheckBox2.Checked = True Then
                exportcsvheader = True
                My.Settings.exportcsvheader = exportcsvheader
            Else
                exportcsvheader = False
                My.Settings.exportcsvheader = exportcsvheader
            End If
            ' csvheader, exportcsvheader and the apply flags have no Save of their own above, so
            ' this call is what persists them.
            My.Settings.Save()

            ' Close runs before reload, so reload runs with every variable already updated.
            Me.Close()
            reload()
        End If

    End Sub


#End Region
#Region "CANCEL"

    ''' <summary>
    ''' Cancel discards any edits. The variables and settings are unchanged, so the next Load shows
    ''' the previous values again.
    ''' </summary>
    Private Sub ButtonX3_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
#End Region


End Class
