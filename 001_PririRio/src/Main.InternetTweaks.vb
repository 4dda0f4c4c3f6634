' Reads network, Internet Explorer, Firefox and taskbar settings into the form's controls, and
' writes back what the user changed. Network and IE settings come from the registry, and CTCP
' comes from netsh output. Each Load_ routine sets the controls and records their starting states
' in NETWORK_LOAD_VALS, IE_LOAD_VALS or TASKBAR_LOAD_VALS. Apply_Network_Tweaks and
' Apply_IE_Tweaks compare each control with that record and touch only the settings that differ.
' Value-change handlers set net_txtbxs and ie_trackbar once Load_Values_Done is True, so numeric
' edits are written even when a check box kept its state. Firefox is handled by creating or
' deleting user.js files in the profile folders, and that section is reloaded after every apply.
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Main
    Inherits KryptonForm

#Region "Network Subroutines"

    ''' <summary>
    ''' Records in NETWORK_LOAD_VALS, in the order Apply_Network_Tweaks compares them, whether each
    ''' setting is on. A setting that Apply_Network_Tweaks removes when off counts as on while its
    ''' value is there.
    ''' </summary>
    Private Sub Load_Network_Tweaks()
        ' GetValue returns the third argument when the value is missing, so "" means the limit is
        ' unset; a stored number comes back and is converted to text for the comparisons below.
        Dim read As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\PSched", "NonBestEffortLimit", "")
        KryptonCheckBox24.Checked = read <> ""
        ' Setting the numeric box here raises its ValueChanged handler, but that handler only sets
        ' net_txtbxs(1) once Load_Values_Done is True.
        If read <> "" Then KryptonNumericUpDown11.Value = CInt(read)
        ' CBool of the CheckState gives False for Unchecked and True for Checked, so the recorded
        ' entry matches the box just set.
        NETWORK_LOAD_VALS(1) = CBool(KryptonCheckBox24.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "TcpWindowSize", "")
        KryptonCheckBox44.Checked = read <> ""
        If read <> "" Then KryptonNumericUpDown6.Value = CInt(read)
        NETWORK_LOAD_VALS(2) = CBool(KryptonCheckBox44.CheckState)
        ' Sets the enabled states before KryptonCheckBox42 is read, so that box keeps what it loads.
        KryptonCheckBox44_CheckedChanged()

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "GlobalMaxTcpWindowSize", "")
        KryptonCheckBox42.Checked = read <> ""
        ' No number is read for GlobalMaxTcpWindowSize, because it shares KryptonNumericUpDown6
        ' with TcpWindowSize and Apply writes that same number to both.
        NETWORK_LOAD_VALS(3) = CBool(KryptonCheckBox42.CheckState)

        ' The CTCP state comes from netsh output instead of the registry, and Apply changes it
        ' with netsh as well.
        KryptonCheckBox40.Checked = Get_CTCP_State()
        NETWORK_LOAD_VALS(4) = CBool(KryptonCheckBox40.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableWsd", "")
        ' EnableWsd is inverted: the box is checked only when the stored value is exactly 0, while
        ' a missing value or 1 leaves it unchecked.
        kryptonCheckBox51.Checked = read = "0"
        NETWORK_LOAD_VALS(5) = CBool(kryptonCheckBox51.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableDCA", "")
        KryptonCheckBox38.Checked = read = "1"
        NETWORK_LOAD_VALS(6) = CBool(KryptonCheckBox38.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableTCPA", "")
        KryptonCheckBox32.Checked = read = "1"
        NETWORK_LOAD_VALS(7) = CBool(KryptonCheckBox32.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "DefaultTTL", "")
        ' Only a DefaultTTL of exactly 64 counts as on; any other stored TTL shows the box
        ' unchecked.
        kryptonCheckBox58.Checked = read = "64"
        NETWORK_LOAD_VALS(8) = CBool(kryptonCheckBox58.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Dnscache\Parameters", "NegativeCacheTime", "")
        ' Only NegativeCacheTime is read, though Apply sets and removes three DNS cache values
        ' together.
        KryptonCheckBox39.Checked = read = "0"
        NETWORK_LOAD_VALS(9) = CBool(KryptonCheckBox39.CheckState)

        read = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", "LocalPriority", "")
        ' Only LocalPriority is read, though Apply writes and deletes four priority values as a
        ' group.
        KryptonCheckBox25.Checked = read = "4"
        NETWORK_LOAD_VALS(10) = CBool(KryptonCheckBox25.CheckState)
    End Sub

    ''' <summary>
    ''' Load_Network_Tweaks must run first, because NETWORK_LOAD_VALS is the baseline each block is
    ''' compared with. Most settings are written when checked and deleted when unchecked; EnableWsd
    ''' and CTCP are set back to the other value instead.
    ''' </summary>
    Sub Apply_Network_Tweaks()

        'Registry Tweaks

        'NETWORK - Non Best Effort Limit
        If KryptonCheckBox24.Checked <> NETWORK_LOAD_VALS(1) Or net_txtbxs(1) Then
            ' Entered when the box changed or the limit was edited after loading. For example, if
            ' the box stayed checked but the limit went from 20 to 30, net_txtbxs(1) alone makes
            ' this rewrite the DWORD as 30.
            If KryptonCheckBox24.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\PSched", "NonBestEffortLimit", KryptonNumericUpDown11.Value, Microsoft.Win32.RegistryValueKind.DWord)
            Else

                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\PSched", True)

                    ' Passing False means no exception when the value is already absent, so
                    ' reverting an unset value does nothing; a missing policy key is skipped too.
                    If rkey IsNot Nothing Then rkey.DeleteValue("NonBestEffortLimit", False)

                End Using

            End If

        End If

        'NETWORK - TCP Window Size
        If KryptonCheckBox44.Checked <> NETWORK_LOAD_VALS(2) Or net_txtbxs(2) Then
            If KryptonCheckBox44.Checked = True Then
                ' The numeric box's value is stored as a DWORD, which Load_Network_Tweaks later
                ' reads back into the same box.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "TcpWindowSize", KryptonNumericUpDown6.Value, Microsoft.Win32.RegistryValueKind.DWord)
            Else

                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)

                    rkey.DeleteValue("TcpWindowSize", False)

                End Using
            End If

        End If

        'NETWORK - TCP Window Scaling
        If KryptonCheckBox42.Checked <> NETWORK_LOAD_VALS(3) Or net_txtbxs(2) Then
            ' This block also runs on net_txtbxs(2), because it writes KryptonNumericUpDown6's
            ' value, the same number used for TcpWindowSize.
            If KryptonCheckBox42.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "GlobalMaxTcpWindowSize", KryptonNumericUpDown6.Value, Microsoft.Win32.RegistryValueKind.DWord)
            Else

                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)

                    rkey.DeleteValue("GlobalMaxTcpWindowSize", False)

                End Using

            End If

        End If

        'NETWORK - CTCP Congestion Provider
        If KryptonCheckBox40.Checked <> NETWORK_LOAD_VALS(4) Then

            If KryptonCheckBox40.Checked = True Then
                ' Shell starts netsh without waiting for it, so the next Get_CTCP_State call is
                ' the only place the result shows up.
                Shell("netsh int tcp set global congestionprovider=ctcp")

            Else
                Shell("netsh int tcp set global congestionprovider=default")

            End If

        End If

        'NETWORK - Disable Web Services on DPC
        If kryptonCheckBox51.Checked <> NETWORK_LOAD_VALS(5) Then
            ' Unlike most settings here, unchecking writes EnableWsd = 1 rather than deleting it,
            ' so the value stays present after a revert.
            If kryptonCheckBox51.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableWsd", "0", Microsoft.Win32.RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableWsd", "1", Microsoft.Win32.RegistryValueKind.DWord)

            End If
        End If

        'NETWORK - Direct Cache Access
        If KryptonCheckBox38.Checked <> NETWORK_LOAD_VALS(6) Then
            If KryptonCheckBox38.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableDCA", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                ' Removing EnableDCA instead of writing 0 makes Load_Network_Tweaks read it as
                ' unset, and therefore unchecked.
                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)

                    rkey.DeleteValue("EnableDCA", False)

                End Using
            End If
        End If

        'NETWORK - TCP Chimney Offload
        If KryptonCheckBox32.Checked <> NETWORK_LOAD_VALS(7) Then
            If KryptonCheckBox32.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "EnableTCPA", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)

                    rkey.DeleteValue("EnableTCPA", False)

                End Using
            End If
        End If

        'NETWORK - Default TTL
        If kryptonCheckBox58.Checked <> NETWORK_LOAD_VALS(8) Then
            If kryptonCheckBox58.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", "DefaultTTL", "64", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)

                    rkey.DeleteValue("DefaultTTL", False)

                End Using
            End If
        End If

        'NETWORK - Negative Cache Time
        If KryptonCheckBox39.Checked <> NETWORK_LOAD_VALS(9) Then
            If KryptonCheckBox39.Checked = True Then
                ' All three DNS negative-cache values are set to 0 together, and on revert all
                ' three are deleted.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Dnscache\Parameters", "NegativeCacheTime", "0", Microsoft.Win32.RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Dnscache\Parameters", "NetFailureCacheTime", "0", Microsoft.Win32.RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Dnscache\Parameters", "NegativeSOACacheTime", "0", Microsoft.Win32.RegistryValueKind.DWord)
            Else

                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Dnscache\Parameters", True)

                    rkey.DeleteValue("NegativeCacheTime", False)
                    rkey.DeleteValue("NetFailureCacheTime", False)
                    rkey.DeleteValue("NegativeSOACacheTime", False)

                End Using

            End If
        End If

        'NETWORK - Service Providers E Priorities
        If KryptonCheckBox25.Checked <> NETWORK_LOAD_VALS(10) Then
            If KryptonCheckBox25.Checked = True Then
                ' The four priority strings are written with DWord kind, so they are stored as
                ' numbers; LocalPriority then reads back as "4", which Load_Network_Tweaks checks
                ' for.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", "LocalPriority", "4", Microsoft.Win32.RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", "HostsPriority", "5", Microsoft.Win32.RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", "DnsPriority", "6", Microsoft.Win32.RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", "NetbtPriority", "7", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                Using rkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\ServiceProvider", True)

                    rkey.DeleteValue("LocalPriority", False)
                    rkey.DeleteValue("HostsPriority", False)
                    rkey.DeleteValue("DnsPriority", False)
                    rkey.DeleteValue("NetbtPriority", False)

                End Using
            End If

        End If


    End Sub

    Private Sub KryptonNumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonNumericUpDown11.ValueChanged
        ' Marks the limit as edited only after loading finishes, so Apply rewrites it even when
        ' KryptonCheckBox24 kept its state.
        If Load_Values_Done Then net_txtbxs(1) = True
    End Sub
    Private Sub KryptonNumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonNumericUpDown6.ValueChanged
        ' One flag drives both the TcpWindowSize and the GlobalMaxTcpWindowSize writes, because
        ' both take this box's value.
        If Load_Values_Done Then net_txtbxs(2) = True
    End Sub

    ''' <summary>
    ''' This handler has no event parameters, so Load_Network_Tweaks can also call it directly.
    ''' </summary>
    Private Sub KryptonCheckBox44_CheckedChanged() Handles KryptonCheckBox44.CheckedChanged
        If KryptonCheckBox44.Checked = True Then
            KryptonNumericUpDown6.Enabled = True
            KryptonCheckBox42.Enabled = True
        Else
            KryptonNumericUpDown6.Enabled = False
            KryptonCheckBox42.Enabled = False
            ' Clearing KryptonCheckBox42 here means that turning the window size off also makes
            ' the next apply delete GlobalMaxTcpWindowSize, if it was set at load.
            KryptonCheckBox42.Checked = False

        End If
    End Sub

    Private Sub KryptonCheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckBox24.CheckedChanged
        If KryptonCheckBox24.Checked = True Then
            KryptonNumericUpDown11.Enabled = True
        Else
            KryptonNumericUpDown11.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs netsh through a hidden cmd.exe and returns True when any output line contains "ctcp" or
    ''' "CTCP".
    ''' </summary>
    Private Function Get_CTCP_State() As Boolean

        Dim cmd As New Process
        cmd.StartInfo.UseShellExecute = False
        cmd.StartInfo.RedirectStandardInput = True
        cmd.StartInfo.RedirectStandardOutput = True
        cmd.StartInfo.RedirectStandardError = True
        cmd.StartInfo.FileName = "cmd.exe"
        cmd.StartInfo.CreateNoWindow = True
        cmd.Start()

        Dim cmdw As StreamWriter = cmd.StandardInput

        cmdw.WriteLine("netsh int tcp show global")
        ' Closing standard input leaves cmd with that one command, so cmd exits and its output
        ' reaches its end, which ends the loop below.
        cmdw.Close()

        While cmd.StandardOutput.EndOfStream = False
            Dim read As String = cmd.StandardOutput.ReadLine

            ' Returns on the first matching line without reading the rest of the output.
            If read.Contains("ctcp") Or read.Contains("CTCP") Then
                cmd.Dispose()
                Return True
            End If
        End While
        cmd.Dispose()
        Return False
    End Function

#End Region

#Region "Firefox Subroutines"

    Private Sub Load_Firefox_Tweaks()
        ' The profiles folder under the roaming application data directory; Apply_Firefox_Tweaks
        ' searches this same field.
        firefox_folder = Environment.GetEnvironmentVariable("APPDATA") & "\Mozilla\Firefox\Profiles"

        Try
            ' A missing folder disables the apply button and returns before the user.js search,
            ' leaving firefox_optimized as it was.
            If (My.Computer.FileSystem.DirectoryExists(firefox_folder) = False) Then
                KryptonLabel19.Text = mfox(1) & " " & mfox(3)
                KryptonButton7.Enabled = False
                KryptonLabel19.Values.Image = My.Resources._Error
                Exit Sub
            Else
                KryptonLabel19.Text = mfox(1) & " " & mfox(2)
                KryptonLabel19.Values.Image = My.Resources.dialog_ok_2
            End If
        Catch : End Try

        Try
            ' The search covers every profile subfolder, so a single user.js in any profile sets
            ' firefox_optimized, and the next click then deletes the files.
            If (My.Computer.FileSystem.GetFiles(firefox_folder, FileIO.SearchOption.SearchAllSubDirectories, "user.js").Count > 0) Then
                KryptonLabel17.Text = mfox(4) & " " & mfox(5)
                KryptonButton7.Text = mfox(8)
                firefox_optimized = True
            Else

                KryptonLabel17.Text = mfox(4) & " " & mfox(6)
                KryptonButton7.Text = mfox(7)
                firefox_optimized = False
            End If
        Catch : End Try

    End Sub
    ''' <summary>
    ''' Toggles the Firefox change. When firefox_optimized is True it deletes every user.js under
    ''' the profiles folder; otherwise it writes the bundled firefox resource as user.js beside each
    ''' prefs.js. Firefox must not be running, and the section is reloaded afterwards so the labels
    ''' and the flag follow the files.
    ''' </summary>
    Public Sub Apply_Firefox_Tweaks() Handles KryptonButton7.Click

Firefox_Revert:
        ' While a firefox process exists, Retry jumps back to repeat this check and Cancel returns
        ' without touching any file.
        If (Process.GetProcessesByName("firefox").Length > 0) Then
            If (KryptonMessageBox.Show(mfox(9), "Gartalin 7 Optimizer", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Retry) Then
                GoTo Firefox_Revert
            Else
                Exit Sub
            End If
        End If

        If firefox_optimized = True Then

            Try

                ' An exception stops the loop, so later user.js files may remain, and the failure
                ' message is shown.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(firefox_folder, FileIO.SearchOption.SearchAllSubDirectories, "user.js")
                    File.Delete(foundFile)
                Next

                KryptonMessageBox.Show(mfox(10), "Gartalin 7 Optimizer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch
                KryptonMessageBox.Show(mfox(11), "Gartalin 7 Optimizer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try


        Else

            Try

                For Each foundFile As String In My.Computer.FileSystem.GetFiles(firefox_folder, FileIO.SearchOption.SearchAllSubDirectories, "prefs.js")

                    ' String.Replace swaps every occurrence of prefs.js in the full path, so the
                    ' new file lands in the same folder as prefs.js.
                    Dim replaced As String = foundFile.Replace("prefs.js", "user.js")

                    ' False overwrites any existing user.js instead of appending to it.
                    My.Computer.FileSystem.WriteAllText(replaced, My.Resources.firefox, False)

                Next

                KryptonMessageBox.Show(mfox(10), "Gartalin 7 Optimizer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch
                KryptonMessageBox.Show(mfox(11), "Gartalin 7 Optimizer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

        End If


        ' Reloading reruns the user.js search, so firefox_optimized flips once files have been
        ' created or deleted.
        Load_Firefox_Tweaks()
    End Sub


#End Region

#Region "Internet Explorer Subroutines"


    ''' <summary>
    ''' Each IE check box is set from one registry value, and its state is recorded in IE_LOAD_VALS.
    ''' Several boxes are inverted, so checked stands for the value "0" or "no".
    ''' </summary>
    Private Sub Load_IE_Tweaks()
        'Pages Trasition
        Dim read As String

        ' A missing value defaults to "0", which counts as checked.
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Page_Transitions", "0")
        If read = "0" Then
            kryptonCheckBox49.Checked = True
        Else
            kryptonCheckBox49.Checked = False
        End If
        IE_LOAD_VALS(1) = CType(kryptonCheckBox49.CheckState, Boolean)

        'Clear Type
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseClearType", "no")
        ' A missing UseClearType defaults to "no", so the box starts checked.
        If read = "no" Then
            kryptonCheckBox50.Checked = True
        Else
            kryptonCheckBox50.Checked = False
        End If
        IE_LOAD_VALS(2) = CType(kryptonCheckBox50.CheckState, Boolean)

        'Ie Check Updates
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "NoUpdateCheck", "no")
        ' Only an explicit "yes" checks this box; a missing value counts as "no".
        If read = "yes" Then
            kryptonCheckBox52.Checked = True
        Else
            kryptonCheckBox52.Checked = False
        End If
        IE_LOAD_VALS(3) = CType(kryptonCheckBox52.CheckState, Boolean)

        'Radio Media
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", "ITBar7Position", "0")
        If read = "1" Then
            KryptonCheckBox45.Checked = True
        Else
            KryptonCheckBox45.Checked = False
        End If
        IE_LOAD_VALS(4) = CType(KryptonCheckBox45.CheckState, Boolean)

        'UseThemes
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseThemes", "no")
        If read = "no" Then
            kryptonCheckBox56.Checked = True
        Else
            kryptonCheckBox56.Checked = False
        End If
        IE_LOAD_VALS(5) = CType(kryptonCheckBox56.CheckState, Boolean)

        'Show Toolbar
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Show_ToolBar", "no")
        If read = "yes" Then
            kryptonCheckBox55.Checked = True
        Else
            kryptonCheckBox55.Checked = False
        End If
        IE_LOAD_VALS(6) = CType(kryptonCheckBox55.CheckState, Boolean)

        'Trackbar 
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer", "0")
        ' A missing value gives 0, so the bar starts at 0. No baseline is recorded, because
        ' ie_trackbar marks edits instead.
        KryptonTrackBar1.Value = CType(read, Integer)
        KryptonLabel3.Text = KryptonTrackBar1.Value
    End Sub

    ''' <summary>
    ''' Writes each IE setting whose box differs from IE_LOAD_VALS. Unlike the network routine, both
    ''' states are written as values rather than deleted.
    ''' </summary>
    Public Sub Apply_IE_Tweaks()

        'Pages Transitions
        If kryptonCheckBox49.Checked <> IE_LOAD_VALS(1) Then
            If kryptonCheckBox49.Checked = True Then
                ' The string "0" is stored as a DWORD and reads back as "0", which Load_IE_Tweaks
                ' treats as checked.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Page_Transitions", "0", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Page_Transitions", "1", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If

        'Clear Type
        If kryptonCheckBox50.Checked <> IE_LOAD_VALS(2) Then
            If kryptonCheckBox50.Checked = True Then
                ' With no value kind given, "no" and "yes" are stored as string values, matching
                ' the text comparison in Load_IE_Tweaks.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseClearType", "no")
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseClearType", "yes")
            End If
        End If

        'Ie Check updates
        If kryptonCheckBox52.Checked <> IE_LOAD_VALS(3) Then
            If kryptonCheckBox52.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "NoUpdateCheck", "yes")
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "NoUpdateCheck", "no")
            End If
        End If

        'Radio Media
        If KryptonCheckBox45.Checked <> IE_LOAD_VALS(4) Then
            If KryptonCheckBox45.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", "ITBar7Position", "1", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", "ITBar7Position", "0", Microsoft.Win32.RegistryValueKind.DWord)
            End If
        End If

        'UseThemes
        If kryptonCheckBox56.Checked <> IE_LOAD_VALS(5) Then
            If kryptonCheckBox56.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseThemes", "no")
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "UseThemes", "yes")
            End If
        End If

        'ShowToolbar
        If kryptonCheckBox55.Checked <> IE_LOAD_VALS(6) Then
            If kryptonCheckBox55.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Show_ToolBar", "yes")
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main", "Show_ToolBar", "no")
            End If
        End If

        If ie_trackbar = True Then
            ' Both per-server connection limits get the trackbar's value, but only when it was
            ' moved after loading.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer", KryptonTrackBar1.Value, Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPer1_0Server", KryptonTrackBar1.Value, Microsoft.Win32.RegistryValueKind.DWord)
        End If
    End Sub

    Private Sub KryptonTrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTrackBar1.ValueChanged
        KryptonLabel3.Text = (KryptonTrackBar1.Value.ToString)
        ' The label follows every move, but the write flag is set only after loading, so the value
        ' placed by Load_IE_Tweaks is not rewritten.
        If Load_Values_Done = True Then ie_trackbar = True
    End Sub


#End Region

#Region "Taskbar Subroutines"


    ''' <summary>
    ''' Three check boxes are recorded in TASKBAR_LOAD_VALS; the jump list count and hover times are
    ''' only shown in their boxes.
    ''' </summary>
    Private Sub Load_Taskbar_Tweaks()
        Dim read As String
        'Taskbar Lock Foreground Read
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundLockTimeout", "0")

        ' A 0 or missing lock timeout unchecks the box and skips the flash count, so neither radio
        ' button is set in that case.
        If read = "0" Then
            KryptonCheckBox43.Checked = False
        Else
            KryptonCheckBox43.Checked = True

            read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundFlashCount", "0")

            ' A flash count of 0 selects KryptonRadioButton7; any other count selects
            ' KryptonRadioButton8 and puts the count into KryptonNumericUpDown9, so 3 shows as 3.
            If read = "0" Then
                KryptonRadioButton7.Checked = True
            Else
                KryptonRadioButton8.Checked = True
                KryptonNumericUpDown9.Value = CType(read, Integer)
            End If

        End If

        ' Recorded after the nested reads, so this entry reflects only the check box, not the
        ' radio choice or the count.
        TASKBAR_LOAD_VALS(1) = CType(KryptonCheckBox43.CheckState, Boolean)
        'Taskbar small icons
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", "0")

        If read = "1" Then
            KryptonCheckBox41.Checked = True
        Else
            KryptonCheckBox41.Checked = False
        End If
        TASKBAR_LOAD_VALS(2) = CType(KryptonCheckBox41.CheckState, Boolean)
        'Notifications
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "TaskbarNoNotification", "0")

        If read = "1" Then
            KryptonCheckBox20.Checked = True
        Else
            KryptonCheckBox20.Checked = False
        End If
        TASKBAR_LOAD_VALS(3) = CType(KryptonCheckBox20.CheckState, Boolean)
        'Jump List
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_JumpListItems", "0")

        ' A missing value defaults to "0", so the jump list box shows 0.
        KryptonNumericUpDown7.Value = CType(read, Integer)

        'Taskbar Buttens
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ExtendedUIHoverTime", "0")

        ' An empty or 0 hover time shows 400 instead.
        If read = "" Or read = "0" Then
            KryptonNumericUpDown8.Value = 400
        Else
            KryptonNumericUpDown8.Value = CType(read, Integer)
        End If
        'Taskbar - Miniatures Delay
        read = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", "0")

        ' Same 400 substitution as the button hover time above, applied to the live preview delay.
        If read = "" Or read = "0" Then
            KryptonNumericUpDown10.Value = 400
        Else
            KryptonNumericUpDown10.Value = CType(read, Integer)
        End If

    End Sub


#End Region

End Class
