''' <summary>
''' A dialog for editing a set of result strings (back, lay, each-way win, three each-way place
''' strings and an awaits-result string) and two yes/no choices held in shared fields of
''' winlosestring. Loading fills the text boxes and combos from those fields. The save button checks
''' the entries, writes them back to winlosestring, copies them into My.Settings, saves, calls
''' reload and closes. The other button closes without writing, so edits exist only in the controls
''' until a successful save.
''' </summary>
Public Class newwinlose

    ''' <summary>
    ''' Values are shown exactly as stored, with no checks, so even blank or clashing strings from
    ''' earlier settings appear unchanged.
    ''' </summary>
    Private Sub newwinlose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        backstringtext.Text = winlosestring.bws
        laystringtext.Text = winlosestring.lws
        ' The each-way win string is stored as eps1, and place strings 1 to 3 as eps2 to eps4, one
        ' slot higher than their box numbers.
        ewwinstringtext.Text = winlosestring.eps1
        ewplacestring1text.Text = winlosestring.eps2
        ewplacestring2text.Text = winlosestring.eps3
        ewplacestring3text.Text = winlosestring.eps4
        unfinishedtext.Text = winlosestring.unfin
        ' True maps to combo index 0 and False to index 1. The save handler reverses this, and any
        ' index other than 0 becomes False, so the order of the combo items must stay the same.
        If winlosestring.bequals = True Then
            winstringcombo.SelectedIndex = 0
        Else
            winstringcombo.SelectedIndex = 1
        End If
        If winlosestring.lequals = True Then
            laystringcombo.SelectedIndex = 0
        Else
            laystringcombo.SelectedIndex = 1
        End If

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Checks run in order, and only the first failure is reported; the dialog stays open so
        ' the user can correct it. In VB, comparing to Nothing also matches an empty string, so
        ' blank boxes are caught, but whitespace-only text passes.
        If backstringtext.Text = Nothing Then
            MessageBox.Show("No text in Back string Text Box !")
        ElseIf laystringtext.Text = Nothing Then
            MessageBox.Show("No text in Lay string Text Box !")
        ElseIf ewwinstringtext.Text = Nothing Then
            MessageBox.Show("No text in Each Way Win string Text Box !")
        ElseIf ewplacestring1text.Text = Nothing Then
            MessageBox.Show("No text in Each Way Place string 1 Text Box !")
        ElseIf ewplacestring2text.Text = Nothing Then
            MessageBox.Show("No text in Each Way Place string 2 Text Box !")
        ElseIf ewplacestring3text.Text = Nothing Then
            MessageBox.Show("No text in Each Way Place string 3 Text Box !")
        ElseIf unfinishedtext.Text = Nothing Then
            MessageBox.Show("No text in Awaits Result string Text Box !")
        ElseIf ewwinstringtext.Text = ewplacestring1text.Text Then
            MessageBox.Show("Each Way Win String must be different to all Each Way Place Strings")
        ElseIf ewwinstringtext.Text = ewplacestring2text.Text Then
            MessageBox.Show("Each Way Win String must be different to all Each Way Place Strings")
        ElseIf ewwinstringtext.Text = ewplacestring3text.Text Then
            MessageBox.Show("Each Way Win String must be different to all Each Way Place Strings")
        ElseIf unfinishedtext.Text = backstringtext.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        ElseIf unfinishedtext.Text = laystringtext.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        ElseIf unfinishedtext.Text = ewwinstringtext.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        ElseIf unfinishedtext.Text = ewplacestring1text.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        ElseIf unfinishedtext.Text = ewplacestring2text.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        ElseIf unfinishedtext.Text = ewplacestring3text.Text Then
            MessageBox.Show("Awaits Results String must be different to all other strings. Please change your choice")
        Else : If winstringcombo.SelectedIndex = 0 Then
                winlosestring.bequals = True
            Else
                winlosestring.bequals = False
            End If
            If laystringcombo.SelectedIndex = 0 Then
                winlosestring.lequals = True
            Else
                winlosestring.lequals = False
            End If
            ' winlosestring is updated first because the My.Settings assignments below read from
            ' it rather than from the text boxes.
            winlosestring.bws = backstringtext.Text
            winlosestring.lws = laystringtext.Text
            winlosestring.eps1 = ewwinstringtext.Text
            winlosestring.eps2 = ewplacestring1text.Text
            winlosestring.eps3 = ewplacestring2text.Text
            winlosestring.eps4 = ewplacestring3text.Text
            winlosestring.unfin = unfinishedtext.Text
            ' The settings copy from winlosestring after it has been updated, so both hold the
            ' same values before Save.
            My.Settings.backequals = winlosestring.bequals
            My.Settings.layequals = winlosestring.lequals
            My.Settings.bwstring = winlosestring.bws
            My.Settings.lwstring = winlosestring.lws
            My.Settings.epstring1 = winlosestring.eps1
            My.Settings.epstring2 = winlosestring.eps2
            My.Settings.epstring3 = winlosestring.eps3
            My.Settings.epstring4 = winlosestring.eps4
            My.Settings.unfinshedstring = winlosestring.unfin
            ' Without this call the new values would last only for the current run.
            My.Settings.Save()
            ' reload is called after both winlosestring and My.Settings hold the new values, so
            ' whichever of them it reads, it gets the saved values.
            reload()
            Me.Close()

        End If
    End Sub


    ''' <summary>
    ''' Closes without writing anything, so all edits are discarded.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Neither winlosestring nor My.Settings is touched here, so the next load shows the last
        ' saved values again.
        Me.Close()

    End Sub
End Class
