' Handles any exception that escapes the application's code by composing a report from it, showing
' a message box, and setting the event's ExitApplication flag to decide whether the process ends.
Namespace My

    Partial Class MyApplication
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Try
                ' Message, source and stack trace are joined with newlines, and this text is used
                ' only in the log entry of the second branch.
                Dim message As String = e.Exception.Message & System.Environment.NewLine
                message = message & e.Exception.Source & System.Environment.NewLine
                message = message & e.Exception.StackTrace & System.Environment.NewLine

                ' The test matches the message text, not the exception's type.
                If e.Exception.Message.Contains("System.OutOfMemoryException") Then
                    'Keep this application running 
                    MessageBox.Show("Too much data ! Out of memory. RENTELIO will now try and recover...")

                    loadingscreen2.Close()

                    ' Setting ExitApplication to False keeps the process running after the handler
                    ' returns.
                    e.ExitApplication = False
                Else
                    MessageBox.Show("Something wrong happened. You can report this to RENTELIO using support@vendor.example", _
                                    "Unhandled Error", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    ' The entry is written at Critical severity, prefixed with the current GMT
                    ' time.
                    Log.WriteException(e.Exception, _
                                       TraceEventType.Critical, _
                                       "Application shut down at " & My.Computer.Clock.GmtTime.ToString & System.Environment.NewLine & message)

                    e.ExitApplication = False
                End If

            Catch ex As Exception
                ' If anything in the handler itself throws, the application is allowed to exit.
                e.ExitApplication = True
            End Try
        End Sub

    End Class

End Namespace
