' Stand-in for the web browser that frmMain opens with Process.Start: it opens nothing and
' appends the address it was started for to browser.log in the current folder.
Module Browser

    Sub Main(ByVal args As String())
        ' args(0) is the launcher's path, .../http:/host, which names the address.
        Dim address As String = IO.Path.GetFileName(IO.Path.GetDirectoryName(args(0))) & "//" & IO.Path.GetFileName(args(0))
        IO.File.AppendAllText("browser.log", address & Environment.NewLine)
    End Sub

End Module
