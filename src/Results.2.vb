' Runs the results form's lifecycle. On load it makes a fixed series of setup calls, then passes
' each command-line argument to OpenFromPath. OpenFromPath binds a delimited file to the Ninput
' grid and BindingNavigator1, then offers to refresh results by clicking Button6. Closing asks for
' confirmation: Yes saves settings and ends the process, No cancels the close. updatedata sets
' both horse labels and picks an update routine from the shared back value, forcing back to 0 on
' first start.
Imports System.Data.OleDb
Imports System.IO
Imports DevComponents.DotNetBar
Partial Public Class results
    Inherits System.Windows.Forms.Form

    Private Sub results_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim message As String
        Dim caption As String
        Dim buttons As MessageBoxButtons
        Dim result As DialogResult

        ' Displays the MessageBox.
        message = "Are you sure you want to close the Application ?"
        caption = "Quit The Staking Machine ?"
        buttons = MessageBoxButtons.YesNo
        result = MessageBox.Show(message, caption, buttons)

        ' Yes saves My.Settings before ending the whole application; No sets Cancel so the form
        ' stays open.
        If result = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.Save()
            End
        Else
            e.Cancel = True
        End If

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        prime()
        appsettings()
        addprofiles()
        betfair.setautosystem()
        betfair.setselectionstable()
        setcustomplans()
        updatedata()
        setscreencolours()
        setmastertablewidth()
        setresultstablejustify()

        Application.DoEvents()
        ' Each argument is tried on its own, so an exception from one path does not stop later
        ' paths from opening.
        For Each Str As String In My.Application.CommandLineArgs
            Try
                OpenFromPath(Str)
            Catch
            End Try
        Next

        ' When merlin returns False, the stored serial id is cleared and the email reset to "None"
        ' before createexcel2 runs.
        If merlin(userid, False) = True Then
        Else
            My.Settings.serialid = Nothing
            My.Settings.email = "None"
            createexcel2()
        End If
    End Sub
    Public Sub OpenFromPath(param As String)
        selectedfile = param
        betfair.autosavefilename = selectedfile

        Try
            ' The separator is sepglobal only when applytsmimport is set; otherwise a comma is
            ' used.
            Dim dt As DataTable = CSV2DataTable(selectedfile, If(applytsmimport, sepglobal, ","))
            Dim bs As New BindingSource
            bs.DataSource = dt.DefaultView
            Me.BindingNavigator1.BindingSource = bs
            Me.Ninput.DataSource = bs
            secondstring = "\"
            ' Removes text up to each backslash until none remain, so "C:\data\race.csv" becomes
            ' "race.csv" for the label, while autosavefilename keeps the full path.
            position = InStr(selectedfile, secondstring)
            While position <> 0
                selectedfile = selectedfile.Remove(0, position)
                position = InStr(selectedfile, secondstring)
            End While

            file.Text = "Last File Opened = " + selectedfile
            masterl.Visible = False
            RichTextBox2.Visible = False
            Dim questionresults As DialogResult
            Dim message As String
            Dim caption As String

            message = "Data loaded - Attempt to Update Results Grid Now ?"
            caption = "Update Results Grid ?"
            questionresults = MessageBox.Show(message, caption, MessageBoxButtons.YesNo)
            If questionresults = System.Windows.Forms.DialogResult.Yes Then
                Try
                    ' Runs Button6's click handler; an exception there gets its own message rather
                    ' than the outer load error.
                    Button6.PerformClick()
                Catch
                    MessageBox.Show("Error Updating Results Grid.")
                End Try
            Else
            End If
        Catch
            MessageBox.Show("Unable to Load File !")
        End Try
    End Sub
    Public Sub updatedata()
        prihorse.Text = hlabel
        sechorse.Text = hlabel
        ' back values 0, 1 and 2 call updateback, updatelay and updateew; any other value calls
        ' none.
        If firststart = False Then
            If back = 0 Then
                updateback()
            ElseIf back = 1 Then
                updatelay()
            ElseIf back = 2 Then
                updateew()
            End If
        End If
        ' Runs once: back is forced to 0 and firststart cleared, and the block above was skipped
        ' because firststart was still True.
        If firststart = True Then
            back = 0
            updateback()
            firststart = False
        End If
    End Sub

End Class
