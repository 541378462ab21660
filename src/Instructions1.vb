''' <summary>
''' A tutorial form that sits over the results form and plays a timed walkthrough, driven by the
''' guide1 timer. On each tick, the first unset stage flag picks the branch that runs, and timecount
''' picks the step within that stage. Stage one shows a hint, stage two types an example row into
''' results.Ninput, and stage three flashes Button6 and loads the same row into the shared arrays
''' before calling reload(). The go button discards any existing shared data and starts the timer.
''' The last stage clears the flags, stops the timer and shows go again, and ButtonX2 does the same
''' before closing the form.
''' </summary>
Public Class instructions1
    ''' <summary>
    ''' Each stage flag turns True when its stage ends, so the next tick falls through to the
    ''' following ElseIf branch in the tick handler.
    ''' </summary>
    Public part1 As Boolean = False
    Public part2 As Boolean = False
    Public part3 As Boolean = False
    Public part4 As Boolean = False
    Public part5 As Boolean = False
    ''' <summary>
    ''' Counts the ticks in the current stage. Every stage sets it back to 0 when it finishes.
    ''' </summary>
    Public timecount As Integer = 0
    Public x As Integer = 0
    Public y As Integer = 0

    Private Sub instructions1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The warning only appears when excelwinarray is allocated, meaning there is data that
        ' pressing go will wipe.
        If excelwinarray Is Nothing Then
        Else
            MessageBox.Show( _
               "This brief tutorial will wipe over any data you have in the Master Table. " + _
               "If you want to save the data first - press ok and then exit.")

        End If

        ' Copies the results form's position and size so this form covers it exactly.
        x = results.Location.X
        y = results.Location.Y
        Me.Width = results.Width
        Me.Height = results.Height
        Me.Location = New Point(x, y)
        label.Text = "This is a Quick Start Guide to RENTELIO. " & _
        "To view the tutorial press 'Go'. "

    End Sub

    ''' <summary>
    ''' Each tick adds one to timecount, and counts with no matching branch act as pauses (in stage
    ''' two, ticks 9–10 show nothing new). A stage change exits before the increment, so the next
    ''' stage starts at 0: stage one ends at tick 10, and the following tick runs stage two's
    ''' timecount 0 branch.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guide1.Tick
        If Not part1 Then
            If timecount = 0 Then
                sw.Visible = True
                label.Text = "This is the Master Table. All bet data is entered manually via the keyboard."
            ElseIf timecount = 10 Then
                label.Text = "Let's start by entering some example data."
                sw.Visible = False
                part1 = True
                timecount = 0
                Exit Sub
            End If
            timecount = timecount + 1
        ElseIf Not part2 Then
            If timecount = 0 Then
                ' One character is typed per tick into row 0. Cell 0 takes the name, cell 1 the
                ' odds and cell 2 the win/lose value.
                results.Ninput.CurrentCell = results.Ninput.Rows(0).Cells(0)
                results.Ninput.CurrentCell.Value = "R"
            ElseIf timecount = 1 Then
                results.Ninput.CurrentCell.Value = "Re"
            ElseIf timecount = 2 Then
                results.Ninput.CurrentCell.Value = "Red"
            ElseIf timecount = 3 Then
                results.Ninput.CurrentCell.Value = "Red R"
            ElseIf timecount = 4 Then
                results.Ninput.CurrentCell.Value = "Red Ru"
            ElseIf timecount = 5 Then
                results.Ninput.CurrentCell.Value = "Red Rum"
            ElseIf timecount = 6 Then
                label.Text = "The Odds Data must be in decimal format."
            ElseIf timecount = 7 Then
                ' CurrentCell moves to the odds cell first, so later ticks overwrite that cell and
                ' not the name.
                results.Ninput.CurrentCell = results.Ninput.Rows(0).Cells(1)
                results.Ninput.CurrentCell.Value = "5."
            ElseIf timecount = 8 Then
                results.Ninput.CurrentCell.Value = "5.5"
            ElseIf timecount = 11 Then
                label.Text = "We then enter the win/lose string. At default '1' is used to represent a winning bet."
            ElseIf timecount = 14 Then
                results.Ninput.CurrentCell = results.Ninput.Rows(0).Cells(2)
                results.Ninput.CurrentCell.Value = "1"
            ElseIf timecount = 20 Then
                label.Text = "We now need to tell RENTELIO to do the necessary calculations."
                part2 = True
                timecount = 0
                Exit Sub
            End If
            timecount = timecount + 1
        ElseIf Not part3 Then
            ' The timecount 0 branch is empty, so stage three waits until tick 5 before showing
            ' anything.
            If timecount = 0 Then
            ElseIf timecount = 5 Then
                w.Visible = True
                label.Text = "This is the Update Results Button. Press this button to update the results table."
                ' Ticks 5 to 12 switch between two color tables, flashing Button6 four times.
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
            ElseIf timecount = 6 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
            ElseIf timecount = 7 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
            ElseIf timecount = 8 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
            ElseIf timecount = 9 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
            ElseIf timecount = 10 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
            ElseIf timecount = 11 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
            ElseIf timecount = 12 Then
                results.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
            ElseIf timecount = 13 Then

                ' Both the global and the excel array sets get one element each, holding the typed
                ' row. reload() then shows the calculated results without Button6 being pressed.
                ReDim globalhorse(0)
                ReDim globalodds(0)
                ReDim globalwinlose(0)

                ReDim excelhorsearray(0)
                ReDim exceloddsarray(0)
                ReDim excelwinarray(0)

                globalhorse(0) = "Red Rum"
                excelhorsearray(0) = "Red Rum"
                globalodds(0) = 5.5
                exceloddsarray(0) = 5.5
                excelwinarray(0) = "1"
                globalwinlose(0) = "1"
                reload()

            ElseIf timecount = 14 Then
                w.Visible = False
                label.Text = "The calculated results data is now showing in the Results Table."
            ElseIf timecount = 20 Then
                ' Resets the flags so the next press of go replays the tutorial from stage one.
                ' Disabling guide1 stops the ticks.
                timecount = 0
                go.Visible = True
                go.Text = "Click here to view the tutorial again"

                part1 = False
                part2 = False
                part3 = False
                part4 = False
                part5 = False
                go.Visible = True
                guide1.Enabled = False
                Exit Sub
            End If
            timecount = timecount + 1

        Else

        End If


    End Sub

    Private Sub ButtonX1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles go.Click
        go.Visible = False
        go.Text = "Go"


        ' Existing data is set to Nothing so this check and the Load check treat it as empty, and
        ' reload() refreshes the display.
        If excelwinarray Is Nothing Then
        Else
            globalhorse = Nothing
            globalodds = Nothing
            globalwinlose = Nothing
            excelhorsearray = Nothing
            exceloddsarray = Nothing
            excelwinarray = Nothing
            reload()
        End If

        guide1.Enabled = True


    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Resets the stage flags and stops the timer before the form closes.
        part1 = False
        part2 = False
        part3 = False
        part4 = False
        part5 = False
        guide1.Enabled = False
        go.Visible = True
        Me.Close()


    End Sub
End Class
