''' <summary>
''' Lets the user open the update download, pick a reminder interval for Form1's timers, and close
''' the form.
''' </summary>
Public Class updatenotifier
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Loads the download page inside this form's own browser control.
        update_browser.Navigate("https://downloads.example/browser/latest/download")
    End Sub

    Private Sub TimerCombo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TimerCombo.SelectedIndexChanged
        ' All three timers stop first, so at most one runs afterwards; an item that matches no
        ' label leaves all three stopped.
        Form1.five_mins.Stop()
        Form1.ten_mins.Stop()
        Form1.fifteen_mins.Stop()
        If TimerCombo.SelectedItem = "5 minutes" Then
            Form1.five_mins.Start()
        End If
        If TimerCombo.SelectedItem = "10 minutes" Then
            Form1.ten_mins.Start()
        End If
        If TimerCombo.SelectedItem = "15 minutes" Then
            Form1.fifteen_mins.Start()
        End If
    End Sub

    Private Sub closebtn_Click(sender As System.Object, e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
