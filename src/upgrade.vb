Imports System.IO
Imports System.Net
''' <summary>
''' Unlocks the program by sending the entered email and the shared userid to a web service, then
''' comparing an 11-character code in the reply against two expected serials. ButtonX1_Click checks
''' the tick box and email, stores the email in shared state and then calls unlockscript. A match on
''' the advanced serial or the pro serial saves the serial and email to settings, sets tsmlevel to 1
''' or 2 and refreshes the results form. The fields email, userid, secondstring,
''' testserialidadvanced, testserialidpro, tsmlevel and results are declared outside this class.
''' </summary>
Public Class upgrade
    Public webpagetext As String

    ''' <summary>
    ''' Opens a clicked link through the shell, which uses the system default handler for that URL.
    ''' </summary>
    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        Process.Start(e.LinkText.ToString())
    End Sub
    Public Sub unlockscript()
        Try
            Dim request As WebRequest
            Dim response As WebResponse
            Dim sr As StreamReader
            ' The email and userid are joined into the query string as they are, with no URL
            ' encoding.
            Dim webpageurl As String = ("http://www.unlockservice.example/unlockversion3.php?email=" & email & "&userid=" & userid)
            request = System.Net.WebRequest.Create(webpageurl)
            response = request.GetResponse()
            sr = New StreamReader(response.GetResponseStream())
            webpagetext = sr.ReadToEnd()
            sr.Close()
            Dim tr1 As String
            tr1 = Nothing
            Dim i As Integer
            secondstring = "value"
            ' InStr is 1-based and returns 0 when the marker is absent, which leads to the
            ' "exceeded unlocks" message below.
            i = InStr(webpagetext, secondstring)
            If i > 0 Then
                ' The 1-based InStr result plus 6, used as a 0-based index, skips "value" and the
                ' two characters after it. For example, if "value" begins at 0-based index 10, i
                ' is 11 and the read begins at index 17.
                tr1 = webpagetext.Substring(i + 6, 11)
                If tr1 = testserialidadvanced Then
                    My.Settings.serialid = testserialidadvanced
                    My.Settings.email = email
                    MessageBox.Show("You have successfully unlocked ixbeLix !")
                    results.Register.Enabled = False
                    tsmlevel = 1
                    results.Text = ("RENTELIO  Version 4.0 - Registered Mode - Advanced")
                    results.setscreen()
                Else
                    If tr1 = testserialidpro Then
                        My.Settings.serialid = testserialidpro
                        My.Settings.email = email
                        MessageBox.Show("You have successfully unlocked ixbeLix !")
                        results.Register.Enabled = False
                        tsmlevel = 2
                        results.Text = ("RENTELIO  Version 4.0 - Registered Mode - Pro")
                        results.setscreen()
                    Else
                        results.Register.Enabled = True
                        MessageBox.Show("Unable To Unlock RENTELIO. Please Try again or contact support")
                    End If
                End If
                ' Settings are saved and the form is closed whether or not a serial matched.
                My.Settings.Save()
                Me.Close()
            Else
                MessageBox.Show("Unable To Unlock RENTELIO. You may have exceeded the amount of unlocks you are allowed. Or you may have inserted the wrong email address. Please Try again or contact support")
            End If

        Catch
            MessageBox.Show("Please check you are connected to the internet. If you believe you are and are still getting this message please contact support. ")
        End Try
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If read.Checked Then
            If TextBox3.Text = Nothing Then
                MessageBox.Show("Please enter an email address")
            Else
                email = TextBox3.Text
                unlockscript()
                ' The form closes even when unlockscript has already closed it or the unlock
                ' failed.
                Me.Close()
            End If
        Else
            MessageBox.Show("You have not ticked the check box to show you have read the MUST READ text. Please tick the check box.")
        End If
    End Sub

    Private Sub upgrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
