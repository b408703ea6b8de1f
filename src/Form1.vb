Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each social_btn As Button In {facebook_btn, twitter_btn, instagram_btn, gplus_btn, myspace_btn, flickr_btn, deviantart_btn, dailybooth_btn, spotify_btn, pinterest_btn}
            social_btn.Visible = My.Settings.socialnetbtns
        Next
        LoadHistory()
        Browse(My.Settings.HomePageURL)
        CheckForUpdate()
    End Sub '_____________________________________________________SOCIAL BUTTONS AS SAVED, HISTORY LIST, HOME PAGE, UPDATE

    ''' <summary>
    ''' The update address holds the newest version number as text. When it names a newer version
    ''' than this one, the update notice is shown; when it can't be read, the program starts as usual.
    ''' </summary>
    Private Sub CheckForUpdate()
        Try
            Dim newest As Version = Nothing
            If Version.TryParse(New Net.WebClient().DownloadString(My.Settings.UpdateURL), newest) AndAlso newest > My.Application.Info.Version Then
                updatenotifier.Show(Me)
            End If
        Catch ex As Net.WebException
        End Try
    End Sub

    Private Sub remind_Tick(sender As Object, e As EventArgs) Handles five_mins.Tick, ten_mins.Tick, fifteen_mins.Tick
        sender.Stop()
        updatenotifier.Show(Me)
    End Sub '_____________________________________________________REMIND ME IN 5, 10 OR 15 MINUTES

    ''' <summary>
    ''' Every page the main window opens passes here, so it is kept in the saved history and in the
    ''' address bar's list without waiting for the browser's events. An empty address opens nothing.
    ''' </summary>
    Friend Sub Browse(address As String)
        If address = "" Then Return
        main_webbrowser.Navigate(address)
        My.Settings.history.Add(address)
        My.Settings.Save()
        addressbar.Items.Add(address)
        addressbar.Text = address
    End Sub

    Private Sub LoadHistory()
        addressbar.Items.Clear()
        For Each address As String In My.Settings.history
            addressbar.Items.Add(address)
        Next
    End Sub

    Private Sub history_refresh_timer_Tick(sender As Object, e As EventArgs) Handles history_refresh_timer.Tick
        history_refresh_timer.Stop()
        LoadHistory()
    End Sub '_____________________________________________________REREAD THE HISTORY AFTER IT WAS CLEARED

    Private Sub go_btn_Click(sender As Object, e As EventArgs) Handles go_btn.Click
        Browse(addressbar.Text)
    End Sub

    Private Sub addressbar_KeyDown(sender As Object, e As KeyEventArgs) Handles addressbar.KeyDown
        If e.KeyCode = Keys.Enter Then
            Browse(addressbar.Text)
        End If
    End Sub '_____________________________________________________GO (BUTTON OR ENTER)

    Private Sub search_btn_Click(sender As Object, e As EventArgs) Handles search_btn.Click
        If search_txtbox.Text <> "" Then
            Browse(My.Settings.searchengine & search_txtbox.Text)
        End If
    End Sub '_____________________________________________________SEARCH WITH THE CHOSEN ENGINE

    Private Sub social_btn_Click(sender As Object, e As EventArgs) Handles facebook_btn.Click, twitter_btn.Click, instagram_btn.Click, gplus_btn.Click, myspace_btn.Click, flickr_btn.Click, deviantart_btn.Click, dailybooth_btn.Click, spotify_btn.Click, pinterest_btn.Click
        ' Each button's Tag holds its network's address.
        Browse(sender.Tag)
    End Sub

    Private Sub settings_btn_Click(sender As Object, e As EventArgs) Handles settings_btn.Click
        Using dialog As New Settings
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub history_btn_Click(sender As Object, e As EventArgs) Handles history_btn.Click
        Using dialog As New history
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub help_btn_Click(sender As Object, e As EventArgs) Handles help_btn.Click
        Using dialog As New help_guide
            dialog.ShowDialog(Me)
        End Using
    End Sub '_____________________________________________________OPEN THE DIALOGS
End Class
