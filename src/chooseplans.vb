''' <summary>
''' "Choose Available Staking Plans": every back and lay plan, those in custombackplans and
''' customlayplans ticked. Save keeps the ticked ones in backplans()/layplans() order, refreshes the
''' plan lists and reruns the plans; at least one back and one lay plan must stay.
''' </summary>
Public Class chooseplans

    Private Sub chooseplans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        backlist.Items.Clear()
        For Each plan As String In backplans
            backlist.Items.Add(plan, custombackplans.IndexOf(plan) <> -1)
        Next
        laylist.Items.Clear()
        For Each plan As String In layplans
            laylist.Items.Add(plan, customlayplans.IndexOf(plan) <> -1)
        Next
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If backlist.CheckedItems.Count = 0 Or laylist.CheckedItems.Count = 0 Then
            MessageBox.Show("Please choose at least one Back and one Lay Staking Plan")
            Exit Sub
        End If
        ' New lists: the old ones are the very objects the settings hold, so the save sees a change.
        custombackplans = New ArrayList(backlist.CheckedItems)
        customlayplans = New ArrayList(laylist.CheckedItems)
        ' The plan on show must stay a chosen one: the updates fall back only to Level / Lay Level.
        If custombackplans.IndexOf(selectedback) = -1 Then selectedback = custombackplans(0)
        If customlayplans.IndexOf(selectedlay) = -1 Then selectedlay = customlayplans(0)
        My.Settings.selectedback = selectedback
        My.Settings.selectedlay = selectedlay
        My.Settings.customback = custombackplans
        My.Settings.customlay = customlayplans
        My.Settings.Save()
        setcustomplans()
        Me.Close()
        reload()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
