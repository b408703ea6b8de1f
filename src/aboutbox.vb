''' <summary>
''' Shows the application's product name and its version, prefixed with "Version", when loaded, and
''' closes on OK.
''' </summary>
Public Class aboutbox

    Private Sub aboutbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProductName_lbl.Text = My.Application.Info.ProductName
        Version_lbl.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
