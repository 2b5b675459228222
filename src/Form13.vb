''' <summary>
''' Help screen, opened beside a lesson screen.
''' </summary>
Public Class Form13
End Class
