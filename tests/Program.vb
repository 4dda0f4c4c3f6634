Imports System.Threading
Imports Microsoft.Win32
Imports PririRio
Imports Xunit

''' <summary>
''' Runs PririRio's main window the way the program does, against the tests' own registry
''' (MONO_REGISTRY_PATH and HOME point at a folder of the test run).
''' </summary>
Friend Module Program

    Public Const Tools As String = "HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools"
    Public Const Advanced As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
    Public Const Desktop As String = "HKEY_CURRENT_USER\Control Panel\Desktop"
    Public Const MemoryManagement As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"

    ''' <summary>
    ''' Empties the test run's registry and marks the first start as done.
    ''' </summary>
    Public Sub Clear_Registry()
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")), "MONO_REGISTRY_PATH must point at the tests' own registry")
        For Each hive As RegistryKey In {Registry.CurrentUser, Registry.LocalMachine, Registry.ClassesRoot}
            For Each name As String In hive.GetSubKeyNames()
                hive.DeleteSubKeyTree(name)
            Next
        Next
        Registry.SetValue(Tools & "\PririRio", "FormValue", "1")
    End Sub

    Public Sub Pump_Until(done As Func(Of Boolean))
        Dim limit As DateTime = DateTime.Now.AddSeconds(30)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' Shows the program's main window and waits until its worker has loaded the settings.
    ''' </summary>
    Public Function Open_Main() As Main
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim form As Main = PririRio.My.Forms.Main
        form.Show()
        Pump_Until(Function() Not form.BackgroundWorker1.IsBusy)
        Application.DoEvents()
        Return form
    End Function

    Public Function Read(key As String, name As String) As Object
        Return Registry.GetValue(key, name, Nothing)
    End Function

End Module

''' <summary>
''' Each test starts from an empty registry and closes the windows it opened.
''' </summary>
Public MustInherit Class Program_Test
    Implements IDisposable

    Protected Sub New()
        Clear_Registry()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

End Class

''' <summary>
''' While it lives, answers every message box that opens with the answer given, and counts them.
''' </summary>
Public Class Message_Box_Answerer
    Implements IDisposable

    Public ReadOnly Answered As New List(Of Form)
    Private ReadOnly watch As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(answer As DialogResult)
        AddHandler watch.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso Not Answered.Contains(box) Then
                        Answered.Add(box)
                        box.DialogResult = answer
                    End If
                Next
            End Sub
        watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        watch.Dispose()
    End Sub

End Class
