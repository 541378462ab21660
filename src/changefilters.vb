''' <summary>
''' A dialog for editing six numeric filter values and twelve character filter values. On load it
''' copies the shared filterno and stringfilter variables into its text boxes. On confirm it
''' validates the numeric group and then the character group, each on its own. A group that passes
''' is written back to the shared variables and to My.Settings, and appsettings is then called
''' either way. The dialog closes only when both groups pass, and the cancel button closes it
''' without writing anything.
''' </summary>
Public Class changefilters

    Private Sub changefilters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Boxes 1 to 6 hold the numeric filters. Filter 2 spans box2 and box3 and filter 3 spans
        ' box4 and box5, each as a low and high pair, while filters 1 and 4 use box1 and box6
        ' alone.
        box1.Text = filterno1
        box2.Text = filterno2
        box3.Text = filterno3
        box4.Text = filterno4
        box5.Text = filterno5
        box6.Text = filterno6
        string5.Text = stringfilter5
        string6.Text = stringfilter6
        string7.Text = stringfilter7
        string8.Text = stringfilter8
        string9.Text = stringfilter9
        string10.Text = stringfilter10
        string11.Text = stringfilter11
        string12.Text = stringfilter12
        string13.Text = stringfilter13
        string14.Text = stringfilter14
        string15.Text = stringfilter15
        string16.Text = stringfilter16

    End Sub


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        ' The locals start at zero and are only copied to the shared variables if every numeric
        ' check passes, so a rejected entry never leaves the saved filters half updated.
        Dim filtresult1 As Single = 0
        Dim filtresult2 As Single = 0
        Dim filtresult3 As Single = 0
        Dim filtresult4 As Single = 0
        Dim filtresult5 As Single = 0
        Dim filtresult6 As Single = 0
        Dim cgood As Boolean = True
        'validate filters are entered as single values
        If cgood = True Then
            Try
                ' The implicit conversion from text to Single throws for text that is not a
                ' number. The Catch turns that into a message instead of letting the error escape.
                filtresult1 = box1.Text
                cgood = True
            Catch
                MessageBox.Show("Please enter a number for Filter 1")
                cgood = False
            End Try
        End If
        ' Each check runs only while cgood is still True, so only the first failing filter is
        ' reported on a given click.
        If cgood = True Then
            Try
                filtresult2 = box2.Text
                filtresult3 = box3.Text
                ' Equal bounds are allowed. For example, 3 and 3 passes, but 5 and 3 is rejected
                ' with the ordering message rather than the not-a-number one.
                If filtresult2 <= filtresult3 Then
                    cgood = True
                Else
                    MessageBox.Show("Please make sure the first box in filter 2 is less than or equal to the second box in filter 2")
                    cgood = False
                End If
            Catch
                MessageBox.Show("Please enter a number in both boxes for Filter 2 making sure the first box is less than or equal to the second box")
                cgood = False
            End Try
        End If
        If cgood = True Then
            Try
                filtresult4 = box4.Text
                filtresult5 = box5.Text
                If filtresult4 <= filtresult5 Then
                    cgood = True
                Else
                    MessageBox.Show("Please make sure the first box in filter 3 is less than or equal to the second box in filter 3")
                    cgood = False
                End If

            Catch
                MessageBox.Show("Please enter a number in both boxes for Filter 3 making sure the first box is less than or equal to the second box")
                cgood = False
            End Try
        End If
        If cgood = True Then
            Try
                filtresult6 = box6.Text
                cgood = True
            Catch
                MessageBox.Show("Please enter a number for Filter 4")
                cgood = False
            End Try
        End If

        If cgood = True Then
            ' The validated values are written to the shared variables first and then persisted.
            ' This lets code that reads filterno1 to filterno6 see them before the next start, and
            ' My.Settings.Save keeps them across runs.
            filterno1 = filtresult1
            filterno2 = filtresult2
            filterno3 = filtresult3

            filterno4 = filtresult4
            filterno5 = filtresult5
            filterno6 = filtresult6

            My.Settings.filt1 = filterno1
            My.Settings.filt2 = filterno2
            My.Settings.filt3 = filterno3
            My.Settings.filt4 = filterno4
            My.Settings.filt5 = filterno5
            My.Settings.filt6 = filterno6
            My.Settings.Save()
        End If

        Dim stringcon5 As String = Nothing
        Dim stringcon6 As String = Nothing
        Dim stringcon7 As String = Nothing
        Dim stringcon8 As String = Nothing
        Dim stringcon9 As String = Nothing
        Dim stringcon10 As String = Nothing
        Dim stringcon11 As String = Nothing
        Dim stringcon12 As String = Nothing
        Dim stringcon13 As String = Nothing

        Dim stringcon14 As String = Nothing
        Dim stringcon15 As String = Nothing
        Dim stringcon16 As String = Nothing
        ' The numeric result is kept in oddsgood, and cgood is reset so the character group is
        ' judged on its own. This means valid characters are still saved even when a numeric
        ' filter was rejected.
        Dim oddsgood As Boolean = cgood
        cgood = True

        'Confirm the character values are entered
        If cgood = True Then
            ' In Visual Basic, comparing a string with = Nothing treats Nothing as an empty
            ' string, so an empty box fails here. A box holding only spaces or several characters
            ' passes, because only emptiness is checked.
            If string5.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 5")
            End If
        End If
        If cgood = True Then
            If string6.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 6")
            End If
        End If
        If cgood = True Then
            If string7.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 7")
            End If
        End If
        If cgood = True Then
            If string8.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string9.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If

        If cgood = True Then
            If string10.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string11.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string12.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string13.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string14.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string15.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        If cgood = True Then
            If string16.Text = Nothing Then
                cgood = False
                MessageBox.Show("Please enter a character for filter 8")
            End If
        End If
        ' The text is copied whether or not validation passed. Only the guarded block below
        ' publishes it, so a failed check leaves stringfilter5 to stringfilter16 and their
        ' settings untouched.
        stringcon5 = string5.Text
        stringcon6 = string6.Text
        stringcon7 = string7.Text
        stringcon8 = string8.Text
        stringcon9 = string9.Text

        stringcon10 = string10.Text
        stringcon11 = string11.Text
        stringcon12 = string12.Text
        stringcon13 = string13.Text
        stringcon14 = string14.Text
        stringcon15 = string15.Text
        stringcon16 = string16.Text


        If cgood = True Then
            stringfilter5 = stringcon5
            stringfilter6 = stringcon6
            stringfilter7 = stringcon7
            stringfilter8 = stringcon8
            stringfilter9 = stringcon9
            stringfilter10 = stringcon10
            stringfilter11 = stringcon11
            stringfilter12 = stringcon12
            stringfilter13 = stringcon13
            stringfilter14 = stringcon14

            stringfilter15 = stringcon15
            stringfilter16 = stringcon16

            ' All twelve character settings are written together and saved in one call, matching
            ' the all-or-nothing rule used for the numeric group.
            My.Settings.stringfilt5 = stringfilter5
            My.Settings.stringfilt6 = stringfilter6
            My.Settings.stringfilt7 = stringfilter7
            My.Settings.stringfilt8 = stringfilter8
            My.Settings.stringfilt9 = stringfilter9
            My.Settings.stringfilt10 = stringfilter10
            My.Settings.stringfilt11 = stringfilter11
            My.Settings.stringfilt12 = stringfilter12
            My.Settings.stringfilt13 = stringfilter13
            My.Settings.stringfilt14 = stringfilter14
            My.Settings.stringfilt15 = stringfilter15
            My.Settings.stringfilt16 = stringfilter16

            My.Settings.Save()
        End If

        ' Runs whether or not either group was saved. The dialog stays open when an entry was
        ' rejected so that it can be corrected.
        appsettings()
        ' Both flags must hold. If either group was rejected, the form stays open with the user's
        ' entries still in the boxes so they can be corrected.
        If oddsgood AndAlso cgood Then
            Me.Close()
        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Nothing is written here, so edits made since the form loaded are dropped. The next load
        ' refills the boxes from the shared variables.
        Me.Close()
    End Sub
End Class
