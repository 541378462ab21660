Imports System.Net
Imports RENTELIO.My

''' <summary>
''' Register and Upgrade ask the unlock servers; here the stand-in (stubs/UnlockServer), reached
''' through the runtime's proxy setting, refuses every unlock.
''' </summary>
Public Class LicenceTests

    ''' <summary>Clicks "Attempt Automatic Unlock" on a form shown as the program shows it, then closes it.</summary>
    Private Shared Sub Attempt(f As Form, mail As String)
        ' Shown without blocking, so PerformClick runs the unlock handler at once. Any message box
        ' it raises is closed by the harness timer, because Answers is empty.
        f.Show()
        f.Controls.Find("TextBox3", True)(0).Text = mail
        DirectCast(f.Controls.Find("ButtonX1", True)(0), Button).PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub RegisterAndUpgradeAreRefusedByTheUnlockServer()
        Dim main As results = Harness.MainWindow()
        ' Watch empties Seen, so only the two attempts' dialogs are recorded.
        Harness.Watch()
        Dim serial As String = MySettings.Default.serialid, mail As String = MySettings.Default.email
        Dim server As New UnlockServer(0)
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        ' Web requests go through a proxy at the server's port. The Finally block restores the old
        ' proxy even if an attempt throws.
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", server.Port)
        Try
            Attempt(MyProject.Forms.key, "punter@mail.example")
            MyProject.Forms.upgrade.read.Checked = True
            Attempt(MyProject.Forms.upgrade, "punter@mail.example")
        Finally
            WebRequest.DefaultWebProxy = proxy
            server.Stop()
        End Try

        ' Each Seen entry is the caption, then "|" and the texts. The message box has an empty
        ' caption, so the entry starts with "|".
        Dim refusal As String = "|Unable To Unlock RENTELIO. You may have exceeded the amount of unlocks you are allowed. Or you may have inserted the wrong email address. Please Try again or contact support"
        Assert.Equal({refusal, refusal}, Harness.Seen.ToArray())
        ' After a refusal, the level, both menu items and the stored serial and email keep their
        ' earlier values.
        Assert.Equal(3, Module1.tsmlevel)
        Assert.True(main.Register.Enabled)
        Assert.False(main.Upgradetsm.Enabled)
        Assert.Equal(serial, MySettings.Default.serialid)
        Assert.Equal(mail, MySettings.Default.email)
    End Sub

    <Fact>
    Public Sub NoEmailOrNoTickAsksNoServer()
        Harness.MainWindow()
        Harness.Watch()
        Attempt(MyProject.Forms.key, "")
        MyProject.Forms.upgrade.read.Checked = False
        Attempt(MyProject.Forms.upgrade, "punter@mail.example")

        ' With no email, or with the box unticked, each attempt shows only its own message and
        ' nothing else.
        Assert.Equal({"|Please enter an email address", "|You have not ticked the check box to show you have read the MUST READ text. Please tick the check box."}, Harness.Seen.ToArray())
    End Sub

End Class
