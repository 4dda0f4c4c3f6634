''' <summary>
''' Hidden form that runs once on load and then closes: it quits if another copy is running or no
''' arguments were given, and with "-now" runs pending system idle tasks through Rundll32 before
''' closing.
''' </summary>
Public Class Main
    Private CMD As String
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Hide()
        Process.GetCurrentProcess().PriorityBoostEnabled = True
        ' The count includes this process, so more than one means another copy is already running.
        If Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName).Length > 1 Then
            Close()
            Exit Sub
        End If
        CMD = Command()
        If CMD = "" Then
            Close()
            Exit Sub
        End If
        ' Any other non-empty argument skips straight to closing.
        If CMD = "-now" Then
            Dim ProcessStart As New ProcessStartInfo
            ProcessStart.UseShellExecute = True
            ProcessStart.WorkingDirectory = Environment.SystemDirectory
            ProcessStart.FileName = Environment.SystemDirectory + "/Rundll32.exe"
            ProcessStart.Arguments = "advapi32.dll,ProcessIdleTasks"
            Dim ProcessChanges As Process = Process.Start(ProcessStart)
            ' Blocks so the form closes only after the idle tasks finish.
            ProcessChanges.WaitForExit()
        End If
        Close()
    End Sub
End Class
