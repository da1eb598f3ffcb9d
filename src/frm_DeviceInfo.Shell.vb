' Runs an adb shell command through a hidden cmd.exe and hands back its standard output.
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.Text.Encoding
Partial Public Class frm_DeviceInfo
    Inherits System.Windows.Forms.Form

    Public Shared Sub CMDRA(args As String, ByRef result As String)
        Dim proc As New Process()
        proc.StartInfo.CreateNoWindow = True
        proc.StartInfo.UseShellExecute = False
        proc.StartInfo.FileName = "cmd.exe"
        ' For args "getprop ro.product.model" this builds "/c adb.exe shell getprop
        ' ro.product.model", and /c makes cmd exit once adb returns.
        proc.StartInfo.Arguments = "/c " & "adb.exe shell " & args
        proc.StartInfo.RedirectStandardOutput = True
        proc.StartInfo.RedirectStandardInput = True
        proc.StartInfo.RedirectStandardError = True
        proc.Start()
        ' Error text is drained in the background, so a full error pipe cannot stall the child.
        proc.BeginErrorReadLine()
        proc.StandardInput.WriteLine(args)
        ' Closing input signals end of input, so the child cannot wait on it.
        proc.StandardInput.Close()
        ' Blocks until the child closes its output, so result holds everything it printed.
        result = proc.StandardOutput.ReadToEnd()
        proc.Close()
        proc.Dispose()

    End Sub

End Class
