''' <summary>
''' The screens are reached through the program's default instances, as the screens reach each
''' other. Those instances belong to the thread that made them, so each test opens its own and
''' closes every open screen when it ends.
''' </summary>
Public Class ScreenTests
    Implements IDisposable

    Private Shared ReadOnly Property Forms As Global.COMPUTERSUB2NDCLASSSNDTERM.My.MyProject.MyForms
        Get
            Return Global.COMPUTERSUB2NDCLASSSNDTERM.My.MyProject.Forms
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the open screens first, because each Close removes a screen from
        ' Application.OpenForms and would break a loop over the live collection.
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            screen.Close()
        Next
    End Sub

    <Fact>
    Public Sub FramesLessonButtonLoadsItsVideo()
        Dim lesson = Forms.Form15
        lesson.Show()
        ' The player control keeps the URL it is given, so the assertion reads back exactly the
        ' path that the button's click handler assigned.
        lesson.Button4.PerformClick()
        Assert.Equal("C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\صفحة الإطارات\خصائص الاطارات.mp4", lesson.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub CreativeTouchesLessonButtonLoadsItsVideo()
        Dim lesson = Forms.Form16
        lesson.Show()
        lesson.Button10.PerformClick()
        Assert.Equal("C:\Program Files\COMPUTERSUB3RDCLASS2NDTERM\لمسات إبداعية\خدمة البحث على الويب.mp4", lesson.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub MainScreenOpensEachLessonScreenAndHides()
        Dim main = Forms.Form1
        main.Show()
        main.Button1.PerformClick()
        Assert.True(Forms.Form15.Visible)
        Assert.False(main.Visible)
        ' Button1 hid the main screen, so it is shown again before Button2 is tested.
        main.Show()
        main.Button2.PerformClick()
        Assert.True(Forms.Form16.Visible)
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub BackButtonClosesLessonAndHelpScreensAndShowsMainScreen()
        Dim lesson = Forms.Form16
        Dim help = Forms.Form13
        lesson.Show()
        help.Show()
        lesson.Button1.PerformClick()
        ' A screen shown without a dialog is disposed when it closes, so IsDisposed shows that the
        ' back button closed both the lesson and the help screen.
        Assert.True(lesson.IsDisposed)
        Assert.True(help.IsDisposed)
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub InfoButtonsShowAboutDedicationAndHelpAgainAfterClosing()
        Dim lesson = Forms.Form15
        lesson.Show()
        lesson.Button11.PerformClick()
        lesson.Button21.PerformClick()
        lesson.Button22.PerformClick()
        Assert.True(Forms.Form11.Visible)
        Assert.True(Forms.Form12.Visible)
        Assert.True(Forms.Form13.Visible)
        ' Closing disposes the About screen; the next Forms.Form11 access returns a new instance,
        ' which the second click must show.
        Forms.Form11.Close()
        lesson.Button11.PerformClick()
        Assert.True(Forms.Form11.Visible)
    End Sub
End Class
