Imports DevComponents.DotNetBar
Imports System.Net
Imports System.IO
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports ZedGraph


Partial Module Module1


    ''' <summary>
    ''' Decides whether a copy is accepted: level 3 in tsmlevel returns True at once; otherwise the
    ''' page for this id and the saved email is fetched, and False comes back only when its text
    ''' contains the marker held in secondstring.
    ''' </summary>
    Function merlin(ByVal id As String, ByVal pass As Boolean)
        If tsmlevel = 3 Then
            pass = True
            merlin = pass
        Else
            Dim mofcom As String
            Try
                Dim objWR As WebRequest
                Dim objStream As StreamReader
                Dim objpage As WebResponse
                Dim t As Integer
                mofcom = "http://www.stakingtool.example/checklegit.php?userid=" & id & "&email=" & My.Settings.email
                objWR = WebRequest.Create(mofcom)
                objpage = objWR.GetResponse
                objStream = New StreamReader(objpage.GetResponseStream)
                Dim str As String
                str = objStream.ReadToEnd()
                objStream.Close()
                secondstring = "No Trace. Pirate Copy of RENTELIO"
                ' InStr counts from 1 and yields 0 when the marker is absent, so a match at the
                ' very start still gives 1 and counts as found.
                t = InStr(str, secondstring)

                If t > 0 Then
                    pass = False

                    merlin = pass
                    GoTo jp
                End If

                pass = True
                merlin = pass
jp:
            Catch ex As Exception
                ' A failed connection and every other error both return True, so only a reply
                ' carrying the marker refuses.
                If ex.Message = "Unable to connect to the remote server" Then
                    pass = True
                    merlin = pass
                    Exit Function
                End If
                pass = True
                merlin = pass
            End Try
        End If
    End Function

End Module
