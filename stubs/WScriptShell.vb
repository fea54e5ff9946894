' Stand-in for Windows Script Host's WScript.Shell, which can't be had here: the members that Exec_PingCmd
' and Module1.ExecDosCommand call. Run expands %VARS%, starts the command and waits for it when asked to.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace Global.IWshRuntimeLibrary
    <ProgId("WScript.Shell")>
    Public Class WshShell
        Public Function ExpandEnvironmentStrings(ByVal Src As String) As String
            Return Environment.ExpandEnvironmentVariables(Src)
        End Function

        Public Function Run(ByVal Command As String, Optional ByVal WindowStyle As Integer = 1, Optional ByVal WaitOnReturn As Boolean = False) As Integer
            Dim Parts As Match = Regex.Match(ExpandEnvironmentStrings(Command), "^\s*(""[^""]*""|\S+)\s*(.*)$")
            Dim Started As Process = Process.Start(New ProcessStartInfo(Parts.Groups(1).Value.Trim(""""c), Parts.Groups(2).Value) With {.UseShellExecute = False})
            If Not WaitOnReturn Then Return 0
            Started.WaitForExit()
            Return Started.ExitCode
        End Function
    End Class
End Namespace
