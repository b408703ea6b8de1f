<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updatenotifier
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
        Me.closebtn = New System.Windows.Forms.Button()
        Me.update_browser = New System.Windows.Forms.WebBrowser()
        Me.TimerCombo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'closebtn
        '
        Me.closebtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.closebtn.Location = New System.Drawing.Point(0, 52)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(419, 23)
        Me.closebtn.TabIndex = 17
        Me.closebtn.Text = "Close"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'update_browser
        '
        Me.update_browser.Location = New System.Drawing.Point(3, 67)
        Me.update_browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.update_browser.Name = "update_browser"
        Me.update_browser.ScriptErrorsSuppressed = True
        Me.update_browser.Size = New System.Drawing.Size(20, 20)
        Me.update_browser.TabIndex = 16
        Me.update_browser.Visible = False
        '
        'TimerCombo
        '
        Me.TimerCombo.FormattingEnabled = True
        Me.TimerCombo.Items.AddRange(New Object() {"5 minutes", "10 minutes", "15 minutes"})
        Me.TimerCombo.Location = New System.Drawing.Point(318, 21)
        Me.TimerCombo.Name = "TimerCombo"
        Me.TimerCombo.Size = New System.Drawing.Size(85, 21)
        Me.TimerCombo.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(315, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Remind me in:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 24)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(170, 18)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to download."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 18)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "An update is available."
        '
        'updatenotifier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 75)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.update_browser)
        Me.Controls.Add(Me.TimerCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "updatenotifier"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Update Available"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents update_browser As System.Windows.Forms.WebBrowser
    Friend WithEvents TimerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
