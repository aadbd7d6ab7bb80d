' Stand-in for System.Diagnostics.Process, with the one member the program calls: Start(url), for its web links and
' help videos. Mono 6.8's Process.Start of a URL finds xdg-open on PATH but never runs it (it throws Win32Exception
' "Cannot find the specified file"); here the URL goes to xdg-open, the desktop's default handler, through Shell.
Namespace Global.System.Diagnostics

    Public Class Process

        Public Shared Function Start(ByVal fileName As String) As Process
            Shell("xdg-open " & fileName)
            Return Nothing
        End Function

    End Class

End Namespace
