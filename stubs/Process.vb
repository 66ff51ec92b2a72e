'Stands in, off Windows, for System.Diagnostics.Process in the two calls that Form1 makes. Mono's own
'Process.Start never hands a document or an address to the desktop's program for it (a known Mono defect: its
'shell-execute finds xdg-open and still throws Win32Exception), so this one hands them to xdg-open itself. A
'program with arguments goes to the framework's Process.Start unchanged.
Friend Class Process

    Public Shared Function Start(fileName As String) As Global.System.Diagnostics.Process
        Return Global.System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function

    Public Shared Function Start(fileName As String, arguments As String) As Global.System.Diagnostics.Process
        Return Global.System.Diagnostics.Process.Start(fileName, arguments)
    End Function
End Class
