' Stand-in for the one member of System.Diagnostics.Process that frmSTART calls.
' Mono 6.8's Process.Start(url) never reaches xdg-open and throws Win32Exception, so on Unix
' the name is handed to xdg-open; elsewhere the framework's own Process.Start opens it.
Public Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
        End If
        Return System.Diagnostics.Process.Start(fileName)
    End Function
End Class
