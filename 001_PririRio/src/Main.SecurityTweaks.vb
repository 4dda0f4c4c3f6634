' Mirrors shell context-menu entries and network and system policy values in the registry onto
' check boxes of the main form, and writes back only the options the user changed. Each Load
' method reads a value, sets its box, then copies the box state into a snapshot array
' (NET_SECURITY_LOAD_VALS, SYS_SECURITY_LOAD_VALS). Each Apply method compares every box with its
' snapshot slot and touches the registry only where they differ, so a Load must run before its
' Apply. Switching an option on creates keys or writes DWORD 1; switching it off deletes the key
' or value rather than writing zero. Context-menu entries are compared against CONTEXT_LOAD_VALS
' and take their captions from con_strs.
Imports Microsoft.Win32
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Handles seven context-menu options, one block each, using slots 1 through 7 of
    ''' CONTEXT_LOAD_VALS in order; an unchanged box leaves its registry entry exactly as found.
    ''' </summary>
    Sub Apply_Context_Tweaks()
        ' Acts only on a change since load: checked True against snapshot False adds the entry,
        ' checked False against True removes it, and equal values skip the block.
        If Not KryptonCheckBox54.Checked = CONTEXT_LOAD_VALS(1) Then
            If KryptonCheckBox54.Checked Then
                ' An empty value name sets the key's default value, which the shell shows as the
                ' menu caption; Registry.SetValue creates the key path if it is missing.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Folder\shell\copylist", "", con_strs(1))
                ' The verb lists the folder's files as bare names (/b), excludes directories
                ' (/a:-d), sorts by name (/o:n) and pipes the list to clip; %1 is quoted so paths
                ' with spaces survive.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Folder\shell\copylist\command", "", "cmd /c dir ""%1"" /b /a:-d /o:n | clip")
            Else
                ' The empty Catch turns removal into best effort: a missing key, or a parent key
                ' that opens as Nothing, ends the block silently.
                Try
                    ' OpenSubKey returns Nothing when the parent is absent; Using accepts Nothing,
                    ' and the resulting call failure lands in the Catch.
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("Folder\shell", True)
                        subkey.DeleteSubKeyTree("copylist")
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox61.Checked = CONTEXT_LOAD_VALS(2) Then
            If KryptonCheckBox61.Checked Then
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\SystemFileAssociations\text\shell\Clipboard", "", con_strs(2))
                ' type writes the selected text file to standard output, which clip.exe places on
                ' the clipboard.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\SystemFileAssociations\text\shell\Clipboard\command", "", "cmd.exe /c type ""%1"" |clip.exe")
            Else
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("SystemFileAssociations\text\shell", True)
                        subkey.DeleteSubKeyTree("Clipboard")
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox66.Checked = CONTEXT_LOAD_VALS(3) Then
            If KryptonCheckBox66.Checked Then
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\cmd", "", con_strs(3))
                ' %V supplies the clicked directory; pushd makes it the current directory and /k
                ' keeps the console open afterwards.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\cmd\command", "", "cmd.exe /s /k pushd ""%V\""")
            Else
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\shell", True)
                        subkey.DeleteSubKeyTree("cmd")
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox62.Checked = CONTEXT_LOAD_VALS(4) Then
            If KryptonCheckBox62.Checked Then
                ' Not wrapped in Try, so if ContextMenuHandlers cannot be opened for writing the
                ' exception reaches the caller.
                Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers", True)
                    ' Only the existence of the empty handler key matters, so it is created and
                    ' its handle closed at once.
                    subkey.CreateSubKey("{C2FBB630-2971-11D1-A18C-00C04FD75D13}", RegistryKeyPermissionCheck.Default).Close()
                End Using
            Else
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers", True)
                        ' Passing False makes a missing key a no-op instead of an exception.
                        subkey.DeleteSubKey("{C2FBB630-2971-11D1-A18C-00C04FD75D13}", False)
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox63.Checked = CONTEXT_LOAD_VALS(5) Then
            If KryptonCheckBox63.Checked Then
                Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers", True)
                    subkey.CreateSubKey("{C2FBB631-2971-11D1-A18C-00C04FD75D13}", RegistryKeyPermissionCheck.Default).Close()
                End Using
            Else
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers", True)
                        subkey.DeleteSubKey("{C2FBB631-2971-11D1-A18C-00C04FD75D13}", False)
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox64.Checked = CONTEXT_LOAD_VALS(6) Then
            If KryptonCheckBox64.Checked Then
                ' One option writes two verbs: this one for every file type (*) and a matching one
                ' for directories below.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\*\shell\runas", "", con_strs(4))
                ' NoWorkingDirectory is written as an empty string; its presence, not its content,
                ' is what the shell reads.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\*\shell\runas", "NoWorkingDirectory", "")
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\*\shell\runas\command", "", "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F")
                ' IsolatedCommand repeats the default command, so both values hold the same
                ' command line.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\*\shell\runas\command", "IsolatedCommand", "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F")
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\runas", "", con_strs(4))
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\runas", "NoWorkingDirectory", "")
                ' The directory variant adds /r /d y to takeown and /t to icacls, so ownership and
                ' the grant reach every file and subfolder beneath it.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\runas\command", "", "cmd.exe /c takeown /f ""%1"" /r /d y && icacls ""%1"" /grant administrators:F /t")
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\runas\command", "IsolatedCommand", "cmd.exe /c takeown /f ""%1"" /r /d y && icacls ""%1"" /grant administrators:F /t")
            Else
                ' Both deletions share one Try, so an exception while removing the file verb also
                ' skips removal of the directory verb.
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("*\shell", True)
                        subkey.DeleteSubKeyTree("runas")
                    End Using
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\shell", True)
                        subkey.DeleteSubKeyTree("runas")
                    End Using
                Catch : End Try
            End If
        End If
        If Not KryptonCheckBox60.Checked = CONTEXT_LOAD_VALS(7) Then
            If KryptonCheckBox60.Checked Then
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Drive\shell\runas", "", con_strs(5))
                ' Gives drives a runas verb whose command runs defrag on the clicked drive with
                ' verbose output.
                My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Drive\shell\runas\command", "", "defrag %1 -v")
            Else
                Try
                    Using subkey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("Drive\shell", True)
                        subkey.DeleteSubKeyTree("runas")
                    End Using
                Catch : End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the seven network option boxes and NET_SECURITY_LOAD_VALS slots 1 to 7 in the order
    ''' Apply_NET_Security_Tweaks reads them.
    ''' </summary>
    Private Sub Load_NET_Security_Tweaks()
        Try
            ' GetValue returns the default "0" when the value is absent and Nothing when the key
            ' is absent; a DWORD 1 comes back as Integer 1, which CStr turns into "1".
            Dim HiddenShare As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters", "hidden", "0"))
            ' Only an exact "1" counts as on: "0", "2" and a missing key all leave the box
            ' unchecked.
            If HiddenShare = "1" Then
                KryptonCheckBox69.Checked = True
            Else
                KryptonCheckBox69.Checked = False
            End If
            ' CheckState.Checked converts to True and Unchecked to False, so the snapshot equals
            ' the Checked value just assigned.
            NET_SECURITY_LOAD_VALS(1) = CBool(KryptonCheckBox69.CheckState)
        Catch
            KryptonCheckBox69.Checked = False
            NET_SECURITY_LOAD_VALS(1) = False
        End Try
        ' Unlike the first read, this and later reads have no Try, so an exception from GetValue
        ' propagates out of the load.
        Dim DisableNetAccess As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Network", "NoEntireNetwork", "0"))
        If DisableNetAccess = "1" Then
            KryptonCheckBox68.Checked = True
        Else
            KryptonCheckBox68.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(2) = CBool(KryptonCheckBox68.CheckState)
        Dim DenyRemoteDesktop As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows NT\Terminal Services", "fDenyTSConnections", "0"))
        If DenyRemoteDesktop = "1" Then
            KryptonCheckBox70.Checked = True
        Else
            KryptonCheckBox70.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(3) = CBool(KryptonCheckBox70.CheckState)
        Dim NetShareEnabled As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters", "AutoShareServer", "0"))
        Dim NetShareEnabled2 As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters", "AutoShareWks", "0"))
        ' Both values must be "1": AutoShareServer 1 with AutoShareWks 0 shows unchecked, and
        ' checking the box then writes 1 to both.
        If NetShareEnabled = "1" And NetShareEnabled2 = "1" Then
            KryptonCheckBox67.Checked = True
        Else
            KryptonCheckBox67.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(4) = CBool(KryptonCheckBox67.CheckState)
        Dim ShareDetailsToAnonymous As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Lsa", "RestrictAnonymous", "0"))
        If ShareDetailsToAnonymous = "1" Then
            KryptonCheckBox71.Checked = True
        Else
            KryptonCheckBox71.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(5) = CBool(KryptonCheckBox71.CheckState)
        Dim NoRecentDocsNetwork As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsNetHood", "0"))
        If NoRecentDocsNetwork = "1" Then
            KryptonCheckBox73.Checked = True
        Else
            KryptonCheckBox73.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(6) = CBool(KryptonCheckBox73.CheckState)
        Dim DisableBrowse As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences\HME", "DisableBrowse", "0"))
        If DisableBrowse = "1" Then
            KryptonCheckBox72.Checked = True
        Else
            KryptonCheckBox72.Checked = False
        End If
        NET_SECURITY_LOAD_VALS(7) = CBool(KryptonCheckBox72.CheckState)
    End Sub

    ''' <summary>
    ''' Writes back the network options whose boxes differ from NET_SECURITY_LOAD_VALS; an option
    ''' set at load and still set is not rewritten.
    ''' </summary>
    Sub Apply_NET_Security_Tweaks()
        If Not KryptonCheckBox69.Checked = NET_SECURITY_LOAD_VALS(1) Then
            If KryptonCheckBox69.Checked Then
                ' The string "1" is stored as DWORD 1 because the kind is given explicitly;
                ' SetValue creates missing keys under the hive.
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters",
                "hidden", "1", RegistryValueKind.DWord)
            Else
                ' Removal expects the key to exist: DeleteValue with False ignores a missing
                ' value, but a missing key makes OpenSubKey return Nothing and the call throws.
                Using subkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\services\LanmanServer\Parameters", True)
                    subkey.DeleteValue("hidden", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox68.Checked = NET_SECURITY_LOAD_VALS(2) Then
            If KryptonCheckBox68.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Network",
                "NoEntireNetwork", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(
                "Software\Microsoft\Windows\CurrentVersion\Policies\Network", True)
                    subkey.DeleteValue("NoEntireNetwork", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox70.Checked = NET_SECURITY_LOAD_VALS(3) Then
            If KryptonCheckBox70.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows NT\Terminal Services",
                "fDenyTSConnections", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SOFTWARE\Policies\Microsoft\Windows NT\Terminal Services", True)
                    subkey.DeleteValue("fDenyTSConnections", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox67.Checked = NET_SECURITY_LOAD_VALS(4) Then
            If KryptonCheckBox67.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters",
                "AutoShareServer", "1", RegistryValueKind.DWord)
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters",
                "AutoShareWks", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\services\LanmanServer\Parameters", True)
                    ' Both values are removed together, undoing the pair that the checked branch
                    ' writes.
                    subkey.DeleteValue("AutoShareServer", False)
                    subkey.DeleteValue("AutoShareWks", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox71.Checked = NET_SECURITY_LOAD_VALS(5) Then
            If KryptonCheckBox71.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Lsa",
                "RestrictAnonymous", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(
                "SYSTEM\CurrentControlSet\Control\Lsa", True)
                    subkey.DeleteValue("RestrictAnonymous", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox73.Checked = NET_SECURITY_LOAD_VALS(6) Then
            If KryptonCheckBox73.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                "NoRecentDocsNetHood", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(
                "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    subkey.DeleteValue("NoRecentDocsNetHood", False)
                End Using
            End If
        End If
        If Not KryptonCheckBox72.Checked = NET_SECURITY_LOAD_VALS(7) Then
            If KryptonCheckBox72.Checked Then
                My.Computer.Registry.SetValue(
                "HKEY_CURRENT_USER\Software\Microsoft\MediaPlayer\Preferences\HME",
                "DisableBrowse", "1", RegistryValueKind.DWord)
            Else
                Using subkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(
                "Software\Microsoft\MediaPlayer\Preferences\HME", True)
                    subkey.DeleteValue("DisableBrowse", False)
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the UAC settings program from the system directory; any failure to start it reaches
    ''' the click handler's caller.
    ''' </summary>
    Private Sub UAC_Button_Click(sender As System.Object, e As System.EventArgs) Handles UAC_Button.Click
        Process.Start(Environment.SystemDirectory & "\UserAccountControlSettings.exe")
    End Sub

    ''' <summary>
    ''' Fills the eight system option boxes and SYS_SECURITY_LOAD_VALS slots 1 to 8; this box order
    ''' must match the boxes array in Apply_System_Security_Tweaks.
    ''' </summary>
    Private Sub Load_System_Security_Tweaks()
        Dim DisableTaskMgr As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", "0"))
        If DisableTaskMgr = "1" Then
            KryptonCheckBox75.Checked = True
        Else
            KryptonCheckBox75.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(1) = CBool(KryptonCheckBox75.CheckState)
        ' Registry paths are case-insensitive, so SOFTWARE here names the same key that the apply
        ' method writes as Software.
        Dim DisableRegistry As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", "0"))
        If DisableRegistry = "1" Then
            KryptonCheckBox79.Checked = True
        Else
            KryptonCheckBox79.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(2) = CBool(KryptonCheckBox79.CheckState)
        Dim DisableCPanel As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", "0"))
        If DisableCPanel = "1" Then
            KryptonCheckBox81.Checked = True
        Else
            KryptonCheckBox81.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(3) = CBool(KryptonCheckBox81.CheckState)
        ' This value lives under the Policies branch rather than CurrentVersion\Policies, matching
        ' the fourth entry of the keys array in the apply method.
        Dim DisableCommand As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System", "DisableCMD", "0"))
        If DisableCommand = "1" Then
            KryptonCheckBox76.Checked = True
        Else
            KryptonCheckBox76.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(4) = CBool(KryptonCheckBox76.CheckState)
        Dim DisableWinKeys As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", "0"))
        If DisableWinKeys = "1" Then
            KryptonCheckBox77.Checked = True
        Else
            KryptonCheckBox77.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(5) = CBool(KryptonCheckBox77.CheckState)
        Dim DisableDesktop As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", "0"))
        If DisableDesktop = "1" Then
            KryptonCheckBox80.Checked = True
        Else
            KryptonCheckBox80.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(6) = CBool(KryptonCheckBox80.CheckState)
        Dim DisableContextMenu As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", "0"))
        If DisableContextMenu = "1" Then
            KryptonCheckBox82.Checked = True
        Else
            KryptonCheckBox82.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(7) = CBool(KryptonCheckBox82.CheckState)
        Dim DisableFolderOptions As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", "0"))
        If DisableFolderOptions = "1" Then
            KryptonCheckBox83.Checked = True
        Else
            KryptonCheckBox83.Checked = False
        End If
        SYS_SECURITY_LOAD_VALS(8) = CBool(KryptonCheckBox83.CheckState)
    End Sub

    ''' <summary>
    ''' Writes what Load_System_Security_Tweaks reads, for the boxes that differ from their loaded
    ''' state: on writes DWORD 1, off deletes the value.
    ''' </summary>
    Sub Apply_System_Security_Tweaks()
        ' boxes, keys and names are parallel arrays: entry i of each describes one option, so all
        ' three must keep the same order and length.
        Dim boxes() As KryptonCheckBox = {KryptonCheckBox75, KryptonCheckBox79, KryptonCheckBox81, KryptonCheckBox76, KryptonCheckBox77, KryptonCheckBox80, KryptonCheckBox82, KryptonCheckBox83}
        Dim keys() As String = {"Software\Microsoft\Windows\CurrentVersion\Policies\System", "Software\Microsoft\Windows\CurrentVersion\Policies\System", "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "Software\Policies\Microsoft\Windows\System", "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"}
        Dim names() As String = {"DisableTaskMgr", "DisableRegistryTools", "NoControlPanel", "DisableCMD", "NoWinKeys", "NoDesktop", "NoViewContextMenu", "NoFolderOptions"}
        ' Example: at i = 3 the loop uses KryptonCheckBox76, key
        ' Software\Policies\Microsoft\Windows\System and value DisableCMD.
        For i As Integer = 0 To boxes.Length - 1
            ' Snapshot slots start at 1, so box i is compared with slot i + 1; for i = 3 that is
            ' the slot Load_System_Security_Tweaks fills from DisableCMD.
            If boxes(i).Checked <> SYS_SECURITY_LOAD_VALS(i + 1) Then
                If boxes(i).Checked Then
                    ' The relative key is prefixed with the HKEY_CURRENT_USER root because
                    ' Registry.SetValue needs a full path, whereas OpenSubKey below is called on
                    ' CurrentUser directly.
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\" & keys(i), names(i), "1", RegistryValueKind.DWord)
                Else
                    ' A missing key makes OpenSubKey return Nothing, and DeleteValue then throws
                    ' out of the loop, leaving any later boxes unapplied.
                    Using subkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(keys(i), True)
                        subkey.DeleteValue(names(i), False)
                    End Using
                End If
            End If
        Next
    End Sub
End Class
