Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSubmenusAndUtilities()
        '
        'Context_Button
        '
        Context_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Context_Button.Location = New System.Drawing.Point(395, 4)
        Context_Button.Margin = New System.Windows.Forms.Padding(3, 4, 10, 1)
        Context_Button.Name = "Context_Button"
        Context_Button.Size = New System.Drawing.Size(190, 32)
        Context_Button.TabIndex = 2
        Context_Button.Values.Text = "Context Menu Tweaks"
        '
        'Aero_Button
        '
        Aero_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Aero_Button.Location = New System.Drawing.Point(199, 4)
        Aero_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 1)
        Aero_Button.Name = "Aero_Button"
        Aero_Button.Size = New System.Drawing.Size(190, 32)
        Aero_Button.TabIndex = 1
        Aero_Button.Values.Text = "Windows Aero Tweaks"
        '
        'Performance_Submenu
        '
        Performance_Submenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Performance_Submenu.BackColor = System.Drawing.Color.Transparent
        Performance_Submenu.ColumnCount = 3
        Performance_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Performance_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Performance_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Performance_Submenu.Controls.Add(CPU_Button, 0, 0)
        Performance_Submenu.Controls.Add(Memory_Button, 2, 0)
        Performance_Submenu.Controls.Add(HDD_Button, 1, 0)
        Performance_Submenu.Location = New System.Drawing.Point(0, 0)
        Performance_Submenu.Name = "Performance_Submenu"
        Performance_Submenu.RowCount = 1
        Performance_Submenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Performance_Submenu.Size = New System.Drawing.Size(595, 37)
        Performance_Submenu.TabIndex = 2
        '
        'CPU_Button
        '
        Me.CPU_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CPU_Button.Checked = True
        Me.CPU_Button.Location = New System.Drawing.Point(8, 4)
        Me.CPU_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.CPU_Button.Name = "CPU_Button"
        Me.CPU_Button.Size = New System.Drawing.Size(185, 32)
        Me.CPU_Button.TabIndex = 0
        Me.CPU_Button.Values.Image = My.Resources.Resources.Memory
        Me.CPU_Button.Values.Text = "CPU Tweaks"
        '
        'Memory_Button
        '
        Memory_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Memory_Button.Location = New System.Drawing.Point(395, 4)
        Memory_Button.Margin = New System.Windows.Forms.Padding(3, 4, 10, 1)
        Memory_Button.Name = "Memory_Button"
        Memory_Button.Size = New System.Drawing.Size(190, 32)
        Memory_Button.TabIndex = 2
        Memory_Button.Values.Image = My.Resources.Resources.Hardware
        Memory_Button.Values.Text = "Memory Tweaks"
        '
        'HDD_Button
        '
        HDD_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        HDD_Button.Location = New System.Drawing.Point(199, 4)
        HDD_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 1)
        HDD_Button.Name = "HDD_Button"
        HDD_Button.Size = New System.Drawing.Size(190, 32)
        HDD_Button.TabIndex = 1
        HDD_Button.Values.Image = My.Resources.Resources.Hard_Drive
        HDD_Button.Values.Text = "Hard Disk Tweaks"
        '
        'Utilities_Submenu
        '
        Utilities_Submenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Utilities_Submenu.BackColor = System.Drawing.Color.Transparent
        Utilities_Submenu.ColumnCount = 3
        Utilities_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Utilities_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Utilities_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Utilities_Submenu.Controls.Add(Mz_Utilities_Button, 0, 0)
        Utilities_Submenu.Controls.Add(Win_Utilities_Button, 1, 0)
        Utilities_Submenu.Controls.Add(KryptonButton8, 2, 0)
        Utilities_Submenu.Location = New System.Drawing.Point(0, 0)
        Utilities_Submenu.Name = "Utilities_Submenu"
        Utilities_Submenu.RowCount = 1
        Utilities_Submenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Utilities_Submenu.Size = New System.Drawing.Size(595, 37)
        Utilities_Submenu.TabIndex = 16
        '
        'Mz_Utilities_Button
        '
        Me.Mz_Utilities_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Mz_Utilities_Button.Checked = True
        Me.Mz_Utilities_Button.Location = New System.Drawing.Point(8, 4)
        Me.Mz_Utilities_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.Mz_Utilities_Button.Name = "Mz_Utilities_Button"
        Me.Mz_Utilities_Button.Size = New System.Drawing.Size(187, 32)
        Me.Mz_Utilities_Button.TabIndex = 0
        Me.Mz_Utilities_Button.Values.Text = "Gartalin Ultimate Tools"
        '
        'Win_Utilities_Button
        '
        Win_Utilities_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Win_Utilities_Button.Location = New System.Drawing.Point(201, 3)
        Win_Utilities_Button.Name = "Win_Utilities_Button"
        Win_Utilities_Button.Size = New System.Drawing.Size(192, 31)
        Win_Utilities_Button.TabIndex = 2
        Win_Utilities_Button.Values.Text = "Windows Tools"
        '
        'KryptonButton8
        '
        KryptonButton8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KryptonButton8.Location = New System.Drawing.Point(400, 3)
        KryptonButton8.Margin = New System.Windows.Forms.Padding(4, 3, 8, 3)
        KryptonButton8.Name = "KryptonButton8"
        KryptonButton8.Size = New System.Drawing.Size(187, 31)
        KryptonButton8.TabIndex = 3
        KryptonButton8.Values.Text = "Ultimate Control Panel"
        '
        'Internet_Submenu
        '
        Internet_Submenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Internet_Submenu.BackColor = System.Drawing.Color.Transparent
        Internet_Submenu.ColumnCount = 3
        Internet_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Internet_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Internet_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Internet_Submenu.Controls.Add(Firefox_Button, 2, 0)
        Internet_Submenu.Controls.Add(Network_Button, 0, 0)
        Internet_Submenu.Controls.Add(InternetExplorer_Button, 1, 0)
        Internet_Submenu.Location = New System.Drawing.Point(0, 0)
        Internet_Submenu.Name = "Internet_Submenu"
        Internet_Submenu.RowCount = 1
        Internet_Submenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Internet_Submenu.Size = New System.Drawing.Size(595, 37)
        Internet_Submenu.TabIndex = 10
        '
        'Firefox_Button
        '
        Firefox_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Firefox_Button.Location = New System.Drawing.Point(395, 4)
        Firefox_Button.Margin = New System.Windows.Forms.Padding(3, 4, 10, 1)
        Firefox_Button.Name = "Firefox_Button"
        Firefox_Button.Size = New System.Drawing.Size(190, 32)
        Firefox_Button.TabIndex = 2
        Firefox_Button.Values.Text = "Mozilla Firefox"
        '
        'Network_Button
        '
        Me.Network_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Network_Button.Checked = True
        Me.Network_Button.Location = New System.Drawing.Point(8, 4)
        Me.Network_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.Network_Button.Name = "Network_Button"
        Me.Network_Button.Size = New System.Drawing.Size(185, 32)
        Me.Network_Button.TabIndex = 0
        Me.Network_Button.Values.Text = "Network Tweaks"
        '
        'InternetExplorer_Button
        '
        InternetExplorer_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        InternetExplorer_Button.Location = New System.Drawing.Point(199, 4)
        InternetExplorer_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 1)
        InternetExplorer_Button.Name = "InternetExplorer_Button"
        InternetExplorer_Button.Size = New System.Drawing.Size(190, 32)
        InternetExplorer_Button.TabIndex = 1
        InternetExplorer_Button.Values.Text = "Internet Explorer"
        '
        'Win_Utilities_Panel
        '
        Win_Utilities_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Win_Utilities_Panel.Controls.Add(Me.TableLayoutPanel20)
        Win_Utilities_Panel.Location = New System.Drawing.Point(0, 41)
        Win_Utilities_Panel.Name = "Win_Utilities_Panel"
        Win_Utilities_Panel.Size = New System.Drawing.Size(594, 391)
        Win_Utilities_Panel.TabIndex = 17
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel7, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel13, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel14, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel15, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel16, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel17, 0, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel18, 0, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel19, 0, 8)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel20, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel21, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel22, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel23, 1, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel24, 1, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel25, 1, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel26, 1, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel27, 1, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel28, 1, 8)
        Me.TableLayoutPanel20.Controls.Add(Me.KryptonLinkLabel12, 0, 1)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(20, 9)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 9
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(572, 373)
        Me.TableLayoutPanel20.TabIndex = 10
        '
        'KryptonLinkLabel7
        '
        Me.KryptonLinkLabel7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel7.Location = New System.Drawing.Point(3, 10)
        Me.KryptonLinkLabel7.Name = "KryptonLinkLabel7"
        Me.KryptonLinkLabel7.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLinkLabel7.TabIndex = 0
        Me.KryptonLinkLabel7.Values.Text = "Registry Editor"
        '
        'KryptonLinkLabel13
        '
        Me.KryptonLinkLabel13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel13.Location = New System.Drawing.Point(3, 92)
        Me.KryptonLinkLabel13.Name = "KryptonLinkLabel13"
        Me.KryptonLinkLabel13.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLinkLabel13.TabIndex = 1
        Me.KryptonLinkLabel13.Values.Text = "Resource Monitor"
        '
        'KryptonLinkLabel14
        '
        Me.KryptonLinkLabel14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(3, 133)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLinkLabel14.TabIndex = 3
        Me.KryptonLinkLabel14.Values.Text = "Memory Diagnostics Tool"
        '
        'KryptonLinkLabel15
        '
        Me.KryptonLinkLabel15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel15.Location = New System.Drawing.Point(3, 174)
        Me.KryptonLinkLabel15.Name = "KryptonLinkLabel15"
        Me.KryptonLinkLabel15.Size = New System.Drawing.Size(128, 20)
        Me.KryptonLinkLabel15.TabIndex = 4
        Me.KryptonLinkLabel15.Values.Text = "System Configuration"
        '
        'KryptonLinkLabel16
        '
        Me.KryptonLinkLabel16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel16.Location = New System.Drawing.Point(3, 215)
        Me.KryptonLinkLabel16.Name = "KryptonLinkLabel16"
        Me.KryptonLinkLabel16.Size = New System.Drawing.Size(117, 20)
        Me.KryptonLinkLabel16.TabIndex = 6
        Me.KryptonLinkLabel16.Values.Text = "System Information"
        '
        'KryptonLinkLabel17
        '
        Me.KryptonLinkLabel17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel17.Location = New System.Drawing.Point(3, 256)
        Me.KryptonLinkLabel17.Name = "KryptonLinkLabel17"
        Me.KryptonLinkLabel17.Size = New System.Drawing.Size(113, 20)
        Me.KryptonLinkLabel17.TabIndex = 7
        Me.KryptonLinkLabel17.Values.Text = "Disk Defragmenter"
        '
        'KryptonLinkLabel18
        '
        Me.KryptonLinkLabel18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel18.Location = New System.Drawing.Point(3, 297)
        Me.KryptonLinkLabel18.Name = "KryptonLinkLabel18"
        Me.KryptonLinkLabel18.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLinkLabel18.TabIndex = 8
        Me.KryptonLinkLabel18.Values.Text = "Disk Check"
        '
        'KryptonLinkLabel19
        '
        Me.KryptonLinkLabel19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel19.Location = New System.Drawing.Point(3, 340)
        Me.KryptonLinkLabel19.Name = "KryptonLinkLabel19"
        Me.KryptonLinkLabel19.Size = New System.Drawing.Size(201, 20)
        Me.KryptonLinkLabel19.TabIndex = 9
        Me.KryptonLinkLabel19.Values.Text = "Reability and Performance Monitor"
        '
        'KryptonLinkLabel20
        '
        Me.KryptonLinkLabel20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel20.Location = New System.Drawing.Point(289, 10)
        Me.KryptonLinkLabel20.Name = "KryptonLinkLabel20"
        Me.KryptonLinkLabel20.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLinkLabel20.TabIndex = 0
        Me.KryptonLinkLabel20.Values.Text = "Task Scheduler"
        '
        'KryptonLinkLabel21
        '
        Me.KryptonLinkLabel21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel21.Location = New System.Drawing.Point(289, 51)
        Me.KryptonLinkLabel21.Name = "KryptonLinkLabel21"
        Me.KryptonLinkLabel21.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLinkLabel21.TabIndex = 0
        Me.KryptonLinkLabel21.Values.Text = "Event Viewer"
        '
        'KryptonLinkLabel22
        '
        Me.KryptonLinkLabel22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel22.Location = New System.Drawing.Point(289, 92)
        Me.KryptonLinkLabel22.Name = "KryptonLinkLabel22"
        Me.KryptonLinkLabel22.Size = New System.Drawing.Size(148, 20)
        Me.KryptonLinkLabel22.TabIndex = 0
        Me.KryptonLinkLabel22.Values.Text = "Support Diagnostics Tool"
        '
        'KryptonLinkLabel23
        '
        Me.KryptonLinkLabel23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel23.Location = New System.Drawing.Point(289, 133)
        Me.KryptonLinkLabel23.Name = "KryptonLinkLabel23"
        Me.KryptonLinkLabel23.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLinkLabel23.TabIndex = 0
        Me.KryptonLinkLabel23.Values.Text = "System Restore"
        '
        'KryptonLinkLabel24
        '
        Me.KryptonLinkLabel24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel24.Location = New System.Drawing.Point(289, 174)
        Me.KryptonLinkLabel24.Name = "KryptonLinkLabel24"
        Me.KryptonLinkLabel24.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLinkLabel24.TabIndex = 0
        Me.KryptonLinkLabel24.Values.Text = "Windows Features"
        '
        'KryptonLinkLabel25
        '
        Me.KryptonLinkLabel25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel25.Location = New System.Drawing.Point(289, 215)
        Me.KryptonLinkLabel25.Name = "KryptonLinkLabel25"
        Me.KryptonLinkLabel25.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLinkLabel25.TabIndex = 0
        Me.KryptonLinkLabel25.Values.Text = "Sync Center"
        '
        'KryptonLinkLabel26
        '
        Me.KryptonLinkLabel26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel26.Location = New System.Drawing.Point(289, 256)
        Me.KryptonLinkLabel26.Name = "KryptonLinkLabel26"
        Me.KryptonLinkLabel26.Size = New System.Drawing.Size(104, 20)
        Me.KryptonLinkLabel26.TabIndex = 0
        Me.KryptonLinkLabel26.Values.Text = "Windows Update"
        '
        'KryptonLinkLabel27
        '
        Me.KryptonLinkLabel27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel27.Location = New System.Drawing.Point(289, 297)
        Me.KryptonLinkLabel27.Name = "KryptonLinkLabel27"
        Me.KryptonLinkLabel27.Size = New System.Drawing.Size(166, 20)
        Me.KryptonLinkLabel27.TabIndex = 0
        Me.KryptonLinkLabel27.Values.Text = "Windows Remote Assistance"
        '
        'KryptonLinkLabel28
        '
        Me.KryptonLinkLabel28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel28.Location = New System.Drawing.Point(289, 340)
        Me.KryptonLinkLabel28.Name = "KryptonLinkLabel28"
        Me.KryptonLinkLabel28.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLinkLabel28.TabIndex = 0
        Me.KryptonLinkLabel28.Values.Text = "Remote Desktop Connection"
        '
        'KryptonLinkLabel12
        '
        Me.KryptonLinkLabel12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel12.Location = New System.Drawing.Point(3, 51)
        Me.KryptonLinkLabel12.Name = "KryptonLinkLabel12"
        Me.KryptonLinkLabel12.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLinkLabel12.TabIndex = 2
        Me.KryptonLinkLabel12.Values.Text = "Task Manager"
        '
        'Mz_Utilities_Panel
        '
        Mz_Utilities_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Mz_Utilities_Panel.Controls.Add(Me.TableLayoutPanel19)
        Mz_Utilities_Panel.Location = New System.Drawing.Point(0, 41)
        Mz_Utilities_Panel.Name = "Mz_Utilities_Panel"
        Mz_Utilities_Panel.Size = New System.Drawing.Size(594, 391)
        Mz_Utilities_Panel.TabIndex = 15
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel2, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel3, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel4, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel5, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel6, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel8, 0, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel9, 0, 6)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel10, 0, 7)
        Me.TableLayoutPanel19.Controls.Add(Me.KryptonLinkLabel11, 0, 8)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(26, 7)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 9
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(558, 375)
        Me.TableLayoutPanel19.TabIndex = 10
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(3, 10)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(259, 20)
        Me.KryptonLinkLabel2.TabIndex = 0
        Me.KryptonLinkLabel2.Values.Text = "Fine tune your computer to play games faster"
        '
        'KryptonLinkLabel3
        '
        Me.KryptonLinkLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(3, 51)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(172, 20)
        Me.KryptonLinkLabel3.TabIndex = 1
        Me.KryptonLinkLabel3.Values.Text = "Advance CPU optimizer utility"
        '
        'KryptonLinkLabel4
        '
        Me.KryptonLinkLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(3, 92)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(178, 20)
        Me.KryptonLinkLabel4.TabIndex = 2
        Me.KryptonLinkLabel4.Values.Text = "Smart RAM optimization utility"
        '
        'KryptonLinkLabel5
        '
        Me.KryptonLinkLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel5.Location = New System.Drawing.Point(3, 133)
        Me.KryptonLinkLabel5.Name = "KryptonLinkLabel5"
        Me.KryptonLinkLabel5.Size = New System.Drawing.Size(229, 20)
        Me.KryptonLinkLabel5.TabIndex = 3
        Me.KryptonLinkLabel5.Values.Text = "Intelligent PC cleaner for your computer"
        '
        'KryptonLinkLabel6
        '
        Me.KryptonLinkLabel6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel6.Location = New System.Drawing.Point(3, 174)
        Me.KryptonLinkLabel6.Name = "KryptonLinkLabel6"
        Me.KryptonLinkLabel6.Size = New System.Drawing.Size(209, 20)
        Me.KryptonLinkLabel6.TabIndex = 4
        Me.KryptonLinkLabel6.Values.Text = "Defrag && compact Windows registry"
        '
        'KryptonLinkLabel8
        '
        Me.KryptonLinkLabel8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel8.Location = New System.Drawing.Point(3, 215)
        Me.KryptonLinkLabel8.Name = "KryptonLinkLabel8"
        Me.KryptonLinkLabel8.Size = New System.Drawing.Size(239, 20)
        Me.KryptonLinkLabel8.TabIndex = 6
        Me.KryptonLinkLabel8.Values.Text = "Complete Windows services manager tool"
        '
        'KryptonLinkLabel9
        '
        Me.KryptonLinkLabel9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel9.Location = New System.Drawing.Point(3, 256)
        Me.KryptonLinkLabel9.Name = "KryptonLinkLabel9"
        Me.KryptonLinkLabel9.Size = New System.Drawing.Size(154, 20)
        Me.KryptonLinkLabel9.TabIndex = 7
        Me.KryptonLinkLabel9.Values.Text = "Manage Windows start up"
        '
        'KryptonLinkLabel10
        '
        Me.KryptonLinkLabel10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel10.Location = New System.Drawing.Point(3, 297)
        Me.KryptonLinkLabel10.Name = "KryptonLinkLabel10"
        Me.KryptonLinkLabel10.Size = New System.Drawing.Size(154, 20)
        Me.KryptonLinkLabel10.TabIndex = 8
        Me.KryptonLinkLabel10.Values.Text = "Easily schedule shutdowns"
        '
        'KryptonLinkLabel11
        '
        Me.KryptonLinkLabel11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLinkLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(3, 341)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(261, 20)
        Me.KryptonLinkLabel11.TabIndex = 9
        Me.KryptonLinkLabel11.Values.Text = "Handful power manager for laptops/netbooks"
        '
        'InternetExp_Panel
        '
        InternetExp_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        InternetExp_Panel.Controls.Add(KryptonHeader9)
        InternetExp_Panel.Controls.Add(GroupBox30)
        InternetExp_Panel.Location = New System.Drawing.Point(0, 41)
        InternetExp_Panel.Name = "InternetExp_Panel"
        InternetExp_Panel.Size = New System.Drawing.Size(594, 391)
        InternetExp_Panel.TabIndex = 12
        '
        'KryptonHeader9
        '
        KryptonHeader9.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        KryptonHeader9.Location = New System.Drawing.Point(21, 10)
        KryptonHeader9.Name = "KryptonHeader9"
        KryptonHeader9.Size = New System.Drawing.Size(145, 22)
        KryptonHeader9.TabIndex = 26
        KryptonHeader9.Values.Description = ""
        KryptonHeader9.Values.Heading = "Internet Explorer tweaks:"
        KryptonHeader9.Values.Image = Nothing
        '
        'GroupBox30
        '
        GroupBox30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GroupBox30.BackColor = System.Drawing.Color.Transparent
        GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        GroupBox30.Controls.Add(KryptonLabel3)
        GroupBox30.Controls.Add(KryptonTrackBar1)
        GroupBox30.Controls.Add(KryptonLabel16)
        GroupBox30.Controls.Add(TableLayoutPanel15)
        GroupBox30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        GroupBox30.ForeColor = System.Drawing.Color.Indigo
        GroupBox30.Location = New System.Drawing.Point(10, 17)
        GroupBox30.Name = "GroupBox30"
        GroupBox30.Size = New System.Drawing.Size(571, 360)
        GroupBox30.TabIndex = 25
        GroupBox30.TabStop = False
        '
        'KryptonLabel3
        '
        KryptonLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        KryptonLabel3.Location = New System.Drawing.Point(500, 315)
        KryptonLabel3.Name = "KryptonLabel3"
        KryptonLabel3.Size = New System.Drawing.Size(20, 26)
        KryptonLabel3.TabIndex = 20
        KryptonLabel3.Values.Text = "0"
        '
        'KryptonTrackBar1
        '
        KryptonTrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        KryptonTrackBar1.DrawBackground = True
        KryptonTrackBar1.Location = New System.Drawing.Point(32, 318)
        KryptonTrackBar1.Maximum = 20
        KryptonTrackBar1.Minimum = 1
        KryptonTrackBar1.Name = "KryptonTrackBar1"
        KryptonTrackBar1.Size = New System.Drawing.Size(461, 27)
        KryptonTrackBar1.TabIndex = 19
        KryptonTrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        KryptonTrackBar1.Value = 1
        '
        'KryptonLabel16
        '
        KryptonLabel16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        KryptonLabel16.Location = New System.Drawing.Point(26, 291)
        KryptonLabel16.Name = "KryptonLabel16"
        KryptonLabel16.Size = New System.Drawing.Size(206, 20)
        KryptonLabel16.TabIndex = 18
        KryptonLabel16.Values.Text = "Maximum simultaneous downloads:"
        '
        'TableLayoutPanel15
        '
        TableLayoutPanel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        TableLayoutPanel15.ColumnCount = 1
        TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        TableLayoutPanel15.Controls.Add(kryptonCheckBox49, 0, 0)
        TableLayoutPanel15.Controls.Add(kryptonCheckBox50, 0, 1)
        TableLayoutPanel15.Controls.Add(kryptonCheckBox59, 0, 2)
        TableLayoutPanel15.Controls.Add(kryptonCheckBox52, 0, 3)
        TableLayoutPanel15.Controls.Add(KryptonCheckBox45, 0, 4)
        TableLayoutPanel15.Controls.Add(kryptonCheckBox56, 0, 5)
        TableLayoutPanel15.Controls.Add(kryptonCheckBox55, 0, 6)
        TableLayoutPanel15.Location = New System.Drawing.Point(19, 23)
        TableLayoutPanel15.Name = "TableLayoutPanel15"
        TableLayoutPanel15.RowCount = 7
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
    End Sub

End Class
