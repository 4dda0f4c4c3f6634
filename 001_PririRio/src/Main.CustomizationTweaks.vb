' Loads Windows appearance, taskbar and context-menu settings from the registry into the form's
' check boxes and number boxes, and writes back only the settings the user changed. Each Load
' method sets the controls and stores what it found in the AERO_LOAD_VALS and CONTEXT_LOAD_VALS
' arrays (TASKBAR_LOAD_VALS for the taskbar), and each Apply method compares the controls against
' those stored values before writing. Number boxes and radio buttons are tracked through flags set
' by their change handlers, and only while Load_Values_Done is True. Loading must therefore run
' before Load_Values_Done is set, or the values set by loading would be counted as user edits.
Imports Microsoft.Win32

Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Writes each taskbar setting only when its control differs from what was loaded or its change
    ''' flag is set, so an unchanged setting is never rewritten.
    ''' </summary>
    Sub Apply_Taskbar_Tweaks()

        ' A check box that still matches its loaded value skips both branches, so the registry
        ' entry is left as it was found.
        If KryptonCheckBox43.Checked <> TASKBAR_LOAD_VALS(1) Then
            If KryptonCheckBox43.Checked = True Then
                ' Stored as a DWORD, the kind that Windows reads for this name.
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundLockTimeout",
                 "200000", RegistryValueKind.DWord)
            Else
                ' Unticking writes 0 rather than deleting the value, so the name stays present
                ' afterwards.
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundLockTimeout",
                 "0", RegistryValueKind.DWord)
            End If
        End If


        ' Choosing one radio button clears the other, which sets both flags, so each block writes
        ' only for the button that is checked.
        If radio_taskbar_changed(1) = True And KryptonRadioButton7.Checked Then
            My.Computer.Registry.SetValue _
            ("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundFlashCount",
             "0", RegistryValueKind.DWord)
        End If

        ' This block and the next write the number of flashes, which Load_Taskbar_Tweaks reads into
        ' KryptonNumericUpDown9, and only while its radio button is checked.
        If radio_taskbar_changed(2) = True And KryptonRadioButton8.Checked Then
            My.Computer.Registry.SetValue _
               ("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundFlashCount",
                KryptonNumericUpDown9.Value.ToString, RegistryValueKind.DWord)
        End If

        ' If both the radio button and the number changed, this repeats the write above with the
        ' same number, and the stored result is the same.
        If updown_taskbar_values(1) = True And KryptonRadioButton8.Checked Then
            My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Control Panel\Desktop", "ForegroundFlashCount",
                KryptonNumericUpDown9.Value.ToString, RegistryValueKind.DWord)
        End If


        ' Ticked writes 1 and unticked writes 0, so the box maps directly onto TaskbarSmallIcons.
        If KryptonCheckBox41.Checked <> TASKBAR_LOAD_VALS(2) Then
            If KryptonCheckBox41.Checked = True Then
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced",
                 "TaskbarSmallIcons", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced",
                 "TaskbarSmallIcons", "0", RegistryValueKind.DWord)
            End If
        End If


        ' This value sits under the Policies branch of the current user's hive, unlike the
        ' Explorer\Advanced values around it.
        If KryptonCheckBox20.Checked <> TASKBAR_LOAD_VALS(3) Then
            If KryptonCheckBox20.Checked = True Then
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                 "TaskbarNoNotification", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer",
                 "TaskbarNoNotification", "0", RegistryValueKind.DWord)
            End If
        End If

        ' Unlike the flash count, this number is written whenever its box changed after loading,
        ' with no check box or radio button gating it.
        If updown_taskbar_values(2) = True Then
            My.Computer.Registry.SetValue _
            ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced",
             "Start_JumpListItems", KryptonNumericUpDown7.Value.ToString,
RegistryValueKind.DWord)
        End If

        ' The decimal from the number box is written in its string form, for example 400 becomes
        ' "400", and is stored as a DWORD.
        If updown_taskbar_values(3) = True Then
            My.Computer.Registry.SetValue _
            ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced",
             "ExtendedUIHoverTime", KryptonNumericUpDown8.Value.ToString,
RegistryValueKind.DWord)
        End If


        If updown_taskbar_values(4) = True Then
            My.Computer.Registry.SetValue _
            ("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced",
             "ThumbnailLivePreviewHoverTime",
KryptonNumericUpDown10.Value.ToString, RegistryValueKind.DWord)
        End If

    End Sub

    ''' <summary>
    ''' Marks the "no flashing" choice as changed. Changes made while the form is still loading are
    ''' not recorded, because Load_Values_Done is still False then.
    ''' </summary>
    Private Sub KryptonRadioButton7_CheckedChanged(sender As Object, e As EventArgs) _
Handles KryptonRadioButton7.CheckedChanged


        If Load_Values_Done = True Then
            radio_taskbar_changed(1) = True
        End If
    End Sub
    Private Sub KryptonRadioButton8_CheckedChanged(sender As Object, e As EventArgs) _
    Handles KryptonRadioButton8.CheckedChanged


        If Load_Values_Done = True Then
            radio_taskbar_changed(2) = True
        End If
    End Sub

    ''' <summary>
    ''' Has no Load_Values_Done check, so loading the check box state also enables or disables
    ''' TableLayoutPanel18 to match it.
    ''' </summary>
    Private Sub KryptonCheckBox43_CheckedChanged(sender As Object, e As EventArgs) _
    Handles KryptonCheckBox43.CheckedChanged

        If KryptonCheckBox43.Checked = False Then
            TableLayoutPanel18.Enabled = False

        Else

            TableLayoutPanel18.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Any value change after loading sets the flag, even if the user returns to the original
    ''' number, so Apply then rewrites the same value.
    ''' </summary>
    Private Sub KryptonNumericUpDown9_ValueChanged(sender As Object, e As EventArgs) _
Handles KryptonNumericUpDown9.ValueChanged

        If Load_Values_Done = True Then
            updown_taskbar_values(1) = True
        End If
    End Sub

    Private Sub KryptonNumericUpDown7_ValueChanged(sender As Object, e As EventArgs) _
    Handles KryptonNumericUpDown7.ValueChanged

        If Load_Values_Done = True Then
            updown_taskbar_values(2) = True
        End If
    End Sub

    Private Sub KryptonNumericUpDown8_ValueChanged(sender As Object, e As EventArgs) _
    Handles KryptonNumericUpDown8.ValueChanged


        If Load_Values_Done = True Then
            updown_taskbar_values(3) = True
        End If
    End Sub

    Private Sub KryptonNumericUpDown10_ValueChanged(sender As Object, e As EventArgs) _
    Handles KryptonNumericUpDown10.ValueChanged

        If Load_Values_Done = True Then
            updown_taskbar_values(4) = True
        End If

    End Sub

    ''' <summary>
    ''' Reads each DWM and desktop value, shows it as a check box or number, and records the check
    ''' state in AERO_LOAD_VALS slots 1 to 7 for Apply_Aero_Tweaks to compare against.
    ''' </summary>
    Private Sub Load_Aero_Tweaks()
        Dim reg_value As String


        ' The third argument is returned when the value is absent, so a missing EnableMachineCheck
        ' reads as "1" and leaves the box unticked. A missing key returns Nothing, which also
        ' fails the "0" test.
        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "EnableMachineCheck", "1")

        ' These boxes are inverted: a ticked box means the registry holds 0. For example,
        ' Animations = 0 ticks KryptonCheckBox37.
        If reg_value = "0" Then
            KryptonCheckBox23.Checked = True
        Else
            KryptonCheckBox23.Checked = False
        End If
        ' The slot is recorded after the box is set, so it holds the state as loaded rather than
        ' any later user edit.
        AERO_LOAD_VALS(1) = KryptonCheckBox23.CheckState

        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Animations", "1")
        If reg_value = "0" Then
            KryptonCheckBox37.Checked = True
        Else
            KryptonCheckBox37.Checked = False
        End If
        AERO_LOAD_VALS(2) = KryptonCheckBox37.CheckState


        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_CURRENT_USER\Control Panel\Desktop", "WindowArrangementActive", "1")
        If reg_value = "0" Then
            KryptonCheckBox53.Checked = True
        Else
            KryptonCheckBox53.Checked = False
        End If
        AERO_LOAD_VALS(3) = KryptonCheckBox53.CheckState

        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Glass", "1")
        If reg_value = "0" Then
            KryptonCheckBox46.Checked = True
        Else
            KryptonCheckBox46.Checked = False
        End If
        AERO_LOAD_VALS(4) = KryptonCheckBox46.CheckState

        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Blur", "1")
        If reg_value = "0" Then
            KryptonCheckBox47.Checked = True
        Else
            KryptonCheckBox47.Checked = False
        End If
        AERO_LOAD_VALS(5) = KryptonCheckBox47.CheckState

        ' Unlike the boxes above, UseAlternateButtons and AnimationsShiftKey tick when the value
        ' is 1, with 0 as the default when missing.
        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "UseAlternateButtons", "0")
        If reg_value = "1" Then
            KryptonCheckBox48.Checked = True
        Else
            KryptonCheckBox48.Checked = False
        End If
        AERO_LOAD_VALS(6) = KryptonCheckBox48.CheckState


        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "AnimationsShiftKey", "0")
        If reg_value = "1" Then
            KryptonCheckBox57.Checked = True
        Else
            KryptonCheckBox57.Checked = False
        End If
        AERO_LOAD_VALS(7) = KryptonCheckBox57.CheckState


        reg_value = My.Computer.Registry.GetValue _
           ("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Max3DWindows", "0")


        ' Setting Value here raises the ValueChanged handler. That handler only flags slot 8 once
        ' Load_Values_Done is True, so loading does not count as a change. A number outside the
        ' box's Minimum to Maximum range raises an exception from the control.
        KryptonNumericUpDown5.Value = CInt(reg_value)

        reg_value = My.Computer.Registry.GetValue _
          ("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "BorderWidth", "0")


        KryptonNumericUpDown12.Value = CInt(reg_value)

    End Sub


    ''' <summary>
    ''' Mirrors Load_Aero_Tweaks. Each box is compared with its loaded state in slots 1 to 7, and
    ''' the same inversion is used when writing: ticked writes 0 for the first five settings and 1
    ''' for the last two.
    ''' </summary>
    Sub Apply_Aero_Tweaks()

        ' This compares a Boolean with the CheckState stored at load, so a box that ends where it
        ' started writes nothing.
        If KryptonCheckBox23.Checked <> AERO_LOAD_VALS(1) Then
            If KryptonCheckBox23.Checked = True Then
                My.Computer.Registry.SetValue _
                   ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "EnableMachineCheck", "0",
                    RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                   ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "EnableMachineCheck", "1",
                    RegistryValueKind.DWord)
            End If
        End If


        If KryptonCheckBox37.Checked <> AERO_LOAD_VALS(2) Then
            If KryptonCheckBox37.Checked = True Then
                My.Computer.Registry.SetValue _
                    ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Animations", "0",
                     RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                   ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Animations", "1",
                    RegistryValueKind.DWord)
            End If
        End If

        If KryptonCheckBox53.Checked <> AERO_LOAD_VALS(3) Then
            If KryptonCheckBox53.Checked = True Then
                My.Computer.Registry.SetValue _
                     ("HKEY_CURRENT_USER\Control Panel\Desktop", "WindowArrangementActive", "0",
                      RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                ("HKEY_CURRENT_USER\Control Panel\Desktop", "WindowArrangementActive", "1",
                 RegistryValueKind.DWord)
            End If
        End If

        If KryptonCheckBox46.Checked <> AERO_LOAD_VALS(4) Then
            If KryptonCheckBox46.Checked = True Then
                My.Computer.Registry.SetValue _
               ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Glass", "0",
                RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                     ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Glass", "1",
                      RegistryValueKind.DWord)
            End If
        End If

        If KryptonCheckBox47.Checked <> AERO_LOAD_VALS(5) Then
            If KryptonCheckBox47.Checked = True Then
                My.Computer.Registry.SetValue _
                   ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Blur", "0",
                    RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                      ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "Blur", "1",
                       RegistryValueKind.DWord)
            End If
        End If

        If KryptonCheckBox48.Checked <> AERO_LOAD_VALS(6) Then
            If KryptonCheckBox48.Checked = True Then
                My.Computer.Registry.SetValue _
                      ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "UseAlternateButtons", "1",
                       RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                      ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "UseAlternateButtons", "0",
                       RegistryValueKind.DWord)
            End If
        End If

        If KryptonCheckBox57.Checked <> AERO_LOAD_VALS(7) Then
            If KryptonCheckBox57.Checked = True Then
                My.Computer.Registry.SetValue _
                     ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "AnimationsShiftKey", "1",
                      RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue _
                      ("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\DWM", "AnimationsShiftKey", "0",
                       RegistryValueKind.DWord)
            End If
        End If

        ' Slots 8 and 9 hold change flags from the number box handlers, not loaded check states.
        If AERO_LOAD_VALS(8) = True Then
            ' Passes the decimal Value itself, not its string form, with the DWORD kind.
            My.Computer.Registry.SetValue _
           ("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Max3DWindows",
           KryptonNumericUpDown5.Value, RegistryValueKind.DWord)
        End If

        If AERO_LOAD_VALS(9) = True Then
            ' No value kind is given, so the number is written as a string value rather than a
            ' DWORD.
            My.Computer.Registry.SetValue _
           ("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "BorderWidth",
            KryptonNumericUpDown12.Value.ToString)
        End If

    End Sub



    ''' <summary>
    ''' Marks Max3DWindows for writing. Edits made while loading are ignored by the Load_Values_Done
    ''' check.
    ''' </summary>
    Private Sub KryptonNumericUpDown5_ValueChanged(sender As Object, e As EventArgs) _
    Handles KryptonNumericUpDown5.ValueChanged

        If Load_Values_Done = True Then
            AERO_LOAD_VALS(8) = True
        End If

    End Sub

    Private Sub KryptonNumericUpDown12_ValueChanged(sender As Object, e As EventArgs) _
    Handles KryptonNumericUpDown12.ValueChanged
        If Load_Values_Done = True Then
            AERO_LOAD_VALS(9) = True
        End If
    End Sub

    ''' <summary>
    ''' Ticks each context-menu box according to whether its key exists under HKEY_CLASSES_ROOT, and
    ''' records the result in CONTEXT_LOAD_VALS slots 1 to 7. Each key is read in its own Try, so a
    ''' failure in one does not stop the others.
    ''' </summary>
    Private Sub Load_Context_Tweaks()


        Dim key_name As Microsoft.Win32.RegistryKey

        Try
            ' The key is opened read-only, and only its existence matters. No values inside it are
            ' read.
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
           ("Folder\shell\copylist", False)
            If key_name IsNot Nothing Then

                KryptonCheckBox54.Checked = True

            Else
                KryptonCheckBox54.Checked = False

            End If

            ' This is recorded before Close, so when the key is absent and Close raises on
            ' Nothing, the empty Catch ends the block with the box and its slot already set.
            CONTEXT_LOAD_VALS(1) = KryptonCheckBox54.CheckState

            key_name.Close()

        Catch

        End Try


        Try
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
           ("SystemFileAssociations\text\shell\Clipboard", False)
            If key_name IsNot Nothing Then

                KryptonCheckBox61.Checked = True

            Else
                KryptonCheckBox61.Checked = False

            End If

            CONTEXT_LOAD_VALS(2) = KryptonCheckBox61.CheckState

            key_name.Close()

        Catch

        End Try



        Try
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
           ("Directory\shell\cmd", False)
            If key_name IsNot Nothing Then

                KryptonCheckBox66.Checked = True

            Else
                KryptonCheckBox66.Checked = False

            End If

            CONTEXT_LOAD_VALS(3) = KryptonCheckBox66.CheckState

            key_name.Close()
        Catch

        End Try


        Try
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
           ("AllFilesystemObjects\shellex\ContextMenuHandlers\{C2FBB630-2971-11D1-A18C-00C04FD75D13}", False)
            If key_name IsNot Nothing Then

                KryptonCheckBox62.Checked = True

            Else
                KryptonCheckBox62.Checked = False

            End If

            CONTEXT_LOAD_VALS(4) = KryptonCheckBox62.CheckState

            key_name.Close()

        Catch

        End Try

        Try
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
           ("AllFilesystemObjects\shellex\ContextMenuHandlers\{C2FBB631-2971-11D1-A18C-00C04FD75D13}", False)

            If key_name IsNot Nothing Then

                KryptonCheckBox63.Checked = True

            Else
                KryptonCheckBox63.Checked = False

            End If

            CONTEXT_LOAD_VALS(5) = KryptonCheckBox63.CheckState

            key_name.Close()

        Catch

        End Try

        ' This box needs two keys, one for files and one for folders. Both must exist for it to be
        ' ticked.
        Try
            Dim reg_key_VA As Microsoft.Win32.RegistryKey
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
                ("*\shell\runas\command", False)
            reg_key_VA = My.Computer.Registry.ClassesRoot.OpenSubKey _
                ("Directory\shell\runas", False)
            ' And evaluates both sides, which is possible here because both keys were opened
            ' beforehand. If either is Nothing, the box is unticked.
            If key_name IsNot Nothing And reg_key_VA IsNot Nothing Then

                KryptonCheckBox64.Checked = True

            Else
                KryptonCheckBox64.Checked = False

            End If

            CONTEXT_LOAD_VALS(6) = KryptonCheckBox64.CheckState

            ' key_name is checked before Close, but reg_key_VA is not. If reg_key_VA is missing,
            ' that Close raises and the empty Catch ends the block after slot 6 is already stored.
            If key_name IsNot Nothing Then key_name.Close()
            reg_key_VA.Close()
        Catch

        End Try

        ' Only the runas command key under Drive is tested, so a Drive runas entry without a
        ' command subkey leaves the box unticked.
        Try
            key_name = My.Computer.Registry.ClassesRoot.OpenSubKey _
          ("Drive\shell\runas\command", False)
            If key_name IsNot Nothing Then

                KryptonCheckBox60.Checked = True

            Else
                KryptonCheckBox60.Checked = False

            End If

            CONTEXT_LOAD_VALS(7) = KryptonCheckBox60.CheckState

            key_name.Close()
        Catch

        End Try

    End Sub

End Class
