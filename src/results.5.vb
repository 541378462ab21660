' Rebuilds the each-way results view from the imported race arrays by running two simulations: a
' level-stake each-way run and a combined win-plus-each-way run, where the stake is a percentage
' of the bank. Both runs go into two DataTables of one DataSet, which is bound to DataGrid2. Each
' race's result letter passes through ewiswin, each profit through profit or decplace, and each
' running bank through takemoney. Per-race profits, stakes and running banks are also copied into
' shared module-level arrays before ewnextstake, bankrupttest and anal3 are called. The input
' grids are then rebuilt from the globalhorse, globalodds and globalwinlose arrays, and the method
' ends with setdatatable and checklastbet.
Option Strict Off
Option Explicit On

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel
Imports ZedGraph
Imports System.Drawing.Printing
Partial Public Class results
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    Sub updateew()
        Dim b As Integer
        Dim bf As Integer
        Dim w, v, u As Single
        Dim t, s, r As Integer
        Dim x As System.Data.DataTable
        Dim oddscountb, oddscount, winloseboolean, testtin, horseboolean As Integer
        Dim tempewwinstake As Single
        Dim tempoddsarray(), tempewcombinedprofit As Single
        Dim dataSet1 As DataSet
        Dim table1 As DataTable
        Dim tempstring As String
        Dim arrsizetemp As Integer
        Dim lowerbound As Integer
        Dim tempewstake, tempwinstake As Single
        Dim tempprofit As Single
        Dim tempprofiteachway, tempprofitwin As Single
        Dim tablecombined As DataTable
        Dim temporaryewstake As Single
        Dim temporarywinstake As Single
        Dim nextstake As Single
        Dim gamestate As DataTable
        Dim tempcombinedstake, tempewstakeboth, tempwinstakeboth, tempewstakeboth2 As Single
        Dim bindsourcenew As BindingSource
        Dim rownumber As Integer
        Dim odds As DataRow
        Dim RaceNochar As Object
        Dim RaceHorsechar As Object
        Dim Showsplaceoddschar As Object
        Dim gamestate2 As DataTable
        Dim rownumberb2 As DataRow
        Dim ParticNumb As Object
        Dim averb2 As Object
        Dim prebet As Object
        Dim latpos As Integer
        Dim latneg As Integer
        Dim laterr As Integer
        Dim latowin As Integer
        Dim arrsizetempb As Boolean
        Dim mastertempb As Boolean
        back = 2
        dutch.Enabled = False
        Try
            ' arrsizetemp acts as a flag: 1 means there is race data to process and 2 means none.
            ' A missing odds array, a first result of "0", or any exception while reading the
            ' arrays selects 2.
            If exceloddsarray Is Nothing Then
                arrsizetemp = 2
            Else
                arrsizetemp = 1
            End If
            If arrsizetemp = 1 Then
                If arrsizetemp = 1 And excelwinarray(0) = "0" Then
                    arrsizetemp = 2
                End If
            End If
        Catch
            arrsizetemp = 2

        End Try
        If exceloddsarray Is Nothing Then
        Else
            lowerbound = LBound(exceloddsarray)
        End If
        If exceloddsarray Is Nothing Then

        Else
            ' A first odds value other than zero switches the flag back to 1, so a first result of
            ' "0" on its own does not empty the tables when odds exist.
            If arrsizetemp = 2 And exceloddsarray(lowerbound) <> 0 Then
                arrsizetemp = 1
            End If
        End If
        ' oddscount becomes the race count: a UBound of 4 gives 5. With no data it is 0.
        If arrsizetemp = 1 Then
            For r = 0 To UBound(excelwinarray)
                oddscount = oddscount + 1
            Next
        ElseIf arrsizetemp = 2 Then
            oddscount = 0
        End If


        ' Each array runs from index 0 to oddscount, one slot more than there are races, so the
        ' loop can store the next stake at index + 1 even for the last race.
        ReDim excelprofitarray(oddscount)
        ReDim ewlevelprofitarray(oddscount)
        ReDim ewlevelstakearray(oddscount)
        ReDim excelcumarray(oddscount)
        ReDim ewlevelcumprofitarray(oddscount)
        ' The level stake is split evenly into a win half and a place half. With ewlevelstake 10,
        ' each half is 5.
        tempewwinstake = ewlevelstake / 2
        tempewstake = ewlevelstake / 2
        dataSet1 = New DataSet("Results")
        table1 = New DataTable("EW Level")
        dataSet1.Tables.Add(table1)
        table1.Columns.Add("No.", GetType(Integer))
        table1.Columns.Add(hlabel, GetType(String))
        table1.Columns.Add("Odds", GetType(Single))
        table1.Columns.Add("WinLose", GetType(String))
        table1.Columns.Add("Stake", GetType(Single))
        table1.Columns.Add("Profit", GetType(Single))
        table1.Columns.Add("Cum.Profit", GetType(Single))
        If arrsizetemp = 1 Then
            For s = 0 To UBound(excelwinarray) 'if the last game was a bet
                Dim nextbet As DataRow
                nextbet = table1.NewRow()
                table1.Rows.Add(nextbet)
                ' The row is added before this check, so a race with zero or negative odds
                ' leaves a blank row and only carries the running bank forward.
                If exceloddsarray(s) > 0 Then 'strange bug where odds get lost on new data import
                    ' In dutch mode the current race index is placed in leveli before dutchall
                    ' runs for that race.
                    If dutchmode = True Then
                        leveli = s
                        dutchall()
                    End If
                    nextbet.Item("Odds") = exceloddsarray(s)
                    nextbet.Item("WinLose") = excelwinarray(s)
                    nextbet.Item(hlabel) = excelhorsearray(s)
                    nextbet.Item("No.") = s + 1
                    wtemp = excelwinarray(s)
                    wtemp = ewiswin(wtemp)
                    ' With halves of 5, odds 5 and ewdiv 4, a win pays 5*5-5=20 on the win half
                    ' plus 4/4*5=5 on the place half, 25 in all. A place pays 5 and loses the 5
                    ' win half, so 0. Anything else loses the full stake of 10.
                    If wtemp = "W" Then
                        tempewcombinedprofit = exceloddsarray(s) * tempewwinstake - tempewwinstake
                        tempprofiteachway = (exceloddsarray(s) - 1) / ewdiv * tempewstake
                        tempewcombinedprofit = tempewcombinedprofit + tempprofiteachway
                        excelprofitarray(s) = profit(tempewcombinedprofit)
                    ElseIf wtemp = "P" Then
                        tempprofiteachway = (exceloddsarray(s) - 1) / ewdiv * tempewstake - tempewwinstake
                        excelprofitarray(s) = profit(tempprofiteachway)
                    Else
                        tempewcombinedprofit = -ewlevelstake
                        excelprofitarray(s) = decplace(tempewcombinedprofit)
                    End If
                    nextbet.Item("Profit") = excelprofitarray(s)
                    ewlevelprofitarray(s) = excelprofitarray(s)
                    ewlevelstakearray(s) = ewlevelstake
                    nextbet.Item("Stake") = ewlevelstakearray(s)
                    ' Level staking keeps the stake constant. minmax is applied only to the next
                    ' stake, which is written one slot ahead.
                    ewlevelnextstake = ewlevelstake
                    ewlevelnextstake = minmax(ewlevelnextstake)
                    ewlevelstakearray(s + 1) = ewlevelnextstake
                    ' The first race starts from ewlevelstartbank and later races add to the
                    ' previous running bank. The result is then passed through takemoney together
                    ' with that race's horse value.
                    If s = 0 Then
                        excelcumarray(s) = excelprofitarray(s) + ewlevelstartbank
                        excelcumarray(s) = decplace(excelcumarray(s))
                    Else
                        excelcumarray(s) = excelprofitarray(s) + excelcumarray(s - 1)
                        excelcumarray(s) = decplace(excelcumarray(s))
                    End If

                    excelcumarray(s) = takemoney(excelcumarray(s), excelhorsearray(s))
                    nextbet.Item("Cum.Profit") = excelcumarray(s)
                    ewlevelcumprofitarray(s) = excelcumarray(s)
                Else
                    ' A race without positive odds passes its index, the level start bank and the
                    ' level cumulative array to carrybank.
                    carrybank(s, ewlevelstartbank, ewlevelcumprofitarray)
                End If
            Next
        End If
        ' The shared excel arrays are cleared again so the combined run starts from zeros instead
        ' of from the level results.
        ReDim excelprofitarray(oddscount)
        ReDim ewcombinedprofitarray(oddscount)
        ReDim ewcombinedstakearray(oddscount)
        ReDim excelcumarray(oddscount)
        ReDim ewcombinedcumprofitarray(oddscount)
        ' temporarywinstake starts at the combined start bank. In ratchet mode it tracks the
        ' highest running bank reached, so a ratcheted stake does not fall after losses.
        temporarywinstake = ewcombinedstart
        tablecombined = New DataTable("EW Combined")
        dataSet1.Tables.Add(tablecombined)

        tablecombined.Columns.Add("No.", GetType(Integer))
        tablecombined.Columns.Add(hlabel, GetType(String))
        tablecombined.Columns.Add("Odds", GetType(Single))
        tablecombined.Columns.Add("WinLose", GetType(String))
        tablecombined.Columns.Add("Win Stake", GetType(Single))
        tablecombined.Columns.Add("EW Stake", GetType(Single))
        tablecombined.Columns.Add("Combined Stake", GetType(Single))
        tablecombined.Columns.Add("Profit", GetType(Single))
        tablecombined.Columns.Add("Cum.Profit", GetType(Single))
        If arrsizetemp = 1 Then
            ' Unlike the level loop, this loop fills every race whatever its odds.
            For t = 0 To UBound(excelwinarray) 'if the last game was a bet
                Dim nextbet As DataRow
                nextbet = tablecombined.NewRow()
                tablecombined.Rows.Add(nextbet)
                nextbet.Item("Odds") = exceloddsarray(t)
                nextbet.Item("WinLose") = excelwinarray(t)
                nextbet.Item(hlabel) = excelhorsearray(t)
                nextbet.Item("No.") = t + 1
                ' The combined stake is ewcombinedper percent of a bank. A bank of 1000 with
                ' ewcombinedper 2 gives 20.
                If t = 0 Then
                    tempcombinedstake = temporarywinstake / 100 * ewcombinedper
                Else
                    ' Without ratchet, the stake is resized from the previous race's running bank
                    ' every ewcombinedrecalc races and kept unchanged in between. With ratchet, it
                    ' is always taken from the high-water mark, so the interval does not affect
                    ' it.
                    If t Mod ewcombinedrecalc = 0 Then
                        If ewcombinedratchet = True Then
                            tempcombinedstake = temporarywinstake / 100 * ewcombinedper
                        Else
                            tempcombinedstake = ewcombinedcumprofitarray(t - 1) / 100 * ewcombinedper
                        End If
                    Else
                        If ewcombinedratchet = True Then
                            tempcombinedstake = temporarywinstake / 100 * ewcombinedper
                        Else
                            tempcombinedstake = tempcombinedstake 'keep the stake going no bet
                        End If
                    End If
                End If

                tempcombinedstake = decplace(tempcombinedstake)
                ' The combined stake is split by the two ratio percentages. With 20,
                ' ewcombinedwinratio 60 and ewcombinedewratio 40, the win bet is 12 and the
                ' each-way bet is 8.
                tempwinstake = tempcombinedstake / 100 * ewcombinedwinratio
                tempwinstake = decplace(tempwinstake)
                tempewstake = tempcombinedstake / 100 * ewcombinedewratio
                tempewstake = decplace(tempewstake)
                ' The each-way bet is halved into a win part and a place part. Both variables take
                ' half of tempewstake, which is 4 each in the example.
                tempewstakeboth = tempewstake / 2
                tempewstakeboth = decplace(tempewstakeboth)
                tempwinstakeboth = tempewstake / 2
                tempwinstakeboth = decplace(tempwinstakeboth)
                wtemp = excelwinarray(t)
                wtemp = ewiswin(wtemp)
                ' With odds 5 and ewdiv 4, a win returns 5*12-12=48 on the win bet, plus 5*4-4=16
                ' and 4/4*4=4 on the each-way bet, 68 in total.
                If wtemp = "W" Then
                    tempprofitwin = exceloddsarray(t) * tempwinstake - tempwinstake
                    tempprofitwin = profit(tempprofitwin)
                    tempprofit = exceloddsarray(t) * tempewstakeboth - tempewstakeboth
                    tempprofiteachway = (exceloddsarray(t) - 1) / ewdiv * tempwinstakeboth
                    tempprofit = tempprofit + tempprofiteachway
                    tempprofit = profit(tempprofit)
                    excelprofitarray(t) = tempprofit + tempprofitwin

                ElseIf wtemp = "P" Then
                    ' A place returns 4/4*4-4=0 on the each-way bet, and the whole win bet of 12
                    ' is lost, giving -12.
                    tempprofit = (exceloddsarray(t) - 1) / ewdiv * tempwinstakeboth - tempewstakeboth
                    tempprofit = profit(tempprofit)
                    tempprofit = tempprofit - tempwinstake
                    excelprofitarray(t) = decplace(tempprofit)
                Else
                    ' A loss forfeits both bets: -8-12=-20 in the example.
                    tempprofit = -tempewstake - tempwinstake
                    excelprofitarray(t) = decplace(tempprofit)
                End If
                nextbet.Item("Profit") = excelprofitarray(t)
                ewcombinedprofitarray(t) = excelprofitarray(t)
                ' The stored combined stake is the sum of the two rounded parts, so it can differ
                ' slightly from the rounded tempcombinedstake.
                ewcombinedstakearray(t) = tempewstake + tempwinstake
                nextbet.Item("Combined Stake") = ewcombinedstakearray(t)
                nextbet.Item("Win Stake") = tempwinstake
                nextbet.Item("EW Stake") = tempewstake
                If t = 0 Then
                    excelcumarray(t) = excelprofitarray(t) + ewcombinedstart
                    excelcumarray(t) = decplace(excelcumarray(t))
                    ' The high-water mark is raised from the running bank before takemoney adjusts
                    ' that bank.
                    If ewcombinedratchet = True Then
                        If temporarywinstake < excelcumarray(t) Then
                            temporarywinstake = excelcumarray(t)
                        End If
                    Else

                    End If
                Else
                    excelcumarray(t) = excelprofitarray(t) + excelcumarray(t - 1)
                    excelcumarray(t) = decplace(excelcumarray(t))
                    If ewcombinedratchet = True Then
                        If temporarywinstake < excelcumarray(t) Then
                            temporarywinstake = excelcumarray(t)
                        End If
                    Else

                    End If
                End If
                excelcumarray(t) = takemoney(excelcumarray(t), excelhorsearray(t))
                nextbet.Item("Cum.Profit") = excelcumarray(t)
                ewcombinedcumprofitarray(t) = excelcumarray(t)
                ' The next race's stake is worked out into slot t + 1 using the same rules as the
                ' top of the loop, tested on t + 1. ewcombinednextstake holds the value from the
                ' last race when the loop ends.
                If (t + 1) Mod ewcombinedrecalc = 0 Then
                    If ewcombinedratchet = True Then
                        ewcombinednextstake = temporarywinstake / 100 * ewcombinedper
                        ewcombinednextstake = decplace(ewcombinednextstake)
                        ewcombinedstakearray(t + 1) = ewcombinednextstake
                    Else
                        ewcombinednextstake = ewcombinedcumprofitarray(t) / 100 * ewcombinedper
                        ewcombinednextstake = decplace(ewcombinednextstake)
                        ewcombinedstakearray(t + 1) = ewcombinednextstake
                    End If
                    'new stake needs to be calc
                Else
                    If ewcombinedratchet = True Then
                        ewcombinednextstake = temporarywinstake / 100 * ewcombinedper
                        ewcombinednextstake = decplace(ewcombinednextstake)
                        ewcombinedstakearray(t + 1) = ewcombinednextstake
                    Else
                        ewcombinednextstake = tempcombinedstake
                        ewcombinednextstake = decplace(ewcombinednextstake)
                        ewcombinedstakearray(t + 1) = ewcombinednextstake

                    End If
                End If
            Next 'end numbers loop
        End If
        ' ewnextstake, bankrupttest and anal3 run only after both runs have filled their shared
        ' arrays.
        ewnextstake()


        bankrupttest()
        DataGrid2.DataSource = dataSet1
        ' After the rebind, the ListBox1 selection is set back to ewlocknumber.
        ListBox1.SelectedIndex = ewlocknumber
        anal3()

        ' gamestate holds one row per entry of the global horse, odds and win/lose arrays for the
        ' Ninput grid.
        gamestate = New DataTable
        gamestate.Columns.Add(hlabel, GetType(String))
        gamestate.Columns.Add("odds", GetType(Single))
        gamestate.Columns.Add("WinLose", GetType(String))
        ' bf is 1 when globalhorse exists and 2 when it is Nothing. globalodds and globalwinlose
        ' are read using globalhorse's bounds.
        If globalhorse Is Nothing Then
            bf = 2
        Else
            bf = 1
        End If
        If bf = 1 Then 'if no prev then do not run this
            For b = 0 To UBound(globalhorse)
                Dim nextbet As DataRow
                nextbet = gamestate.NewRow()
                gamestate.Rows.Add(nextbet)
                RaceHorsechar = globalhorse(b)
                nextbet.Item(hlabel) = RaceHorsechar
                Showsplaceoddschar = globalodds(b)
                nextbet.Item("odds") = Showsplaceoddschar
                RaceNochar = globalwinlose(b)
                nextbet.Item("WinLose") = RaceNochar
            Next

            ' A single BindingSource feeds both the navigator and Ninput, so moving in the
            ' navigator moves the grid's current row.
            bindsourcenew = New BindingSource
            bindsourcenew.DataSource = gamestate.DefaultView
            BindingNavigator1.BindingSource = bindsourcenew
            Ninput.DataSource = bindsourcenew
            masterl.Visible = False
            RichTextBox2.Visible = True
        End If
        ' Without data, Ninput gets the empty table directly and masterl is shown.
        If bf = 2 Then
            Ninput.DataSource = gamestate.DefaultView
            masterl.Visible = True
        End If
        ' gamestate2 has the same columns but no rows, so Input2 starts with an empty grid.
        gamestate2 = New DataTable
        gamestate2.Columns.Add(hlabel, GetType(String))
        gamestate2.Columns.Add("odds", GetType(Single))
        gamestate2.Columns.Add("WinLose", GetType(String))
        Input2.DataSource = gamestate2.DefaultView

        'gets the ratio numbers for the race for all analy and betting points with race
        setdatatable()
        ' checklastbet runs last, once setdatatable has run and all bindings are in place.
        checklastbet()
    End Sub
End Class
