' Handlers on the results form that fill the quick list with market entries fetched through
' ba.getEvents. Each handler checks con, stops comtimer, fetches events, and filters them by
' looking for substrings in the event name with InStr. Each match is added to quick as
' "startTime~name~eventId~exchangeId" unless that exact text is already present, while the
' progress form counts through the work. The handlers then close progress and restart comtimer.
' The two AUS Win handlers go two levels deep: they find the child named "AUS", collect its
' children, and fetch each of those in turn.
Imports System.Math
Imports System.Threading
Imports System.Timers
Imports DevComponents.DotNetBar
Imports BettingAssistantCom.Application

Partial Public Class results
    Inherits System.Windows.Forms.Form

#Region " Code to handle Market Buttons and populating quick market selection "

#Region " Handle Aust Expansion Markets "

#Region " Place "
    ''' <summary>
    ''' Keeps only exchangeId 2 events whose names contain both "Place" and "AUS". Unlike the later
    ''' handlers, it selects the first quick entry inside the loop after each match rather than once
    ''' at the end.
    ''' </summary>
    Private Sub ButtonItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem104.Click

        ' **********************************************************************
        '   AUS PLACE ONLY
        ' **********************************************************************

        If con = False Then
            ' This return happens before comtimer is stopped or progress is shown, so there is
            ' nothing to undo.
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If

        ' comtimer stays stopped through the fetch and every DoEvents in the loop, and is started
        ' again only after progress closes.
        comtimer.Stop()
        ' The returned list is tested one entry at a time, with no second-level fetch.
        Dim theEvents() As BfEvent = ba.getEvents(13)
        Dim aus_point As Integer = 0
        Dim checkFirstPlace As Integer = 0

        ' The form is shown and the message queue pumped once before its range is set, so the
        ' window paints before the loop starts.
        progress.Show()
        Application.DoEvents()
        ' ProgressBar rejects a negative Maximum, so an empty event array keeps it at 0.
        ' With 5 events Maximum is 4: the fifth Increment clamps at 4 and
        ' the text reads 4/5 twice.
        progress.ProgressBar1.Maximum = Math.Max(theEvents.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' iterate through all GB parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' we have found the AUS menu...
            If item.exchangeId = 2 Then
                'Its not free AUS...does it have place bets? 
                checkFirstPlace = InStr(item.eventName, "Place")
                ' InStr gives a 1-based position or 0 when the text is absent, so the test below
                ' treats any nonzero value as found. The two tokens may appear anywhere in the
                ' name, in either order.
                aus_point = InStr(item.eventName, "AUS")

                If checkFirstPlace <> 0 And aus_point <> 0 Then

                    'Aussie horse racing
                    Dim item2 As String = CStr(item.startTime) & "~" & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    ' Contains compares the whole joined text. An event already listed with the
                    ' same start time text is skipped, but a changed start time produces a second
                    ' entry for the same eventId.
                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                    ' This runs after every matching event, so the selection goes back to the
                    ' first entry each time, whether the item was just added or was already there.
                    If quick.Items.Count > 0 Then
                        quick.SelectedIndex = 0
                    End If
                End If
            End If
            Try
                ' With a single event, Maximum is 0 and Value stays 0, so the text reads 0/1 and
                ' the pause below fires on that one pass.
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & CStr(progress.ProgressBar1.Value) & "/" & theEvents.Length
                ' With 5 events, Value reaches the clamped Maximum of 4 on both the fourth and
                ' fifth passes, so the 400 ms pause runs twice.
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                ' DoEvents lets the form repaint and handle input between events. It also lets
                ' other handlers on this form run before this loop finishes.
                Application.DoEvents()
            Catch
                ' Any exception from the progress updates is absorbed here. The bar restarts at 0
                ' and the loop moves on to the next event.
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        ' progress is closed before comtimer restarts, so the timer never runs while the load loop
        ' holds the form.
        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Follows the same flow as the AUS Place handler but over exchangeId 1. It keeps events whose
    ''' names contain "US" but none of "Place", "RF" or "F/C", so entries holding "Place" are
    ''' dropped.
    ''' </summary>
    Private Sub ButtonItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem105.Click

        ' **********************************************************************
        '   USA PLACE ONLY
        ' **********************************************************************
        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If

        comtimer.Stop()
        Dim theEvents() As BfEvent = ba.getEvents(13)
        Dim checkFirstPlace As Integer = 0
        Dim checkRound As Integer = 0
        Dim US_Trot As Integer = 0
        Dim fav As Integer = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(theEvents.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' iterate through all GB parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' we have found the USA menu...
            If item.exchangeId = 1 Then

                checkFirstPlace = InStr(item.eventName, "Place")
                ' "US" also matches inside any longer text containing those two letters, such as
                ' "AUS", so the test only needs them somewhere in the name.
                US_Trot = InStr(item.eventName, "US")
                checkRound = InStr(item.eventName, "RF") 'exclude meetings in rounds
                fav = InStr(item.eventName, "F/C")

                ' All four conditions must hold. For example, a name with "US" and "F/C" is
                ' skipped because fav is nonzero.
                If checkFirstPlace = 0 And checkRound = 0 And US_Trot <> 0 And fav = 0 Then

                    'exclude favourite races
                    'sort out only the key events that follow the key US races format - meeting's name
                    Dim item2 As String = CStr(item.startTime) & "~" & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                End If
            End If
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & CStr(progress.ProgressBar1.Value) & "/" & theEvents.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        ' Selection is set once, after the loop, and only when nothing is selected yet, so a
        ' selection left by an earlier load is kept.
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then
                quick.SelectedIndex = 0
            End If
        End If

        progress.Close()
        comtimer.Start()

    End Sub
    ''' <summary>
    ''' Matches ButtonItem105 step for step except for the first test: here "Place" must be present.
    ''' It lists the US events that handler leaves out, still excluding "RF" and "F/C".
    ''' </summary>
    Private Sub ButtonItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem106.Click

        ' *******************************************************
        ' used for black type
        ' *******************************************************

        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If

        comtimer.Stop()
        Dim theEvents() As BfEvent = ba.getEvents(13)
        Dim checkFirstPlace As Integer = 0
        Dim checkRound As Integer = 0
        Dim US_Trot As Integer = 0
        Dim fav As Integer = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(theEvents.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' iterate through all GB parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' we have found the USA menu...
            If item.exchangeId = 1 Then
                'lets check if there's a place bet or round robin in the event
                checkFirstPlace = InStr(item.eventName, "Place")
                US_Trot = InStr(item.eventName, "US")
                checkRound = InStr(item.eventName, "RF")
                fav = InStr(item.eventName, "F/C")

                ' Example: a name containing "US" and "Place" but neither "RF" nor "F/C" passes.
                ' Adding "RF" to the same name makes checkRound nonzero and drops it.
                If checkFirstPlace <> 0 And checkRound = 0 And US_Trot <> 0 And fav = 0 Then

                    Dim item2 As String = CStr(item.startTime) & "~" & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                End If
            End If
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & CStr(progress.ProgressBar1.Value) & "/" & theEvents.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then
                quick.SelectedIndex = 0
            End If
        End If

        ' Closing progress and restarting comtimer happen only on this normal path at the end of
        ' the handler.
        progress.Close()
        comtimer.Start()

    End Sub
#End Region

#Region " Win"
    ''' <summary>
    ''' Fetches getEvents(15) and keeps exchangeId 1 events whose names contain none of five tokens.
    ''' No "US" token is required in this handler.
    ''' </summary>
    Private Sub ButtonItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem107.Click

        ' **********************************************************************
        '   USA Win
        ' **********************************************************************
        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If

        comtimer.Stop()
        Dim theEvents() As BfEvent = ba.getEvents(15)
        Dim itemnumber As Integer = 0
        Dim checkFirstPlace As Integer = 0
        Dim checkRound As Integer = 0
        Dim checkFavourite As Integer = 0
        Dim checkAvB As Integer = 0
        Dim checkfav As Integer = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(theEvents.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' iterate through all GB parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' we have found the USA menu...
            If item.exchangeId = 1 Then
                'lets check if there's a place bet or round robin or favourites in the event
                'filter out items with place bet and round robins and favourite bets
                checkFirstPlace = InStr(item.eventName, "Place")
                checkRound = InStr(item.eventName, "RF")
                ' "FC" is tested as its own token, separate from the "F/C" used by the Place
                ' handlers, so a name holding only "F/C" passes this check.
                checkFavourite = InStr(item.eventName, "FC")
                checkAvB = InStr(item.eventName, "AvB")
                checkfav = InStr(item.eventName, "Fav")

                ' A hit on any one of the five tokens excludes the event. For example, "Fav"
                ' anywhere in the name gives checkfav a nonzero position and the entry is not
                ' added.
                If checkFirstPlace = 0 And checkRound = 0 And checkFavourite = 0 And checkAvB = 0 And checkfav = 0 Then

                    Dim item2 As String = CStr(item.startTime) & "~" & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                End If
            End If
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & CStr(progress.ProgressBar1.Value) & "/" & theEvents.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        ' If quick was empty and nothing matched, SelectedIndex is left untouched at -1.
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then
                quick.SelectedIndex = 0
            End If
        End If

        progress.Close()
        comtimer.Start()

    End Sub
    ''' <summary>
    ''' Uses the same fetch and exclusions as ButtonItem107, except that "Place" must now be
    ''' present, so the two handlers split the same exchangeId 1 events on that token.
    ''' </summary>
    Private Sub ButtonItem108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem108.Click

        ' **********************************************************************
        '   USA Win
        ' **********************************************************************
        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If

        comtimer.Stop()
        Dim theEvents() As BfEvent = ba.getEvents(15)
        Dim itemnumber As Integer = 0
        Dim checkFirstPlace As Integer = 0
        Dim checkRound As Integer = 0
        Dim checkFavourite As Integer = 0
        Dim checkAvB As Integer = 0
        Dim checkfav As Integer = 0

        progress.Show()
        Application.DoEvents()
        progress.ProgressBar1.Maximum = Math.Max(theEvents.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' iterate through all GB parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' we have found the USA menu...
            If item.exchangeId = 1 Then
                'lets check if there's a place bet or round robin or favourites in the event
                checkFirstPlace = InStr(item.eventName, "Place")
                checkRound = InStr(item.eventName, "RF")
                checkFavourite = InStr(item.eventName, "FC")
                checkAvB = InStr(item.eventName, "AvB")
                checkfav = InStr(item.eventName, "Fav")

                ' Example: a name holding "Place" and "AvB" fails because checkAvB is nonzero. The
                ' same name without "AvB" is listed.
                If checkFirstPlace <> 0 And checkRound = 0 And checkFavourite = 0 And checkAvB = 0 And checkfav = 0 Then

                    Dim item2 As String = CStr(item.startTime) & "~" & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                End If
            End If
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & CStr(progress.ProgressBar1.Value) & "/" & theEvents.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        If quick.Items.Count > 0 Then
            If quick.SelectedIndex = -1 Then
                quick.SelectedIndex = 0
            End If
        End If

        progress.Close()
        comtimer.Start()

    End Sub

    ''' <summary>
    ''' Goes two levels deep. It finds the child named "AUS" under parent 7 and collects that
    ''' child's own children, apart from "Coupons" and "Special Bets". It then fetches each
    ''' collected id and lists the resulting events with a four-character meeting prefix.
    ''' </summary>
    Private Sub ButtonItem109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem109.Click

        ' **********************************************************************
        '   AUS WIN ONLY
        ' **********************************************************************
        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If
        ' The progress form is shown before any fetch, since two getEvents calls and the
        ' collection loop run before the bar's range is set.
        comtimer.Stop()
        progress.Show()
        Application.DoEvents()

        ' Starting from an empty array rather than Nothing lets aus_list.Length and UBound work
        ' when no child is collected.
        Dim aus_list() As Integer = New Integer() {}
        Dim eventdescription() As String
        Dim parentid As Integer = 7

        Dim theEvents() As BfEvent
        theEvents = ba.getEvents(parentid)
        ' iterate through all parent events...get the event id and name
        For Each item As BfEvent In theEvents
            ' The match is on the exact name "AUS". If no child has that name, parentid keeps its
            ' starting value and the next call fetches the same top-level list again.
            If item.eventName = "AUS" Then
                parentid = item.eventId
                Exit For
            End If
        Next
        theEvents = ba.getEvents(parentid)
        Dim flatfullcount As Integer = 0
        For Each item As BfEvent In theEvents
            If item.eventName <> "Coupons" And item.eventName <> "Special Bets" Then
                ' Both arrays grow together at the same index, so eventdescription(i) below labels
                ' the meeting whose id is aus_list(i).
                ReDim Preserve aus_list(flatfullcount)
                aus_list(flatfullcount) = item.eventId
                ReDim Preserve eventdescription(flatfullcount)
                ' A kept child name shorter than four characters is used whole.
                eventdescription(flatfullcount) = item.eventName.Substring(0, Math.Min(4, item.eventName.Length))
                flatfullcount += 1
            End If
        Next

        Dim item2 As String
        Dim checkFirstPlace As Integer = 0
        Dim checkTrot As Integer = 0
        Dim checkwin As Integer = 0
        Dim checkJC As Integer = 0
        Dim ajc As Integer = 0

        ' aus_list starts empty and grows by ReDim Preserve above. If no child passed the filter it
        ' stays empty, and Maximum is kept at 0.
        progress.ProgressBar1.Maximum = Math.Max(aus_list.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        ' When aus_list is empty, UBound returns -1 and this loop runs zero times, so the bar
        ' stays at 0 until it is closed.
        For i = 0 To UBound(aus_list)
            theEvents = ba.getEvents(aus_list(i))
            ' iterate through all GB parent events...get the event id and name
            For Each item As BfEvent In theEvents

                'beware of combination win bets and place bets
                checkFirstPlace = InStr(item.eventName, "Place")
                checkwin = InStr(item.eventName, "AvB")
                checkJC = InStr(item.eventName, "J/C")
                ajc = InStr(item.eventName, "Coup")
                ' Adding the two positions gives a nonzero total if either "Pace" or "Trot"
                ' appears, so one test covers both words.
                checkTrot = InStr(item.eventName, "Pace") + InStr(item.eventName, "Trot")

                ' The five checks cover six tokens: "Place", "AvB", "J/C", "Coup", "Pace" and
                ' "Trot". An event is listed only when none of them occurs in its name.
                If checkFirstPlace = 0 And checkwin = 0 And checkTrot = 0 And checkJC = 0 And ajc = 0 Then

                    ' Example: a meeting named "Abcdefg" gives the prefix "Abcd", so an event "R1"
                    ' is stored with the name "Abcd R1" between its start time and its ids.
                    item2 = CStr(item.startTime) & "~" & eventdescription(i) & " " & item.eventName & "~" & item.eventId & "~" & item.exchangeId

                    If quick.Items.Contains(item2) = True Then

                    Else

                        quick.Items.Add(item2)
                    End If

                    ' This runs after each listed event across all meetings, so the selection
                    ' keeps returning to the first entry in quick.
                    If quick.Items.Count > 0 Then
                        quick.SelectedIndex = 0
                    End If

                End If


            Next
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                ' The text counts meetings with i + 1 rather than the bar's Value, so it reaches
                ' n/n even though the clamped bar stops at n - 1.
                progress.Text = "Progress....   " & CStr(i + 1) & "/" & aus_list.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        progress.Close()
        comtimer.Start()
    End Sub

    ''' <summary>
    ''' Differs from ButtonItem109 in two ways. It collects every child of the "AUS" node without
    ''' filtering, and it lists a "Place" event only when that event directly follows a qualifying
    ''' win-style event in the same meeting.
    ''' </summary>
    Private Sub ButtonItem110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem110.Click

        ' **********************************************************************
        '   AUS WIN ONLY
        ' **********************************************************************
        If con = False Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If
        comtimer.Stop()
        progress.Show()
        Application.DoEvents()

        Dim aus_list() As Integer = New Integer() {}
        Dim eventdescription() As String
        Dim parentid As Integer = 7

        Dim theEvents() As BfEvent
        theEvents = ba.getEvents(parentid)
        ' iterate through all parent events...get the event id and name
        For Each item As BfEvent In theEvents
            If item.eventName = "AUS" Then
                parentid = item.eventId
                Exit For
            End If
        Next

        theEvents = ba.getEvents(parentid)
        Dim flatfullcount As Integer = 0
        For Each item As BfEvent In theEvents
            ' With no filter, "Coupons" or "Special Bets" children, if present, become meetings
            ' here and are fetched below like any other.
            ReDim Preserve aus_list(flatfullcount)
            aus_list(flatfullcount) = item.eventId
            ReDim Preserve eventdescription(flatfullcount)
            ' No child is filtered out before Substring, so a name shorter than four characters
            ' is used whole.
            eventdescription(flatfullcount) = item.eventName.Substring(0, Math.Min(4, item.eventName.Length))
            flatfullcount += 1
        Next

        Dim item2 As String
        Dim checkFirstPlace As Integer = 0
        Dim checkJC As Integer = 0
        Dim checkwin As Integer = 0
        ' Declared outside the meeting loop and cleared at the start of each meeting, so a flag
        ' left set by the last event of one meeting does not apply to the next.
        Dim checkwinorder As Boolean = False

        ' If the parent has no children, aus_list stays empty and Maximum is kept at 0.
        progress.ProgressBar1.Maximum = Math.Max(aus_list.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0

        For i = 0 To UBound(aus_list)
            theEvents = ba.getEvents(aus_list(i))
            ' iterate through all GB parent events...get the event id and name
            checkwinorder = False
            For Each item As BfEvent In theEvents
                checkFirstPlace = InStr(item.eventName, "Place")
                checkwin = InStr(item.eventName, "AvB")
                ' checkJC holds the Pace/Trot total here; this handler has no "J/C" test.
                checkJC = InStr(item.eventName, "Pace") + InStr(item.eventName, "Trot")

                ' Trace over the names "R1", "R1 Place", "R2", "Trot R3", "R3 Place". "R1" sets
                ' the flag, so "R1 Place" is listed and the flag clears. "R2" sets the flag again.
                ' "Trot R3" is tested but lacks "Place", so the flag clears and stays clear. As a
                ' result, "R3 Place" is not listed.
                If checkwinorder = True Then
                    checkFirstPlace = InStr(item.eventName, "Place")
                    If checkFirstPlace <> 0 Then
                        item2 = CStr(item.startTime) & "~" & eventdescription(i) & " " & item.eventName & "~" & item.eventId & "~" & item.exchangeId
                        If quick.Items.Contains(item2) = True Then
                        Else
                            quick.Items.Add(item2)
                        End If
                        If quick.Items.Count > 0 Then
                            quick.SelectedIndex = 0
                        End If
                    End If
                    ' The flag is cleared whether or not the follower was listed, so only the
                    ' event directly after a qualifying one is ever tested for "Place".
                    checkwinorder = False
                End If
                ' This runs after the block above in the same pass, so the current event can set
                ' the flag for the next one. A "Place" event never sets it, because
                ' checkFirstPlace is nonzero.
                If checkwinorder = False Then
                    If checkFirstPlace = 0 And checkwin = 0 And checkJC = 0 Then
                        checkwinorder = True
                    End If
                End If
            Next
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                ' As in ButtonItem109, the text counts meetings with i + 1, so a run over 3
                ' meetings reads 1/3, 2/3, 3/3 while the bar's Value stops at 2.
                progress.Text = "Progress....   " & CStr(i + 1) & "/" & aus_list.Length
                If progress.ProgressBar1.Value = progress.ProgressBar1.Maximum Then
                    System.Threading.Thread.Sleep(400)
                End If
                Application.DoEvents()
            Catch
                progress.Text = "Error updating progress bar"
                progress.ProgressBar1.Value = 0
            End Try

        Next
        ' This is reached only when every fetch completes. Closing progress and restarting
        ' comtimer mirror the opening Stop and Show.
        progress.Close()
        comtimer.Start()
    End Sub
#End Region

#End Region


#End Region

End Class
