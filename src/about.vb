''' <summary>
''' About dialog that shows registration mode, user ID, serial ID and version date, and turns three
''' link labels into clickable web addresses. about_Load attaches each address as a label's
''' LinkData, the click handlers open it, and FormClosed clears the links again so that a later Load
''' on the same instance starts from empty collections.
''' </summary>
Public Class about

    Private Sub about_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        purchaselink.Links.Clear()
        support.Links.Clear()
        forum.Links.Clear()
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Link region starts at character 0 and spans 50 characters; the address stored here is
        ' what the click handler later opens.
        Call purchaselink.Links.Add(0, 50, "www.product-site.example/purchase.php")
        Call support.Links.Add(0, 60, "www.product-site.example/contact")
        Call forum.Links.Add(0, 60, "www.product-site.example/tsmforum/")
        ' Level 3 hides the serial label; levels 0 to 2 show it, and any other level leaves
        ' Label1's text unchanged.
        If tsmlevel = 3 Then
            Label1.Text = "Unregistered Mode"
            label2.Text = "User ID - " & userid
            label3.Visible = False
            Label4.Text = " Version 4.0 Dated " & datestring
        Else
            label3.Visible = True
            If tsmlevel = 0 Then
                Label1.Text = "Registered Mode - Basic"
            ElseIf tsmlevel = 1 Then
                Label1.Text = "Registered Mode - Advanced"
            ElseIf tsmlevel = 2 Then
                Label1.Text = "Registered Mode - Pro"
            End If
            label2.Text = "User ID - " & userid
            label3.Text = "Serial ID - " & My.Settings.serialid
            Label4.Text = " Version 4.0 Dated " & datestring
        End If

    End Sub

    Private Sub purchaselink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles purchaselink.LinkClicked
        ' Passes the stored LinkData string to the shell, which opens it with the system's default
        ' handler.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub

    Private Sub support_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles support.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub

    Private Sub forum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles forum.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub
End Class
