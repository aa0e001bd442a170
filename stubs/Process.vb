' Stand-in for Process.Start(url) under Mono 6.8, which finds xdg-open on PATH and then stops on
' its failed first try at the URL as a program, without running it. Compiled only where the OS is
' not Windows; it hands the page to xdg-open, which Mono does start.
Friend Class Process

    Public Shared Function Start(fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", fileName)
    End Function

End Class
