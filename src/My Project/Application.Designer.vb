Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main screen opens first; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.COMPUTERSUB2NDCLASSSNDTERM.Form1
        End Sub
    End Class
End Namespace
