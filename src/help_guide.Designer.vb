<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class help_guide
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(help_guide))
        Me.close_btn = New System.Windows.Forms.Button()
        Me.helpvideo = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.about_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'close_btn
        '
        Me.close_btn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.close_btn.Location = New System.Drawing.Point(480, 426)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(67, 23)
        Me.close_btn.TabIndex = 0
        Me.close_btn.Text = "Close"
        '
        'helpvideo
        '
        Me.helpvideo.Location = New System.Drawing.Point(13, 53)
        Me.helpvideo.MinimumSize = New System.Drawing.Size(20, 20)
        Me.helpvideo.Name = "helpvideo"
        Me.helpvideo.ScrollBarsEnabled = False
        Me.helpvideo.Size = New System.Drawing.Size(534, 342)
        Me.helpvideo.TabIndex = 8
        Me.helpvideo.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Welcome to SelriLia's Help Guide."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 408)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(304, 13)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to go to the new Guides about SelriLia."
        '
        'about_btn
        '
        Me.about_btn.Location = New System.Drawing.Point(399, 426)
        Me.about_btn.Name = "about_btn"
        Me.about_btn.Size = New System.Drawing.Size(75, 23)
        Me.about_btn.TabIndex = 11
        Me.about_btn.Text = "About"
        Me.about_btn.UseVisualStyleBackColor = True
        '
        'help_guide
        '
        Me.AcceptButton = Me.close_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(559, 461)
        Me.Controls.Add(Me.about_btn)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.helpvideo)
        Me.Controls.Add(Me.close_btn)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "help_guide"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SelriLia's Help Guide"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents close_btn As System.Windows.Forms.Button
    Friend WithEvents helpvideo As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents about_btn As System.Windows.Forms.Button
End Class
