' Starts the main window and switches between its views. On load the form closes if another
' process with the same name is running, reads the interface language from the current user's
' registry and loads translations. It then starts a background worker that marshals image,
' settings and icon loading back onto the window's thread; the worker's completion handler loads
' the remaining icons and sets Load_Values_Done. The first Shown event offers a registry backup
' and records in the registry that the offer was made. Navigation uses top-level check buttons
' that each raise a submenu, and sub-buttons inside each submenu that each raise a panel.
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.Win32
Imports System.IO

Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Order matters here: the single-instance check comes first so a second copy does nothing
    ''' else, and the language is read before the worker starts. The Performance view is selected
    ''' last.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Lets Windows briefly raise this process's thread priority, as it does for a foreground
        ' window.
        System.Diagnostics.Process.GetCurrentProcess.PriorityBoostEnabled = True


        ' The count includes this process, so a result of 2 or more means another copy is already
        ' running.
        If Process.GetProcessesByName("PririRio").Length > 1 Then
            Me.Close()
            Exit Sub
        End If

        ' GetValue returns the "English" default when the value name is missing under an existing
        ' key.
        Language = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Language", "English")

        ' GetValue gives Nothing when the key itself does not exist, so both the empty and missing
        ' cases fall back to English.
        If Language = "" Or Language = Nothing Then
            Language = "English"
        End If

        Load_Translation()

        ' The worker has the UI thread load images and the current settings once this method has
        ' returned. It starts after the language is read, because the loaders select items of the
        ' combo boxes that it fills.
        BackgroundWorker1.RunWorkerAsync()

        Try
            ' CPU settings are read here, before the Performance view is selected, so that view
            ' can show them. The worker's Get_Tweaks reads them again later. A failure is ignored
            ' so that loading continues.
            Load_CPU_Tweaks()
        Catch
        End Try

        ' Clicking the first top-level button raises the Performance submenu and sets the check
        ' states of the top-level buttons.
        KryptonCheckButton1.PerformClick()
    End Sub

    Private Sub Main_Shown() Handles Me.Shown

        Dim formval As Integer

        Try
            ' FormValue defaults to "0" when it is missing, so a new user sees the prompt. If CInt
            ' fails on a non-numeric value, the catch skips the prompt.
            formval = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\PririRio", "FormValue", "0"))

            If formval = 0 Then
                ' The index expression reduces to 10 for any array length; with 40 strings it is
                ' 40 - (40 - 10) = 10. If the array has 10 or fewer entries, the exception is
                ' swallowed by the catch.
                Dim dialogresult = KryptonMessageBox.Show(common_strs(common_strs.Length - (common_strs.Length - 10)), "Gartalin 7 Optimizer", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Warning)

                If dialogresult = Windows.Forms.DialogResult.OK Then
                    Dim backup_tool = Application.StartupPath & "\MzRegistryBackup.exe"
                    ' OK starts the backup program from the application folder, and Cancel skips
                    ' it. A start failure is swallowed by the catch.
                    Process.Start(backup_tool)
                End If

            End If
        Catch
        End Try

        ' This line runs outside the Try, so the flag is written even when the prompt failed. The
        ' prompt therefore appears at most once per user.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\PririRio", "FormValue", "1")
    End Sub

    ''' <summary>
    ''' Each loader has its own Try, so a failing loader does not stop the ones after it. Errors are
    ''' discarded without a trace, and the controls of a failed loader keep whatever state they had.
    ''' </summary>
    Public Sub Get_Tweaks()

        Try
            Load_CPU_Tweaks()
        Catch
        End Try

        Try
            Load_HDD_Tweaks()
        Catch
        End Try

        Try
            Load_Memory_Tweaks()
        Catch
        End Try

        Try
            Load_Core_Tweaks()
        Catch
        End Try

        Try
            Load_StartUp_Tweaks()
        Catch
        End Try

        Try
            Load_Shutdown_Tweaks()
        Catch
        End Try

        Try
            Load_Network_Tweaks()
        Catch
        End Try

        Try
            Load_IE_Tweaks()
        Catch

        End Try

        Try
            Load_Taskbar_Tweaks()
        Catch
        End Try

        Try
            Load_Aero_Tweaks()
        Catch
        End Try

        Try
            Load_Context_Tweaks()
        Catch
        End Try

        Try
            Load_NET_Security_Tweaks()
        Catch
        End Try

        Try
            Load_Aero_Tweaks()
        Catch
        End Try

        Try
            Load_System_Security_Tweaks()
        Catch
        End Try


    End Sub


    ''' <summary>
    ''' Indexes are positions in ImageList1. Several headers reuse the image of the button that
    ''' raises their panel; for example, 17, 18 and 19 are used by both the internet buttons and
    ''' their headers. Index 8 is shared by many labels.
    ''' </summary>
    Private Sub Load_Images()

        KryptonHeader1.Values.Image = ImageList1.Images(0)
        KryptonHeader2.Values.Image = ImageList1.Images(1)
        KryptonHeader3.Values.Image = ImageList1.Images(2)
        KryptonLabel2.Values.Image = ImageList1.Images(3)
        KryptonHeader4.Values.Image = ImageList1.Images(4)
        KryptonHeader5.Values.Image = ImageList1.Images(5)
        KryptonHeader6.Values.Image = ImageList1.Images(6)
        KryptonHeader7.Values.Image = ImageList1.Images(7)

        Core_Button.Values.Image = ImageList1.Images(7)
        StartUp_Button.Values.Image = ImageList1.Images(11)
        Shutdown_Button.Values.Image = ImageList1.Images(9)
        KryptonHeader12.Values.Image = ImageList1.Images(9)

        KryptonLabel5.Values.Image = ImageList1.Images(8)
        KryptonLabel6.Values.Image = ImageList1.Images(8)
        KryptonLabel7.Values.Image = ImageList1.Images(8)
        KryptonLabel11.Values.Image = ImageList1.Images(10)

        KryptonHeader8.Values.Image = ImageList1.Images(11)
        KryptonLabel12.Values.Image = ImageList1.Images(8)

        Network_Button.Values.Image = ImageList1.Images(17)
        InternetExplorer_Button.Values.Image = ImageList1.Images(18)
        Firefox_Button.Values.Image = ImageList1.Images(19)

        KryptonLabel16.Values.Image = ImageList1.Images(8)
        KryptonHeader10.Values.Image = ImageList1.Images(17)
        KryptonHeader9.Values.Image = ImageList1.Images(18)
        KryptonHeader13.Values.Image = ImageList1.Images(19)

        Taskbar_Button.Values.Image = ImageList1.Images(20)
        Aero_Button.Values.Image = ImageList1.Images(21)
        Context_Button.Values.Image = ImageList1.Images(22)

        KryptonHeader11.Values.Image = ImageList1.Images(20)
        KryptonHeader14.Values.Image = ImageList1.Images(21)
        KryptonHeader15.Values.Image = ImageList1.Images(22)

        KryptonLabel14.Values.Image = ImageList1.Images(8)
        KryptonLabel15.Values.Image = ImageList1.Images(8)
        KryptonLabel20.Values.Image = ImageList1.Images(8)
        KryptonLabel22.Values.Image = ImageList1.Images(8)
        KryptonLabel23.Values.Image = ImageList1.Images(8)

        SecNet_Button.Values.Image = ImageList1.Images(23)
        WinSec_Button.Values.Image = ImageList1.Images(24)
        UAC_Button.Values.Image = ImageList1.Images(25)

        KryptonHeader17.Values.Image = ImageList1.Images(24)
        KryptonHeader16.Values.Image = ImageList1.Images(23)

        Mz_Utilities_Button.Values.Image = ImageList1.Images(27)
        Win_Utilities_Button.Values.Image = ImageList1.Images(12)
        KryptonButton8.Values.Image = ImageList1.Images(26)

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ' Each loader runs on the window's thread, and DoWork waits for it. Invoke is not used,
        ' because under Mono it runs the loader here while the form is still being created.
        ' Load_Images is not wrapped, so a missing image index ends DoWork before any settings are
        ' loaded.
        EndInvoke(BeginInvoke(New MethodInvoker(AddressOf Load_Images)))

        ' Settings load only after the images have loaded, and the utility icons load only after
        ' the settings. Each BeginInvoke is awaited before the next one is queued.
        EndInvoke(BeginInvoke(New MethodInvoker(AddressOf Get_Tweaks)))
        EndInvoke(BeginInvoke(New MethodInvoker(AddressOf Load_Mz_Utilities_Icons)))

    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised even when DoWork threw, and its error is not inspected here.
    ''' Load_Values_Done is therefore set after a failed load as well.
    ''' </summary>
    Private Sub bw_ends() Handles BackgroundWorker1.RunWorkerCompleted

        Load_Win_Tools_Icons()
        Load_Values_Done = True

    End Sub

    ''' <summary>
    ''' Panels stack in one container, so BringToFront decides which one is visible. The three
    ''' Checked assignments keep exactly one button of the Performance group checked.
    ''' </summary>
    Private Sub HDD_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HDD_Button.Click
        HDD_Tweaks.BringToFront()
        CPU_Button.Checked = False
        HDD_Button.Checked = True
        Memory_Button.Checked = False
    End Sub

    Private Sub CPU_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CPU_Button.Click
        CPU_Panel.BringToFront()
        CPU_Button.Checked = True
        HDD_Button.Checked = False
        Memory_Button.Checked = False
    End Sub

    Private Sub Memory_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Memory_Button.Click
        Memory_Panel.BringToFront()
        CPU_Button.Checked = False
        HDD_Button.Checked = False
        Memory_Button.Checked = True
    End Sub

    ''' <summary>
    ''' Re-clicking whichever sub-button is checked brings that sub-button's panel back above the
    ''' panels of other views. If no sub-button is checked, no panel is raised.
    ''' </summary>
    Private Sub KryptonCheckButton1_Performance(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click

        If HDD_Button.Checked = True Then
            HDD_Button.PerformClick()
        End If

        If CPU_Button.Checked = True Then
            CPU_Button.PerformClick()
        End If

        If Memory_Button.Checked = True Then
            Memory_Button.PerformClick()
        End If

        Performance_Submenu.BringToFront()

        ' These states are set explicitly, so the clicked button ends up checked and its siblings
        ' unchecked, whatever state the click itself left.
        KryptonCheckButton1.Checked = True
        KryptonCheckButton2.Checked = False
        KryptonCheckButton3.Checked = False
        KryptonCheckButton4.Checked = False
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = False

    End Sub

    ''' <summary>
    ''' This handler follows the same pattern for the System view. It restores the checked Core,
    ''' Start-up or Shutdown panel, then raises the System submenu.
    ''' </summary>
    Private Sub KryptonCheckButton2_System(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton2.Click

        If Core_Button.Checked = True Then
            Core_Button.PerformClick()
        End If

        If StartUp_Button.Checked = True Then
            StartUp_Button.PerformClick()
        End If

        If Shutdown_Button.Checked = True Then
            Shutdown_Button.PerformClick()
        End If

        System_Submenu.BringToFront()

        KryptonCheckButton1.Checked = False
        KryptonCheckButton2.Checked = True
        KryptonCheckButton3.Checked = False
        KryptonCheckButton4.Checked = False
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = False

    End Sub

    ''' <summary>
    ''' Sub-buttons inside the System submenu are mutually exclusive in the same way as the
    ''' Performance ones.
    ''' </summary>
    Private Sub Core_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Core_Button.Click

        Core_Panel.BringToFront()
        Core_Button.Checked = True
        StartUp_Button.Checked = False
        Shutdown_Button.Checked = False

    End Sub

    Private Sub StartUp_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartUp_Button.Click

        StartUp_Panel.BringToFront()
        Core_Button.Checked = False
        StartUp_Button.Checked = True
        Shutdown_Button.Checked = False

    End Sub

    Private Sub Shutdown_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shutdown_Button.Click
        Shutdown_Panel.BringToFront()
        Core_Button.Checked = False
        StartUp_Button.Checked = False
        Shutdown_Button.Checked = True
    End Sub

    ''' <summary>
    ''' Restores the checked Network, Internet Explorer or Firefox panel before raising the Internet
    ''' submenu.
    ''' </summary>
    Private Sub KryptonCheckButton3_Internet(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton3.Click

        If Network_Button.Checked = True Then
            Network_Button.PerformClick()
        End If

        If InternetExplorer_Button.Checked = True Then
            InternetExplorer_Button.PerformClick()
        End If

        If Firefox_Button.Checked = True Then
            Firefox_Button.PerformClick()
        End If

        Internet_Submenu.BringToFront()

        KryptonCheckButton1.Checked = False
        KryptonCheckButton2.Checked = False
        KryptonCheckButton3.Checked = True
        KryptonCheckButton4.Checked = False
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = False


    End Sub

    ''' <summary>
    ''' Only the three internet sub-buttons are touched, so the top-level check states stay
    ''' unchanged.
    ''' </summary>
    Private Sub Network_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Network_Button.Click

        Network_Panel.BringToFront()
        Network_Button.Checked = True
        InternetExplorer_Button.Checked = False
        Firefox_Button.Checked = False

    End Sub

    Private Sub InternetExplorer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetExplorer_Button.Click

        InternetExp_Panel.BringToFront()
        Network_Button.Checked = False
        InternetExplorer_Button.Checked = True
        Firefox_Button.Checked = False

    End Sub

    Private Sub Firefox_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Firefox_Button.Click

        Firefox_Panel.BringToFront()
        Network_Button.Checked = False
        InternetExplorer_Button.Checked = False
        Firefox_Button.Checked = True

    End Sub

    ''' <summary>
    ''' This view has only two sub-buttons to restore, then it raises the Utilities submenu.
    ''' </summary>
    Private Sub KryptonCheckButton6_Utilities(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton6.Click

        If Mz_Utilities_Button.Checked = True Then
            Mz_Utilities_Button.PerformClick()
        End If

        If Win_Utilities_Button.Checked = True Then
            Win_Utilities_Button.PerformClick()
        End If

        Utilities_Submenu.BringToFront()

        KryptonCheckButton1.Checked = False
        KryptonCheckButton2.Checked = False
        KryptonCheckButton3.Checked = False
        KryptonCheckButton4.Checked = False
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = True

    End Sub

    ''' <summary>
    ''' Brings the first utilities panel to the front and keeps the utilities group exclusive.
    ''' </summary>
    Private Sub Mz_Utilities_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mz_Utilities_Button.Click

        Mz_Utilities_Panel.BringToFront()
        Mz_Utilities_Button.Checked = True
        Win_Utilities_Button.Checked = False

    End Sub

    Private Sub Win_Utilities_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Win_Utilities_Button.Click

        Win_Utilities_Panel.BringToFront()
        Mz_Utilities_Button.Checked = False
        Win_Utilities_Button.Checked = True

    End Sub

    ''' <summary>
    ''' Creates the folder on first use and opens it in Explorer. Any error, such as a read-only
    ''' application folder, is discarded.
    ''' </summary>
    Private Sub KryptonButton8_Launch_ControlPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click

        Try

            ' The folder name ends in a braced class identifier. Explorer uses that identifier to
            ' open the folder as the shell object registered under it.
            Dim control_panel As String = Application.StartupPath & "\Gartalin Ultimate Control Panel.{ED7BA470-8E54-465E-825C-99712043E01C}"

            If Not My.Computer.FileSystem.DirectoryExists(control_panel) = True Then
                My.Computer.FileSystem.CreateDirectory(control_panel)
            End If

            ' This passes the path as Explorer's argument. The folder is not started directly, so
            ' the shell resolves the class identifier.
            Process.Start("explorer.exe", control_panel)

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Restores the checked Taskbar, Aero or Context panel before raising the Customization
    ''' submenu.
    ''' </summary>
    Private Sub KryptonCheckButton4_Customization(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckButton4.Click

        If Taskbar_Button.Checked = True Then
            Taskbar_Button.PerformClick()
        End If

        If Aero_Button.Checked = True Then
            Aero_Button.PerformClick()
        End If

        If Context_Button.Checked = True Then
            Context_Button.PerformClick()
        End If

        Custom_Submenu.BringToFront()

        KryptonCheckButton1.Checked = False
        KryptonCheckButton2.Checked = False
        KryptonCheckButton3.Checked = False
        KryptonCheckButton4.Checked = True
        KryptonCheckButton5.Checked = False
        KryptonCheckButton6.Checked = False

    End Sub

    ''' <summary>
    ''' Raises the taskbar panel and leaves only the taskbar button checked among the three
    ''' customization sub-buttons.
    ''' </summary>
    Private Sub Taskbar_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taskbar_Button.Click
        Taskbar_Panel.BringToFront()
        Taskbar_Button.Checked = True
        Aero_Button.Checked = False
        Context_Button.Checked = False
    End Sub

End Class
