''' <summary>
''' Main screen. Each button opens one lesson screen through its default instance and hides this
''' screen, which the lesson screens' way back shows again.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form15.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form16.Show()
        Me.Hide()
    End Sub
End Class
