Option Strict On

Imports Microsoft.Win32
Imports PririRio
Imports Xunit

''' <summary>
''' For each tweak group: the prepared registry shows on the boxes, a changed box is written on
''' apply, and an unchanged one keeps its value.
''' </summary>
Public Class TweakGroupTests
    Inherits Program_Test

    ''' <summary>
    ''' Registry paths shared by several groups; each is a full path with its hive, as
    ''' Registry.SetValue and Read take it.
    ''' </summary>
    Const Winlogon As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"
    Const Layout As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\OptimalLayout"
    Const Tcpip As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters"
    Const Policies As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies"

    <Fact>
    Public Sub Core_Group_Loads_And_Applies()
        ' AutoRestartShell is prepared as a DWORD and Logging as a string, so loading is tested on
        ' both kinds of value.
        Registry.SetValue(Winlogon, "AutoRestartShell", 1, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "Logging", "0")
        Dim form As Main = Open_Main()
        ' AutoRestartShell 1 ticks KryptonCheckBox21, the absent EnableAutoLayout leaves
        ' KryptonCheckBox22 unticked, and the string Logging "0" ticks KryptonCheckBox34.
        Assert.True(form.KryptonCheckBox21.Checked)
        Assert.False(form.KryptonCheckBox22.Checked)
        Assert.True(form.KryptonCheckBox34.Checked)

        form.KryptonCheckBox21.Checked = False
        form.KryptonCheckBox22.Checked = True
        form.Apply_Core_Tweaks()
        ' Unticking KryptonCheckBox21 writes 0, and ticking KryptonCheckBox22 writes
        ' EnableAutoLayout 1 as integers.
        Assert.Equal(0, Read(Winlogon, "AutoRestartShell"))
        Assert.Equal(1, Read(Layout, "EnableAutoLayout"))
        ' KryptonCheckBox34 was not touched, so Logging keeps its string "0" and is not rewritten
        ' as a number.
        Assert.Equal("0", Read("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "Logging"))
        ' A value that was absent at load and whose box was never changed stays absent after
        ' apply.
        Assert.Null(Read(Advanced, "SeparateProcess"))
    End Sub

    <Fact>
    Public Sub StartUp_Group_Loads_And_Applies()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable", "Y")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager", "AutoChkTimeout", 5, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox30.Checked)
        ' NumericUpDown.Value is a Decimal, hence 5D for the AutoChkTimeout of 5 read at load.
        Assert.Equal(5D, form.KryptonNumericUpDown1.Value)

        form.KryptonCheckBox31.Checked = True
        ' The new count of 8 comes back from AutoChkTimeout as the integer 8.
        form.KryptonNumericUpDown1.Value = 8
        form.Apply_StartUp_Tweaks()
        Assert.Equal(1, Read("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound"))
        Assert.Equal(8, Read("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager", "AutoChkTimeout"))
        ' KryptonCheckBox30 was loaded ticked from "Y" and left alone, so Enable keeps its "Y".
        Assert.Equal("Y", Read("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Dfrg\BootOptimizeFunction", "Enable"))
        Assert.Null(Read(Advanced, "PersistBrowsers"))
    End Sub

    <Fact>
    Public Sub Shutdown_Group_Loads_And_Applies()
        ' HungAppTimeout is stored in milliseconds as a string. "3000" shows as 3 on the slider
        ' and as "3 sec" beside it.
        Registry.SetValue(Desktop, "HungAppTimeout", "3000")
        Registry.SetValue(Advanced, "Start_PowerButtonAction", 4, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        ' Each row of the panel: the slider and the seconds beside the text of its wait.
        Assert.Equal(3, form.KryptonTrackBar2.Value)
        Assert.Equal("3 sec", form.KryptonLabel10.Text)
        ' Start_PowerButtonAction 4 selects the "Restart" entry.
        Assert.Equal("Restart", form.KryptonComboBox4.Text)

        ' Moving a slider updates its label at once, before any apply.
        form.KryptonTrackBar3.Value = 9
        form.KryptonTrackBar4.Value = 15
        Assert.Equal({"9 sec", "15 sec"}, {form.KryptonLabel8.Text, form.KryptonLabel9.Text})
        form.KryptonComboBox4.SelectedIndex = 3
        form.KryptonCheckBox27.Checked = True
        form.Apply_Shutdown_Tweaks()
        ' Seconds are written back as milliseconds in strings: 9 gives "9000", and 15 gives
        ' "15000" under the Control key.
        Assert.Equal("9000", Read(Desktop, "WaitToKillAppTimeout"))
        Assert.Equal("15000", Read("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout"))
        ' Choosing the fourth entry, index 3, writes the DWORD 512.
        Assert.Equal(512, Read(Advanced, "Start_PowerButtonAction"))
        Assert.Equal(1, Read(MemoryManagement, "ClearPageFileAtShutdown"))
        ' KryptonTrackBar2 was not moved, so HungAppTimeout keeps the "3000" it was loaded with.
        Assert.Equal("3000", Read(Desktop, "HungAppTimeout"))
        ' AutoEndTasks was absent and its box was never changed, so nothing is written for it.
        Assert.Null(Read(Desktop, "AutoEndTasks"))
    End Sub

    <Fact>
    Public Sub Network_Group_Loads_And_Applies()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\PSched", "NonBestEffortLimit", 20, RegistryValueKind.DWord)
        Registry.SetValue(Tcpip, "DefaultTTL", 64, RegistryValueKind.DWord)
        ' A file under HOME holds the congestion provider that netsh reports. It starts as ctcp,
        ' which the load shows as KryptonCheckBox40 ticked.
        Dim netsh As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "netsh-congestionprovider")
        IO.File.WriteAllText(netsh, "ctcp" & vbLf)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox24.Checked)
        ' The bandwidth limit of 20 ticks KryptonCheckBox24 and fills KryptonNumericUpDown11.
        Assert.Equal(20D, form.KryptonNumericUpDown11.Value)
        ' kryptonCheckBox58 keeps its lowercase name as the form declares it.
        Assert.True(form.kryptonCheckBox58.Checked)
        Assert.True(form.KryptonCheckBox40.Checked)
        Assert.False(form.KryptonCheckBox44.Checked)
        Assert.False(form.KryptonNumericUpDown6.Enabled)

        ' Unticking KryptonCheckBox40 is what later sets the provider to "none" through netsh.
        form.KryptonCheckBox40.Checked = False
        form.KryptonCheckBox38.Checked = True
        form.Apply_Network_Tweaks()
        Assert.Equal(1, Read(Tcpip, "EnableDCA"))
        ' The untouched limit keeps its 20.
        Assert.Equal(20, Read("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\PSched", "NonBestEffortLimit"))
        Assert.Null(Read(Tcpip, "EnableTCPA"))
        ' netsh runs apart from the program, which does not wait for it.
        Pump_Until(Function() IO.File.ReadAllText(netsh) = "none" & vbLf)
    End Sub

    <Fact>
    Public Sub Unticking_The_Bandwidth_Limit_With_No_Policy_Key_Writes_Nothing()
        Dim form As Main = Open_Main()
        ' The limit is ticked and raised to 30, then unticked again before apply.
        form.KryptonCheckBox24.Checked = True
        form.KryptonNumericUpDown11.Value = 30
        form.KryptonCheckBox24.Checked = False
        form.Apply_Network_Tweaks()
        ' With no PSched key at load, unticking writes nothing and does not even create the key.
        Assert.Null(Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\PSched"))
    End Sub

    <Fact>
    Public Sub Memory_Group_Loads_And_Applies()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL", 1, RegistryValueKind.DWord)
        Registry.SetValue(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher", 3, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox15.Checked)
        Assert.True(form.KryptonCheckBox11.Checked)
        ' EnablePrefetcher 3 ticks KryptonCheckBox11 and selects index 2. Setting index 0 below
        ' writes 1, so the value is the index plus one in both cases.
        Assert.Equal(2, form.KryptonComboBox2.SelectedIndex)
        Assert.True(form.KryptonRadioButton5.Checked)

        form.KryptonComboBox2.SelectedIndex = 0
        ' KryptonRadioButton6 writes LargeSystemCache 1, and KryptonCheckBox16 writes
        ' DefaultSeparateVDM as the string "yes".
        form.KryptonRadioButton6.Checked = True
        form.KryptonCheckBox16.Checked = True
        form.Apply_Memory_Tweaks()
        Assert.Equal(1, Read(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher"))
        Assert.Equal(1, Read(MemoryManagement, "LargeSystemCache"))
        Assert.Equal("yes", Read("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM"))
        ' AlwaysUnloadDLL, loaded ticked on KryptonCheckBox15 and left alone, keeps its 1.
        Assert.Equal(1, Read("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL"))
        ' EnableSuperfetch was absent and is not written.
        Assert.Null(Read(MemoryManagement & "\PrefetchParameters", "EnableSuperfetch"))
        form.KryptonCheckBox11.Checked = False
        ' Unticking KryptonCheckBox11 disables the prefetch list at once, before any apply.
        Assert.False(form.KryptonComboBox2.Enabled)
    End Sub

    <Fact>
    Public Sub Apply_Without_A_Change_Keeps_The_Prefetch_Choices_Loaded_At_Start()
        Registry.SetValue(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher", 2, RegistryValueKind.DWord)
        Registry.SetValue(MemoryManagement & "\PrefetchParameters", "EnableSuperfetch", 3, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Using New Message_Box_Answerer(DialogResult.Cancel)
            ' KryptonButton2 is the Apply Tweaks button. Cancel answers any box it opens.
            form.KryptonButton2.PerformClick()
        End Using
        ' With no box changed, both prefetch values come back as loaded: 2 and 3, not the defaults
        ' of the controls.
        Assert.Equal(2, Read(MemoryManagement & "\PrefetchParameters", "EnablePrefetcher"))
        Assert.Equal(3, Read(MemoryManagement & "\PrefetchParameters", "EnableSuperfetch"))
    End Sub

    <Fact>
    Public Sub System_Security_Group_Loads_And_Applies()
        Registry.SetValue(Policies & "\System", "DisableTaskMgr", 1, RegistryValueKind.DWord)
        Registry.SetValue(Policies & "\Explorer", "NoFolderOptions", 1, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        ' DisableTaskMgr 1 ticks KryptonCheckBox75, and NoFolderOptions 1 ticks KryptonCheckBox83.
        Assert.True(form.KryptonCheckBox75.Checked)
        Assert.True(form.KryptonCheckBox83.Checked)
        Assert.False(form.KryptonCheckBox79.Checked)

        form.KryptonCheckBox75.Checked = False
        form.KryptonCheckBox79.Checked = True
        form.Apply_System_Security_Tweaks()
        ' Unticking a policy box deletes its value rather than writing 0.
        Assert.Null(Read(Policies & "\System", "DisableTaskMgr"))
        Assert.Equal(1, Read(Policies & "\System", "DisableRegistryTools"))
        ' The untouched NoFolderOptions box keeps its 1, and the untouched NoDesktop stays absent.
        Assert.Equal(1, Read(Policies & "\Explorer", "NoFolderOptions"))
        Assert.Null(Read(Policies & "\Explorer", "NoDesktop"))
    End Sub

    <Fact>
    Public Sub A_Change_Before_The_Values_Are_Loaded_Is_Not_Applied()
        ' A window created but never shown: its worker never ran, so no values were loaded.
        Dim form As New Main()
        form.KryptonTrackBar2.Value = 7
        ' Before loading, the list is empty, so an item is added to give something to select.
        form.KryptonComboBox4.Items.Add("Shut down")
        form.KryptonComboBox4.SelectedIndex = 0
        form.Apply_Shutdown_Tweaks()
        ' Even with changed controls, apply writes nothing while the values have not been loaded.
        Assert.Null(Read(Desktop, "HungAppTimeout"))
        Assert.Null(Read(Advanced, "Start_PowerButtonAction"))
    End Sub

End Class
