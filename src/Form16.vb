''' <summary>
''' Lesson screen that plays fixed video files in an embedded Windows Media Player control and opens
''' or closes other forms. Navigation uses the VB default form instances, so the forms shown and
''' closed here are shared single instances.
''' </summary>
Public Class Form16

    ''' <summary>
    ''' Returns to Form1: this form closes first, then each listed form's default instance is closed
    ''' so it doesn't stay open behind Form1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Form1.Show()
        Form1.Show()
        Form3.Close()
        Form4.Close()
        Form5.Close()
        Form6.Close()
        Form7.Close()
        Form8.Close()
        Form9.Close()
        Form11.Close()
        Form12.Close()
        Form13.Close()
        Form14.Close()
        Form3.Close()
        Form3.Close()
        Form17.Close()
        Form18.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The path is absolute, so the video loads only if installed at exactly this location; the
        ' other video buttons follow the same pattern.
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\لمسات إبداعية\عداد الدخول.mp4"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\لمسات إبداعية\الشاشة الاسمية.mp4"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\لمسات إبداعية\خدمة البحث على الويب.mp4"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\لمسات إبداعية\نشر الموقع.mp4"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Show is non-modal, so this form stays open beside Form13.
        Form13.Show()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Form12.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Form11.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        End
    End Sub
End Class
