Imports System.Net
Imports System.IO

Public Class key
    Public webpagetext As String

    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' Passes the clicked link's text to the shell, so the system's default handler for that
        ' link opens it.
        System.Diagnostics.Process.Start(e.LinkText.ToString())
    End Sub


    Public Sub unlockscript()


        'This routine sends the email address and user id to the unlock service
        '       and checks the serial it returns against the known serials.
        Try



            ' The If operator sends an empty email when email is Nothing, and EscapeDataString
            ' encodes the email for the query string. Any failure from here down to the end of the
            ' Try, including a Substring that runs past the end of the reply, shows the connection
            ' message in Catch.
            Dim request As WebRequest =
              WebRequest.Create("http://www.unlockserver.example/unlocktsmversion3.php?email=" & Uri.EscapeDataString(If(email, "")) & "&userid=" & userid)

            'Request for a response and get the response from the server
            Dim response As WebResponse = request.GetResponse

            'Retrieve the data as a stream into a reader
            Dim reader As New StreamReader(response.GetResponseStream())

            'Read the data back into the webpagetext data object
            webpagetext = reader.ReadToEnd()

            'Close the reader
            reader.Close()



            Dim stringtofind As String = Nothing
            ' Assigning Nothing to an Integer gives 0.
            Dim positionofstring As Integer = Nothing

            secondstring = "value"
            ' InStr is 1-based and returns 0 when "value" is absent, which chooses the failure
            ' branch below.
            positionofstring = InStr(webpagetext, secondstring)

            If positionofstring > 0 Then
                ' Takes 11 characters starting two characters after the end of "value". For the
                ' reply value="ABCDEFGHIJK", InStr gives 1, so the 0-based start is 7, just past
                ' value=", and the result is ABCDEFGHIJK.
                stringtofind = webpagetext.Substring(positionofstring + 6, 11)
                If stringtofind = testserialidadvanced Then
                    My.Settings.serialid = testserialidadvanced
                    My.Settings.email = email


                    MessageBox.Show("You have successfully unlocked the Staking Machine !")
                    results.Register.Enabled = False
                    ' tsmlevel is 1 for the advanced serial and 2 for the pro serial.
                    tsmlevel = 1
                    results.Text = "RENTELIO Version 4.0 - Registered Mode - Advanced"
                    results.setscreen()
                ElseIf stringtofind = testserialidpro Then
                    My.Settings.serialid = testserialidpro
                    My.Settings.email = email


                    MessageBox.Show("You have successfully unlocked the Staking Machine !")
                    results.Register.Enabled = False
                    tsmlevel = 2
                    results.Text = "RENTELIO Version 4.0 - Registered Mode - Pro"
                    results.setscreen()

                Else
                    results.Register.Enabled = True
                    MessageBox.Show("Unable To Unlock RENTELIO. Please Try again or contact support")

                End If
                ' Runs after all three branches, so settings are saved and the form closes even
                ' when the serial matches neither.
                My.Settings.Save()

                Me.Close()

            Else
                MessageBox.Show("Unable To Unlock RENTELIO. You may have exceeded the amount of unlocks you are allowed. Or you may have inserted the wrong email address. Please Try again or contact support")


            End If

        Catch
            ' Let the user know what went wrong. 
            MessageBox.Show("Please check you are connected to the internet. If you believe you are and are still getting this message please contact support. ")

        End Try


    End Sub


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' In Visual Basic, comparing a string to Nothing with = is true for an empty string, so a
        ' blank box is rejected here.
        If TextBox3.Text = Nothing Then
            MessageBox.Show("Please enter an email address")
        Else
            email = TextBox3.Text
            unlockscript()
        End If

    End Sub


    Private Sub key_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
