''' <summary>
''' Message dialog. Callers put the message in desc.Text and call ShowDialog; OK closes it.
''' </summary>
Public Class customdia

End Class
