' A screen that the lesson screens close on their way back to the main screen; nothing opens it.
Public Class Form8
    Inherits System.Windows.Forms.Form
End Class
