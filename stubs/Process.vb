' Stand-in for System.Diagnostics.Process.Start(url), which fails under Mono: it does not hand a URL
' to the desktop. A URL goes to Debian's xdg-open, which opens it with the command in $BROWSER;
' everything else is passed on to System.Diagnostics.Process.
Friend Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If fileName.Contains("://") Then Return System.Diagnostics.Process.Start("xdg-open", fileName)
        Return System.Diagnostics.Process.Start(fileName)
    End Function

    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(fileName, arguments)
    End Function
End Class
