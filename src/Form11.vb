''' <summary>
''' About screen, opened beside a lesson screen.
''' </summary>
Public Class Form11
End Class
