''' <summary>
''' Lists the history stored in application settings; a click copies the selected entry into the
''' text box, and the menu opens it in the main form's browser or clears and saves the history.
''' </summary>
Public Class history

    Private Sub history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        historylist.DataSource = My.Settings.history
    End Sub

    Private Sub historylist_MouseClick(sender As Object, e As EventArgs) Handles historylist.MouseClick
        TextBox1.Text = historylist.SelectedItem
    End Sub
    Private Sub OpenHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenHistoryToolStripMenuItem.Click
        Form1.main_webbrowser.Navigate(historylist.SelectedItem)
    End Sub

    Private Sub DeleteHistoryToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DeleteHistoryToolStripMenuItem1.Click
        My.Settings.history.Clear()
        My.Settings.Save()
        ' Starts the main form's timer, which keeps running after this window closes.
        Form1.history_refresh_timer.Start()
        Me.Close()
    End Sub

    Private Sub Close_Button_Click(sender As Object, e As EventArgs) Handles Close_Button.Click
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
