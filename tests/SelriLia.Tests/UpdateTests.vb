''' <summary>
''' Checks the start-up notice against a version file the test writes, and the remind-me timers that
''' show the notice again.
''' </summary>
Public Class UpdateTests

    Public Sub New()
        Forget()
    End Sub

    Private Shared Function NoticeShown() As Boolean
        Return Application.OpenForms.OfType(Of updatenotifier)().Any()
    End Function

    <Fact>
    Public Sub A_newer_version_shows_the_notice_at_start()
        IO.File.WriteAllText(UpdateFile, "99.0")
        Restart()
        Assert.True(NoticeShown())
    End Sub

    <Fact>
    Public Sub The_same_version_or_an_unreadable_address_starts_without_a_notice()
        ' The running version itself is not newer, so no notice.
        IO.File.WriteAllText(UpdateFile, GetType(Form1).Assembly.GetName().Version.ToString())
        Restart()
        Assert.False(NoticeShown())
        ' Without the file the check fails quietly and the home page still opens.
        IO.File.Delete(UpdateFile)
        Assert.Equal("http://start.example/", Restart().addressbar.Text)
        Assert.False(NoticeShown())
    End Sub

    <Fact>
    Public Sub Remind_me_in_10_minutes_shows_the_notice_again_when_its_timer_fires()
        Dim main As Form1 = Restart()
        Dim notice As updatenotifier = Open(Of updatenotifier)()
        notice.TimerCombo.SelectedItem = "5 minutes"
        notice.TimerCombo.SelectedItem = "10 minutes"
        notice.closebtn.PerformClick()
        Assert.False(main.five_mins.Enabled)
        Assert.True(main.ten_mins.Enabled)
        Assert.Equal(10 * 60 * 1000, main.ten_mins.Interval)
        ' A one-millisecond interval lets the timer fire now; its tick stops it and shows the
        ' notice.
        main.ten_mins.Interval = 1
        WaitUntil(Function() Not main.ten_mins.Enabled)
        Assert.False(main.ten_mins.Enabled)
        Assert.True(NoticeShown())
    End Sub
End Class
