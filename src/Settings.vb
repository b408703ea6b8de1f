''' <summary>
''' Lets the user edit browser preferences stored in My.Settings and applies some of them directly
''' to the main window, Form1, through its default instance. Most handlers write one setting and
''' call My.Settings.Save at once, so a change persists even if the dialog is closed without OK. The
''' two social-button handlers both write socialnetbtns and show or hide Form1's ten social buttons
''' together, keeping the saved value and the buttons in step. The clear-data handlers start an
''' external RunDll32 command, and two of them also empty the app's own history collection.
''' </summary>
Public Class Settings

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Save persists every pending setting change, including any not already saved by the other
        ' handlers, before the dialog closes.
        My.Settings.Save()
        Me.Close()
    End Sub '__________________________________________________________SAVE SETTINGS and CLOSE

    Private Sub usecurrent_btn_Click(sender As System.Object, e As System.EventArgs) Handles usecurrent_btn.Click
        ' Copies whatever is in Form1's address bar at click time, even text typed but not yet
        ' navigated to; homepage_txtbox is left unchanged.
        My.Settings.HomePageURL = Form1.addressbar.Text
        My.Settings.Save()

    End Sub '_______________________________________________________________SET AS HOME PAGE THE CURRENT

    Private Sub usedefault_btn_Click(sender As System.Object, e As System.EventArgs) Handles usedefault_btn.Click
        ' The same literal goes to the setting and to the text box, so both show the default home
        ' page afterwards.
        My.Settings.HomePageURL = "http://start.example/"
        My.Settings.Save()
        homepage_txtbox.Text = "http://start.example/"
    End Sub '___________________________________________________________________SET AS HOME PAGE THE DEFAULT

    Private Sub setashomepage_btn_Click(sender As System.Object, e As System.EventArgs) Handles setashomepage_btn.Click
        ' The text box contents are stored without any check, so an empty box stores an empty home
        ' page.
        My.Settings.HomePageURL = homepage_txtbox.Text
        My.Settings.Save()
    End Sub '____________________________________________________________________SET AS HOME PAGE AS THE TEXTBOX TEXT

    Private Sub socialbtns_visible_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles socialbtns_visible.CheckedChanged
        ' socialnetbtns follows this check box, and the ten buttons on Form1 are shown or hidden
        ' in the same step, so what is visible matches what is saved.
        If socialbtns_visible.Checked = True Then
            My.Settings.socialnetbtns = True
            'BUTTONS SHOWN
            Form1.facebook_btn.Show()
            Form1.twitter_btn.Show()
            Form1.instagram_btn.Show()
            Form1.gplus_btn.Show()
            Form1.myspace_btn.Show()
            Form1.flickr_btn.Show()
            Form1.deviantart_btn.Show()
            Form1.dailybooth_btn.Show()
            Form1.spotify_btn.Show()
            Form1.pinterest_btn.Show()
        Else
            My.Settings.socialnetbtns = False
            Form1.facebook_btn.Hide()
            Form1.twitter_btn.Hide()
            Form1.instagram_btn.Hide()
            Form1.gplus_btn.Hide()
            Form1.myspace_btn.Hide()
            Form1.flickr_btn.Hide()
            Form1.deviantart_btn.Hide()
            Form1.dailybooth_btn.Hide()
            Form1.spotify_btn.Hide()
            Form1.pinterest_btn.Hide()
        End If
        My.Settings.Save()
    End Sub '_________________________________________________SOCIAL NETWORKING BUTTONS AS VISIBLE OR INVISIBLE

    Private Sub socialbtns_invisible_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles socialbtns_invisible.CheckedChanged
        ' Mirror of the handler above with the meaning inverted: checked here means hidden, so
        ' socialnetbtns is set to False and the same ten buttons are hidden.
        If socialbtns_invisible.Checked = True Then
            My.Settings.socialnetbtns = False
            Form1.facebook_btn.Hide()
            Form1.twitter_btn.Hide()
            Form1.instagram_btn.Hide()
            Form1.gplus_btn.Hide()
            Form1.myspace_btn.Hide()
            Form1.flickr_btn.Hide()
            Form1.deviantart_btn.Hide()
            Form1.dailybooth_btn.Hide()
            Form1.spotify_btn.Hide()
            Form1.pinterest_btn.Hide()
        Else
            My.Settings.socialnetbtns = True
            Form1.facebook_btn.Show()
            Form1.twitter_btn.Show()
            Form1.instagram_btn.Show()
            Form1.gplus_btn.Show()
            Form1.myspace_btn.Show()
            Form1.flickr_btn.Show()
            Form1.deviantart_btn.Show()
            Form1.dailybooth_btn.Show()
            Form1.spotify_btn.Show()
            Form1.pinterest_btn.Show()
        End If
        My.Settings.Save()
    End Sub

    Private Sub clearbrowsinghistory_btn_Click(sender As System.Object, e As System.EventArgs) Handles clearbrowsinghistory_btn.Click
        ' Only reveals the six clear-option buttons; nothing is deleted until one of them is
        ' clicked, and no handler here hides them again.
        clr_history.Show()
        clr_tempfiles.Show()
        clr_cookies.Show()
        clr_formdata.Show()
        clr_passwords.Show()
        clr_all.Show()
    End Sub '_______________________________________________________SHOW THE CLEAR BROWSING OPTIONS

    Private Sub clr_all_Click(sender As System.Object, e As System.EventArgs) Handles clr_all.Click
        ' Shell starts RunDll32 and returns without waiting because Wait is False, so the app's
        ' history list below is emptied whether or not the external command finishes or succeeds.
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 255", AppWinStyle.MinimizedFocus, False, -1)
        My.Settings.history.Clear()
        My.Settings.Save()
    End Sub

    Private Sub clr_passwords_Click(sender As System.Object, e As System.EventArgs) Handles clr_passwords.Click
        ' Each single-option handler runs the same command with a different number and changes no
        ' app setting.
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 32", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub clr_cookies_Click(sender As System.Object, e As System.EventArgs) Handles clr_cookies.Click
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 2", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub clr_formdata_Click(sender As System.Object, e As System.EventArgs) Handles clr_formdata.Click
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 16", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub clr_tempfiles_Click(sender As System.Object, e As System.EventArgs) Handles clr_tempfiles.Click
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 8", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub clr_history_Click(sender As System.Object, e As System.EventArgs) Handles clr_history.Click
        ' Like clr_all, this handler also clears My.Settings.history and saves it, so the app's
        ' own list is emptied at once.
        Shell("RunDll32.exe InetCpl.cpl,ClearMyTracksByProcess 1", AppWinStyle.MinimizedFocus, False, -1)
        My.Settings.history.Clear()
        My.Settings.Save()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the page in Form1's main browser while this Settings window stays open.
        Form1.main_webbrowser.Navigate("http://apps.example/SocialLand")
    End Sub '________________________________________________“Download SocialLand” Button
    Private Sub search_listbox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles search_listbox.SelectedIndexChanged
        ' SelectedItem is compared as text; a selection that matches none of the three names
        ' leaves searchengine unchanged and nothing is saved. Each stored URL ends at its query
        ' parameter's "=", so search text can follow it directly.
        If search_listbox.SelectedItem = "Google" Then
            My.Settings.searchengine = "https://www.google.com/#hl=en&tbo=d&output=search&sclient=psy-ab&q="
            My.Settings.Save()
        End If
        If search_listbox.SelectedItem = "Bing" Then
            My.Settings.searchengine = "http://www.bing.com/search?q="
            My.Settings.Save()
        End If
        If search_listbox.SelectedItem = "Yahoo!" Then
            My.Settings.searchengine = "http://search.yahoo.com/search;_ylt=A0oG7tw306xQUAUAo4hXNyoA?p="
            My.Settings.Save()
        End If
    End Sub '___________________________________________________________________DEFAULT SEARCH ENGINED (SELECTION)
End Class
