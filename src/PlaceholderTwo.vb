''' <summary>
''' Declares no members, so it adds no state or behavior.
''' </summary>
Public Class PlaceholderTwo

End Class
