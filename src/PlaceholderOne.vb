''' <summary>
''' Empty class that declares no members and carries no behavior.
''' </summary>
Public Class PlaceholderOne

End Class
