''' <summary>
''' Shows the stored profile names and lets the user add a new one, while keeping the selection in
''' results.profilecombo1. On load, the index of that combo's selection is remembered and the list
''' is filled from profilearray. Adding a name trims it, rejects empty or duplicate names, and asks
''' for confirmation. It then appends the name, writes the settings, saves them, calls addprofiles
''' and refills the list. Closing puts the remembered index back.
''' </summary>
Public Class editprofiles
    ''' <summary>
    ''' Captured at load and reapplied by ButtonX1 before the form closes.
    ''' </summary>
    Public holdkey As Integer = 0

    Private Sub editprofiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        holdkey = results.profilecombo1.SelectedIndex

        ListBox1.Items.Clear()
        Dim X As Integer = 0

        For X = 0 To profilearray.Count - 1
            ListBox1.Items.Add(profilearray(X))
        Next


    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        results.profilecombo1.SelectedIndex = holdkey
        Me.Close()
    End Sub
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If newprofile.Text = Nothing Or newprofile.Text = "" Then
            MessageBox.Show("Unable to add profile. Text box is empty. Please add some unique text")
            Return
        Else
            newprofile.Text = newprofile.Text.Trim

            ' Catches whitespace-only input, such as "   ", which passes the first check but trims
            ' to "".
            If newprofile.Text = "" Then
                MessageBox.Show("Unable to add profile. Text box is empty. Please add some unique text")
                Return
            End If

            Dim unique As Integer = 0
            ' The name is a duplicate if IndexOf finds it in profilearray; -1 means it is absent.
            unique = profilearray.IndexOf(newprofile.Text)
            If unique = -1 Then
            Else
                MessageBox.Show("Unable to add profile. Profile name is not unique. Please make the text box a unique name")
                Return
            End If

            Dim Responce As DialogResult

            Dim msgbox As String = "Once the profile has been added you will not be able to delete it. Are you sure you want to add this profile ?"
            Dim caption As String = "Are you sure ?"

            Responce = MessageBox.Show(msgbox, caption, MessageBoxButtons.YesNo)

            If Responce = Windows.Forms.DialogResult.No Then Return

            Dim savekey As String = Nothing
            ' serialid is read before SettingsKey changes and written back afterwards, so the
            ' value read under the old key is kept.
            savekey = My.Settings.serialid


            profilearray.Add(newprofile.Text)
            My.Settings.SettingsKey = newprofile.Text
            My.Settings.serialid = savekey
            My.Settings.profilearray = profilearray

            My.Settings.Save()
            addprofiles()

            ' Refilled from profilearray so the new name appears.
            ListBox1.Items.Clear()
            Dim X As Integer = 0

            For X = 0 To profilearray.Count - 1
                ListBox1.Items.Add(profilearray(X))
            Next

        End If
    End Sub
End Class
