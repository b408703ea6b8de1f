''' <summary>
''' Help window that plays a video in its embedded browser on load, sends the main form's browser to
''' a guides page from its link, and opens the about box or closes.
''' </summary>
Public Class help_guide

    Private Sub close_btn_Click(sender As Object, e As EventArgs) Handles close_btn.Click
        Me.Close()
    End Sub

    Private Sub help_guide_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        helpvideo.Navigate("http://player.vimeo.com/video/39576096")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form1.main_webbrowser.Navigate("http://helpsite.example/support/guides/")
    End Sub

    Private Sub about_btn_Click(sender As Object, e As EventArgs) Handles about_btn.Click
        aboutbox.Show()
    End Sub
End Class
