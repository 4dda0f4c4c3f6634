Option Strict On

Imports Microsoft.Win32
Imports PririRio
Imports Xunit

''' <summary>
''' The groups that the first commit wrote whole: the prepared registry shows on the boxes, a changed
''' box is written on apply, and an unchanged one keeps its value as it was, kind included.
''' </summary>
Public Class WholeGroupTests
    Inherits Program_Test

    ''' <summary>
    ''' Each constant is a full registry path whose root hive name lets Registry.SetValue and Read
    ''' address keys without opening them first.
    ''' </summary>
    Const Priority As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl"
    Const FileSystem As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem"
    Const IE As String = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main"
    Const InternetSettings As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings"
    Const DWM As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM"
    Const LanmanServer As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\LanmanServer\Parameters"

    <Fact>
    Public Sub CPU_Group_Loads_And_Applies()
        ' IRQ8Priority and IRQ0Priority are prepared as strings, so the later check of "1" also
        ' proves that apply left the kind alone instead of rewriting it as a number.
        Registry.SetValue(Priority, "IRQ8Priority", "1")
        Registry.SetValue(Priority, "IRQ0Priority", "1")
        Registry.SetValue(Priority, "Win32PrioritySeparation", 40, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Control\Session Manager", "ProcessorControl", 2, RegistryValueKind.DWord)
        ' Open_Main loads the boxes from the values just written; the four asserts below show how
        ' 40 for the priority separation and 2 for processor control appear on the CPU boxes.
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox33.Checked)
        Assert.True(form.KryptonRadioButton3.Checked)
        Assert.False(form.KryptonCheckBox1.Checked)
        Assert.False(form.KryptonCheckBox2.Checked)

        ' Choosing radio button 4 instead of 3 changes the priority separation from 40 to 38 on
        ' apply, and ticking box 1 leaves processor control at 0.
        form.KryptonRadioButton4.Checked = True
        form.KryptonCheckBox1.Checked = True
        form.KryptonCheckBox2.Checked = True
        form.Apply_CPU_Tweaks()
        Assert.Equal(38, Read(Priority, "Win32PrioritySeparation"))
        Assert.Equal(0, Read("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Control\Session Manager", "ProcessorControl"))
        ' IRQ8Priority was not touched through its box, so apply keeps the prepared string and its
        ' kind.
        Assert.Equal("1", Read(Priority, "IRQ8Priority"))
        ' The cache optimization writes the processor's L2 and L3 sizes, which load as ticked again.
        Assert.True(CInt(Read(MemoryManagement, "SecondLevelDataCache")) > 0)
        form.Get_Tweaks()
        Assert.True(form.KryptonCheckBox2.Checked)
    End Sub

    <Fact>
    Public Sub HDD_Group_Loads_And_Applies()
        ' NtfsDisableLastAccessUpdate is a string here, so it loads box 3 as ticked and, being
        ' unchanged, stays a string after apply.
        Registry.SetValue(FileSystem, "NtfsDisableLastAccessUpdate", "1")
        Registry.SetValue(FileSystem, "NtfsMftZoneReservation", 3, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox3.Checked)
        Assert.False(form.KryptonCheckBox4.Checked)
        ' The combo index is one less than the zone reservation: 3 in the registry selects index
        ' 2.
        Assert.Equal(2, form.KryptonComboBox1.SelectedIndex)

        form.KryptonCheckBox4.Checked = True
        ' Index 3 is written as reservation 4, the same off-by-one in the other direction.
        form.KryptonComboBox1.SelectedIndex = 3
        form.Apply_HDD_Tweaks()
        Assert.Equal(1, Read(FileSystem, "NtfsDisable8dot3NameCreation"))
        Assert.Equal(4, Read(FileSystem, "NtfsMftZoneReservation"))
        Assert.Equal("1", Read(FileSystem, "NtfsDisableLastAccessUpdate"))
        ' NtfsDisableCompression was never prepared and no box for it was changed, so apply leaves
        ' it absent rather than writing a default.
        Assert.Null(Read(FileSystem, "NtfsDisableCompression"))
    End Sub

    <Fact>
    Public Sub Internet_Explorer_Group_Loads_And_Applies()
        Registry.SetValue(IE, "NoUpdateCheck", "yes")
        Registry.SetValue(IE, "Show_ToolBar", "yes")
        ' UseClearType is prepared as "no" yet one of the boxes asserted below loads ticked, so
        ' that box reads the value inverted; unticking it writes "yes".
        Registry.SetValue(IE, "UseClearType", "no")
        Registry.SetValue(InternetSettings, "MaxConnectionsPerServer", 10, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.kryptonCheckBox52.Checked)
        Assert.True(form.kryptonCheckBox55.Checked)
        Assert.True(form.kryptonCheckBox49.Checked)
        Assert.True(form.kryptonCheckBox50.Checked)
        ' The label mirrors the connection count read from MaxConnectionsPerServer.
        Assert.Equal("10", form.KryptonLabel3.Text)

        form.kryptonCheckBox52.Checked = False
        form.kryptonCheckBox55.Checked = False
        form.kryptonCheckBox50.Checked = False
        ' The track bar value goes straight into the registry as a number on apply, 12 in, 12 out.
        form.KryptonTrackBar1.Value = 12
        form.Apply_IE_Tweaks()
        Assert.Equal("no", Read(IE, "NoUpdateCheck"))
        Assert.Equal("yes", Read(IE, "UseClearType"))
        Assert.Equal("no", Read(IE, "Show_ToolBar"))
        Assert.Equal(12, Read(InternetSettings, "MaxConnectionsPer1_0Server"))
        ' Page_Transitions stays absent after apply because no change was made that would write
        ' it.
        Assert.Null(Read(IE, "Page_Transitions"))
    End Sub

    <Fact>
    Public Sub Taskbar_Group_Loads_And_Applies()
        ' ForegroundLockTimeout is prepared as the string "100000" so that the check after the
        ' first apply shows an unchanged box keeps both the text and the kind.
        Registry.SetValue(Desktop, "ForegroundLockTimeout", "100000")
        Registry.SetValue(Desktop, "ForegroundFlashCount", 3, RegistryValueKind.DWord)
        Registry.SetValue(Advanced, "TaskbarSmallIcons", 1, RegistryValueKind.DWord)
        Registry.SetValue(Advanced, "Start_JumpListItems", "10")
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox43.Checked)
        Assert.True(form.KryptonRadioButton8.Checked)
        ' The flash count loads into the numeric box as a decimal, hence 3D.
        Assert.Equal(3D, form.KryptonNumericUpDown9.Value)
        Assert.True(form.KryptonCheckBox41.Checked)
        Assert.False(form.KryptonCheckBox20.Checked)
        Assert.Equal(10D, form.KryptonNumericUpDown7.Value)

        ' "Flash until clicked" writes 0, even after the count was changed, and the numbers nobody
        ' touched stay as they were.
        form.KryptonNumericUpDown9.Value = 5
        form.KryptonRadioButton7.Checked = True
        form.KryptonCheckBox41.Checked = False
        form.Apply_Taskbar_Tweaks()
        Assert.Equal(0, Read(Desktop, "ForegroundFlashCount"))
        Assert.Equal(0, Read(Advanced, "TaskbarSmallIcons"))
        Assert.Equal("100000", Read(Desktop, "ForegroundLockTimeout"))
        Assert.Equal("10", Read(Advanced, "Start_JumpListItems"))
        ' None of these three values was prepared, and apply writes none of them while their
        ' controls stay untouched.
        Assert.Null(Read(Advanced, "ExtendedUIHoverTime"))
        Assert.Null(Read(Advanced, "ThumbnailLivePreviewHoverTime"))
        Assert.Null(Read("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "TaskbarNoNotification"))

        ' Switching back from flash-until-clicked writes the count from the numeric box, 6 here.
        form.KryptonRadioButton8.Checked = True
        form.KryptonNumericUpDown9.Value = 6
        form.Apply_Taskbar_Tweaks()
        Assert.Equal(6, Read(Desktop, "ForegroundFlashCount"))

        ' The lock timeout that the box writes is a number, as Windows reads it.
        form.KryptonCheckBox43.Checked = False
        form.Apply_Taskbar_Tweaks()
        Assert.Equal(0, Read(Desktop, "ForegroundLockTimeout"))
    End Sub

    <Fact>
    Public Sub Aero_Group_Loads_And_Applies()
        ' EnableMachineCheck is a string "0" here; it loads a box as ticked and must come back
        ' unchanged, as a string, after apply.
        Registry.SetValue(DWM, "EnableMachineCheck", "0")
        Registry.SetValue(DWM, "UseAlternateButtons", 1, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Max3DWindows", 5, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox23.Checked)
        Assert.True(form.KryptonCheckBox48.Checked)
        Assert.False(form.KryptonCheckBox37.Checked)
        ' Max3DWindows from the current user's DWM key fills the numeric box, 5 in, 5D shown.
        Assert.Equal(5D, form.KryptonNumericUpDown5.Value)

        form.KryptonCheckBox37.Checked = True
        form.KryptonCheckBox48.Checked = False
        ' BorderWidth is written as the text "3", not a number, under the desktop window metrics
        ' key.
        form.KryptonNumericUpDown12.Value = 3
        form.Apply_Aero_Tweaks()
        Assert.Equal(0, Read(DWM, "Animations"))
        Assert.Equal(0, Read(DWM, "UseAlternateButtons"))
        Assert.Equal("3", Read("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "BorderWidth"))
        Assert.Equal("0", Read(DWM, "EnableMachineCheck"))
        ' Glass was never prepared and stays absent after apply.
        Assert.Null(Read(DWM, "Glass"))
    End Sub

    <Fact>
    Public Sub Context_Menu_Group_Loads_And_Applies()
        ' A default value under Directory\shell\cmd is enough for box 66 to load ticked, and apply
        ' keeps that text because the box is not changed.
        Registry.SetValue("HKEY_CLASSES_ROOT\Directory\shell\cmd", "", "Open command window here")
        ' The handler key is created empty and box 54 still loads unticked.
        Registry.ClassesRoot.CreateSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers").Close()
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox66.Checked)
        Assert.False(form.KryptonCheckBox54.Checked)

        ' Ticking boxes 54, 62 and 64 adds the three entries checked below: the runas command for
        ' all files, the copylist verb for folders, and the subkey under the context menu
        ' handlers.
        form.KryptonCheckBox54.Checked = True
        form.KryptonCheckBox62.Checked = True
        form.KryptonCheckBox64.Checked = True
        form.Apply_Context_Tweaks()
        Assert.Equal("cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F", Read("HKEY_CLASSES_ROOT\*\shell\runas\command", ""))
        Assert.Equal("Copy folder contents to clipboard", Read("HKEY_CLASSES_ROOT\Folder\shell\copylist", ""))
        Assert.NotNull(Registry.ClassesRoot.OpenSubKey("AllFilesystemObjects\shellex\ContextMenuHandlers\{C2FBB630-2971-11D1-A18C-00C04FD75D13}"))
        Assert.Equal("Open command window here", Read("HKEY_CLASSES_ROOT\Directory\shell\cmd", ""))
        ' Nothing was ticked that would add runas for drives, so that key stays absent.
        Assert.Null(Registry.ClassesRoot.OpenSubKey("Drive\shell\runas"))

        ' Unticking without applying and then reloading shows the box follows the registry, which
        ' now holds the entry written on apply.
        form.KryptonCheckBox54.Checked = False
        form.Get_Tweaks()
        Assert.True(form.KryptonCheckBox54.Checked)
    End Sub

    <Fact>
    Public Sub Network_Security_Group_Loads_And_Applies()
        ' The hidden flag is a string here and stays "1" after apply since its box is left as
        ' loaded.
        Registry.SetValue(LanmanServer, "hidden", "1")
        Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Lsa", "RestrictAnonymous", 1, RegistryValueKind.DWord)
        Dim form As Main = Open_Main()
        Assert.True(form.KryptonCheckBox69.Checked)
        Assert.True(form.KryptonCheckBox71.Checked)
        Assert.False(form.KryptonCheckBox68.Checked)

        form.KryptonCheckBox68.Checked = True
        ' Unticking box 71 deletes RestrictAnonymous rather than writing 0, as the null check
        ' below shows.
        form.KryptonCheckBox71.Checked = False
        form.Apply_NET_Security_Tweaks()
        Assert.Equal(1, Read("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Network", "NoEntireNetwork"))
        Assert.Null(Read("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Lsa", "RestrictAnonymous"))
        Assert.Equal("1", Read(LanmanServer, "hidden"))
    End Sub

End Class
