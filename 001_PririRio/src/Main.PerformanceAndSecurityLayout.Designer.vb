Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePerformanceAndSecurityPanels()
        '
        'KryptonCheckBox16
        '
        Me.KryptonCheckBox16.Name = "KryptonCheckBox16"
        Me.KryptonCheckBox16.Size = New System.Drawing.Size(355, 20)
        Me.KryptonCheckBox16.TabIndex = 6
        Me.KryptonCheckBox16.Values.Text = "Run 16-bit applications in a separated virtual machine (VMD)"
        '
        'HDD_Tweaks
        '
        Me.HDD_Tweaks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HDD_Tweaks.Controls.Add(Me.KryptonHeader3)
        Me.HDD_Tweaks.Controls.Add(Me.GroupBox3)
        Me.HDD_Tweaks.Location = New System.Drawing.Point(0, 41)
        Me.HDD_Tweaks.Name = "HDD_Tweaks"
        Me.HDD_Tweaks.Size = New System.Drawing.Size(594, 391)
        Me.HDD_Tweaks.TabIndex = 3
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader3.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(174, 22)
        Me.KryptonHeader3.TabIndex = 11
        Me.KryptonHeader3.Values.Description = ""
        Me.KryptonHeader3.Values.Heading = "NTFS file system optimization:"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(570, 360)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.KryptonLabel2, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.KryptonComboBox1, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(30, 304)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(529, 41)
        Me.TableLayoutPanel5.TabIndex = 8
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(164, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Master File Table (MFT) size:"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 201
        Me.KryptonComboBox1.Location = New System.Drawing.Point(173, 10)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(311, 21)
        Me.KryptonComboBox1.TabIndex = 1
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox9, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox8, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox7, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox6, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox5, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.KryptonCheckBox4, 0, 1)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(19, 23)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 7
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(539, 267)
        Me.TableLayoutPanel6.TabIndex = 7
        '
        'KryptonCheckBox9
        '
        Me.KryptonCheckBox9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox9.Location = New System.Drawing.Point(3, 237)
        Me.KryptonCheckBox9.Name = "KryptonCheckBox9"
        Me.KryptonCheckBox9.Size = New System.Drawing.Size(392, 20)
        Me.KryptonCheckBox9.TabIndex = 12
        Me.KryptonCheckBox9.Values.Text = "Always keep Windows 7 kernel in memory and never page it to disk"
        '
        'KryptonCheckBox8
        '
        Me.KryptonCheckBox8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox8.Location = New System.Drawing.Point(3, 199)
        Me.KryptonCheckBox8.Name = "KryptonCheckBox8"
        Me.KryptonCheckBox8.Size = New System.Drawing.Size(220, 20)
        Me.KryptonCheckBox8.TabIndex = 11
        Me.KryptonCheckBox8.Values.Text = "Disable NTFS Paging File encryption"
        '
        'KryptonCheckBox7
        '
        Me.KryptonCheckBox7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox7.Location = New System.Drawing.Point(3, 161)
        Me.KryptonCheckBox7.Name = "KryptonCheckBox7"
        Me.KryptonCheckBox7.Size = New System.Drawing.Size(234, 20)
        Me.KryptonCheckBox7.TabIndex = 10
        Me.KryptonCheckBox7.Values.Text = "Disable compression on NTFS volumes"
        '
        'KryptonCheckBox6
        '
        Me.KryptonCheckBox6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox6.Location = New System.Drawing.Point(3, 123)
        Me.KryptonCheckBox6.Name = "KryptonCheckBox6"
        Me.KryptonCheckBox6.Size = New System.Drawing.Size(187, 20)
        Me.KryptonCheckBox6.TabIndex = 9
        Me.KryptonCheckBox6.Values.Text = "Disable NTFS drive encryption"
        '
        'KryptonCheckBox5
        '
        Me.KryptonCheckBox5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox5.Location = New System.Drawing.Point(3, 85)
        Me.KryptonCheckBox5.Name = "KryptonCheckBox5"
        Me.KryptonCheckBox5.Size = New System.Drawing.Size(184, 20)
        Me.KryptonCheckBox5.TabIndex = 8
        Me.KryptonCheckBox5.Values.Text = "Increase NTFS memory usage"
        '
        'KryptonCheckBox3
        '
        Me.KryptonCheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox3.Location = New System.Drawing.Point(3, 9)
        Me.KryptonCheckBox3.Name = "KryptonCheckBox3"
        Me.KryptonCheckBox3.Size = New System.Drawing.Size(247, 20)
        Me.KryptonCheckBox3.TabIndex = 7
        Me.KryptonCheckBox3.Values.Text = "Disable NTFS 'Last Access Update Stamp'"
        '
        'KryptonCheckBox4
        '
        Me.KryptonCheckBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox4.Location = New System.Drawing.Point(3, 47)
        Me.KryptonCheckBox4.Name = "KryptonCheckBox4"
        Me.KryptonCheckBox4.Size = New System.Drawing.Size(180, 20)
        Me.KryptonCheckBox4.TabIndex = 6
        Me.KryptonCheckBox4.Values.Text = "Disable 8.3 filename creation"
        '
        'CPU_Panel
        '
        Me.CPU_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPU_Panel.Controls.Add(Me.KryptonHeader2)
        Me.CPU_Panel.Controls.Add(Me.GroupBox2)
        Me.CPU_Panel.Controls.Add(Me.KryptonHeader1)
        Me.CPU_Panel.Controls.Add(Me.GroupBox1)
        Me.CPU_Panel.Location = New System.Drawing.Point(0, 41)
        Me.CPU_Panel.Name = "CPU_Panel"
        Me.CPU_Panel.Size = New System.Drawing.Size(595, 391)
        Me.CPU_Panel.TabIndex = 0
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader2.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(184, 22)
        Me.KryptonHeader2.TabIndex = 11
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "CPU system cache optimization:"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(574, 135)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.KryptonCheckBox2, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.KryptonCheckBox1, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.KryptonCheckBox33, 0, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(19, 21)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(546, 109)
        Me.TableLayoutPanel4.TabIndex = 7
        '
        'KryptonCheckBox2
        '
        Me.KryptonCheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox2.Location = New System.Drawing.Point(3, 7)
        Me.KryptonCheckBox2.Name = "KryptonCheckBox2"
        Me.KryptonCheckBox2.Size = New System.Drawing.Size(234, 20)
        Me.KryptonCheckBox2.TabIndex = 7
        Me.KryptonCheckBox2.Values.Text = "Enable CPU system cache optimization"
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox1.Location = New System.Drawing.Point(3, 79)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New System.Drawing.Size(443, 20)
        Me.KryptonCheckBox1.TabIndex = 6
        Me.KryptonCheckBox1.Values.Text = "Force Windows to redetect processor's features on the next Windows startup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'KryptonCheckBox33
        '
        Me.KryptonCheckBox33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox33.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox33.Location = New System.Drawing.Point(3, 42)
        Me.KryptonCheckBox33.Name = "KryptonCheckBox33"
        Me.KryptonCheckBox33.Size = New System.Drawing.Size(292, 20)
        Me.KryptonCheckBox33.TabIndex = 14
        Me.KryptonCheckBox33.Values.Text = "Increase IRQ priority of the CMOS real-time clock"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader1.Location = New System.Drawing.Point(21, 170)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(151, 22)
        Me.KryptonHeader1.TabIndex = 9
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Processor priority control:"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 175)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 199)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.KryptonRadioButton1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.KryptonRadioButton4, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.KryptonRadioButton2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.KryptonRadioButton3, 0, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(19, 22)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(545, 169)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'KryptonRadioButton1
        '
        Me.KryptonRadioButton1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton1.Checked = True
        Me.KryptonRadioButton1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonRadioButton1.Location = New System.Drawing.Point(3, 11)
        Me.KryptonRadioButton1.Name = "KryptonRadioButton1"
        Me.KryptonRadioButton1.Size = New System.Drawing.Size(247, 20)
        Me.KryptonRadioButton1.TabIndex = 0
        Me.KryptonRadioButton1.Values.Text = "Determined by system (Windows default)"
        '
        'KryptonRadioButton4
        '
        Me.KryptonRadioButton4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonRadioButton4.Location = New System.Drawing.Point(3, 137)
        Me.KryptonRadioButton4.Name = "KryptonRadioButton4"
        Me.KryptonRadioButton4.Size = New System.Drawing.Size(334, 20)
        Me.KryptonRadioButton4.TabIndex = 3
        Me.KryptonRadioButton4.Values.Text = "Foreground applications will have the best response time"
        '
        'KryptonRadioButton2
        '
        Me.KryptonRadioButton2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonRadioButton2.Location = New System.Drawing.Point(3, 53)
        Me.KryptonRadioButton2.Name = "KryptonRadioButton2"
        Me.KryptonRadioButton2.Size = New System.Drawing.Size(289, 20)
        Me.KryptonRadioButton2.TabIndex = 1
        Me.KryptonRadioButton2.Values.Text = "Background applications will be more responsive"
        '
        'KryptonRadioButton3
        '
        Me.KryptonRadioButton3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonRadioButton3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonRadioButton3.Location = New System.Drawing.Point(3, 95)
        Me.KryptonRadioButton3.Name = "KryptonRadioButton3"
        Me.KryptonRadioButton3.Size = New System.Drawing.Size(287, 20)
        Me.KryptonRadioButton3.TabIndex = 2
        Me.KryptonRadioButton3.Values.Text = "Foreground applications will be more responsive"
        '
        'Sec_Sys_Panel
        '
        Me.Sec_Sys_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sec_Sys_Panel.Controls.Add(Me.KryptonHeader17)
        Me.Sec_Sys_Panel.Controls.Add(Me.GroupBox16)
        Me.Sec_Sys_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Sec_Sys_Panel.Name = "Sec_Sys_Panel"
        Me.Sec_Sys_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Sec_Sys_Panel.TabIndex = 22
        '
        'KryptonHeader17
        '
        Me.KryptonHeader17.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader17.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader17.Name = "KryptonHeader17"
        Me.KryptonHeader17.Size = New System.Drawing.Size(142, 22)
        Me.KryptonHeader17.TabIndex = 13
        Me.KryptonHeader17.Values.Description = ""
        Me.KryptonHeader17.Values.Heading = "System Security Tweaks:"
        Me.KryptonHeader17.Values.Image = Nothing
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox16.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(572, 360)
        Me.GroupBox16.TabIndex = 12
        Me.GroupBox16.TabStop = False
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel24.ColumnCount = 1
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox75, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox76, 0, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox77, 0, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox78, 0, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox79, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox81, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox80, 0, 6)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox82, 0, 7)
        Me.TableLayoutPanel24.Controls.Add(Me.KryptonCheckBox83, 0, 8)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(19, 22)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 9
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11022!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11355!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11403!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(534, 326)
        Me.TableLayoutPanel24.TabIndex = 0
        '
        'KryptonCheckBox75
        '
        Me.KryptonCheckBox75.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox75.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox75.Location = New System.Drawing.Point(3, 8)
        Me.KryptonCheckBox75.Name = "KryptonCheckBox75"
        Me.KryptonCheckBox75.Size = New System.Drawing.Size(143, 20)
        Me.KryptonCheckBox75.TabIndex = 0
        Me.KryptonCheckBox75.Values.Text = "Disable Task Manager"
        '
        'KryptonCheckBox76
        '
        Me.KryptonCheckBox76.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox76.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox76.Location = New System.Drawing.Point(3, 116)
        Me.KryptonCheckBox76.Name = "KryptonCheckBox76"
        Me.KryptonCheckBox76.Size = New System.Drawing.Size(167, 20)
        Me.KryptonCheckBox76.TabIndex = 0
        Me.KryptonCheckBox76.Values.Text = "Disable Command Prompt"
        '
        'KryptonCheckBox77
        '
        Me.KryptonCheckBox77.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox77.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox77.Location = New System.Drawing.Point(3, 152)
        Me.KryptonCheckBox77.Name = "KryptonCheckBox77"
        Me.KryptonCheckBox77.Size = New System.Drawing.Size(185, 20)
        Me.KryptonCheckBox77.TabIndex = 0
        Me.KryptonCheckBox77.Values.Text = "Disable the Windows Hotkeys"
        '
        'KryptonCheckBox78
        '
        Me.KryptonCheckBox78.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox78.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox78.Location = New System.Drawing.Point(3, 188)
        Me.KryptonCheckBox78.Name = "KryptonCheckBox78"
        Me.KryptonCheckBox78.Size = New System.Drawing.Size(277, 20)
        Me.KryptonCheckBox78.TabIndex = 0
        Me.KryptonCheckBox78.Values.Text = "Restrict access to the Windows Update feature"
        '
        'KryptonCheckBox79
        '
        Me.KryptonCheckBox79.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox79.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox79.Location = New System.Drawing.Point(3, 44)
        Me.KryptonCheckBox79.Name = "KryptonCheckBox79"
        Me.KryptonCheckBox79.Size = New System.Drawing.Size(146, 20)
        Me.KryptonCheckBox79.TabIndex = 0
        Me.KryptonCheckBox79.Values.Text = "Disable Registry Editor"
        '
        'KryptonCheckBox81
        '
        Me.KryptonCheckBox81.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox81.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox81.Location = New System.Drawing.Point(3, 80)
        Me.KryptonCheckBox81.Name = "KryptonCheckBox81"
        Me.KryptonCheckBox81.Size = New System.Drawing.Size(140, 20)
        Me.KryptonCheckBox81.TabIndex = 0
        Me.KryptonCheckBox81.Values.Text = "Disable Control Panel"
        '
        'KryptonCheckBox80
        '
        Me.KryptonCheckBox80.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox80.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox80.Location = New System.Drawing.Point(3, 224)
        Me.KryptonCheckBox80.Name = "KryptonCheckBox80"
        Me.KryptonCheckBox80.Size = New System.Drawing.Size(185, 20)
        Me.KryptonCheckBox80.TabIndex = 0
        Me.KryptonCheckBox80.Values.Text = "Hide all items on the Desktop"
        '
        'KryptonCheckBox82
        '
        Me.KryptonCheckBox82.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox82.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox82.Location = New System.Drawing.Point(3, 260)
        Me.KryptonCheckBox82.Name = "KryptonCheckBox82"
        Me.KryptonCheckBox82.Size = New System.Drawing.Size(280, 20)
        Me.KryptonCheckBox82.TabIndex = 0
        Me.KryptonCheckBox82.Values.Text = "Disable the ability to right-click on the Desktop"
        '
        'KryptonCheckBox83
        '
        Me.KryptonCheckBox83.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox83.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox83.Location = New System.Drawing.Point(3, 297)
        Me.KryptonCheckBox83.Name = "KryptonCheckBox83"
        Me.KryptonCheckBox83.Size = New System.Drawing.Size(199, 20)
        Me.KryptonCheckBox83.TabIndex = 0
        Me.KryptonCheckBox83.Values.Text = "Disable the folder options menu"
        '
        'NET_Security_Panel
        '
        Me.NET_Security_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NET_Security_Panel.Controls.Add(Me.KryptonHeader16)
        Me.NET_Security_Panel.Controls.Add(Me.GroupBox15)
        Me.NET_Security_Panel.Location = New System.Drawing.Point(0, 41)
        Me.NET_Security_Panel.Name = "NET_Security_Panel"
        Me.NET_Security_Panel.Size = New System.Drawing.Size(594, 391)
        Me.NET_Security_Panel.TabIndex = 20
        '
        'KryptonHeader16
        '
        Me.KryptonHeader16.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader16.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader16.Name = "KryptonHeader16"
        Me.KryptonHeader16.Size = New System.Drawing.Size(149, 22)
        Me.KryptonHeader16.TabIndex = 13
        Me.KryptonHeader16.Values.Description = ""
        Me.KryptonHeader16.Values.Heading = "Network Security Tweaks:"
        Me.KryptonHeader16.Values.Image = Nothing
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox15.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(572, 355)
        Me.GroupBox15.TabIndex = 12
        Me.GroupBox15.TabStop = False
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel23.ColumnCount = 1
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox67, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox68, 0, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox69, 0, 4)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox70, 0, 5)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox71, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox72, 0, 6)
        Me.TableLayoutPanel23.Controls.Add(Me.KryptonCheckBox73, 0, 2)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(19, 20)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 7
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(541, 322)
        Me.TableLayoutPanel23.TabIndex = 0
        '
        'KryptonCheckBox67
        '
        Me.KryptonCheckBox67.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox67.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox67.Location = New System.Drawing.Point(3, 12)
        Me.KryptonCheckBox67.Name = "KryptonCheckBox67"
        Me.KryptonCheckBox67.Size = New System.Drawing.Size(276, 20)
        Me.KryptonCheckBox67.TabIndex = 0
        Me.KryptonCheckBox67.Values.Text = "Prevent administrative shares on cluster nodes"
        '
        'KryptonCheckBox68
        '
        Me.KryptonCheckBox68.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox68.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox68.Location = New System.Drawing.Point(3, 147)
        Me.KryptonCheckBox68.Name = "KryptonCheckBox68"
        Me.KryptonCheckBox68.Size = New System.Drawing.Size(290, 20)
        Me.KryptonCheckBox68.TabIndex = 0
        Me.KryptonCheckBox68.Values.Text = "Hide entire network from neighborhood network"
        '
        'KryptonCheckBox69
        '
        Me.KryptonCheckBox69.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox69.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox69.Location = New System.Drawing.Point(3, 192)
        Me.KryptonCheckBox69.Name = "KryptonCheckBox69"
        Me.KryptonCheckBox69.Size = New System.Drawing.Size(407, 20)
        Me.KryptonCheckBox69.TabIndex = 0
        Me.KryptonCheckBox69.Values.Text = "Hide the server's computer name from other computers in the domain"
        '
        'KryptonCheckBox70
        '
        Me.KryptonCheckBox70.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox70.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox70.Location = New System.Drawing.Point(3, 237)
        Me.KryptonCheckBox70.Name = "KryptonCheckBox70"
        Me.KryptonCheckBox70.Size = New System.Drawing.Size(344, 20)
        Me.KryptonCheckBox70.TabIndex = 0
        Me.KryptonCheckBox70.Values.Text = "Disallow users to connect remotely using Terminal Services"
        '
        'KryptonCheckBox71
        '
        Me.KryptonCheckBox71.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox71.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox71.Location = New System.Drawing.Point(3, 57)
        Me.KryptonCheckBox71.Name = "KryptonCheckBox71"
        Me.KryptonCheckBox71.Size = New System.Drawing.Size(195, 20)
        Me.KryptonCheckBox71.TabIndex = 0
        Me.KryptonCheckBox71.Values.Text = "Restrict anonymous user access"
        '
        'KryptonCheckBox72
        '
        Me.KryptonCheckBox72.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox72.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox72.Location = New System.Drawing.Point(3, 286)
        Me.KryptonCheckBox72.Name = "KryptonCheckBox72"
        Me.KryptonCheckBox72.Size = New System.Drawing.Size(523, 20)
        Me.KryptonCheckBox72.TabIndex = 0
        Me.KryptonCheckBox72.Values.Text = "Disable automatic discovery of media contents in shared network by Windows Media P" & _
            "layer "
        '
        'KryptonCheckBox73
        '
        Me.KryptonCheckBox73.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox73.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox73.Location = New System.Drawing.Point(3, 102)
        Me.KryptonCheckBox73.Name = "KryptonCheckBox73"
        Me.KryptonCheckBox73.Size = New System.Drawing.Size(237, 20)
        Me.KryptonCheckBox73.TabIndex = 0
        Me.KryptonCheckBox73.Values.Text = "Disable recent shares in network places"
        '
        'Context_Panel
        '
        Me.Context_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Context_Panel.Controls.Add(Me.KryptonHeader15)
        Me.Context_Panel.Controls.Add(Me.GroupBox14)
        Me.Context_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Context_Panel.Name = "Context_Panel"
        Me.Context_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Context_Panel.TabIndex = 19
        '
        'KryptonHeader15
        '
        Me.KryptonHeader15.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader15.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader15.Name = "KryptonHeader15"
        Me.KryptonHeader15.Size = New System.Drawing.Size(133, 22)
        Me.KryptonHeader15.TabIndex = 13
        Me.KryptonHeader15.Values.Description = ""
        Me.KryptonHeader15.Values.Heading = "Context Menu Tweaks:"
        Me.KryptonHeader15.Values.Image = Nothing
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.TableLayoutPanel22)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(572, 355)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox54, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox62, 0, 3)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox63, 0, 4)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox64, 0, 5)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox61, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox60, 0, 6)
        Me.TableLayoutPanel22.Controls.Add(Me.KryptonCheckBox66, 0, 2)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(19, 22)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 7
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(534, 316)
        Me.TableLayoutPanel22.TabIndex = 0
        '
        'KryptonCheckBox54
        '
        Me.KryptonCheckBox54.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox54.Location = New System.Drawing.Point(3, 12)
        Me.KryptonCheckBox54.Name = "KryptonCheckBox54"
        Me.KryptonCheckBox54.Size = New System.Drawing.Size(441, 20)
        Me.KryptonCheckBox54.TabIndex = 0
        Me.KryptonCheckBox54.Values.Text = "Create a context menu item to copy the contents of a folder to the clipboard"
        '
        'KryptonCheckBox62
        '
        Me.KryptonCheckBox62.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonCheckBox62.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonCheckBox62.Location = New System.Drawing.Point(3, 147)
        Me.KryptonCheckBox62.Name = "KryptonCheckBox62"
        Me.KryptonCheckBox62.Size = New System.Drawing.Size(321, 20)
        Me.KryptonCheckBox62.TabIndex = 0
    End Sub
End Class
