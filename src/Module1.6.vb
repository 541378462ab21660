' Switches the results view to whichever staking plan the user has picked. It reads the selected
' tab of SuperTabControl2 and the chosen entry in that tab's list box. It then points DataGrid2 at
' the matching member of its data source by DataMember, and writes that plan's next stake into
' nextstake2 and its start bank into globallabel. The stake and bank values are module-level
' variables that are only read here. The back and lay selections are persisted to settings, and
' the grid's column layout is reapplied at the end of every call.
Imports System.Threading
Imports Settings = RENTELIO.My.MySettings

Partial Module Module1
    ''' <summary>
    ''' Only one of the three tab blocks can run, because SelectedTabIndex holds a single value. The
    ''' grid layout at the end still runs when no tab or list entry matched, so the grid keeps
    ''' whatever DataMember it already had.
    ''' </summary>
    Public Sub setdatatable()
        ' The existing font is captured only so its family name can be reused when the size is
        ' reset below.
        Dim piantanew As Font
        piantanew = results.nextstake2.Font


        ' Tab 0 identifies plans by the text of the selected ListBox3 entry, so each string here
        ' must match the list's item text exactly.
        If results.SuperTabControl2.SelectedTabIndex = 0 Then


            ' Size 10 is set on tabs 0 and 1 and size 9 on tab 2, so switching back from tab 2
            ' restores the larger text.
            results.nextstake2.Font = New Font(piantanew.Name, 10, FontStyle.Regular)

            ' List text and DataMember name are not always identical: "Level" binds to "level" and
            ' "Dalembert" to "D'alembert". Both sides must change together when a plan is renamed.
            If results.ListBox3.SelectedItem = "Level" Then
                CType(results.DataGrid2, DataGridView).DataMember = "level"
                ' selectedback is only updated inside a matching branch. If nothing matches, the
                ' previous value is what gets saved after the chain.
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = levelnextstake
                ' The start bank is concatenated as text, so it shows with whatever default
                ' formatting its type produces, with no rounding here.
                results.globallabel.Text = "Level Start Bank = " & leveladvstarty

            ElseIf results.ListBox3.SelectedItem = "1326" Then
                CType(results.DataGrid2, DataGridView).DataMember = "1326"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = onethreenextstake
                results.globallabel.Text = "1326 Start Bank = " & onethreestart1

            ElseIf results.ListBox3.SelectedItem = "Dalembert" Then
                CType(results.DataGrid2, DataGridView).DataMember = "D'alembert"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = dalembertnextstake
                results.globallabel.Text = "D'alembert Start Bank = " & dalembertbank

            ElseIf results.ListBox3.SelectedItem = "Fibonacci" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Fibonacci"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = fibonaccinextstake
                results.globallabel.Text = "Fibonacci Start Bank = " & fibstart

            ElseIf results.ListBox3.SelectedItem = "Percentage" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Percentage"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = percentagenextstake
                results.globallabel.Text = "Percentage Start Bank = " & percentagestart

            ElseIf results.ListBox3.SelectedItem = "Parlay" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Parlay"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = parlaynextstake
                results.globallabel.Text = "Parlay Start Bank = " & parlaybank

            ElseIf results.ListBox3.SelectedItem = "Pro" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Pro"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = pronextstake
                results.globallabel.Text = "Pro Start Bank = " & proadvancedbank

            ElseIf results.ListBox3.SelectedItem = "Secure" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Secure"
                selectedback = results.ListBox3.SelectedItem

                ' A next stake of -10 is treated as "not yet computed", and a prompt asking for
                ' the next bet's odds is shown instead of a number. Only the odds-dependent plans
                ' check for this marker; the others display their stored value unchanged.
                If secnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    ' Assigning the numeric value to Text relies on an implicit conversion to
                    ' string.
                    results.nextstake2.Text = secnextstake
                End If
                results.globallabel.Text = "Secure Start Bank = " & secstart
            ElseIf results.ListBox3.SelectedItem = "Fixed" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Fixed"
                selectedback = results.ListBox3.SelectedItem

                If fixnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = fixnextstake
                End If

                results.globallabel.Text = "Fixed Start Bank = " & advfixed2
            ElseIf results.ListBox3.SelectedItem = "Kelly" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Kelly"
                selectedback = results.ListBox3.SelectedItem

                If kellynextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = kellynextstake
                End If
                ' The label text here uses lower-case "kelly", unlike the capitalised list entry
                ' it matches.
                results.globallabel.Text = "kelly Start Bank = " & kellystart

            ElseIf results.ListBox3.SelectedItem = "Square Root" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Square Root"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = rootnextstake
                results.globallabel.Text = "Square Root Start Bank = " & rootstart

            ElseIf results.ListBox3.SelectedItem = "Labouchere" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Labouchere"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = labonextstake
                results.globallabel.Text = "Labouchere Start Bank = " & labstart

            ElseIf results.ListBox3.SelectedItem = "Retirement" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Retirement"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = retirenextstake
                results.globallabel.Text = "Retirement Start Bank = " & retirestartbank

            ElseIf results.ListBox3.SelectedItem = "Bookies Bank" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Bookies Bank"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = bookienextstake
                results.globallabel.Text = "Bookies Bank Start = " & bookiebank

            ElseIf results.ListBox3.SelectedItem = "XYZ" Then
                CType(results.DataGrid2, DataGridView).DataMember = "XYZ"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = xyznextstake
                results.globallabel.Text = "XYZ Start Bank = " & xyzstart

            ElseIf results.ListBox3.SelectedItem = "Up X Down Y" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Up X Down Y"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = infinitenextstake
                results.globallabel.Text = "Up X Down Y Start Bank = " & infinitestartbank

            ElseIf results.ListBox3.SelectedItem = "LP 28" Then
                CType(results.DataGrid2, DataGridView).DataMember = "LP 28"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = lp28nextstake
                ' The label says "L.P." although both the list text and DataMember are "LP 28".
                results.globallabel.Text = "L.P. Start Bank = " & lp28startbank


            ElseIf results.ListBox3.SelectedItem = "Recovery" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Recovery"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = recnextstake
                results.globallabel.Text = "Recovery Start Bank = " & recstart

            ElseIf results.ListBox3.SelectedItem = "SAW" Then
                CType(results.DataGrid2, DataGridView).DataMember = "SAW"
                selectedback = results.ListBox3.SelectedItem


                If sawnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = sawnextstake
                End If

                results.globallabel.Text = "SAW Start Bank = " & sawstart
            ElseIf results.ListBox3.SelectedItem = "Rolling Doubles" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Rolling Doubles"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = rollnextstake
                results.globallabel.Text = "Rolling Doubles Start Bank = " & rollbank


            ElseIf results.ListBox3.SelectedItem = "Recovery Type 2" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Recovery Type 2"
                selectedback = results.ListBox3.SelectedItem
                results.nextstake2.Text = rt2nextstake
                ' The start bank shown for this plan comes from rt21, not from a variable named
                ' like the other start banks.
                results.globallabel.Text = "Recovery Type 2 Start Bank = " & rt21


            ElseIf results.ListBox3.SelectedItem = "Bookies Bank V2" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Bookies Bank V2"
                selectedback = results.ListBox3.SelectedItem


                If htnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = htnextstake
                End If

                ' For this plan the start bank is read from ht1.
                results.globallabel.Text = "Bookies Bank V2 Start Bank = " & ht1

            ElseIf results.ListBox3.SelectedItem = "Recovery Type 3" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Recovery Type 3"
                selectedback = results.ListBox3.SelectedItem


                If rt3nextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = rt3nextstake
                End If


                results.globallabel.Text = "Recovery Type 3 Start Bank = " & recthreestart
            End If
            ' Saving is attempted once more after a one-second pause if the first attempt throws.
            ' A second failure is not caught and reaches the caller. The pause blocks the calling
            ' thread.
            Try
                Settings.Default.selectedback = selectedback
                Settings.Default.Save()
            Catch
                Thread.Sleep(1000)
                Settings.Default.selectedback = selectedback
                Settings.Default.Save()
            End Try
        End If

        ' Tab 1 mirrors tab 0 but reads ListBox2 and stores the choice in selectedlay, which is
        ' persisted separately from selectedback.
        If results.SuperTabControl2.SelectedTabIndex = 1 Then

            results.nextstake2.Font = New Font(piantanew.Name, 10, FontStyle.Regular)
            ' As on tab 0, matching is by exact item text, and an unmatched selection leaves
            ' selectedlay and the grid unchanged.
            If results.ListBox2.SelectedItem = "Lay Level" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Level"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = laylevelnextstake
                results.globallabel.Text = "Lay Level Start Bank = " & laylevelstart
            ElseIf results.ListBox2.SelectedItem = "Lay Liability" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Liability"
                selectedlay = results.ListBox2.SelectedItem

                ' The same -10 marker is used here, meaning the plan's next stake cannot be shown
                ' until odds are entered.
                If layliabnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = layliabnextstake
                End If

                results.globallabel.Text = "Lay Liability Start Bank = " & layliabstart
            ElseIf results.ListBox2.SelectedItem = "Lay Mixed" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Mixed"
                selectedlay = results.ListBox2.SelectedItem

                If laymixednextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laymixednextstake
                End If

                results.globallabel.Text = "Lay Mixed Start Bank = " & laymixstart
            ElseIf results.ListBox2.SelectedItem = "Percentage Liability" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Percentage Liability"
                selectedlay = results.ListBox2.SelectedItem

                If layperliabnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = layperliabnextstake
                End If

                results.globallabel.Text = "Percentage Liability Start Bank = " & layperliabilitybank
            ElseIf results.ListBox2.SelectedItem = "Lay Percentage" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Percentage"
                selectedlay = results.ListBox2.SelectedItem

                If laypercentagenextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laypercentagenextstake
                End If

                results.globallabel.Text = "Lay Percentage Start Bank = " & laypercentagestart
            ElseIf results.ListBox2.SelectedItem = "Maria" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Maria"
                selectedlay = results.ListBox2.SelectedItem

                If laymarianextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laymarianextstake
                End If


                results.globallabel.Text = "Maria Start Bank = " & laymariabank
            ElseIf results.ListBox2.SelectedItem = "Basic Lay Ladder" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Basic Lay Ladder"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = layladdernextstake
                results.globallabel.Text = "Lay Ladder Start Bank = " & layladderstart
            ElseIf results.ListBox2.SelectedItem = "Lay Kelly" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Kelly"
                selectedlay = results.ListBox2.SelectedItem

                If laykellynextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laykellynextstake
                End If

                results.globallabel.Text = "Lay Kelly Start Bank = " & laykellybank
            ElseIf results.ListBox2.SelectedItem = "Lay 1-4" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay 1-4"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = lay14nextstake
                results.globallabel.Text = "Lay 1-4 Start Bank = " & lay14start
                ' This plan and the five lay plans after it also call checklastbet and then
                ' displayingdata.displaydata. The calls come after DataMember and both labels have
                ' been set, so they run against the newly bound table.
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Lay HiPro86 SP4" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay HiPro86 SP4"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = layhipronextstake
                results.globallabel.Text = "Lay HiPro Start Bank = " & layhiprostartbank
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Lay % Recovery" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay % Recovery"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = layperrecnextstake
                results.globallabel.Text = "Lay % Recovery Start Bank = " & layperrecstart
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Lay Labouchere" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Labouchere"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = laylabonextstake
                results.globallabel.Text = "Lay Labouchere Start Bank = " & laylabstart
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Lay XYZ" Then
                ' The DataMember differs from the list text in case ("lay XYZ"). For "Lay % Up
                ' Down" below, the member is "Lay UpDown".
                CType(results.DataGrid2, DataGridView).DataMember = "lay XYZ"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = layxyznextstake
                results.globallabel.Text = "Lay XYZ Start Bank = " & layxyzstart
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Lay % Up Down" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay UpDown"
                selectedlay = results.ListBox2.SelectedItem
                results.nextstake2.Text = layupdownnextstake
                results.globallabel.Text = "Lay % Up Down Start Bank = " & layupdownstart
                checklastbet()
                displayingdata.displaydata()
            ElseIf results.ListBox2.SelectedItem = "Maria Liab" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Maria Liab"
                selectedlay = results.ListBox2.SelectedItem

                If laymarialiabnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laymarialiabnextstake
                End If

                results.globallabel.Text = "Maria Liability Start Bank = " & laymarialiabbank
            ElseIf results.ListBox2.SelectedItem = "Lay Goff" Then
                CType(results.DataGrid2, DataGridView).DataMember = "Lay Goff"
                selectedlay = results.ListBox2.SelectedItem

                If laygoffnextstake = -10 Then
                    results.nextstake2.Text = "Input next bet odds to view next stake!"
                Else
                    results.nextstake2.Text = laygoffnextstake
                End If

                results.globallabel.Text = "Lay Goff Start Bank = " & laygoffstart
            End If
            ' The same save-then-retry pattern as tab 0, here for the lay selection.
            Try
                Settings.Default.selectedlay = selectedlay
                Settings.Default.Save()
            Catch
                Thread.Sleep(1000)
                Settings.Default.selectedlay = selectedlay
                Settings.Default.Save()
            End Try
        End If


        ' Tab 2 selects by position in ListBox1 rather than by text, and only indexes 0 and 1 are
        ' handled. This tab neither records nor saves its selection.
        If results.SuperTabControl2.SelectedTabIndex = 2 Then

            results.nextstake2.Font = New Font(piantanew.Name, 9, FontStyle.Regular)
            If results.ListBox1.SelectedIndex = 0 Then
                CType(results.DataGrid2, DataGridView).DataMember = "EW level"
                ' ewlocknumber records which each-way plan is showing: 0 for level and 1 for
                ' combined.
                ewlocknumber = 0
                ' Half the stored stake is shown first, followed by the full amount. For example,
                ' ewlevelnextstake = 10 displays "5 EW bet = 10".
                results.nextstake2.Text = (ewlevelnextstake / 2) & " EW bet = " & ewlevelnextstake
                results.globallabel.Text = "EW Level Start Bank = " & ewlevelstartbank
            ElseIf results.ListBox1.SelectedIndex = 1 Then
                results.nextstake2.Font = New Font(piantanew.Name, 9, FontStyle.Regular)
                CType(results.DataGrid2, DataGridView).DataMember = "EW Combined"
                ewlocknumber = 1
                Dim as1 As Single
                Dim as2 As Single

                ' The total stake is split into a win part and an each-way part, with the two
                ' ratios read as percentages. For example, stake 20 with ratios 60 and 40 gives
                ' as1 = 20/100*60 = 12 and as2 = 20/100*40 = 8.
                as1 = ewcombinednextstake / 100 * ewcombinedwinratio
                ' decplace is applied to each part before display, and Math.Round then limits the
                ' shown value to two decimal places.
                as1 = decplace(as1)
                as2 = ewcombinednextstake / 100 * ewcombinedewratio
                as2 = decplace(as2)

                ' The total shown is the stored stake rounded, not as1 + as2. If the ratios do not
                ' add to 100, or rounding trims the parts, the three figures will not add up.
                results.nextstake2.Text = "Win Bet= " & Math.Round(as1, 2) & " - EW Bet=" & Math.Round(as2, 2) & " - Total Bet= " & Math.Round(ewcombinednextstake, 2)
                ' The start bank is appended as text with no rounding, unlike the stake figures
                ' above.
                results.globallabel.Text = "EW Combined Start Bank = " & ewcombinedstart

            End If

        End If

        ' The layout is reapplied after rebinding because changing DataMember replaces the grid's
        ' columns. The code indexes column 1 and a column named "No.", so each table bound here is
        ' expected to have at least two columns, one of them named "No.".
        With CType(results.DataGrid2, DataGridView)
            .Columns(1).MinimumWidth = 150
            ' Fill mode spreads the remaining width across the columns, while the 150-pixel
            ' minimum keeps the second column readable when the grid is narrow.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns("No.").Width = 50
        End With

    End Sub

End Module
