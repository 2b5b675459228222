''' <summary>
''' Serves as a lesson-video screen: each of eight buttons loads a fixed local .mp4 into the
''' embedded Windows Media Player control, while the remaining buttons open sibling forms, quit the
''' program or return to Form1. Other forms are reached through their VB default instances, so every
''' handler acts on the one shared copy of each form rather than creating a new one.
''' </summary>
Public Class Form15

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Assigning URL replaces whatever the player currently holds with this file; the seven
        ' handlers below follow the same pattern and differ only in the file they load.
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\إنشاء صفحة إطارات.mp4"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\تعيين الصفحة الأولية لصفحة الاطارات.mp4"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\إنشاء صفحة جديدة في صفحة الاطارات.mp4"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\خصائص الاطارات.mp4"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\حذف الإطار.mp4"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\تقسيم الإطار.mp4"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\تغيير صفحة البداية لموقعك.mp4"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        AxWindowsMediaPlayer1.URL = "C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\طريقة أخرى لتغيير الصفحة الرئيسية.mp4"
    End Sub

    ''' <summary>
    ''' End stops the whole application immediately, not just this form.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        End
    End Sub

    ''' <summary>
    ''' Show keeps this form open alongside the other one; pressing again while that form is visible
    ''' reuses the same default instance rather than opening a second copy.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Form11.Show()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Form12.Show()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Form13.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing this form does not end the handler, so the lines below still run: Form1 is
        ' brought up and the listed lesson forms are closed through their default instances.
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
        Form16.Close()
        Form17.Close()
        Form18.Close()
    End Sub
End Class
