<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.fenvivel_logo = New System.Windows.Forms.PictureBox()
        Me.clearbrowsinghistory_btn = New System.Windows.Forms.Button()
        Me.usedefault_btn = New System.Windows.Forms.Button()
        Me.usecurrent_btn = New System.Windows.Forms.Button()
        Me.setashomepage_btn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.homepage_txtbox = New System.Windows.Forms.TextBox()
        Me.search_listbox = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.socialbtns_invisible = New System.Windows.Forms.RadioButton()
        Me.socialbtns_visible = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.clr_history = New System.Windows.Forms.Button()
        Me.clr_all = New System.Windows.Forms.Button()
        Me.clr_cookies = New System.Windows.Forms.Button()
        Me.clr_tempfiles = New System.Windows.Forms.Button()
        Me.clr_passwords = New System.Windows.Forms.Button()
        Me.clr_formdata = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.fenvivel_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OK_Button.Location = New System.Drawing.Point(0, 467)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(769, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'fenvivel_logo
        '
        Me.fenvivel_logo.BackColor = System.Drawing.Color.Transparent
        Me.fenvivel_logo.BackgroundImage = My.Resources.Resources.fenvivel_9_logo
        Me.fenvivel_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.fenvivel_logo.Location = New System.Drawing.Point(0, 0)
        Me.fenvivel_logo.Name = "fenvivel_logo"
        Me.fenvivel_logo.Size = New System.Drawing.Size(146, 76)
        Me.fenvivel_logo.TabIndex = 19
        Me.fenvivel_logo.TabStop = False
        '
        'clearbrowsinghistory_btn
        '
        Me.clearbrowsinghistory_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearbrowsinghistory_btn.Location = New System.Drawing.Point(131, 357)
        Me.clearbrowsinghistory_btn.Name = "clearbrowsinghistory_btn"
        Me.clearbrowsinghistory_btn.Size = New System.Drawing.Size(159, 24)
        Me.clearbrowsinghistory_btn.TabIndex = 26
        Me.clearbrowsinghistory_btn.Text = "Clear Browsing History"
        Me.clearbrowsinghistory_btn.UseVisualStyleBackColor = True
        '
        'usedefault_btn
        '
        Me.usedefault_btn.Location = New System.Drawing.Point(131, 208)
        Me.usedefault_btn.Name = "usedefault_btn"
        Me.usedefault_btn.Size = New System.Drawing.Size(159, 23)
        Me.usedefault_btn.TabIndex = 25
        Me.usedefault_btn.Text = "Use Default"
        Me.usedefault_btn.UseVisualStyleBackColor = True
        '
        'usecurrent_btn
        '
        Me.usecurrent_btn.Location = New System.Drawing.Point(131, 237)
        Me.usecurrent_btn.Name = "usecurrent_btn"
        Me.usecurrent_btn.Size = New System.Drawing.Size(159, 23)
        Me.usecurrent_btn.TabIndex = 24
        Me.usecurrent_btn.Text = "Use Current"
        Me.usecurrent_btn.UseVisualStyleBackColor = True
        '
        'setashomepage_btn
        '
        Me.setashomepage_btn.Location = New System.Drawing.Point(131, 179)
        Me.setashomepage_btn.Name = "setashomepage_btn"
        Me.setashomepage_btn.Size = New System.Drawing.Size(159, 23)
        Me.setashomepage_btn.TabIndex = 23
        Me.setashomepage_btn.Text = "Set as Home Page"
        Me.setashomepage_btn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Set up your Home Page:"
        '
        'homepage_txtbox
        '
        Me.homepage_txtbox.Location = New System.Drawing.Point(85, 153)
        Me.homepage_txtbox.Name = "homepage_txtbox"
        Me.homepage_txtbox.Size = New System.Drawing.Size(248, 20)
        Me.homepage_txtbox.TabIndex = 31
        '
        'search_listbox
        '
        Me.search_listbox.FormattingEnabled = True
        Me.search_listbox.Items.AddRange(New Object() {"Bing", "Google", "Yahoo!"})
        Me.search_listbox.Location = New System.Drawing.Point(488, 228)
        Me.search_listbox.Name = "search_listbox"
        Me.search_listbox.Size = New System.Drawing.Size(219, 43)
        Me.search_listbox.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(390, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Search Preferences:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(390, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "The Social Buttons Preferences:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.socialbtns_invisible)
        Me.GroupBox2.Controls.Add(Me.socialbtns_visible)
        Me.GroupBox2.Location = New System.Drawing.Point(447, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 35)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        '
        'socialbtns_invisible
        '
        Me.socialbtns_invisible.AutoSize = True
        Me.socialbtns_invisible.Location = New System.Drawing.Point(177, 12)
        Me.socialbtns_invisible.Name = "socialbtns_invisible"
        Me.socialbtns_invisible.Size = New System.Drawing.Size(99, 17)
        Me.socialbtns_invisible.TabIndex = 16
        Me.socialbtns_invisible.Text = "Always Invisible"
        Me.socialbtns_invisible.UseVisualStyleBackColor = True
        '
        'socialbtns_visible
        '
        Me.socialbtns_visible.AutoSize = True
        Me.socialbtns_visible.Location = New System.Drawing.Point(13, 12)
        Me.socialbtns_visible.Name = "socialbtns_visible"
        Me.socialbtns_visible.Size = New System.Drawing.Size(134, 17)
        Me.socialbtns_visible.TabIndex = 15
        Me.socialbtns_visible.Text = "Always Visible (Default)"
        Me.socialbtns_visible.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(390, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 16)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Fenvivel's Addons:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 16)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "General:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(390, 277)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 16)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "SendThat!:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(442, 306)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(305, 30)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "SendThat! is now a seperate app, called SocialLand." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It can be downloaded by clicking to" & _
            " the following link:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'clr_history
        '
        Me.clr_history.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_history.Location = New System.Drawing.Point(59, 396)
        Me.clr_history.Name = "clr_history"
        Me.clr_history.Size = New System.Drawing.Size(96, 24)
        Me.clr_history.TabIndex = 54
        Me.clr_history.Text = "Clear History"
        Me.clr_history.UseVisualStyleBackColor = True
        Me.clr_history.Visible = False
        '
        'clr_all
        '
        Me.clr_all.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_all.Location = New System.Drawing.Point(263, 426)
        Me.clr_all.Name = "clr_all"
        Me.clr_all.Size = New System.Drawing.Size(96, 24)
        Me.clr_all.TabIndex = 55
        Me.clr_all.Text = "Clear All"
        Me.clr_all.UseVisualStyleBackColor = True
        Me.clr_all.Visible = False
        '
        'clr_cookies
        '
        Me.clr_cookies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_cookies.Location = New System.Drawing.Point(161, 396)
        Me.clr_cookies.Name = "clr_cookies"
        Me.clr_cookies.Size = New System.Drawing.Size(96, 24)
        Me.clr_cookies.TabIndex = 56
        Me.clr_cookies.Text = "Clear Cookies"
        Me.clr_cookies.UseVisualStyleBackColor = True
        Me.clr_cookies.Visible = False
        '
        'clr_tempfiles
        '
        Me.clr_tempfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_tempfiles.Location = New System.Drawing.Point(59, 426)
        Me.clr_tempfiles.Name = "clr_tempfiles"
        Me.clr_tempfiles.Size = New System.Drawing.Size(96, 24)
        Me.clr_tempfiles.TabIndex = 57
        Me.clr_tempfiles.Text = "Clear Temp. Files"
        Me.clr_tempfiles.UseVisualStyleBackColor = True
        Me.clr_tempfiles.Visible = False
        '
        'clr_passwords
        '
        Me.clr_passwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_passwords.Location = New System.Drawing.Point(263, 396)
        Me.clr_passwords.Name = "clr_passwords"
        Me.clr_passwords.Size = New System.Drawing.Size(96, 24)
        Me.clr_passwords.TabIndex = 58
        Me.clr_passwords.Text = "Clear Passwords"
        Me.clr_passwords.UseVisualStyleBackColor = True
        Me.clr_passwords.Visible = False
        '
        'clr_formdata
        '
        Me.clr_formdata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clr_formdata.Location = New System.Drawing.Point(161, 426)
        Me.clr_formdata.Name = "clr_formdata"
        Me.clr_formdata.Size = New System.Drawing.Size(96, 24)
        Me.clr_formdata.TabIndex = 59
        Me.clr_formdata.Text = "Clear Form Data"
        Me.clr_formdata.UseVisualStyleBackColor = True
        Me.clr_formdata.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 306)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(226, 39)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Warning!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The following tasks will clear all browsing data," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including dat" & _
            "a from Microsoft Internet Explorer."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 277)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Privacy:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(544, 345)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(111, 13)
        Me.LinkLabel1.TabIndex = 62
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Download SocialLand"
        '
        'Settings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background_without_logo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(769, 490)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.clr_formdata)
        Me.Controls.Add(Me.clr_passwords)
        Me.Controls.Add(Me.clr_tempfiles)
        Me.Controls.Add(Me.clr_cookies)
        Me.Controls.Add(Me.clr_all)
        Me.Controls.Add(Me.clr_history)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.search_listbox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.homepage_txtbox)
        Me.Controls.Add(Me.clearbrowsinghistory_btn)
        Me.Controls.Add(Me.usedefault_btn)
        Me.Controls.Add(Me.usecurrent_btn)
        Me.Controls.Add(Me.setashomepage_btn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.fenvivel_logo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.fenvivel_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents fenvivel_logo As System.Windows.Forms.PictureBox
    Friend WithEvents clearbrowsinghistory_btn As System.Windows.Forms.Button
    Friend WithEvents usedefault_btn As System.Windows.Forms.Button
    Friend WithEvents usecurrent_btn As System.Windows.Forms.Button
    Friend WithEvents setashomepage_btn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents homepage_txtbox As System.Windows.Forms.TextBox
    Friend WithEvents search_listbox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents socialbtns_invisible As System.Windows.Forms.RadioButton
    Friend WithEvents socialbtns_visible As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents clr_history As System.Windows.Forms.Button
    Friend WithEvents clr_all As System.Windows.Forms.Button
    Friend WithEvents clr_cookies As System.Windows.Forms.Button
    Friend WithEvents clr_tempfiles As System.Windows.Forms.Button
    Friend WithEvents clr_passwords As System.Windows.Forms.Button
    Friend WithEvents clr_formdata As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
