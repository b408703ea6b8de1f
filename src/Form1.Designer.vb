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
        Me.addressbar.Size = New System.Drawing.Size(960, 21)
        Me.addressbar.TabIndex = 1
        '
        'facebook_btn
        '
        Me.facebook_btn.Location = New System.Drawing.Point(12, 41)
        Me.facebook_btn.Name = "facebook_btn"
        Me.facebook_btn.Size = New System.Drawing.Size(81, 23)
        Me.facebook_btn.TabIndex = 2
        Me.facebook_btn.Text = "Facebook"
        Me.facebook_btn.UseVisualStyleBackColor = True
        '
        'twitter_btn
        '
        Me.twitter_btn.Location = New System.Drawing.Point(99, 41)
        Me.twitter_btn.Name = "twitter_btn"
        Me.twitter_btn.Size = New System.Drawing.Size(81, 23)
        Me.twitter_btn.TabIndex = 3
        Me.twitter_btn.Text = "Twitter"
        Me.twitter_btn.UseVisualStyleBackColor = True
        '
        'instagram_btn
        '
        Me.instagram_btn.Location = New System.Drawing.Point(186, 41)
        Me.instagram_btn.Name = "instagram_btn"
        Me.instagram_btn.Size = New System.Drawing.Size(81, 23)
        Me.instagram_btn.TabIndex = 4
        Me.instagram_btn.Text = "Instagram"
        Me.instagram_btn.UseVisualStyleBackColor = True
        '
        'gplus_btn
        '
        Me.gplus_btn.Location = New System.Drawing.Point(273, 41)
        Me.gplus_btn.Name = "gplus_btn"
        Me.gplus_btn.Size = New System.Drawing.Size(81, 23)
        Me.gplus_btn.TabIndex = 5
        Me.gplus_btn.Text = "Google+"
        Me.gplus_btn.UseVisualStyleBackColor = True
        '
        'myspace_btn
        '
        Me.myspace_btn.Location = New System.Drawing.Point(360, 41)
        Me.myspace_btn.Name = "myspace_btn"
        Me.myspace_btn.Size = New System.Drawing.Size(81, 23)
        Me.myspace_btn.TabIndex = 6
        Me.myspace_btn.Text = "Myspace"
        Me.myspace_btn.UseVisualStyleBackColor = True
        '
        'flickr_btn
        '
        Me.flickr_btn.Location = New System.Drawing.Point(447, 41)
        Me.flickr_btn.Name = "flickr_btn"
        Me.flickr_btn.Size = New System.Drawing.Size(81, 23)
        Me.flickr_btn.TabIndex = 7
        Me.flickr_btn.Text = "Flickr"
        Me.flickr_btn.UseVisualStyleBackColor = True
        '
        'deviantart_btn
        '
        Me.deviantart_btn.Location = New System.Drawing.Point(534, 41)
        Me.deviantart_btn.Name = "deviantart_btn"
        Me.deviantart_btn.Size = New System.Drawing.Size(81, 23)
        Me.deviantart_btn.TabIndex = 8
        Me.deviantart_btn.Text = "DeviantArt"
        Me.deviantart_btn.UseVisualStyleBackColor = True
        '
        'dailybooth_btn
        '
        Me.dailybooth_btn.Location = New System.Drawing.Point(621, 41)
        Me.dailybooth_btn.Name = "dailybooth_btn"
        Me.dailybooth_btn.Size = New System.Drawing.Size(81, 23)
        Me.dailybooth_btn.TabIndex = 9
        Me.dailybooth_btn.Text = "DailyBooth"
        Me.dailybooth_btn.UseVisualStyleBackColor = True
        '
        'spotify_btn
        '
        Me.spotify_btn.Location = New System.Drawing.Point(708, 41)
        Me.spotify_btn.Name = "spotify_btn"
        Me.spotify_btn.Size = New System.Drawing.Size(81, 23)
        Me.spotify_btn.TabIndex = 10
        Me.spotify_btn.Text = "Spotify"
        Me.spotify_btn.UseVisualStyleBackColor = True
        '
        'pinterest_btn
        '
        Me.pinterest_btn.Location = New System.Drawing.Point(795, 41)
        Me.pinterest_btn.Name = "pinterest_btn"
        Me.pinterest_btn.Size = New System.Drawing.Size(81, 23)
        Me.pinterest_btn.TabIndex = 11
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
        Me.main_webbrowser.TabIndex = 12
        '
        'history_refresh_timer
        '
        Me.history_refresh_timer.Interval = 100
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
        Me.Controls.Add(Me.addressbar)
        Me.Name = "Form1"
        Me.Text = "SelriLia"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents addressbar As System.Windows.Forms.ComboBox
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
