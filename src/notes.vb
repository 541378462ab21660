''' <summary>
''' Notes of the loaded or saved RENTELIO file (betfair.autosavefilename). Save writes them as the
''' file's first line, &lt;TSMnotes&gt;text&lt;/TSMnotes&gt;, the way the savers do, and keeps the rest
''' of the file as it is; Cancel changes nothing.
''' </summary>
Public Class notes

    Private Sub notes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupPanel1.Text = "Notes for " & IO.Path.GetFileName(betfair.autosavefilename)
        notestext.Text = tsmnotes
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            Dim lines() As String = IO.File.ReadAllLines(betfair.autosavefilename)
            ' The readers take notes only from line 1, so an old notes line there is replaced.
            Dim first As Integer = 0
            If lines.Length > 0 AndAlso InStr(lines(0), "<TSMnotes>") > 0 And InStr(lines(0), "</TSMnotes>") > 0 Then first = 1
            Dim objWriter As New System.IO.StreamWriter(betfair.autosavefilename)
            objWriter.Write("<TSMnotes>" & notestext.Text & "</TSMnotes>")
            objWriter.Write(objWriter.NewLine)
            For i As Integer = first To UBound(lines)
                objWriter.Write(lines(i))
                objWriter.Write(objWriter.NewLine)
            Next
            objWriter.Close()
            tsmnotes = notestext.Text
            Me.Close()
        Catch
            MessageBox.Show("Unable to save the notes to " & betfair.autosavefilename)
        End Try
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
