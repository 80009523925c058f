''' <summary>
''' Adds no members or event handlers of its own.
''' </summary>
Public Class progress

End Class
