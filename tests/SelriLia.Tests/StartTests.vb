''' <summary>
''' Runs the application's own startup, checks that its first window is Form1, then opens each
''' dialog.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_makes_Form1_the_main_window_and_the_dialogs_open()
        Forget()
        Dim app As New My.MyApplication()
        Dim main As Form = Nothing
        Dim closeMain As EventHandler = Sub()
                                            If main Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                                main = Application.OpenForms(0)
                                                main.Close()
                                            End If
                                        End Sub
        ' The Idle handler closes the first open window once, which lets Run return.
        AddHandler Application.Idle, closeMain
        app.Run(New String() {})
        RemoveHandler Application.Idle, closeMain
        Assert.IsType(Of Form1)(main)
        Open(Of Settings)()
        Open(Of history)()
        Open(Of help_guide)()
    End Sub
End Class
