Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeInternetAndMemoryPanels()
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(526, 254)
        Me.TableLayoutPanel15.TabIndex = 17
        '
        'kryptonCheckBox49
        '
        Me.kryptonCheckBox49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox49.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox49.Location = New System.Drawing.Point(3, 8)
        Me.kryptonCheckBox49.Name = "kryptonCheckBox49"
        Me.kryptonCheckBox49.Size = New System.Drawing.Size(154, 20)
        Me.kryptonCheckBox49.TabIndex = 0
        Me.kryptonCheckBox49.Values.Text = "Disable page transitions"
        '
        'kryptonCheckBox50
        '
        Me.kryptonCheckBox50.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox50.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox50.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox50.Location = New System.Drawing.Point(3, 44)
        Me.kryptonCheckBox50.Name = "kryptonCheckBox50"
        Me.kryptonCheckBox50.Size = New System.Drawing.Size(155, 20)
        Me.kryptonCheckBox50.TabIndex = 1
        Me.kryptonCheckBox50.Values.Text = "Disable Clear Type fonts"
        '
        'kryptonCheckBox59
        '
        Me.kryptonCheckBox59.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox59.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox59.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox59.Location = New System.Drawing.Point(3, 80)
        Me.kryptonCheckBox59.Name = "kryptonCheckBox59"
        Me.kryptonCheckBox59.Size = New System.Drawing.Size(157, 20)
        Me.kryptonCheckBox59.TabIndex = 10
        Me.kryptonCheckBox59.Values.Text = "Disable smooth scrolling"
        '
        'kryptonCheckBox52
        '
        Me.kryptonCheckBox52.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox52.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox52.Location = New System.Drawing.Point(3, 116)
        Me.kryptonCheckBox52.Name = "kryptonCheckBox52"
        Me.kryptonCheckBox52.Size = New System.Drawing.Size(168, 20)
        Me.kryptonCheckBox52.TabIndex = 3
        Me.kryptonCheckBox52.Values.Text = "Disable automatic updates"
        '
        'KryptonCheckBox45
        '
        Me.KryptonCheckBox45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.KryptonCheckBox45.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox45.Location = New System.Drawing.Point(3, 152)
        Me.KryptonCheckBox45.Name = "KryptonCheckBox45"
        Me.KryptonCheckBox45.Size = New System.Drawing.Size(208, 20)
        Me.KryptonCheckBox45.TabIndex = 11
        Me.KryptonCheckBox45.Values.Text = "Place the menu above the taskbar"
        '
        'kryptonCheckBox56
        '
        Me.kryptonCheckBox56.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox56.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox56.Location = New System.Drawing.Point(3, 188)
        Me.kryptonCheckBox56.Name = "kryptonCheckBox56"
        Me.kryptonCheckBox56.Size = New System.Drawing.Size(173, 20)
        Me.kryptonCheckBox56.TabIndex = 13
        Me.kryptonCheckBox56.Values.Text = "Disable visual style controls"
        '
        'kryptonCheckBox55
        '
        Me.kryptonCheckBox55.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.kryptonCheckBox55.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox55.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox55.Location = New System.Drawing.Point(3, 225)
        Me.kryptonCheckBox55.Name = "kryptonCheckBox55"
        Me.kryptonCheckBox55.Size = New System.Drawing.Size(132, 20)
        Me.kryptonCheckBox55.TabIndex = 14
        Me.kryptonCheckBox55.Values.Text = "Always show menus"
        '
        'Network_Panel
        '
        Me.Network_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Network_Panel.Controls.Add(Me.KryptonHeader10)
        Me.Network_Panel.Controls.Add(Me.GroupBox10)
        Me.Network_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Network_Panel.Name = "Network_Panel"
        Me.Network_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Network_Panel.TabIndex = 11
        '
        'KryptonHeader10
        '
        Me.KryptonHeader10.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader10.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader10.Name = "KryptonHeader10"
        Me.KryptonHeader10.Size = New System.Drawing.Size(103, 22)
        Me.KryptonHeader10.TabIndex = 17
        Me.KryptonHeader10.Values.Description = ""
        Me.KryptonHeader10.Values.Heading = "Network Tweaks:"
        Me.KryptonHeader10.Values.Image = Nothing
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.TableLayoutPanel21)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(577, 365)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox32, 0, 6)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox25, 0, 9)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonNumericUpDown6, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox39, 0, 8)
        Me.TableLayoutPanel21.Controls.Add(Me.kryptonCheckBox58, 0, 7)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox24, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox44, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox42, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonNumericUpDown11, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox38, 0, 5)
        Me.TableLayoutPanel21.Controls.Add(Me.KryptonCheckBox40, 0, 3)
        Me.TableLayoutPanel21.Controls.Add(Me.kryptonCheckBox51, 0, 4)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(19, 21)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 10
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(528, 337)
        Me.TableLayoutPanel21.TabIndex = 59
        '
        'KryptonCheckBox32
        '
        Me.KryptonCheckBox32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox32.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox32.Location = New System.Drawing.Point(5, 204)
        Me.KryptonCheckBox32.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox32.Name = "KryptonCheckBox32"
        Me.KryptonCheckBox32.Size = New System.Drawing.Size(151, 20)
        Me.KryptonCheckBox32.TabIndex = 53
        Me.KryptonCheckBox32.Values.Text = "Enable NetDMA (TCPA) "
        '
        'KryptonCheckBox25
        '
        Me.KryptonCheckBox25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox25.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox25.Location = New System.Drawing.Point(5, 307)
        Me.KryptonCheckBox25.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox25.Name = "KryptonCheckBox25"
        Me.KryptonCheckBox25.Size = New System.Drawing.Size(201, 20)
        Me.KryptonCheckBox25.TabIndex = 54
        Me.KryptonCheckBox25.Values.Text = "Optimize host resolution priority"
        '
        'KryptonNumericUpDown6
        '
        Me.KryptonNumericUpDown6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown6.Enabled = False
        Me.KryptonNumericUpDown6.Location = New System.Drawing.Point(337, 38)
        Me.KryptonNumericUpDown6.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.KryptonNumericUpDown6.Name = "KryptonNumericUpDown6"
        Me.KryptonNumericUpDown6.Size = New System.Drawing.Size(68, 22)
        Me.KryptonNumericUpDown6.TabIndex = 45
        Me.KryptonNumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KryptonCheckBox39
        '
        Me.KryptonCheckBox39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox39.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox39.Location = New System.Drawing.Point(5, 270)
        Me.KryptonCheckBox39.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox39.Name = "KryptonCheckBox39"
        Me.KryptonCheckBox39.Size = New System.Drawing.Size(176, 20)
        Me.KryptonCheckBox39.TabIndex = 47
        Me.KryptonCheckBox39.Values.Text = "Optimize DNS error caching"
        '
        'kryptonCheckBox58
        '
        Me.kryptonCheckBox58.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox58.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox58.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox58.Location = New System.Drawing.Point(5, 237)
        Me.kryptonCheckBox58.Margin = New System.Windows.Forms.Padding(5)
        Me.kryptonCheckBox58.Name = "kryptonCheckBox58"
        Me.kryptonCheckBox58.Size = New System.Drawing.Size(158, 20)
        Me.kryptonCheckBox58.TabIndex = 52
        Me.kryptonCheckBox58.Values.Text = "Optimize keep alive time"
        '
        'KryptonCheckBox24
        '
        Me.KryptonCheckBox24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox24.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox24.Location = New System.Drawing.Point(3, 6)
        Me.KryptonCheckBox24.Name = "KryptonCheckBox24"
        Me.KryptonCheckBox24.Size = New System.Drawing.Size(270, 20)
        Me.KryptonCheckBox24.TabIndex = 55
        Me.KryptonCheckBox24.Values.Text = "Limit reserved bandwidth (Quality of Service):"
        '
        'KryptonCheckBox44
        '
        Me.KryptonCheckBox44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox44.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox44.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox44.Location = New System.Drawing.Point(3, 39)
        Me.KryptonCheckBox44.Name = "KryptonCheckBox44"
        Me.KryptonCheckBox44.Size = New System.Drawing.Size(293, 20)
        Me.KryptonCheckBox44.TabIndex = 44
        Me.KryptonCheckBox44.Values.Text = "TCP (Transmission Control Program) window size:"
        '
        'KryptonCheckBox42
        '
        Me.KryptonCheckBox42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox42.Enabled = False
        Me.KryptonCheckBox42.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox42.Location = New System.Drawing.Point(5, 72)
        Me.KryptonCheckBox42.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox42.Name = "KryptonCheckBox42"
        Me.KryptonCheckBox42.Size = New System.Drawing.Size(249, 20)
        Me.KryptonCheckBox42.TabIndex = 45
        Me.KryptonCheckBox42.Values.Text = "Enable large TCP window (RWIN) support"
        '
        'KryptonNumericUpDown11
        '
        Me.KryptonNumericUpDown11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonNumericUpDown11.Enabled = False
        Me.KryptonNumericUpDown11.Location = New System.Drawing.Point(337, 5)
        Me.KryptonNumericUpDown11.Name = "KryptonNumericUpDown11"
        Me.KryptonNumericUpDown11.Size = New System.Drawing.Size(68, 22)
        Me.KryptonNumericUpDown11.TabIndex = 57
        Me.KryptonNumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KryptonCheckBox38
        '
        Me.KryptonCheckBox38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox38.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox38.Location = New System.Drawing.Point(5, 171)
        Me.KryptonCheckBox38.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox38.Name = "KryptonCheckBox38"
        Me.KryptonCheckBox38.Size = New System.Drawing.Size(207, 20)
        Me.KryptonCheckBox38.TabIndex = 48
        Me.KryptonCheckBox38.Values.Text = "Enable DCA (Direct Cache Access)"
        '
        'KryptonCheckBox40
        '
        Me.KryptonCheckBox40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox40.ForeColor = System.Drawing.Color.White
        Me.KryptonCheckBox40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox40.Location = New System.Drawing.Point(5, 105)
        Me.KryptonCheckBox40.Margin = New System.Windows.Forms.Padding(5)
        Me.KryptonCheckBox40.Name = "KryptonCheckBox40"
        Me.KryptonCheckBox40.Size = New System.Drawing.Size(324, 20)
        Me.KryptonCheckBox40.TabIndex = 46
        Me.KryptonCheckBox40.Values.Text = "Enable CTCP as the default congestion control provider"
        '
        'kryptonCheckBox51
        '
        Me.kryptonCheckBox51.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.kryptonCheckBox51.ForeColor = System.Drawing.Color.White
        Me.kryptonCheckBox51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.kryptonCheckBox51.Location = New System.Drawing.Point(5, 138)
        Me.kryptonCheckBox51.Margin = New System.Windows.Forms.Padding(5)
        Me.kryptonCheckBox51.Name = "kryptonCheckBox51"
        Me.kryptonCheckBox51.Size = New System.Drawing.Size(210, 20)
        Me.kryptonCheckBox51.TabIndex = 51
        Me.kryptonCheckBox51.Values.Text = "Disable windows scaling heuristics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Core_Panel
        '
        Me.Core_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Core_Panel.Controls.Add(Me.KryptonHeader7)
        Me.Core_Panel.Controls.Add(Me.GroupBox7)
        Me.Core_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Core_Panel.Name = "Core_Panel"
        Me.Core_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Core_Panel.TabIndex = 5
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader7.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(121, 22)
        Me.KryptonHeader7.TabIndex = 11
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = "Core system tweaks:"
        Me.KryptonHeader7.Values.Image = Nothing
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(567, 360)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox21, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox22, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox17, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox13, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox36, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox35, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox34, 0, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.KryptonCheckBox65, 0, 7)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(19, 21)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 8
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(536, 328)
        Me.TableLayoutPanel10.TabIndex = 7
        '
        'KryptonCheckBox21
        '
        Me.KryptonCheckBox21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox21.Location = New System.Drawing.Point(3, 10)
        Me.KryptonCheckBox21.Name = "KryptonCheckBox21"
        Me.KryptonCheckBox21.Size = New System.Drawing.Size(319, 20)
        Me.KryptonCheckBox21.TabIndex = 7
        Me.KryptonCheckBox21.Values.Text = "Restart Desktop and Taskbar automatically after errors"
        '
        'KryptonCheckBox22
        '
        Me.KryptonCheckBox22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox22.Location = New System.Drawing.Point(3, 51)
        Me.KryptonCheckBox22.Name = "KryptonCheckBox22"
        Me.KryptonCheckBox22.Size = New System.Drawing.Size(263, 20)
        Me.KryptonCheckBox22.TabIndex = 6
        Me.KryptonCheckBox22.Values.Text = "Optimize the hard disk(s) when they are idle"
        '
        'KryptonCheckBox17
        '
        Me.KryptonCheckBox17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox17.Location = New System.Drawing.Point(3, 92)
        Me.KryptonCheckBox17.Name = "KryptonCheckBox17"
        Me.KryptonCheckBox17.Size = New System.Drawing.Size(267, 20)
        Me.KryptonCheckBox17.TabIndex = 11
        Me.KryptonCheckBox17.Values.Text = "Launch folder windows in a separate process"
        '
        'KryptonCheckBox13
        '
        Me.KryptonCheckBox13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox13.Location = New System.Drawing.Point(3, 133)
        Me.KryptonCheckBox13.Name = "KryptonCheckBox13"
        Me.KryptonCheckBox13.Size = New System.Drawing.Size(298, 20)
        Me.KryptonCheckBox13.TabIndex = 12
        Me.KryptonCheckBox13.Values.Text = "Launch Desktop and Taskbar in a separate process"
        '
        'KryptonCheckBox36
        '
        Me.KryptonCheckBox36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox36.Location = New System.Drawing.Point(3, 174)
        Me.KryptonCheckBox36.Name = "KryptonCheckBox36"
        Me.KryptonCheckBox36.Size = New System.Drawing.Size(242, 20)
        Me.KryptonCheckBox36.TabIndex = 17
        Me.KryptonCheckBox36.Values.Text = "Turn off program compatibility assistant"
        '
        'KryptonCheckBox35
        '
        Me.KryptonCheckBox35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox35.Location = New System.Drawing.Point(3, 215)
        Me.KryptonCheckBox35.Name = "KryptonCheckBox35"
        Me.KryptonCheckBox35.Size = New System.Drawing.Size(280, 20)
        Me.KryptonCheckBox35.TabIndex = 16
        Me.KryptonCheckBox35.Values.Text = "Disable file caching for the Workstasion service"
        '
        'KryptonCheckBox34
        '
        Me.KryptonCheckBox34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox34.Location = New System.Drawing.Point(3, 256)
        Me.KryptonCheckBox34.Name = "KryptonCheckBox34"
        Me.KryptonCheckBox34.Size = New System.Drawing.Size(172, 20)
        Me.KryptonCheckBox34.TabIndex = 15
        Me.KryptonCheckBox34.Values.Text = "Disable WMI event logging"
        '
        'KryptonCheckBox65
        '
        Me.KryptonCheckBox65.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox65.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox65.Location = New System.Drawing.Point(3, 297)
        Me.KryptonCheckBox65.Name = "KryptonCheckBox65"
        Me.KryptonCheckBox65.Size = New System.Drawing.Size(131, 20)
        Me.KryptonCheckBox65.TabIndex = 18
        Me.KryptonCheckBox65.Values.Text = "Disable WMI events"
        '
        'Memory_Panel
        '
        Me.Memory_Panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Memory_Panel.Controls.Add(Me.KryptonHeader6)
        Me.Memory_Panel.Controls.Add(Me.GroupBox6)
        Me.Memory_Panel.Controls.Add(Me.KryptonHeader5)
        Me.Memory_Panel.Controls.Add(Me.GroupBox5)
        Me.Memory_Panel.Controls.Add(Me.KryptonHeader4)
        Me.Memory_Panel.Controls.Add(Me.GroupBox4)
        Me.Memory_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Memory_Panel.Name = "Memory_Panel"
        Me.Memory_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Memory_Panel.TabIndex = 4
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader6.Location = New System.Drawing.Point(21, 272)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(271, 22)
        Me.KryptonHeader6.TabIndex = 15
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Windows Prefetch and Superfetch technologies:"
        Me.KryptonHeader6.Values.Image = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 279)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(575, 101)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.KryptonComboBox3, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.KryptonCheckBox11, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.KryptonCheckBox12, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.KryptonComboBox2, 1, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(19, 19)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(548, 78)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'KryptonComboBox3
        '
        Me.KryptonComboBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox3.DropDownWidth = 183
        Me.KryptonComboBox3.Location = New System.Drawing.Point(162, 48)
        Me.KryptonComboBox3.Name = "KryptonComboBox3"
        Me.KryptonComboBox3.Size = New System.Drawing.Size(256, 21)
        Me.KryptonComboBox3.TabIndex = 3
        '
        'KryptonCheckBox11
        '
        Me.KryptonCheckBox11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox11.Location = New System.Drawing.Point(3, 9)
        Me.KryptonCheckBox11.Name = "KryptonCheckBox11"
        Me.KryptonCheckBox11.Size = New System.Drawing.Size(121, 20)
        Me.KryptonCheckBox11.TabIndex = 0
        Me.KryptonCheckBox11.Values.Text = "Enable Prefetcher:"
        '
        'KryptonCheckBox12
        '
        Me.KryptonCheckBox12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox12.Location = New System.Drawing.Point(3, 48)
        Me.KryptonCheckBox12.Name = "KryptonCheckBox12"
        Me.KryptonCheckBox12.Size = New System.Drawing.Size(153, 20)
        Me.KryptonCheckBox12.TabIndex = 1
        Me.KryptonCheckBox12.Values.Text = "Enable SuperPrefetcher:"
        '
        'KryptonComboBox2
        '
        Me.KryptonComboBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox2.DropDownWidth = 207
        Me.KryptonComboBox2.Location = New System.Drawing.Point(162, 9)
        Me.KryptonComboBox2.Name = "KryptonComboBox2"
        Me.KryptonComboBox2.Size = New System.Drawing.Size(256, 21)
        Me.KryptonComboBox2.TabIndex = 2
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader5.Location = New System.Drawing.Point(21, 188)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(222, 22)
        Me.KryptonHeader5.TabIndex = 13
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "Optimize memory usage allocation for:"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 195)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(574, 64)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.KryptonRadioButton6, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.KryptonRadioButton5, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(15, 17)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(551, 42)
        Me.TableLayoutPanel8.TabIndex = 8
        '
        'KryptonRadioButton6
        '
        Me.KryptonRadioButton6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonRadioButton6.Location = New System.Drawing.Point(325, 11)
        Me.KryptonRadioButton6.Margin = New System.Windows.Forms.Padding(50, 3, 3, 3)
        Me.KryptonRadioButton6.Name = "KryptonRadioButton6"
        Me.KryptonRadioButton6.Size = New System.Drawing.Size(96, 20)
        Me.KryptonRadioButton6.TabIndex = 1
        Me.KryptonRadioButton6.Values.Text = "System cache"
        '
        'KryptonRadioButton5
        '
        Me.KryptonRadioButton5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.KryptonRadioButton5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonRadioButton5.Location = New System.Drawing.Point(135, 11)
        Me.KryptonRadioButton5.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.KryptonRadioButton5.Name = "KryptonRadioButton5"
        Me.KryptonRadioButton5.Size = New System.Drawing.Size(90, 20)
        Me.KryptonRadioButton5.TabIndex = 0
        Me.KryptonRadioButton5.Values.Text = "Applications"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader4.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(243, 22)
        Me.KryptonHeader4.TabIndex = 11
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "Memory and Windows cache optimization:"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(573, 160)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.KryptonCheckBox10, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.KryptonCheckBox14, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.KryptonCheckBox15, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.KryptonCheckBox16, 0, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(19, 18)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(543, 138)
        Me.TableLayoutPanel7.TabIndex = 7
        '
        'KryptonCheckBox10
        '
        Me.KryptonCheckBox10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox10.Location = New System.Drawing.Point(3, 110)
        Me.KryptonCheckBox10.Name = "KryptonCheckBox10"
        Me.KryptonCheckBox10.Size = New System.Drawing.Size(353, 20)
        Me.KryptonCheckBox10.TabIndex = 9
        Me.KryptonCheckBox10.Values.Text = "Increase additional worker threads for the running processes"
        '
        'KryptonCheckBox14
        '
        Me.KryptonCheckBox14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox14.Location = New System.Drawing.Point(3, 75)
        Me.KryptonCheckBox14.Name = "KryptonCheckBox14"
        Me.KryptonCheckBox14.Size = New System.Drawing.Size(281, 20)
        Me.KryptonCheckBox14.TabIndex = 8
        Me.KryptonCheckBox14.Values.Text = "Enable file system cache memory optimizations"
        '
        'KryptonCheckBox15
        '
        Me.KryptonCheckBox15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox15.Location = New System.Drawing.Point(3, 7)
        Me.KryptonCheckBox15.Name = "KryptonCheckBox15"
        Me.KryptonCheckBox15.Size = New System.Drawing.Size(296, 20)
        Me.KryptonCheckBox15.TabIndex = 7
        Me.KryptonCheckBox15.Values.Text = "Unload unused dlls from memory when not in use"
        '
        'KryptonCheckBox16
        '
        Me.KryptonCheckBox16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox16.Location = New System.Drawing.Point(3, 41)
    End Sub
End Class
