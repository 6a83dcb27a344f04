' Stand-in for the one call of System.Diagnostics.Process that CWBeacon makes: Process.Start(helpfile)
' in HelpToolStripMenuItem_Click reaches this class by name. Mono 6.8 cannot open a document through
' Process.Start (it answers "Access denied" and never calls the desktop's opener), so on Unix the file
' is handed to xdg-open; elsewhere Process.Start opens it as before.
Public Class Process

    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If System.Environment.OSVersion.Platform <> System.PlatformID.Unix Then
            Return System.Diagnostics.Process.Start(fileName)
        End If
        Dim opener As New System.Diagnostics.ProcessStartInfo("xdg-open", """" & fileName & """")
        opener.UseShellExecute = False
        Return System.Diagnostics.Process.Start(opener)
    End Function

End Class
