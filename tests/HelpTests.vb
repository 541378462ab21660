''' <summary>
''' "Help Manual": the help file that ships with the program, shown by the help viewer.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub HelpManualOpensTheShippedHelpFile()
        ' Mono's help viewer is the program named by MONO_HELP_VIEWER; a stand-in notes the file.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim viewer As String = IO.Path.Combine(dir, "viewer"), opened As String = IO.Path.Combine(dir, "opened")
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & "'" & vbLf)
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Try
            Dim w = Harness.MainWindow()
            Harness.Watch()
            MenuItem(w, "Help Manual").PerformClick()
            Dim waited As Integer = 0
            While Not File.Exists(opened) AndAlso waited < 5000
                Threading.Thread.Sleep(100) : Application.DoEvents() : waited += 100
            End While
            Assert.Empty(Harness.Seen)
            Dim help As String = File.ReadAllText(opened).Trim()
            Assert.Equal(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(results).Assembly.Location), "RENTELIO.html"), help)
            Assert.Contains("Update Results", File.ReadAllText(help))
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        End Try
    End Sub

End Class
