'- Stand-in for Windows Script Host's WScript.Shell, which this machine lacks: only the members Form1 calls.
<System.Runtime.InteropServices.ProgId("WScript.Shell")> _
Public Class WScriptShell

    '- Expands %NAME% from the environment; unknown names stay as they are
    Public Function ExpandEnvironmentStrings(ByVal text As String) As String
        Return Environment.ExpandEnvironmentVariables(text)
    End Function

    '- Runs the command line through the system shell; returns its exit code when waiting, else 0
    Public Function Run(ByVal command As String, ByVal windowStyle As Integer, ByVal waitOnReturn As Boolean) As Integer
        '- Mono splits Arguments by the shell's quoting rules, so the command goes in single quotes
        Dim startInfo As New ProcessStartInfo("/bin/sh", "-c '" & command.Replace("'", "'\''") & "'")
        startInfo.UseShellExecute = False
        Using shell As Process = Process.Start(startInfo)
            If Not waitOnReturn Then Return 0
            shell.WaitForExit()
            Return shell.ExitCode
        End Using
    End Function
End Class
