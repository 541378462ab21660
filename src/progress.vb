''' <summary>
''' Progress window shown while the market lists load; callers drive ProgressBar1 and the caption.
''' </summary>
Public Class progress

End Class
