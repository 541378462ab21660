' Shows and stores the results of the chosen staking system, and handles several smaller form
' tasks. Picking a lay system in ListBox2 or an each-way system in ListBox1 sets the grid's
' DataMember, shows the next stake and start bank, then calls displayingdata.displaydata,
' displayminigraph.minigraph, bankruptcy.bankrupttest and checklastbet in that order; the choice
' is then written to My.Settings with one retry. Other members copy option controls into globals
' and settings, load a text file into the Ninput grid through a BindingSource, and shuffle three
' parallel arrays with the same swaps. The rest enable menu items by tsmlevel, delete one entry
' from betfair.finalselectlist, and add 5 to betfair.betlength on each timer tick.
Imports System.IO
Imports BettingAssistantCom
Imports System.Drawing.Drawing2D
Partial Public Class results
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Each branch matches one list text, records it in selectedlay and ends with the same four
  ''' refresh calls. A selection that matches no branch changes nothing on screen, but the current
  ''' selectedlay is still saved below.
  ''' </summary>
  Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    ' Lay systems show the stake label at 10 points and EW systems at 9, so each handler resets
    ' the font before it writes the label.
    resetnextstakefont(10)


    ' SelectedItem is an Object compared to a string, so the branch texts must equal the list's
    ' item texts exactly.
    If ListBox2.SelectedItem = "Lay Level" Then


        DataGrid2.DataMember = "Lay Level"


    ' selectedlay holds the list's display text, and that text is what gets saved to My.Settings
    ' at the end of the handler.
    selectedlay = ListBox2.SelectedItem
        nextstake2.Text = laylevelnextstake
        globallabel.Text = "Lay Level Start Bank = " + laylevelstart.ToString
        displayingdata.displaydata()

        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

  ElseIf ListBox2.SelectedItem = "Lay Liability" Then

        DataGrid2.DataMember = "Lay Liability"

        selectedlay = ListBox2.SelectedItem
       
            ' A stored value of -10 is shown as a prompt for odds instead of a number. Only the
            ' branches with this If test for it; the others show their stored value unchanged.
            If layliabnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = layliabnextstake
                
            End If
            globallabel.Text = "Lay Liability Start Bank = " + layliabstart.ToString
        displayingdata.displaydata()


        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay Mixed" Then

            DataGrid2.DataMember = "Lay Mixed"

            selectedlay = ListBox2.SelectedItem
           
            If laymixednextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = laymixednextstake
               
            End If
        globallabel.Text = "Lay Mixed Start Bank = " + laymixstart.ToString
        displayingdata.displaydata()


        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

        ElseIf ListBox2.SelectedItem = "Percentage Liability" Then

            DataGrid2.DataMember = "Percentage Liability"

            selectedlay = ListBox2.SelectedItem
           
            If layperliabnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = layperliabnextstake
            End If
            globallabel.Text = "Percentage Liability Start Bank = " + layperliabilitybank.ToString
        displayingdata.displaydata()


        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()
    ElseIf ListBox2.SelectedItem = "Lay Percentage" Then

            DataGrid2.DataMember = "Lay Percentage"

            selectedlay = ListBox2.SelectedItem

            If laypercentagenextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = laypercentagenextstake
            End If
            globallabel.Text = "Lay Percentage Start Bank = " + laypercentagestart.ToString
        displayingdata.displaydata()


        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Maria" Then

            DataGrid2.DataMember = "Maria"

            selectedlay = ListBox2.SelectedItem

         
            If laymarianextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = laymarianextstake
            End If
        globallabel.Text = "Maria Start Bank = " + laymariabank.ToString
        displayingdata.displaydata()

        displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Basic Lay Ladder" Then

            DataGrid2.DataMember = "Basic Lay Ladder"

            selectedlay = ListBox2.SelectedItem

           
            ' This branch has no -10 test, so whatever is stored in layladdernextstake is shown
            ' directly.
            nextstake2.Text = layladdernextstake
            globallabel.Text = "Lay Ladder Start Bank = " + layladderstart.ToString
            displayingdata.displaydata()

            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()


    ElseIf ListBox2.SelectedItem = "Lay Kelly" Then

            DataGrid2.DataMember = "Lay Kelly"

            selectedlay = ListBox2.SelectedItem
            If laykellynextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = laykellynextstake
                
            End If
            globallabel.Text = "Lay Kelly Start Bank = " + laykellybank.ToString
            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay 1-4" Then

            DataGrid2.DataMember = "Lay 1-4"

            selectedlay = ListBox2.SelectedItem

            
            nextstake2.Text = lay14nextstake

            globallabel.Text = "Lay 1-4 Start Bank = " + lay14start.ToString

            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()


    ElseIf ListBox2.SelectedItem = "Lay HiPro86 SP4" Then

            DataGrid2.DataMember = "Lay HiPro86 SP4"

            selectedlay = ListBox2.SelectedItem

          
            nextstake2.Text = layhipronextstake

            globallabel.Text = "Lay HiPro Start Bank = " + layhiprostartbank.ToString


            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay % Recovery" Then

            DataGrid2.DataMember = "Lay % Recovery"


            selectedlay = ListBox2.SelectedItem


            nextstake2.Text = layperrecnextstake


            globallabel.Text = "Lay % Recovery Start Bank = " + layperrecstart.ToString


            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay Labouchere" Then

            DataGrid2.DataMember = "Lay Labouchere"

            selectedlay = ListBox2.SelectedItem

            
            nextstake2.Text = laylabonextstake
            globallabel.Text = "Lay Labouchere Start Bank = " + laylabstart.ToString
            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay XYZ" Then

            DataGrid2.DataMember = "Lay XYZ"

            selectedlay = ListBox2.SelectedItem

            nextstake2.Text = layxyznextstake
            globallabel.Text = "Lay XYZ Start Bank = " + layxyzstart.ToString
            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay % Up Down" Then

            ' The table name "Lay UpDown" differs from the list text "Lay % Up Down", but
            ' selectedlay still stores the list text.
            DataGrid2.DataMember = "Lay UpDown"

            selectedlay = ListBox2.SelectedItem

           
            nextstake2.Text = layupdownnextstake
            globallabel.Text = "Lay % Up Down Start Bank = " + layupdownstart.ToString
            displayingdata.displaydata()


            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Maria Liab" Then

            DataGrid2.DataMember = "Maria Liab"

            selectedlay = ListBox2.SelectedItem

            If laymarialiabnextstake = -10 Then
                nextstake2.Text = "Input next bet odds to view next stake!"
            Else
                nextstake2.Text = laymarialiabnextstake
            End If
            globallabel.Text = "Maria Liab Start Bank = " + laymarialiabbank.ToString

            displayingdata.displaydata()

            displayminigraph.minigraph()
        bankruptcy.bankrupttest()
        checklastbet()

    ElseIf ListBox2.SelectedItem = "Lay Goff" Then


            DataGrid2.DataMember = "Lay Goff"

            selectedlay = ListBox2.SelectedItem


            nextstake2.Text = laygoffnextstake
            globallabel.Text = "Lay Goff Start Bank = " + laygoffstart.ToString
            displayingdata.displaydata()


            displayminigraph.minigraph()
          bankruptcy.bankrupttest()
        checklastbet()

        End If

        ' If saving throws, the code waits one second and tries once more; a second failure is not
        ' caught and leaves the handler.
        Try
            My.Settings.selectedlay = selectedlay
            My.Settings.Save()
        Catch ex As Exception
            System.Threading.Thread.Sleep(1000)
            My.Settings.selectedlay = selectedlay
            My.Settings.Save()
        End Try

    End Sub

    ''' <summary>
    ''' Sets the next-stake label to regular text of this size in its current font family, and
    ''' disposes the font it replaces unless that font is the one inherited from the parent.
    ''' </summary>
    Private Sub resetnextstakefont(ByVal size As Single)
        Dim old As Font = nextstake2.Font
        nextstake2.Font = New Font(old.Name, size, FontStyle.Regular)
        ' When the label has no parent, the old font is never disposed, even if it was the label's
        ' own.
        If nextstake2.Parent IsNot Nothing AndAlso old IsNot nextstake2.Parent.Font Then old.Dispose()
    End Sub

  ''' <summary>
  ''' Index 0 selects EW Level and index 1 selects EW Combined, and ewlocknumber records which one
  ''' is shown for saving as ewsysnumber. Any other index, such as -1, changes nothing but still
  ''' saves the current ewlocknumber.
  ''' </summary>
  Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    resetnextstakefont(9)

        If ListBox1.SelectedIndex = 0 Then


            DataGrid2.DataMember = "EW level"
            ewlocknumber = 0
            ' Shows half the total and then the total; for example, ewlevelnextstake 10 displays
            ' "5 EW bet = 10".
            nextstake2.Text = ewlevelnextstake / 2 & " EW bet = " & ewlevelnextstake


            globallabel.Text = "EW Level Start Bank = " + ewlevelstartbank.ToString


            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        ElseIf ListBox1.SelectedIndex = 1 Then

            DataGrid2.DataMember = "EW Combined"

            ewlocknumber = 1


            Dim winbet, ewbet As Single

            ' Splits the total stake by two percentage ratios. With a stake of 20, a win ratio of
            ' 60 and an EW ratio of 40, the win part is 20/100*60 = 12 and the EW part is 8. Each
            ' part passes through decplace and is rounded again to two places for display.
            winbet = ewcombinednextstake / 100 * ewcombinedwinratio
            winbet = decplace(winbet)

            ewbet = ewcombinednextstake / 100 * ewcombinedewratio
            ewbet = decplace(ewbet)

            nextstake2.Text = "Win Bet= " & Math.Round(winbet, 2) & " - EW Bet=" & Math.Round(ewbet, 2) & " - Total Bet= " & Math.Round(ewcombinednextstake, 2)
            globallabel.Text = "EW Combined Start Bank = " + ewcombinedstart.ToString


            displayingdata.displaydata()
            displayminigraph.minigraph()
            bankruptcy.bankrupttest()
            checklastbet()
        End If


        Try
            My.Settings.ewsysnumber = ewlocknumber
            My.Settings.Save()
        Catch ex As Exception
            System.Threading.Thread.Sleep(1000)
            My.Settings.ewsysnumber = ewlocknumber
            My.Settings.Save()
        End Try


    End Sub
 ''' <summary>
 ''' Copies each option control into its global, mirrors it into My.Settings, and calls Save once at
 ''' the end, with no retry.
 ''' </summary>
 Sub saveappsettings()
        'Save app settings
        com = resultscomvalue.Value
        My.Settings.comlevel = com
        If resultscomonoff.Value= True Then
            comswitch = True
        Else : comswitch = False
        End If
        My.Settings.comonoff = comswitch

        ' In VB an empty string compares equal to Nothing, so a blank label also falls back to
        ' "Horse".
        If resultshorselabel.Text = Nothing Then
            hlabel = "Horse"

        Else
            hlabel = resultshorselabel.Text
        End If
        My.Settings.horselabel = hlabel

     decimalplacevalue = resultsdecimal.Value
        My.Settings.decimalplace = decimalplacevalue

        If betdata.Value = True Then
                    betupdate = True

        Else
                    betupdate = False
        End If
        My.Settings.betlastbet = betupdate

        fixstake = stakebox.Value
        My.Settings.setstake = fixstake

        bwdswitch = bwdbox.Value
        My.Settings.bwdon = bwdswitch

        minstake = minbox.Value
        useminmax = minmaxbox.Value
        maxstake = maxbox.Value

        My.Settings.useminmaxs = useminmax
        My.Settings.maxstakes = maxstake
        My.Settings.minstakes = minstake
        My.Settings.Save()
 End sub

    ''' <summary>
    ''' Lets the user pick one .TXT file, parses it with CSV2DataTable using sepglobal, and binds
    ''' the result through one BindingSource. The same BindingSource drives both BindingNavigator1
    ''' and the Ninput grid.
    ''' </summary>
    Sub loadprevioustxtfile()

        Dim openTXT As New OpenFileDialog

        Try


            'Include exten in filename
            openTXT.AddExtension = True

            'Open One file only
            openTXT.Multiselect = False

            'Filter for file types shown
            openTXT.Filter = "Text files (*.TXT)|*.TXT"

            If openTXT.ShowDialog = DialogResult.OK Then

                ' These are dialog option properties, both True by default, so this test holds
                ' whenever the dialog returned OK.
                If openTXT.CheckFileExists = True And openTXT.CheckPathExists = True Then

                    selectedfile = openTXT.FileName

                    'Pass to CSV2Datatable funtion to turn into Datatable 

                    Dim dtb As DataTable = CSV2DataTable(selectedfile, sepglobal)
                    Dim bs As BindingSource = New BindingSource()
                    bs.DataSource = dtb.DefaultView
                    BindingNavigator1.BindingSource = bs

                    'Bind data to DGV
                    Ninput.DataSource = bs
                    ' Set before selectedfile is cut down below, so betfair.autosavefilename keeps
                    ' the full path.
                    betfair.autosavefilename = selectedfile

                    'Show file opened in label
                    'Shortern filename to display

                    secondstring = "\"
                    ' InStr is 1-based, so Remove(0, position) drops everything up to and
                    ' including the backslash. For example, "C:\data\bets.txt" becomes
                    ' "data\bets.txt" and then "bets.txt", and the next InStr returns 0, which
                    ' ends the loop.
                    position = InStr(selectedfile, secondstring)

                    While position <> 0  'Do loop to look for backslash
                        selectedfile = selectedfile.Remove(0, position)
                        position = InStr(selectedfile, secondstring)
                    End While


                    file.Text = "Last File Opened = " + selectedfile 'Show filename and new layer
                    masterl.Visible = False
                    RichTextBox2.Visible = True
                End If
            End If

        Catch
            ' Any failure while parsing or binding lands here with a generic message, and the
            ' Finally block disposes the dialog in every case.
            MessageBox.Show("Unable to Load File")
        Finally
            openTXT.Dispose()
        End Try

    End Sub


  ''' <summary>
  ''' Uses the same pair of random indexes for all three arrays, so items that share an index stay
  ''' together. Each pass makes Length swaps based on the first array's length. The second and third
  ''' arrays must be at least that long, or indexing them throws.
  ''' </summary>
  Friend Sub shuffle(ByRef arrayToBeShuffled As System.Array, ByRef arrayToBeShuffled2 As System.Array, ByRef arrayToBeShuffled3 As System.Array, ByVal numberOfTimesToShuffle As Integer)

        Dim whatSwapDoI As Integer
        Dim whatSwapDoI2 As Integer
       
        Dim numbers As New System.Random(Now.Millisecond)
        Dim item As Integer

        For item = 1 To numberOfTimesToShuffle
            Dim index As Integer
            For index = 1 To arrayToBeShuffled.Length

      
                ' Random.Next excludes its upper bound, so indexes run from 0 to Length-1. The two
                ' indexes can be equal, and that swap then changes nothing.
                whatSwapDoI = numbers.Next(0, arrayToBeShuffled.Length)
                whatSwapDoI2 = numbers.Next(0, arrayToBeShuffled.Length)

                swap(arrayToBeShuffled(whatSwapDoI), arrayToBeShuffled(whatSwapDoI2))

                swap(arrayToBeShuffled2(whatSwapDoI), arrayToBeShuffled2(whatSwapDoI2))

                swap(arrayToBeShuffled3(whatSwapDoI), arrayToBeShuffled3(whatSwapDoI2))



            Next

        Next

    End Sub

    Private Sub swap(ByRef arg1 As Object, ByRef arg2 As Object)

        ' The temporary is a String, so the value moved into arg2 is arg1 after conversion to
        ' String.
        Dim tempObject As String
        tempObject = arg1
        arg1 = arg2
        arg2 = tempObject

    End Sub

 ''' <summary>
 ''' Levels 0 and 1 enable Upgradetsm and levels 2 and 3 disable it, and only level 3 enables
 ''' Register. Any other value leaves both menu items as they were.
 ''' </summary>
 Public Sub setscreen()
        If tsmlevel = 0 Then
            Upgradetsm.Enabled = True
        ElseIf tsmlevel = 1 Then
            Upgradetsm.Enabled = True
        ElseIf tsmlevel = 2 Then
            Upgradetsm.Enabled = False
        ElseIf tsmlevel = 3 Then
            Upgradetsm.Enabled = False
            Register.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Removes the grid's current row from betfair.finalselectlist by copying into an array one
    ''' item shorter, then refreshes the count and the selections table.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim selectedindex As Integer

     Try

        ' With no current row, CurrentRow is Nothing and reading Index throws, which is caught to
        ' show the message.
        selectedindex = selections.CurrentRow.Index


        Catch
            MessageBox.Show("There is nothing to delete !")
            Exit Sub
        End Try

        Try
            Dim i As Integer
            Dim newarray As String()
            newarray = betfair.finalselectlist
            ' ReDim without Preserve creates a new array while newarray still refers to the old
            ' contents. For example, with 4 items and selectedindex 1, the new array of 3 receives
            ' old items 0, 2 and 3.
            ReDim betfair.finalselectlist(UBound(betfair.finalselectlist) - 1)
            For i = 0 To UBound(betfair.finalselectlist)
                If i < selectedindex Then
                    betfair.finalselectlist(CInt(i)) = newarray(i)
                ElseIf i >= selectedindex Then
                    betfair.finalselectlist(i) = newarray(i + 1)
                End If

            Next
            totalentries.Text = betfair.finalselectlist.Length
            betfair.setselectionstable()

        Catch
            betfair.finalselectlist = Nothing
            totalentries.Text = "Zero"
            betfair.setselectionstable()

        End Try
    End Sub

    ''' <summary>
    ''' Adds a fixed 5 per tick, so betlength grows with the number of ticks rather than with
    ''' measured elapsed time.
    ''' </summary>
    Private Sub bettimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles betclock.Tick

        betfair.betlength = betfair.betlength + 5

    End Sub

 
End Class
