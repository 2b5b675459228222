''' <summary>
''' Dedication screen, opened beside a lesson screen.
''' </summary>
Public Class Form12
End Class
