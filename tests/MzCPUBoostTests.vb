Imports System.IO
Imports Xunit

Public Class MzCPUBoostTests

    ''' <summary>
    ''' Runs MzCPUBoost.exe with the arguments given and returns what the Rundll32 stand-in recorded.
    ''' </summary>
    Private Shared Function Run_MzCPUBoost(arguments As String) As String
        ' A fresh HOME for every run means a log left by an earlier run is never read back as this
        ' run's output.
        Dim home As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(home)
        Dim exe As String = Path.Combine(Path.GetDirectoryName(GetType(MzCPUBoostTests).Assembly.Location), "MzCPUBoost.exe")
        ' The executable path is quoted so that a space in the test folder does not split it into
        ' two arguments.
        Dim start As New ProcessStartInfo("mono", """" & exe & """ " & arguments)
        start.UseShellExecute = False
        start.EnvironmentVariables("HOME") = home
        Using boost As Process = Process.Start(start)
            ' A hung process fails the test after 60 seconds instead of blocking the test run.
            Assert.True(boost.WaitForExit(60000), "MzCPUBoost did not close")
            Assert.Equal(0, boost.ExitCode)
        End Using
        Dim log As String = Path.Combine(home, "Rundll32.log")
        ' A missing log stands for no call at all, which the no-argument test compares against the
        ' empty string.
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    <Fact>
    Public Sub Now_Asks_Windows_To_Run_Its_Idle_Tasks()
        Assert.Equal("advapi32.dll,ProcessIdleTasks" & vbLf, Run_MzCPUBoost("-now"))
    End Sub

    <Fact>
    Public Sub No_Argument_Starts_Nothing()
        Assert.Equal("", Run_MzCPUBoost(""))
    End Sub

End Class
