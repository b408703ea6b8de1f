' Stand-in for Windows' RunDll32.exe, which the Settings dialog calls to clear Internet Explorer's
' browsing data. It clears nothing: it appends the arguments that it was given, one call a line, to
' RunDll32.log in the system temp folder, and exits.
Module RunDll32

    Sub Main(args As String())
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "RunDll32.log"), String.Join(" ", args) & vbLf)
    End Sub
End Module
