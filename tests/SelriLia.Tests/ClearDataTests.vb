''' <summary>
''' Checks the Settings dialog's clear buttons by reading, from a log in the temp folder, the
''' arguments each click passed to the RunDll32 program on PATH, and checks what the History dialog
''' lists afterwards. Each test starts with settings forgotten, no log, a restarted main window and
''' an open Settings dialog whose Clear Browsing History button has shown the six buttons.
''' </summary>
Public Class ClearDataTests

    Private ReadOnly log As String = IO.Path.Combine(IO.Path.GetTempPath(), "RunDll32.log")
    Private ReadOnly main As Form1
    Private ReadOnly dialog As Settings

    Public Sub New()
        Forget()
        ' With no log, line counts start at zero, so Clear can find each new call by the count
        ' growing.
        IO.File.Delete(log)
        main = Restart()
        dialog = Open(Of Settings)()
        dialog.clearbrowsinghistory_btn.PerformClick()
    End Sub

    Private Function Calls() As String()
        ' A missing log counts as no calls.
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), {})
    End Function

    ''' <summary>Clicks a clear button and waits for the system tool's call to reach the log.</summary>
    Private Function Clear(button As Button) As String
        Dim before As Integer = Calls().Length
        button.PerformClick()
        ' The call may reach the log after the click returns, so this waits, at most ten seconds,
        ' for one more line.
        WaitUntil(Function() Calls().Length > before)
        Return Calls().Last()
    End Function

    Private Function HistoryListed() As Integer
        Return Open(Of history)().historylist.Items.Count
    End Function

    <Fact>
    Public Sub Clear_Browsing_History_shows_the_six_clear_buttons()
        For Each button As Button In {dialog.clr_history, dialog.clr_tempfiles, dialog.clr_cookies, dialog.clr_formdata, dialog.clr_passwords, dialog.clr_all}
            Assert.True(button.Visible)
        Next
    End Sub

    <Fact>
    Public Sub Clear_History_and_Clear_All_empty_the_History_dialog()
        ' The one entry is the home page that Restart opened.
        Assert.Equal(1, HistoryListed())
        Clear(dialog.clr_history)
        Assert.Equal(0, HistoryListed())
        main.addressbar.Text = "http://again.test/"
        main.go_btn.PerformClick()
        Clear(dialog.clr_all)
        Assert.Equal(0, HistoryListed())
    End Sub

    <Fact>
    Public Sub Clear_Cookies_keeps_the_history()
        Clear(dialog.clr_cookies)
        Assert.Equal(1, HistoryListed())
    End Sub

    <Fact>
    Public Sub Each_clear_button_asks_the_system_tool_for_its_own_data()
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 1", Clear(dialog.clr_history))
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 2", Clear(dialog.clr_cookies))
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 8", Clear(dialog.clr_tempfiles))
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 16", Clear(dialog.clr_formdata))
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 32", Clear(dialog.clr_passwords))
        Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 255", Clear(dialog.clr_all))
    End Sub
End Class
