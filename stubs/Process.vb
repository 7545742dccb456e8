' Stand-in for System.Diagnostics.Process.Start(String), the one member the donate link calls.
' Mono 6.8 on this machine, given a URL to shell-execute, finds the desktop's URL opener on PATH
' but never starts it and fails with "Cannot find the specified file". Away from Windows this
' hands the address to xdg-open itself; on Windows it hands on to the real Process.Start.
Friend NotInheritable Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Return System.Diagnostics.Process.Start(fileName)
        End If
        Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function
End Class
