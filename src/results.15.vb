' Event handlers for the results form: they fill and filter the `quick` list of markets, choose a
' `betfair.wait` mode, browse the event tree on demand, and open a clicked market. Both list
' loaders start under event 7, move to its child named "AUS" if there is one, and go down two
' levels through `betfair.ba.getEvents`. Each list line has the form "startTime~prefix
' name~eventId~exchangeId". The two filter handlers save the whole list to `betfair.quickbackup`
' before narrowing it, and the restore handler puts that copy back. Loading, tree browsing and
' market opening all need `betfair.con` to be true, and the loaders pause `comtimer` while they
' run.
Imports DevComponents.DotNetBar
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Partial Public Class results
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds every grandchild market whose name contains "Pace" or "Trot" but neither "Place" nor
    ''' "AvB". Lines already in `quick` are left alone, so pressing the button twice gives no
    ''' duplicates.
    ''' </summary>
    Private Sub ButtonItem111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem111.Click
        If Not betfair.con Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If
        ' The timer is stopped before `DoEvents` starts pumping messages during the load, and it
        ' is started again only after the progress window closes.
        comtimer.Stop()
        progress.Show()
        Application.DoEvents()

        ' An empty array gives `UBound` -1, so when no children are found the loop over events
        ' does not run at all.
        Dim events() As Int32 = New Int32() {}
        Dim eventsnames() As String
        ' The search starts at id 7. If no child is named exactly "AUS", `currentevent` stays 7
        ' and the second call lists the children of 7 itself.
        Dim currentevent As Int32 = 7

        Dim data() As Object
        data = betfair.ba.getEvents(currentevent)
        For Each row As BettingAssistantCom.Application.BfEvent In data
            If row.eventName = "AUS" Then
                currentevent = row.eventId
                Exit For
            End If
        Next
        data = betfair.ba.getEvents(currentevent)
        Dim j As Integer = 0
        For Each row As BettingAssistantCom.Application.BfEvent In data

            ' `events` and `eventsnames` each grow by one slot per child and keep the same index.
            ' This lets index `i` in the later loop find the prefix of the parent being read.
            ReDim Preserve events(j)
            events(j) = row.eventId
            ReDim Preserve eventsnames(j)
            ' The first four characters of the child name, or the whole of a shorter name, are put
            ' in front of every list line.
            eventsnames(j) = row.eventName.Substring(0, Math.Min(4, row.eventName.Length))

            j = j + 1
        Next
        Dim place As Integer = 0
        Dim nottodayc As Integer = 0
        Dim iAvB As Integer = 0
        Dim myString As String
        ' Maximum is one less than the number of parents, with a floor of 0. With 3 parents, the
        ' value reaches 2 after the second increment, and `Increment` then holds it at 2. The 400
        ' ms pause therefore runs on the last two passes.
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0
        Dim i As Integer = 0
        For i = 0 To UBound(events)
            data = betfair.ba.getEvents(events(i))
            For Each row As BettingAssistantCom.Application.BfEvent In data

                ' `InStr` returns the 1-based position of the text, or 0 when it is absent. A zero
                ' result means the word is not in the name.
                place = InStr(row.eventName, "Place")
                iAvB = InStr(row.eventName, "AvB")
                ' The sum is non-zero when either word appears, so one test covers both.
                nottodayc = InStr(row.eventName, "Pace") + InStr(row.eventName, "Trot")
                ' For example, "R2 Trot" passes. "R2 Trot Place" fails because it contains
                ' "Place", and "R2 Win" fails because it has neither word.
                If place = 0 And iAvB = 0 And nottodayc <> 0 Then
                    myString = row.startTime & "~" & eventsnames(i) & " " & row.eventName & "~" & row.eventId & "~" & row.exchangeId
                    If quick.Items.Contains(myString) Then
                        'do nothing
                    Else
                        quick.Items.Add(myString)
                    End If
                    ' The first item is selected again after every add, not only after the first
                    ' one.
                    If quick.Items.Count > 0 Then
                        quick.SelectedIndex = 0
                    End If
                End If
            Next
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                ' `+` binds tighter than `&`, so `i + 1` is added as a number before joining. The
                ' third of 5 parents shows "3/5".
                progress.Text = "Progress....   " & i + 1 & "/" & events.Length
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
    ''' Walks the same two levels as ButtonItem111 but adds a different market. After a row that
    ''' passes the Pace/Trot filter, it adds the next row only if that next row contains "Place".
    ''' </summary>
    Private Sub ButtonItem112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem112.Click
        If Not betfair.con Then
            MessageBox.Show("RENTELIO-Gruss Not connected. Connect before loading markets")
            Exit Sub
        End If
        comtimer.Stop()
        progress.Show()
        Application.DoEvents()

        Dim events() As Int32 = New Int32() {}
        Dim eventsnames() As String
        Dim currentevent As Int32 = 7

        Dim data() As Object
        data = betfair.ba.getEvents(currentevent)
        For Each row As BettingAssistantCom.Application.BfEvent In data
            If row.eventName = "AUS" Then
                currentevent = row.eventId
                Exit For
            End If

        Next
        data = betfair.ba.getEvents(currentevent)
        Dim j As Integer = 0
        For Each row As BettingAssistantCom.Application.BfEvent In data

            ReDim Preserve events(j)
            events(j) = row.eventId
            ReDim Preserve eventsnames(j)
            eventsnames(j) = row.eventName.Substring(0, Math.Min(4, row.eventName.Length))
            j = j + 1
        Next
        Dim place As Integer = 0
        Dim nottodayc As Integer = 0
        Dim iAvB As Integer = 0
        Dim myString As String
        ' `skip` means "the previous row qualified". It is declared outside both loops, so it
        ' carries from the last row of one parent to the first row of the next.
        Dim skip As Boolean = False
        progress.ProgressBar1.Maximum = Math.Max(events.Length - 1, 0)
        progress.ProgressBar1.Minimum = 0
        progress.ProgressBar1.Step = 1
        progress.ProgressBar1.Value = 0
        Dim i As Integer = 0
        For i = 0 To UBound(events)
            data = betfair.ba.getEvents(events(i))
            For Each row As BettingAssistantCom.Application.BfEvent In data

                place = InStr(row.eventName, "Place")
                iAvB = InStr(row.eventName, "AvB")
                nottodayc = InStr(row.eventName, "Pace") + InStr(row.eventName, "Trot")
                ' Only the row right after a qualifying row is checked for "Place". `skip` is then
                ' cleared whatever the outcome.
                If skip = True Then
                    place = InStr(row.eventName, "Place")
                    If place <> 0 Then
                        myString = row.startTime & "~" & eventsnames(i) & " " & row.eventName & "~" & row.eventId & "~" & row.exchangeId
                        If quick.Items.Contains(myString) Then
                            'do nothing
                        Else
                            quick.Items.Add(myString)
                        End If
                        If quick.Items.Count > 0 Then
                            quick.SelectedIndex = 0
                        End If
                    End If
                    skip = False
                End If
                ' The same row can set `skip` again. For rows "Pace", "Pace", "Place", the third
                ' row is added, because the second row re-arms the flag.
                If skip = False Then
                    If place = 0 And iAvB = 0 And nottodayc <> 0 Then
                        skip = True
                    End If
                End If
            Next
            Try
                progress.ProgressBar1.Increment(1)
                progress.BringToFront()
                progress.Text = "Progress....   " & i + 1 & "/" & events.Length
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
    ''' `wait1`, `wait2` and `wait3` act as a group where at most one is checked. Clicking an
    ''' unchecked one checks it, clears the other two and sets `betfair.wait` to 1, 2 or 3. Clicking
    ''' the checked one clears it and sets `betfair.wait` to 0.
    ''' </summary>
    Private Sub ButtonItem115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wait1.Click
        If wait1.Checked = False Then
            wait1.Checked = True
            wait2.Checked = False
            wait3.Checked = False
            betfair.wait = 1
        Else
            betfair.wait = 0
            wait1.Checked = False
        End If


    End Sub

    Private Sub ButtonItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wait3.Click
        If wait3.Checked = False Then
            wait3.Checked = True
            wait1.Checked = False
            wait2.Checked = False

            Dim promptmessage As String
            Dim TitleBar As String
            Dim myInputBoxVariable As Object 'Declare a variable myInputBoxVariable.
            promptmessage = "Number of Seconds" 'Assign string to the variable promptmessage 
            TitleBar = "Change Market at Specific Time Before Off" 'Assign string to the variable TitleBar.
            ' The box opens showing the current `betfair.spec` as its default text, so confirming
            ' without typing keeps the value.
            myInputBoxVariable = InputBox(promptmessage, TitleBar, betfair.spec) 'Call the InputBox function and assign the return value to myInputBoxVariable.
            ' If the reply cannot be stored in `betfair.spec`, the catch uses 120 seconds instead.
            ' Mode 3 is set in both cases.
            Try
                betfair.spec = myInputBoxVariable
            Catch
                MessageBox.Show("Error getting value. 120 seconds will be used")
                betfair.spec = 120
            End Try

            betfair.wait = 3
        Else
            betfair.wait = 0
            wait3.Checked = False
        End If
    End Sub

    Private Sub ButtonItem116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wait2.Click
        If wait2.Checked = False Then
            wait2.Checked = True
            wait1.Checked = False
            wait3.Checked = False
            betfair.wait = 2
        Else
            betfair.wait = 0
            wait2.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps only the lines that contain the search text, with case ignored because both sides are
    ''' lowered. The text "None" turns the filter off.
    ''' </summary>
    Private Sub ButtonItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem119.Click
        If searchquick.Text = "None" Then Exit Sub
        Dim searchline As String
        Dim matches As Integer = 0
        Dim i As Integer
        Dim iend As Integer
        If quick.Items.Count > 0 Then
            i = 0
            iend = quick.Items.Count - 1
            Dim quickaold(iend) As String
            ' The backup is overwritten on every filter. After two filters in a row, restore
            ' returns the list as it was before the second filter, not the first.
            ReDim betfair.quickbackup(iend)
            For i = 0 To iend
                betfair.quickbackup(i) = quick.Items(i)
            Next
            matches = 0
            'store the old values in an array so that I can restore the results
            For i = 0 To iend
                searchline = betfair.quickbackup(i)
                If InStr(searchline.ToLower, searchquick.Text.ToLower) Then
                    ' Matches fill `quickaold` from index 0 in their original order. Any slots
                    ' after the last match stay unset.
                    quickaold(matches) = searchline
                    matches = matches + 1
                Else

                End If
            Next

            If betfair.quickbackup.Length > 0 Then
                quick.Items.Clear()
                Dim j As Integer = 0
                For j = 0 To UBound(quickaold)
                    ' Copying stops at the first unset slot, which comes right after the last
                    ' match.
                    If quickaold(j) <> Nothing Then
                        quick.Items.Add(quickaold(j))
                    Else : Exit For
                    End If

                Next
                If quick.Items.Count > 0 Then
                    If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The reverse of ButtonItem119: it keeps only lines that do not contain the search text. The
    ''' backup and copy-back steps work the same way.
    ''' </summary>
    Private Sub ButtonItem120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem120.Click
        If searchquick2.Text = "None" Then Exit Sub
        Dim searchline As String
        Dim matches As Integer = 0
        Dim i As Integer
        Dim iend As Integer
        If quick.Items.Count > 0 Then
            i = 0
            iend = quick.Items.Count - 1
            Dim quickaold(iend) As String
            ReDim betfair.quickbackup(iend)
            For i = 0 To iend
                betfair.quickbackup(i) = quick.Items(i)
            Next
            matches = 0
            'store the old values in an array so that I can restore the results
            For i = 0 To iend
                searchline = betfair.quickbackup(i)
                ' A non-zero `InStr` result counts as True, so the empty Then branch drops lines
                ' that match and the Else branch keeps the rest.
                If InStr(searchline.ToLower, searchquick2.Text.ToLower) Then
                Else : quickaold(matches) = searchline
                    matches = matches + 1
                End If
            Next

            If betfair.quickbackup.Length > 0 Then
                quick.Items.Clear()
                Dim j As Integer = 0
                For j = 0 To UBound(quickaold)
                    If quickaold(j) <> Nothing Then
                        quick.Items.Add(quickaold(j))
                    Else : Exit For
                    End If
                Next
                If quick.Items.Count > 0 Then
                    If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts back the list saved by the last filter, whatever filtering has happened since.
    ''' </summary>
    Private Sub ButtonItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem121.Click
        ' Any exception is ignored. For example, if `betfair.quickbackup` is Nothing, reading
        ' `Length` throws, the catch swallows it and the list stays unchanged.
        Try
            If betfair.quickbackup.Length > 0 Then
                quick.Items.Clear()
                Dim j As Integer = 0
                For j = 0 To UBound(betfair.quickbackup)
                    quick.Items.Add(betfair.quickbackup(j))
                Next
                If quick.Items.Count > 0 Then
                    If quick.SelectedIndex = -1 Then quick.SelectedIndex = 0
                End If
            End If
        Catch : End Try

    End Sub

    Private Sub ButtonItem113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem113.Click
        quick.Items.Clear()
    End Sub

    ''' <summary>
    ''' On expand, the panel takes the width of `NewPanel6`. Without a connection it collapses
    ''' again, which fires this event once more with `Expanded` False, and nothing happens on that
    ''' pass.
    ''' </summary>
    Private Sub ExpandablePanel1_ExpandedChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandablePanel1.ExpandedChanged
        If ExpandablePanel1.Expanded = False Then
        End If
        If ExpandablePanel1.Expanded = True Then
            Dim width As Integer = NewPanel6.Width
            ExpandablePanel1.Width = width
            If Not betfair.con Then
                MessageBox.Show("Not Connected. Please connect To Gruss to browse markets")
                ExpandablePanel1.Expanded = False
                Exit Sub
            End If
            ' The tree is built by `startgruss` only while it is empty, so later expands keep the
            ' nodes that were already loaded.
            If tree.Nodes.Count = 0 Then
                startgruss()
            End If
        End If

    End Sub



    ''' <summary>
    ''' Loads a node's children only when it is opened. Each node's Tag holds "eventId,exchangeId"
    ''' and its Name holds the start time.
    ''' </summary>
    Private Sub tree_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tree.BeforeExpand
        If e.Node.Text = "Betfair" Then Exit Sub
        Dim ocschema As String
        Dim myvalue() As String
        myvalue = Split(e.Node.Tag, ",")
        ocschema = e.Node.Name


        Dim eventid As String = myvalue(0)
        Dim eventname As String = e.Node.Text
        Dim exchangeid As String
        Try
            exchangeid = myvalue(1)
        Catch
            exchangeid = 0
        End Try

        ' The old children are cleared, including the "Loading.." placeholder, and then fetched
        ' again. Every expand therefore reloads from `getEvents`.
        e.Node.Nodes.Clear()
        Dim data() As Object
        data = betfair.ba.getEvents(eventid)
        Dim n As System.Windows.Forms.TreeNode
        For Each row As BettingAssistantCom.Application.BfEvent In data
            ' Rows named "Coupons" are skipped and never shown in the tree.
            If row.eventName <> "Coupons" Then
                n = New System.Windows.Forms.TreeNode
                ' Market nodes show their start time as a prefix and get no children. Other nodes
                ' get a "Loading.." placeholder, so the tree draws an expand mark and
                ' `BeforeExpand` runs when the user opens them.
                If row.isMarket Then
                    n.Text = row.startTime.ToShortTimeString & "-" & row.eventName
                    n.Name = row.startTime
                    n.Tag = row.eventId & "," & row.exchangeId
                    e.Node.Nodes.Add(n)
                Else
                    n.Text = row.eventName
                    n.Name = row.startTime
                    n.Tag = row.eventId & "," & row.exchangeId
                    e.Node.Nodes.Add(n)
                    n.Nodes.Add("Loading..")
                End If


            End If
        Next
    End Sub

    ''' <summary>
    ''' Only drops that carry text are accepted, which matches the strings that `tree_ItemDrag`
    ''' sends.
    ''' </summary>
    Private Sub tree_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles tree.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If


    End Sub

    ''' <summary>
    ''' Builds the text carried by a drag. Nodes named "00:00:00" store their event id in
    ''' `eventdrag` and send "multi". Other nodes send "startTime~text~eventId~exchangeId", which
    ''' uses the same field order as the `quick` lines.
    ''' </summary>
    Private Sub tree_ItemDrag(ByVal sender As Object, ByVal e As ItemDragEventArgs) Handles tree.ItemDrag
        Dim someText As String
        Dim MyTreeNode As System.Windows.Forms.TreeNode
        MyTreeNode = e.Item
        If MyTreeNode.Name = "00:00:00" Then
            ' array to hold values
            Dim dataArray() As String
            dataArray = Split(MyTreeNode.Tag, ",")
            eventdrag = dataArray(0)
            someText = "multi"

        ElseIf MyTreeNode.Name = MyTreeNode.Tag Then
            Exit Sub
        Else
            Dim myarray() As String
            Dim pathArray() As String
            myarray = Split(MyTreeNode.Tag, ",")
            pathArray = Split(MyTreeNode.FullPath, "\")

            ' If the Tag has no comma, `myarray(1)` throws here, because this path has no fallback
            ' like the one in the click handler.
            someText = MyTreeNode.Name & "~" & MyTreeNode.Text & "~" & myarray(0) & "~" & myarray(1)

        End If
        Me.DoDragDrop(someText, DragDropEffects.Copy)
    End Sub


    ''' <summary>
    ''' Opens the clicked node as a market when `getEvents` on its id returns a first row with
    ''' eventId 0.
    ''' </summary>
    Private Sub tree_NodeMouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tree.NodeMouseClick

        If e.Node.Text = "Betfair" Then Exit Sub

        Dim nodearray() As String = Nothing

        Dim ocschema As String
        Dim myvalue() As String
        Dim marketname As String = e.Node.Text
        myvalue = Split(e.Node.Tag, ",")
        ocschema = e.Node.Name

        Dim marketid As String = myvalue(0)
        Dim marketexchangeid As Int32
        ' A Tag without an exchange part makes `myvalue(1)` throw, and the exchange id then falls
        ' back to 0.
        Try

            marketexchangeid = myvalue(1)
        Catch
            marketexchangeid = 0
        End Try
        Try
            nodearray = Split(e.Node.FullPath, "\")
        Catch
            nodearray(1) = 0
        End Try

        Dim data() As Object

        data = betfair.ba.getEvents(marketid)
        Dim row As BettingAssistantCom.Application.BfEvent
        row = data(0)
        If row.eventId = 0 Then
            Try
                ' The market's start time (the node Name), its text, its id and its exchange id
                ' are stored on `betfair` before the open call.
                betfair.markettimeoff = ocschema
                betfair.markettext = marketname
                betfair.tsmmarketid = marketid
                betfair.marketexchangeid = marketexchangeid
                betfair.ba.openMarket(marketid, betfair.marketexchangeid)
                Dim data2() As Object
                data2 = betfair.ba.getPrices
                Dim game As BettingAssistantCom.Application.Price = Nothing
                game = data2(0)

                ' Prices are read up to five times, with a 1 s sleep after each read that does not
                ' match, until the first price belongs to the opened market. All of this runs on
                ' the UI thread: a match on the first read costs only the later 1 s sleep, while
                ' five misses block for 6 s in total.
                If game.marketId = betfair.tsmmarketid Then
                Else
                    System.Threading.Thread.Sleep(1000)
                    data2 = betfair.ba.getPrices
                    game = data2(0)
                    If game.marketId = betfair.tsmmarketid Then
                    Else
                        System.Threading.Thread.Sleep(1000)
                        data2 = betfair.ba.getPrices
                        game = data2(0)
                        If game.marketId = betfair.tsmmarketid Then
                        Else
                            System.Threading.Thread.Sleep(1000)
                            data2 = betfair.ba.getPrices
                            game = data2(0)
                            If game.marketId = betfair.tsmmarketid Then
                            Else
                                System.Threading.Thread.Sleep(1000)
                                data2 = betfair.ba.getPrices
                                game = data2(0)
                                If game.marketId = betfair.tsmmarketid Then
                                Else
                                    System.Threading.Thread.Sleep(1000)
                                End If
                            End If
                        End If
                    End If
                End If
            Catch
                MessageBox.Show("Unable to load data from tab. Is the tab index correct ?")
            End Try
            System.Threading.Thread.Sleep(1000)
            Call showmarketcom()
        End If
    End Sub

    ''' <summary>
    ''' Sets the win/lose string fields to fixed defaults, writes them to `My.Settings`, and saves
    ''' them so they last across runs.
    ''' </summary>
    Private Sub ButtonItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem64.Click
        winlosestring.bws = 1
        winlosestring.lws = 1
        winlosestring.eps1 = 1
        winlosestring.eps2 = 2
        winlosestring.eps3 = 3
        winlosestring.eps4 = 4
        winlosestring.unfin = 0
        winlosestring.bequals = True
        winlosestring.lequals = False

        My.Settings.backequals = winlosestring.bequals
        My.Settings.layequals = winlosestring.lequals
        My.Settings.bwstring = winlosestring.bws
        My.Settings.lwstring = winlosestring.lws
        My.Settings.epstring1 = winlosestring.eps1
        My.Settings.epstring2 = winlosestring.eps2
        My.Settings.epstring3 = winlosestring.eps3
        My.Settings.epstring4 = winlosestring.eps4
        My.Settings.unfinshedstring = winlosestring.unfin
        My.Settings.Save()
        ' `reload` runs only after `Save`, so it sees the values that were just stored.
        reload()
    End Sub
End Class
