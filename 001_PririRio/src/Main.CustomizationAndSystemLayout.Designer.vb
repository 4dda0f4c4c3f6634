Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCustomizationAndSystemPanels()
        Me.KryptonCheckBox62.Values.Text = "Add 'Copy To' option in files and folders context menu"
        Me.KryptonCheckBox63.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox63.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox63.Location = New System.Drawing.Point(3, 192)
        Me.KryptonCheckBox63.Name = "KryptonCheckBox63"
        Me.KryptonCheckBox63.Size = New System.Drawing.Size(324, 20)
        Me.KryptonCheckBox63.TabIndex = 0
        Me.KryptonCheckBox63.Values.Text = "Add 'Move To' option in files and folders context menu"
        Me.KryptonCheckBox64.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox64.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox64.Location = New System.Drawing.Point(3, 237)
        Me.KryptonCheckBox64.Name = "KryptonCheckBox64"
        Me.KryptonCheckBox64.Size = New System.Drawing.Size(363, 20)
        Me.KryptonCheckBox64.TabIndex = 0
        Me.KryptonCheckBox64.Values.Text = "Add 'Take Ownership' option in files and folders context menu"
        Me.KryptonCheckBox61.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox61.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox61.Location = New System.Drawing.Point(3, 57)
        Me.KryptonCheckBox61.Name = "KryptonCheckBox61"
        Me.KryptonCheckBox61.Size = New System.Drawing.Size(430, 20)
        Me.KryptonCheckBox61.TabIndex = 0
        Me.KryptonCheckBox61.Values.Text = "Create a context menu item to copy the contents of a '.txt' file to clipboard"
        Me.KryptonCheckBox60.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox60.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox60.Location = New System.Drawing.Point(3, 283)
        Me.KryptonCheckBox60.Name = "KryptonCheckBox60"
        Me.KryptonCheckBox60.Size = New System.Drawing.Size(281, 20)
        Me.KryptonCheckBox60.TabIndex = 0
        Me.KryptonCheckBox60.Values.Text = "Add Defrag command to drive(s) context menu"
        Me.KryptonCheckBox66.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox66.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox66.Location = New System.Drawing.Point(3, 102)
        Me.KryptonCheckBox66.Name = "KryptonCheckBox66"
        Me.KryptonCheckBox66.Size = New System.Drawing.Size(318, 20)
        Me.KryptonCheckBox66.TabIndex = 0
        Me.KryptonCheckBox66.Values.Text = "Add 'Command Prompt Here' in folders context menu"
        Me.AERO_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AERO_Panel.Controls.Add(Me.KryptonHeader14)
        Me.AERO_Panel.Controls.Add(Me.GroupBox9)
        Me.AERO_Panel.Location = New System.Drawing.Point(1, 41)
        Me.AERO_Panel.Name = "AERO_Panel"
        Me.AERO_Panel.Size = New System.Drawing.Size(594, 391)
        Me.AERO_Panel.TabIndex = 18
        Me.KryptonHeader14.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader14.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader14.Name = "KryptonHeader14"
        Me.KryptonHeader14.Size = New System.Drawing.Size(136, 22)
        Me.KryptonHeader14.TabIndex = 13
        Me.KryptonHeader14.Values.Description = ""
        Me.KryptonHeader14.Values.Heading = "Windows Aero Tweaks:"
        Me.KryptonHeader14.Values.Image = Nothing
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(572, 365)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        Me.TableLayoutPanel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.KryptonLabel20, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.KryptonLabel22, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.KryptonNumericUpDown5, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.KryptonNumericUpDown12, 1, 1)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(34, 283)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(524, 73)
        Me.TableLayoutPanel16.TabIndex = 1
        Me.KryptonLabel20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel20.Location = New System.Drawing.Point(3, 8)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(230, 20)
        Me.KryptonLabel20.TabIndex = 1
        Me.KryptonLabel20.Values.Text = "Number of displayed windows in Flip3D:"
        Me.KryptonLabel22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel22.Location = New System.Drawing.Point(3, 44)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(137, 20)
        Me.KryptonLabel22.TabIndex = 1
        Me.KryptonLabel22.Values.Text = "Windows border width:"
        Me.KryptonNumericUpDown5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown5.Location = New System.Drawing.Point(239, 7)
        Me.KryptonNumericUpDown5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.KryptonNumericUpDown5.Name = "KryptonNumericUpDown5"
        Me.KryptonNumericUpDown5.Size = New System.Drawing.Size(64, 22)
        Me.KryptonNumericUpDown5.TabIndex = 2
        Me.KryptonNumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonNumericUpDown12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown12.Location = New System.Drawing.Point(239, 43)
        Me.KryptonNumericUpDown12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.KryptonNumericUpDown12.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.KryptonNumericUpDown12.Name = "KryptonNumericUpDown12"
        Me.KryptonNumericUpDown12.Size = New System.Drawing.Size(64, 22)
        Me.KryptonNumericUpDown12.TabIndex = 2
        Me.KryptonNumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox23, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox46, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox37, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox53, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox57, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox48, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.KryptonCheckBox47, 0, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(19, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(537, 255)
        Me.TableLayoutPanel1.TabIndex = 0
        Me.KryptonCheckBox23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox23.Location = New System.Drawing.Point(3, 8)
        Me.KryptonCheckBox23.Name = "KryptonCheckBox23"
        Me.KryptonCheckBox23.Size = New System.Drawing.Size(478, 20)
        Me.KryptonCheckBox23.TabIndex = 0
        Me.KryptonCheckBox23.Values.Text = "Force enabling Windows Aero effects, by disabling hardware compatibility checking"
        Me.KryptonCheckBox46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox46.Location = New System.Drawing.Point(3, 116)
        Me.KryptonCheckBox46.Name = "KryptonCheckBox46"
        Me.KryptonCheckBox46.Size = New System.Drawing.Size(198, 20)
        Me.KryptonCheckBox46.TabIndex = 0
        Me.KryptonCheckBox46.Values.Text = "Disable Aero Glass transparency"
        Me.KryptonCheckBox37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox37.Location = New System.Drawing.Point(3, 44)
        Me.KryptonCheckBox37.Name = "KryptonCheckBox37"
        Me.KryptonCheckBox37.Size = New System.Drawing.Size(156, 20)
        Me.KryptonCheckBox37.TabIndex = 0
        Me.KryptonCheckBox37.Values.Text = "Disable Aero animations"
        Me.KryptonCheckBox53.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox53.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox53.Location = New System.Drawing.Point(3, 80)
        Me.KryptonCheckBox53.Name = "KryptonCheckBox53"
        Me.KryptonCheckBox53.Size = New System.Drawing.Size(123, 20)
        Me.KryptonCheckBox53.TabIndex = 0
        Me.KryptonCheckBox53.Values.Text = "Disable Aero Snap"
        Me.KryptonCheckBox57.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox57.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox57.Location = New System.Drawing.Point(3, 225)
        Me.KryptonCheckBox57.Name = "KryptonCheckBox57"
        Me.KryptonCheckBox57.Size = New System.Drawing.Size(309, 20)
        Me.KryptonCheckBox57.TabIndex = 0
        Me.KryptonCheckBox57.Values.Text = "Enable slow animations when pressing the 'Shift' key"
        Me.KryptonCheckBox48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox48.Location = New System.Drawing.Point(3, 188)
        Me.KryptonCheckBox48.Name = "KryptonCheckBox48"
        Me.KryptonCheckBox48.Size = New System.Drawing.Size(164, 20)
        Me.KryptonCheckBox48.TabIndex = 0
        Me.KryptonCheckBox48.Values.Text = "Enable elongated buttons"
        Me.KryptonCheckBox47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox47.Location = New System.Drawing.Point(3, 152)
        Me.KryptonCheckBox47.Name = "KryptonCheckBox47"
        Me.KryptonCheckBox47.Size = New System.Drawing.Size(151, 20)
        Me.KryptonCheckBox47.TabIndex = 0
        Me.KryptonCheckBox47.Values.Text = "Disable Aero Blur effect"
        Me.Taskbar_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Taskbar_Panel.Controls.Add(Me.KryptonHeader11)
        Me.Taskbar_Panel.Controls.Add(Me.GroupBox11)
        Me.Taskbar_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Taskbar_Panel.Name = "Taskbar_Panel"
        Me.Taskbar_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Taskbar_Panel.TabIndex = 8
        Me.KryptonHeader11.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader11.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader11.Name = "KryptonHeader11"
        Me.KryptonHeader11.Size = New System.Drawing.Size(96, 22)
        Me.KryptonHeader11.TabIndex = 13
        Me.KryptonHeader11.Values.Description = ""
        Me.KryptonHeader11.Values.Heading = "Taskbar tweaks:"
        Me.KryptonHeader11.Values.Image = Nothing
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.KryptonCheckBox43)
        Me.GroupBox11.Controls.Add(Me.KryptonGroupBox1)
        Me.GroupBox11.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(572, 359)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.KryptonCheckBox43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox43.Location = New System.Drawing.Point(29, 25)
        Me.KryptonCheckBox43.Name = "KryptonCheckBox43"
        Me.KryptonCheckBox43.Size = New System.Drawing.Size(197, 20)
        Me.KryptonCheckBox43.TabIndex = 4
        Me.KryptonCheckBox43.Values.Text = "Enable flashing Taskbar buttons"
        Me.KryptonGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(19, 32)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.TableLayoutPanel18)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(539, 103)
        Me.KryptonGroupBox1.TabIndex = 14
        Me.KryptonGroupBox1.Values.Heading = ""
        Me.TableLayoutPanel18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel18.Controls.Add(Me.KryptonRadioButton7, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.KryptonNumericUpDown9, 1, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.KryptonRadioButton8, 0, 1)
        Me.TableLayoutPanel18.Enabled = False
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(22, 15)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(500, 77)
        Me.TableLayoutPanel18.TabIndex = 1
        Me.KryptonRadioButton7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonRadioButton7.Location = New System.Drawing.Point(3, 9)
        Me.KryptonRadioButton7.Name = "KryptonRadioButton7"
        Me.KryptonRadioButton7.Size = New System.Drawing.Size(291, 20)
        Me.KryptonRadioButton7.TabIndex = 5
        Me.KryptonRadioButton7.Values.Text = "The button in the Taskbar will flash until it clicked"
        Me.KryptonNumericUpDown9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown9.Location = New System.Drawing.Point(309, 46)
        Me.KryptonNumericUpDown9.Name = "KryptonNumericUpDown9"
        Me.KryptonNumericUpDown9.Size = New System.Drawing.Size(65, 22)
        Me.KryptonNumericUpDown9.TabIndex = 3
        Me.KryptonNumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonRadioButton8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonRadioButton8.Location = New System.Drawing.Point(3, 47)
        Me.KryptonRadioButton8.Name = "KryptonRadioButton8"
        Me.KryptonRadioButton8.Size = New System.Drawing.Size(300, 20)
        Me.KryptonRadioButton8.TabIndex = 6
        Me.KryptonRadioButton8.Values.Text = "Number of times that button in the Taskbar flashes"
        Me.TableLayoutPanel17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonCheckBox20, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonCheckBox41, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonLabel21, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonNumericUpDown8, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonNumericUpDown7, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonLabel14, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonLabel15, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonLabel23, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonNumericUpDown10, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.KryptonLabel24, 2, 4)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(19, 152)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 5
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(534, 195)
        Me.TableLayoutPanel17.TabIndex = 0
        Me.KryptonCheckBox20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox20.Location = New System.Drawing.Point(3, 47)
        Me.KryptonCheckBox20.Name = "KryptonCheckBox20"
        Me.KryptonCheckBox20.Size = New System.Drawing.Size(176, 20)
        Me.KryptonCheckBox20.TabIndex = 10
        Me.KryptonCheckBox20.Values.Text = "Disable Taskbar balloon tips"
        Me.KryptonCheckBox41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox41.Location = New System.Drawing.Point(3, 9)
        Me.KryptonCheckBox41.Name = "KryptonCheckBox41"
        Me.KryptonCheckBox41.Size = New System.Drawing.Size(173, 20)
        Me.KryptonCheckBox41.TabIndex = 18
        Me.KryptonCheckBox41.Values.Text = "Make Taskbar icons smaller"
        Me.KryptonLabel21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel21.Location = New System.Drawing.Point(319, 123)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel21.TabIndex = 4
        Me.KryptonLabel21.Values.Text = " milliseconds"
        Me.KryptonNumericUpDown8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown8.Location = New System.Drawing.Point(248, 122)
        Me.KryptonNumericUpDown8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.KryptonNumericUpDown8.Name = "KryptonNumericUpDown8"
        Me.KryptonNumericUpDown8.Size = New System.Drawing.Size(65, 22)
        Me.KryptonNumericUpDown8.TabIndex = 3
        Me.KryptonNumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonNumericUpDown7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown7.Location = New System.Drawing.Point(248, 84)
        Me.KryptonNumericUpDown7.Name = "KryptonNumericUpDown7"
        Me.KryptonNumericUpDown7.Size = New System.Drawing.Size(65, 22)
        Me.KryptonNumericUpDown7.TabIndex = 1
        Me.KryptonNumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonLabel14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel14.Location = New System.Drawing.Point(3, 123)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(221, 20)
        Me.KryptonLabel14.TabIndex = 2
        Me.KryptonLabel14.Values.Text = "Thumbnails preview display delay time"
        Me.KryptonLabel15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 85)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(197, 20)
        Me.KryptonLabel15.TabIndex = 0
        Me.KryptonLabel15.Values.Text = "Number of items in the Jump Lists"
        Me.KryptonLabel23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel23.Location = New System.Drawing.Point(3, 163)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(239, 20)
        Me.KryptonLabel23.TabIndex = 2
        Me.KryptonLabel23.Values.Text = "Taskbar thumbnail live preview delay time"
        Me.KryptonNumericUpDown10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown10.Location = New System.Drawing.Point(248, 162)
        Me.KryptonNumericUpDown10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.KryptonNumericUpDown10.Name = "KryptonNumericUpDown10"
        Me.KryptonNumericUpDown10.Size = New System.Drawing.Size(65, 22)
        Me.KryptonNumericUpDown10.TabIndex = 3
        Me.KryptonNumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonLabel24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel24.Location = New System.Drawing.Point(319, 163)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel24.TabIndex = 4
        Me.KryptonLabel24.Values.Text = " milliseconds"
        Me.StartUp_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.StartUp_Panel.Controls.Add(Me.KryptonHeader8)
        Me.StartUp_Panel.Controls.Add(Me.GroupBox8)
        Me.StartUp_Panel.Location = New System.Drawing.Point(0, 41)
        Me.StartUp_Panel.Name = "StartUp_Panel"
        Me.StartUp_Panel.Size = New System.Drawing.Size(594, 391)
        Me.StartUp_Panel.TabIndex = 7
        Me.KryptonHeader8.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader8.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(146, 22)
        Me.KryptonHeader8.TabIndex = 11
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Windows startup tweaks:"
        Me.KryptonHeader8.Values.Image = Nothing
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(573, 355)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.TableLayoutPanel14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox19, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox28, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox29, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox30, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox31, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.KryptonCheckBox18, 0, 5)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(19, 22)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 6
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(541, 252)
        Me.TableLayoutPanel14.TabIndex = 7
        Me.KryptonCheckBox19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox19.Location = New System.Drawing.Point(3, 174)
        Me.KryptonCheckBox19.Name = "KryptonCheckBox19"
        Me.KryptonCheckBox19.Size = New System.Drawing.Size(270, 20)
        Me.KryptonCheckBox19.TabIndex = 11
        Me.KryptonCheckBox19.Values.Text = "Disable updating Group Policy during startup"
        Me.KryptonCheckBox28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox28.Location = New System.Drawing.Point(3, 133)
        Me.KryptonCheckBox28.Name = "KryptonCheckBox28"
        Me.KryptonCheckBox28.Size = New System.Drawing.Size(207, 20)
        Me.KryptonCheckBox28.TabIndex = 9
        Me.KryptonCheckBox28.Values.Text = "Restore folder windows at startup"
        Me.KryptonCheckBox29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox29.Location = New System.Drawing.Point(3, 92)
        Me.KryptonCheckBox29.Name = "KryptonCheckBox29"
        Me.KryptonCheckBox29.Size = New System.Drawing.Size(213, 20)
        Me.KryptonCheckBox29.TabIndex = 8
        Me.KryptonCheckBox29.Values.Text = "Run startup scripts asynchronously"
        Me.KryptonCheckBox30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox30.Location = New System.Drawing.Point(3, 10)
        Me.KryptonCheckBox30.Name = "KryptonCheckBox30"
        Me.KryptonCheckBox30.Size = New System.Drawing.Size(184, 20)
        Me.KryptonCheckBox30.TabIndex = 7
        Me.KryptonCheckBox30.Values.Text = "Enable boot defragmentation"
        Me.KryptonCheckBox31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox31.Location = New System.Drawing.Point(3, 51)
        Me.KryptonCheckBox31.Name = "KryptonCheckBox31"
        Me.KryptonCheckBox31.Size = New System.Drawing.Size(220, 20)
        Me.KryptonCheckBox31.TabIndex = 6
        Me.KryptonCheckBox31.Values.Text = "Turn off the Windows startup sound"
        Me.KryptonCheckBox18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox18.Location = New System.Drawing.Point(3, 218)
        Me.KryptonCheckBox18.Name = "KryptonCheckBox18"
        Me.KryptonCheckBox18.Size = New System.Drawing.Size(301, 20)
        Me.KryptonCheckBox18.TabIndex = 10
        Me.KryptonCheckBox18.Values.Text = "Disable auto-detection of IDE drives during startup"
        Me.TableLayoutPanel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.Controls.Add(Me.KryptonLabel12, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.KryptonNumericUpDown1, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.KryptonLabel13, 2, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(31, 291)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(533, 49)
        Me.TableLayoutPanel11.TabIndex = 8
        Me.KryptonLabel12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel12.Location = New System.Drawing.Point(3, 14)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(238, 20)
        Me.KryptonLabel12.TabIndex = 0
        Me.KryptonLabel12.Values.Text = "Delay for check disk scan times at startup: "
        Me.KryptonNumericUpDown1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown1.Location = New System.Drawing.Point(247, 13)
        Me.KryptonNumericUpDown1.Name = "KryptonNumericUpDown1"
        Me.KryptonNumericUpDown1.Size = New System.Drawing.Size(62, 22)
        Me.KryptonNumericUpDown1.TabIndex = 1
        Me.KryptonNumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonLabel13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel13.Location = New System.Drawing.Point(315, 14)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(55, 20)
        Me.KryptonLabel13.TabIndex = 2
        Me.KryptonLabel13.Values.Text = "seconds"
        Me.Shutdown_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Shutdown_Panel.Controls.Add(Me.KryptonHeader12)
        Me.Shutdown_Panel.Controls.Add(Me.GroupBox12)
        Me.Shutdown_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Shutdown_Panel.Name = "Shutdown_Panel"
        Me.Shutdown_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Shutdown_Panel.TabIndex = 6
        Me.KryptonHeader12.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader12.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader12.Name = "KryptonHeader12"
        Me.KryptonHeader12.Size = New System.Drawing.Size(165, 22)
        Me.KryptonHeader12.TabIndex = 11
        Me.KryptonHeader12.Values.Description = ""
        Me.KryptonHeader12.Values.Heading = "Windows shutdown  tweaks:"
        Me.KryptonHeader12.Values.Image = Nothing
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.KryptonComboBox4)
        Me.GroupBox12.Controls.Add(Me.KryptonLabel11)
        Me.GroupBox12.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox12.Controls.Add(Me.KryptonCheckBox27)
        Me.GroupBox12.Controls.Add(Me.KryptonCheckBox26)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(573, 360)
        Me.GroupBox12.TabIndex = 10
        Me.GroupBox12.TabStop = False
        Me.KryptonComboBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox4.DropDownWidth = 331
        Me.KryptonComboBox4.Location = New System.Drawing.Point(30, 60)
        Me.KryptonComboBox4.Name = "KryptonComboBox4"
        Me.KryptonComboBox4.Size = New System.Drawing.Size(331, 21)
        Me.KryptonComboBox4.TabIndex = 9
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel11.Location = New System.Drawing.Point(30, 31)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(142, 20)
        Me.KryptonLabel11.TabIndex = 8
    End Sub

End Class
