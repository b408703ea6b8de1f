<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.addressbar = New System.Windows.Forms.ComboBox()
        Me.go_btn = New System.Windows.Forms.Button()
        Me.search_txtbox = New System.Windows.Forms.TextBox()
        Me.search_btn = New System.Windows.Forms.Button()
        Me.settings_btn = New System.Windows.Forms.Button()
        Me.history_btn = New System.Windows.Forms.Button()
        Me.help_btn = New System.Windows.Forms.Button()
        Me.facebook_btn = New System.Windows.Forms.Button()
        Me.twitter_btn = New System.Windows.Forms.Button()
        Me.instagram_btn = New System.Windows.Forms.Button()
        Me.gplus_btn = New System.Windows.Forms.Button()
        Me.myspace_btn = New System.Windows.Forms.Button()
        Me.flickr_btn = New System.Windows.Forms.Button()
        Me.deviantart_btn = New System.Windows.Forms.Button()
        Me.dailybooth_btn = New System.Windows.Forms.Button()
        Me.spotify_btn = New System.Windows.Forms.Button()
        Me.pinterest_btn = New System.Windows.Forms.Button()
        Me.main_webbrowser = New System.Windows.Forms.WebBrowser()
        Me.history_refresh_timer = New System.Windows.Forms.Timer(Me.components)
        Me.five_mins = New System.Windows.Forms.Timer(Me.components)
        Me.ten_mins = New System.Windows.Forms.Timer(Me.components)
        Me.fifteen_mins = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'addressbar
        '
        Me.addressbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addressbar.FormattingEnabled = True
        Me.addressbar.Location = New System.Drawing.Point(12, 13)
        Me.addressbar.Name = "addressbar"
        Me.addressbar.Size = New System.Drawing.Size(497, 21)
        Me.addressbar.TabIndex = 1
        '
        'go_btn
        '
        Me.go_btn.Location = New System.Drawing.Point(515, 12)
        Me.go_btn.Name = "go_btn"
        Me.go_btn.Size = New System.Drawing.Size(40, 23)
        Me.go_btn.TabIndex = 2
        Me.go_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.go_btn.Text = "Go"
        Me.go_btn.UseVisualStyleBackColor = True
        '
        'search_txtbox
        '
        Me.search_txtbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.search_txtbox.Location = New System.Drawing.Point(561, 13)
        Me.search_txtbox.Name = "search_txtbox"
        Me.search_txtbox.Size = New System.Drawing.Size(150, 20)
        Me.search_txtbox.TabIndex = 3
        '
        'search_btn
        '
        Me.search_btn.Location = New System.Drawing.Point(717, 12)
        Me.search_btn.Name = "search_btn"
        Me.search_btn.Size = New System.Drawing.Size(60, 23)
        Me.search_btn.TabIndex = 4
        Me.search_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.search_btn.Text = "Search"
        Me.search_btn.UseVisualStyleBackColor = True
        '
        'settings_btn
        '
        Me.settings_btn.Location = New System.Drawing.Point(783, 12)
        Me.settings_btn.Name = "settings_btn"
        Me.settings_btn.Size = New System.Drawing.Size(60, 23)
        Me.settings_btn.TabIndex = 5
        Me.settings_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settings_btn.Text = "Settings"
        Me.settings_btn.UseVisualStyleBackColor = True
        '
        'history_btn
        '
        Me.history_btn.Location = New System.Drawing.Point(849, 12)
        Me.history_btn.Name = "history_btn"
        Me.history_btn.Size = New System.Drawing.Size(60, 23)
        Me.history_btn.TabIndex = 6
        Me.history_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.history_btn.Text = "History"
        Me.history_btn.UseVisualStyleBackColor = True
        '
        'help_btn
        '
        Me.help_btn.Location = New System.Drawing.Point(915, 12)
        Me.help_btn.Name = "help_btn"
        Me.help_btn.Size = New System.Drawing.Size(57, 23)
        Me.help_btn.TabIndex = 7
        Me.help_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.help_btn.Text = "Help"
        Me.help_btn.UseVisualStyleBackColor = True
        '
        'facebook_btn
        '
        Me.facebook_btn.Location = New System.Drawing.Point(12, 41)
        Me.facebook_btn.Name = "facebook_btn"
        Me.facebook_btn.Size = New System.Drawing.Size(81, 23)
        Me.facebook_btn.TabIndex = 8
        Me.facebook_btn.Tag = "https://www.facebook.com/"
        Me.facebook_btn.Text = "Facebook"
        Me.facebook_btn.UseVisualStyleBackColor = True
        '
        'twitter_btn
        '
        Me.twitter_btn.Location = New System.Drawing.Point(99, 41)
        Me.twitter_btn.Name = "twitter_btn"
        Me.twitter_btn.Size = New System.Drawing.Size(81, 23)
        Me.twitter_btn.TabIndex = 9
        Me.twitter_btn.Tag = "https://twitter.com/"
        Me.twitter_btn.Text = "Twitter"
        Me.twitter_btn.UseVisualStyleBackColor = True
        '
        'instagram_btn
        '
        Me.instagram_btn.Location = New System.Drawing.Point(186, 41)
        Me.instagram_btn.Name = "instagram_btn"
        Me.instagram_btn.Size = New System.Drawing.Size(81, 23)
        Me.instagram_btn.TabIndex = 10
        Me.instagram_btn.Tag = "https://www.instagram.com/"
        Me.instagram_btn.Text = "Instagram"
        Me.instagram_btn.UseVisualStyleBackColor = True
        '
        'gplus_btn
        '
        Me.gplus_btn.Location = New System.Drawing.Point(273, 41)
        Me.gplus_btn.Name = "gplus_btn"
        Me.gplus_btn.Size = New System.Drawing.Size(81, 23)
        Me.gplus_btn.TabIndex = 11
        Me.gplus_btn.Tag = "https://plus.google.com/"
        Me.gplus_btn.Text = "Google+"
        Me.gplus_btn.UseVisualStyleBackColor = True
        '
        'myspace_btn
        '
        Me.myspace_btn.Location = New System.Drawing.Point(360, 41)
        Me.myspace_btn.Name = "myspace_btn"
        Me.myspace_btn.Size = New System.Drawing.Size(81, 23)
        Me.myspace_btn.TabIndex = 12
        Me.myspace_btn.Tag = "https://myspace.com/"
        Me.myspace_btn.Text = "Myspace"
        Me.myspace_btn.UseVisualStyleBackColor = True
        '
        'flickr_btn
        '
        Me.flickr_btn.Location = New System.Drawing.Point(447, 41)
        Me.flickr_btn.Name = "flickr_btn"
        Me.flickr_btn.Size = New System.Drawing.Size(81, 23)
        Me.flickr_btn.TabIndex = 13
        Me.flickr_btn.Tag = "https://www.flickr.com/"
        Me.flickr_btn.Text = "Flickr"
        Me.flickr_btn.UseVisualStyleBackColor = True
        '
        'deviantart_btn
        '
        Me.deviantart_btn.Location = New System.Drawing.Point(534, 41)
        Me.deviantart_btn.Name = "deviantart_btn"
        Me.deviantart_btn.Size = New System.Drawing.Size(81, 23)
        Me.deviantart_btn.TabIndex = 14
        Me.deviantart_btn.Tag = "https://www.deviantart.com/"
        Me.deviantart_btn.Text = "DeviantArt"
        Me.deviantart_btn.UseVisualStyleBackColor = True
        '
        'dailybooth_btn
        '
        Me.dailybooth_btn.Location = New System.Drawing.Point(621, 41)
        Me.dailybooth_btn.Name = "dailybooth_btn"
        Me.dailybooth_btn.Size = New System.Drawing.Size(81, 23)
        Me.dailybooth_btn.TabIndex = 15
        Me.dailybooth_btn.Tag = "http://dailybooth.com/"
        Me.dailybooth_btn.Text = "DailyBooth"
        Me.dailybooth_btn.UseVisualStyleBackColor = True
        '
        'spotify_btn
        '
        Me.spotify_btn.Location = New System.Drawing.Point(708, 41)
        Me.spotify_btn.Name = "spotify_btn"
        Me.spotify_btn.Size = New System.Drawing.Size(81, 23)
        Me.spotify_btn.TabIndex = 16
        Me.spotify_btn.Tag = "https://www.spotify.com/"
        Me.spotify_btn.Text = "Spotify"
        Me.spotify_btn.UseVisualStyleBackColor = True
        '
        'pinterest_btn
        '
        Me.pinterest_btn.Location = New System.Drawing.Point(795, 41)
        Me.pinterest_btn.Name = "pinterest_btn"
        Me.pinterest_btn.Size = New System.Drawing.Size(81, 23)
        Me.pinterest_btn.TabIndex = 17
        Me.pinterest_btn.Tag = "https://www.pinterest.com/"
        Me.pinterest_btn.Text = "Pinterest"
        Me.pinterest_btn.UseVisualStyleBackColor = True
        '
        'main_webbrowser
        '
        Me.main_webbrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.main_webbrowser.Location = New System.Drawing.Point(0, 70)
        Me.main_webbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.main_webbrowser.Name = "main_webbrowser"
        Me.main_webbrowser.Size = New System.Drawing.Size(984, 491)
        Me.main_webbrowser.TabIndex = 18
        '
        'history_refresh_timer
        '
        Me.history_refresh_timer.Interval = 100
        '
        'five_mins
        '
        Me.five_mins.Interval = 300000
        '
        'ten_mins
        '
        Me.ten_mins.Interval = 600000
        '
        'fifteen_mins
        '
        Me.fifteen_mins.Interval = 900000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.main_webbrowser)
        Me.Controls.Add(Me.pinterest_btn)
        Me.Controls.Add(Me.spotify_btn)
        Me.Controls.Add(Me.dailybooth_btn)
        Me.Controls.Add(Me.deviantart_btn)
        Me.Controls.Add(Me.flickr_btn)
        Me.Controls.Add(Me.myspace_btn)
        Me.Controls.Add(Me.gplus_btn)
        Me.Controls.Add(Me.instagram_btn)
        Me.Controls.Add(Me.twitter_btn)
        Me.Controls.Add(Me.facebook_btn)
        Me.Controls.Add(Me.help_btn)
        Me.Controls.Add(Me.history_btn)
        Me.Controls.Add(Me.settings_btn)
        Me.Controls.Add(Me.search_btn)
        Me.Controls.Add(Me.search_txtbox)
        Me.Controls.Add(Me.go_btn)
        Me.Controls.Add(Me.addressbar)
        Me.Name = "Form1"
        Me.Text = "SelriLia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents addressbar As System.Windows.Forms.ComboBox
    Friend WithEvents go_btn As System.Windows.Forms.Button
    Friend WithEvents search_txtbox As System.Windows.Forms.TextBox
    Friend WithEvents search_btn As System.Windows.Forms.Button
    Friend WithEvents settings_btn As System.Windows.Forms.Button
    Friend WithEvents history_btn As System.Windows.Forms.Button
    Friend WithEvents help_btn As System.Windows.Forms.Button
    Friend WithEvents facebook_btn As System.Windows.Forms.Button
    Friend WithEvents twitter_btn As System.Windows.Forms.Button
    Friend WithEvents instagram_btn As System.Windows.Forms.Button
    Friend WithEvents gplus_btn As System.Windows.Forms.Button
    Friend WithEvents myspace_btn As System.Windows.Forms.Button
    Friend WithEvents flickr_btn As System.Windows.Forms.Button
    Friend WithEvents deviantart_btn As System.Windows.Forms.Button
    Friend WithEvents dailybooth_btn As System.Windows.Forms.Button
    Friend WithEvents spotify_btn As System.Windows.Forms.Button
    Friend WithEvents pinterest_btn As System.Windows.Forms.Button
    Friend WithEvents main_webbrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents history_refresh_timer As System.Windows.Forms.Timer
    Friend WithEvents five_mins As System.Windows.Forms.Timer
    Friend WithEvents ten_mins As System.Windows.Forms.Timer
    Friend WithEvents fifteen_mins As System.Windows.Forms.Timer
End Class
