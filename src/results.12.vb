' Manages the form's connection toggle and several menu buttons. Switching the toggle on reads the
' version string reported by ba and accepts it if its fourth dot-separated segment matches one of
' the known test version values. On acceptance it starts comtimer, sets con, stamps
' sessionstarttime and disables tablink, and every refusal or error path reverses those four
' together. The con flag set here decides whether the other buttons restart comtimer after their
' work. The remaining buttons record an assumed loss, reset the session counters, rebuild the
' quick list from quickbackup, and open CSV files by index.
Imports System.Threading
Imports System.Data.OleDb
Imports System.Math
Partial Public Class results
    Inherits System.Windows.Forms.Form

#Region "Betfair"
    ''' <summary>
    ''' Runs whenever the toggle changes, and ends by setting comtimer's interval and colouring
    ''' connectiontext to match the final state.
    ''' </summary>
    Private Sub connection_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles connection.ValueChanged
        ' Switching off stops polling and clears the session start. It also re-enables tablink so
        ' a different tab can be chosen before the next connect.
        If connection.Value = False Then
            comtimer.Enabled = False
            ' A time-only string given to CDate yields the zero date at midnight, which this form
            ' uses as its no-session value wherever a connection ends.
            sessionstarttime = CDate("00:00:00")
            con = False
            tablink.Enabled = True
        Else
            ' The tab index has to be passed to ba before any other call so that later calls work
            ' against that tab. tablink is disabled on success, which keeps the index fixed while
            ' connected.
            ba.tabIndex = tablink.Value
            Try
                Dim x As String
                Try
                    ' Reading baVersion is the first call to ba, so it also serves as the
                    ' connectivity check. Each failure is sorted by its exception message.
                    x = ba.baVersion
                Catch ex As Exception
                    ' This is an exact match on the full message text, including the local address
                    ' and port. Any difference in wording falls through to the generic branch.
                    If ex.Message = "No connection could be made because the target machine actively refused it 127.0.0.1:8000" Then
                        customdia.desc.Text = "Cannot connect to Gruss. Gruss actively refused connection. Please ensure the COM server is ENABLED in GRUSS. It can be found under Options --> Preferences --> COM Server"
                        customdia.ShowDialog()
                        comtimer.Enabled = False
                        connection.Value = False
                        con = False
                        sessionstarttime = CDate("00:00:00")
                        tablink.Enabled = True
                        Exit Sub
                    ElseIf ex.Message.Substring(0, 40) = "The method 'get_baVersion' was not found" Then
                        customdia.desc.Text = "You are not using the BETA version of Gruss Betting Assistant Version. Automated Betting will currently only work with Beta Version " & testversion & " upwards. Please download the latest Beta Version of Gruss Betting Assistant from their site."
                        customdia.ShowDialog()
                        comtimer.Enabled = False
                        connection.Value = False
                        con = False
                        sessionstarttime = CDate("00:00:00")
                        tablink.Enabled = True
                        Exit Sub
                    Else
                        ' Any unrecognised failure is shown to the user with its raw message.
                        ' Connection state is then reset the same way as in the two cases above.
                        MessageBox.Show("Please email the following error message to admin@helpdesk-mail.example - " & ex.Message)
                        comtimer.Enabled = False
                        connection.Value = False
                        con = False
                        sessionstarttime = CDate("00:00:00")
                        tablink.Enabled = True
                        Exit Sub
                    End If
                End Try
                ' Parses the version text. For example, if the fourth segment y(3) were "01x45",
                ' z2 would be "x" (the character at index 2) and z would be "45" (two characters
                ' from index 3). A version with fewer than four segments, or a fourth segment
                ' shorter than five characters, throws and is caught by the outer handler.
                Dim y() As String
                y = Split(x, ".")
                Dim z As String
                z = y(3).Substring(3, 2)
                Dim z2 As String
                z2 = y(3).Substring(2, 1)
                ' Every accepted branch does the same thing, so only the match matters, not which
                ' value matched. The first match wins and the remaining comparisons are skipped.
                If z2 = "x" And z = testversionno Then
                    ' Calls getSports on ba before polling starts. A failure here also lands in
                    ' the outer handler and leaves the connection off.
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno2 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno3 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno4 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno5 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno6 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno7 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno8 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno9 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno10 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno11 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno12 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno13 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno14 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno15 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno16 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno17 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno18 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno19 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno20 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno21 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno22 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno23 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno24 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno25 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno26 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno27 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno28 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno29 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno30 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno31 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno32 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno33 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno34 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = "x" And z = testversionno35 Then
                    Dim a() As Object = ba.getSports()
                    comtimer.Enabled = True
                    con = True
                    sessionstarttime = Date.Now
                    tablink.Enabled = False
                ElseIf z2 = testversionstring And z > testversionno34 Then
                    Dim pass As String = "You are using Gruss Betting Assistant Version " & x & ". Automated Betting has not been tested with this version. RENTELIO has only been tested with Beta version " & testversion & " up to " & testversion35 & ". The version you are using was released after " & testversion35 & " and should work with no problems. However this cannot be gauranteed. Do you wish to carry on and connect to Gruss BA ?"
                    Dim density As String = "Connect to Gruss BA ?"
                    Dim buttons As MessageBoxButtons = MessageBoxButtons.YesNo
                    ' Only a Yes answer connects. The dialog blocks until the user chooses.
                    Dim result As DialogResult = MessageBox.Show(pass, density, buttons)
                    If result = Windows.Forms.DialogResult.Yes Then
                        Dim a() As Object = ba.getSports()
                        comtimer.Enabled = True
                        con = True
                        sessionstarttime = Date.Now
                        tablink.Enabled = False
                    Else
                        comtimer.Enabled = False
                        con = False
                        sessionstarttime = CDate("00:00:00")
                        tablink.Enabled = True
                    End If
                Else
                    ' Every other version is refused. The toggle is set back to off so the display
                    ' below turns red.
                    MessageBox.Show("You are using Gruss Betting Assistant Version " & x & ". Automated Betting will currently only work with Version " & testversion & " upwards. Please download the latest Beta Version of Gruss Betting Assistant from their site.")
                    comtimer.Enabled = False
                    connection.Value = False
                    con = False
                    sessionstarttime = CDate("00:00:00")
                    tablink.Enabled = True
                End If
            Catch ex As Exception
                MessageBox.Show("Please email the following error message to admin@helpdesk-mail.example - " & ex.Message)
                comtimer.Enabled = False
                connection.Value = False
                con = False
                sessionstarttime = CDate("00:00:00")
                tablink.Enabled = True
            End Try
        End If
        ' comrefresh is in milliseconds for the timer and is shown in seconds on comref. For
        ' example, 2000 gives an interval of 2000 ms and a displayed value of 2.
        If con = True Then
            comtimer.Interval = comrefresh
            comref.Value = comrefresh / 1000
        End If
        ' The colour follows connection.Value, so it reflects any reset made above, not the value
        ' at entry.
        If connection.Value Then
            connectiontext.BackColor = Color.Green
            connectiontext.ForeColor = Color.White
        Else
            connectiontext.BackColor = Color.Red
            connectiontext.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Records the current bet as "Assumed Loss" and clears the bet details. When connected,
    ''' comtimer is stopped during this work and started again afterwards. When not connected, the
    ''' timer is left untouched.
    ''' </summary>
    Private Sub ButtonItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem58.Click
        If con Then
            comtimer.Enabled = False
            betfair.updatemastertablestage3("Assumed Loss")
            resetbetdets()
            comtimer.Enabled = True
        Else
            betfair.updatemastertablestage3("Assumed Loss")
            resetbetdets()
        End If
    End Sub
    ''' <summary>
    ''' Starts a new session. The three temporary session values and the profit are zeroed, and the
    ''' start time is set to now. The session bet count, strike and result fields are cleared.
    ''' </summary>
    Private Sub ButtonItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem59.Click
        session1temp = 0
        session2temp = 0
        session3temp = 0
        sessionprofit = 0
        sessionstarttime = Date.Now
        sessionbets.Text = 0
        sessionstrike.Text = 0
        session.Text = 0
        ' The timer is only switched back on when connected, so resetting while offline does not
        ' start polling.
        If con = True Then
            resetbetdets()
            comtimer.Enabled = True
        Else
            resetbetdets()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the quick list from the quickbackup array. It does nothing when the array is empty.
    ''' </summary>
    Private Sub ButtonItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If quickbackup.Length > 0 Then
                quick.Items.Clear()
                Dim count As Integer = 0
                ' UBound gives the last index, so every element from 0 to the end is added in
                ' order.
                For count = 0 To UBound(quickbackup)
                    quick.Items.Add(quickbackup(count))
                Next
                If quick.Items.Count > 0 Then
                    ' The first item is selected only when nothing is selected, so the user always
                    ' has a current entry after a restore.
                    If quick.SelectedIndex = -1 Then
                        quick.SelectedIndex = 0
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each of these eight buttons calls opencsvnormal with its own fixed index, 0 through 7, in
    ''' button order.
    ''' </summary>
    Private Sub ButtonItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem85.Click
        opencsvnormal(0)
    End Sub
    Private Sub ButtonItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem86.Click
        opencsvnormal(1)
    End Sub
    Private Sub ButtonItem87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem87.Click
        opencsvnormal(2)
    End Sub
    Private Sub ButtonItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem88.Click
        opencsvnormal(3)
    End Sub
    Private Sub ButtonItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem89.Click
        opencsvnormal(4)
    End Sub
    Private Sub ButtonItem90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem90.Click
        opencsvnormal(5)
    End Sub
    Private Sub ButtonItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem91.Click
        opencsvnormal(6)
    End Sub
    Private Sub ButtonItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem92.Click
        opencsvnormal(7)
    End Sub
#End Region

End Class
