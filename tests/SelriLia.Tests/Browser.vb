' The windows of one thread belong together, so every test runs in one collection, one at a time.
<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Starts the main window as the program does, through its default instance, with the settings
''' kept in a fresh folder of their own.
''' </summary>
Friend Module Browser
    Private ReadOnly settingsFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    ''' <summary>The file that the update check reads; it is not there until a test writes it.</summary>
    ReadOnly Property UpdateFile As String = IO.Path.Combine(settingsFolder, "version")

    Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", settingsFolder)
        ' The Settings dialog's clear buttons find the RunDll32 stand-in on PATH.
        Dim stub As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/RunDll32/bin"))
        Environment.SetEnvironmentVariable("PATH", stub & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>Closes every window and forgets every saved setting.</summary>
    Sub Forget()
        CloseAll()
        If IO.Directory.Exists(settingsFolder) Then IO.Directory.Delete(settingsFolder, True)
        My.Settings.Reload()
        My.Settings.UpdateURL = New Uri(UpdateFile).AbsoluteUri
        My.Settings.Save()
    End Sub

    ''' <summary>Closes every window, rereads the saved settings and shows Form1 anew.</summary>
    Function Restart() As Form1
        CloseAll()
        My.Settings.Reload()
        My.MyProject.Forms.Form1.Show()
        Return My.MyProject.Forms.Form1
    End Function

    ''' <summary>Shows a dialog as a window of its own, so that a test can click in it.</summary>
    Function Open(Of T As {Form, New})() As T
        Dim dialog As New T
        dialog.Show()
        Return dialog
    End Function

    ''' <summary>Lets the windows work until the condition holds, for ten seconds at most.</summary>
    Sub WaitUntil(condition As Func(Of Boolean))
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not condition() AndAlso waited.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
    End Sub

    Private Sub CloseAll()
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
    End Sub
End Module
