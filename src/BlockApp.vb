''' <summary>
''' The App Blocker window opened from SetConfig. Nothing in the code says what it blocks yet.
''' </summary>
Public Class BlockApp

End Class
