''' <summary>
''' Drives the main window and its dialogs through clicks and key presses, then checks the address
''' bar, its list and the saved settings. Each test starts with every setting forgotten, so the home
''' page, history and search engine begin at their defaults. Restart rereads what earlier steps
''' saved.
''' </summary>
Public Class MainWindowTests

    Public Sub New()
        Forget()
    End Sub

    <Fact>
    Public Sub Starts_on_the_home_page_with_the_social_buttons_as_saved()
        My.Settings.HomePageURL = "http://home.test/"
        My.Settings.socialnetbtns = False
        My.Settings.Save()
        Dim main As Form1 = Restart()
        Assert.Equal("http://home.test/", main.addressbar.Text)
        ' Browse saves each address as it opens it, so the home page is in the history right after
        ' start.
        Assert.Equal({"http://home.test/"}, My.Settings.history.Cast(Of String)())
        Assert.False(main.pinterest_btn.Visible)
    End Sub

    <Fact>
    Public Sub Go_and_Enter_keep_the_address_across_a_restart()
        Dim main As Form1 = Restart()
        main.addressbar.Text = "http://go.test/"
        main.go_btn.PerformClick()
        main.addressbar.Text = "http://enter.test/"
        ' OnKeyDown is protected, so reflection calls it to raise KeyDown as a real Enter press
        ' would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.addressbar, {New KeyEventArgs(Keys.Enter)})
        main = Restart()
        ' The saved history is loaded first and the home page opened at start is added after it,
        ' so the default home page is both first and last.
        Assert.Equal({"http://start.example/", "http://go.test/", "http://enter.test/", "http://start.example/"}, main.addressbar.Items.Cast(Of String)())
        Assert.Equal("http://start.example/", main.addressbar.Text)
    End Sub

    <Fact>
    Public Sub Search_opens_the_engine_chosen_in_Settings()
        Dim main As Form1 = Restart()
        ' Choosing Bing sets the prefix that the search button puts before the typed words, giving
        ' the Bing search address for cats.
        Open(Of Settings)().search_listbox.SelectedItem = "Bing"
        main.search_txtbox.Text = "cats"
        main.search_btn.PerformClick()
        Assert.Equal("http://www.bing.com/search?q=cats", main.addressbar.Text)
        Assert.Equal("http://www.bing.com/search?q=cats", My.Settings.history(My.Settings.history.Count - 1))
    End Sub

    <Fact>
    Public Sub An_empty_address_opens_and_keeps_nothing()
        ' An empty home page makes Browse open nothing at start.
        My.Settings.HomePageURL = ""
        My.Settings.Save()
        Dim main As Form1 = Restart()
        main.addressbar.Text = ""
        main.go_btn.PerformClick()
        ' With the search box empty, the search button adds nothing either.
        main.search_btn.PerformClick()
        Assert.Empty(My.Settings.history)
        Assert.Empty(main.addressbar.Items)
    End Sub

    <Fact>
    Public Sub Settings_sets_the_home_page_from_the_box_the_default_or_the_current_page()
        Dim main As Form1 = Restart()
        Dim dialog As Settings = Open(Of Settings)()
        dialog.homepage_txtbox.Text = "http://typed.test/"
        dialog.setashomepage_btn.PerformClick()
        Assert.Equal("http://typed.test/", My.Settings.HomePageURL)
        dialog.usedefault_btn.PerformClick()
        Assert.Equal("http://start.example/", My.Settings.HomePageURL)
        Assert.Equal("http://start.example/", dialog.homepage_txtbox.Text)
        main.addressbar.Text = "http://current.test/"
        main.go_btn.PerformClick()
        dialog.usecurrent_btn.PerformClick()
        ' The restarted window opening the current page shows that Use Current saved it as the
        ' home page.
        Assert.Equal("http://current.test/", Restart().addressbar.Text)
    End Sub

    <Fact>
    Public Sub Settings_hides_and_shows_the_social_buttons_across_a_restart()
        Restart()
        Open(Of Settings)().socialbtns_invisible.Checked = True
        ' Hiding takes effect on the open main window at once, not only at the next start.
        Assert.False(My.MyProject.Forms.Form1.facebook_btn.Visible)
        Dim main As Form1 = Restart()
        Assert.False(main.twitter_btn.Visible)
        Open(Of Settings)().socialbtns_visible.Checked = True
        Assert.True(main.twitter_btn.Visible)
        Assert.True(Restart().facebook_btn.Visible)
    End Sub

    <Fact>
    Public Sub History_lists_the_pages_and_clears_them_with_the_main_window_list()
        Dim main As Form1 = Restart()
        main.addressbar.Text = "http://second.test/"
        main.go_btn.PerformClick()
        Dim dialog As history = Open(Of history)()
        Assert.Equal({"http://start.example/", "http://second.test/"}, dialog.historylist.Items.Cast(Of String)())
        dialog.DeleteHistoryToolStripMenuItem1.PerformClick()
        Assert.Empty(Open(Of history)().historylist.Items)
        ' The main window rereads its list when a timer ticks, so the test waits until that timer
        ' has stopped.
        WaitUntil(Function() Not main.history_refresh_timer.Enabled)
        Assert.Empty(main.addressbar.Items)
        My.Settings.Reload()
        Assert.Empty(My.Settings.history)
    End Sub

    <Fact>
    Public Sub Help_About_shows_the_name_and_version()
        Restart()
        Open(Of help_guide)().about_btn.PerformClick()
        Dim about As aboutbox = Application.OpenForms.OfType(Of aboutbox)().Single()
        Assert.Equal("SelriLia", about.ProductName_lbl.Text)
        Assert.Equal("Version 1.0.0.0", about.Version_lbl.Text)
    End Sub
End Class
