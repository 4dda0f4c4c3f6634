Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFirefoxPanelAndMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Values.Text = "Power off button action:"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonTrackBar4, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonTrackBar3, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonTrackBar2, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel8, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel9, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel10, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel7, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel6, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.KryptonLabel5, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(23, 193)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 3
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(540, 153)
        Me.TableLayoutPanel13.TabIndex = 7
        '
        'KryptonTrackBar4
        '
        Me.KryptonTrackBar4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonTrackBar4.DrawBackground = True
        Me.KryptonTrackBar4.Location = New System.Drawing.Point(287, 115)
        Me.KryptonTrackBar4.Maximum = 20
        Me.KryptonTrackBar4.Minimum = 1
        Me.KryptonTrackBar4.Name = "KryptonTrackBar4"
        Me.KryptonTrackBar4.Size = New System.Drawing.Size(160, 25)
        Me.KryptonTrackBar4.TabIndex = 16
        Me.KryptonTrackBar4.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.KryptonTrackBar4.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.KryptonTrackBar4.Value = 1
        '
        'KryptonTrackBar3
        '
        Me.KryptonTrackBar3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonTrackBar3.DrawBackground = True
        Me.KryptonTrackBar3.Location = New System.Drawing.Point(287, 64)
        Me.KryptonTrackBar3.Maximum = 20
        Me.KryptonTrackBar3.Minimum = 1
        Me.KryptonTrackBar3.Name = "KryptonTrackBar3"
        Me.KryptonTrackBar3.Size = New System.Drawing.Size(160, 25)
        Me.KryptonTrackBar3.TabIndex = 15
        Me.KryptonTrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.KryptonTrackBar3.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.KryptonTrackBar3.Value = 1
        '
        'KryptonTrackBar2
        '
        Me.KryptonTrackBar2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonTrackBar2.DrawBackground = True
        Me.KryptonTrackBar2.Location = New System.Drawing.Point(287, 13)
        Me.KryptonTrackBar2.Maximum = 20
        Me.KryptonTrackBar2.Minimum = 1
        Me.KryptonTrackBar2.Name = "KryptonTrackBar2"
        Me.KryptonTrackBar2.Size = New System.Drawing.Size(160, 25)
        Me.KryptonTrackBar2.TabIndex = 10
        Me.KryptonTrackBar2.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.KryptonTrackBar2.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.KryptonTrackBar2.Value = 1
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel8.Location = New System.Drawing.Point(453, 66)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel8.TabIndex = 12
        Me.KryptonLabel8.Values.Text = "0 sec"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel9.Location = New System.Drawing.Point(453, 117)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel9.TabIndex = 13
        Me.KryptonLabel9.Values.Text = "0 sec"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel10.Location = New System.Drawing.Point(453, 15)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel10.TabIndex = 14
        Me.KryptonLabel10.Values.Text = "0 sec"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 117)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(259, 20)
        Me.KryptonLabel7.TabIndex = 14
        Me.KryptonLabel7.Values.Text = "Time to wait for services to end before killing:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 66)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(278, 20)
        Me.KryptonLabel6.TabIndex = 13
        Me.KryptonLabel6.Values.Text = "Time to wait before ending programs with errors:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 15)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(210, 20)
        Me.KryptonLabel5.TabIndex = 12
        Me.KryptonLabel5.Values.Text = "Time to wait when a program hangs:"
        '
        'KryptonCheckBox27
        '
        Me.KryptonCheckBox27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonCheckBox27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox27.Location = New System.Drawing.Point(30, 117)
        Me.KryptonCheckBox27.Name = "KryptonCheckBox27"
        Me.KryptonCheckBox27.Size = New System.Drawing.Size(276, 20)
        Me.KryptonCheckBox27.TabIndex = 6
        Me.KryptonCheckBox27.Values.Text = "Clear the system pagefile on system shutdown"
        '
        'KryptonCheckBox26
        '
        Me.KryptonCheckBox26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonCheckBox26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox26.Location = New System.Drawing.Point(31, 153)
        Me.KryptonCheckBox26.Name = "KryptonCheckBox26"
        Me.KryptonCheckBox26.Size = New System.Drawing.Size(289, 20)
        Me.KryptonCheckBox26.TabIndex = 7
        Me.KryptonCheckBox26.Values.Text = "Automatically close non-responding applications"
        '
        'Firefox_Panel
        '
        Me.Firefox_Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Firefox_Panel.Controls.Add(Me.KryptonHeader13)
        Me.Firefox_Panel.Controls.Add(Me.GroupBox13)
        Me.Firefox_Panel.Location = New System.Drawing.Point(0, 41)
        Me.Firefox_Panel.Name = "Firefox_Panel"
        Me.Firefox_Panel.Size = New System.Drawing.Size(594, 391)
        Me.Firefox_Panel.TabIndex = 13
        '
        'KryptonHeader13
        '
        Me.KryptonHeader13.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader13.Location = New System.Drawing.Point(21, 10)
        Me.KryptonHeader13.Name = "KryptonHeader13"
        Me.KryptonHeader13.Size = New System.Drawing.Size(149, 22)
        Me.KryptonHeader13.TabIndex = 17
        Me.KryptonHeader13.Values.Description = ""
        Me.KryptonHeader13.Values.Heading = "Speed Up Mozilla Firefox:"
        Me.KryptonHeader13.Values.Image = Nothing
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(565, 360)
        Me.GroupBox13.TabIndex = 16
        Me.GroupBox13.TabStop = False
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.KryptonLabel4, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.KryptonLabel18, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.KryptonButton7, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.KryptonLabel17, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.KryptonLabel19, 0, 1)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(12, 24)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 5
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(540, 315)
        Me.TableLayoutPanel12.TabIndex = 4
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 21)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(359, 20)
        Me.KryptonLabel4.TabIndex = 2
        Me.KryptonLabel4.Values.Image = My.Resources.Resources.GoLtrHS
        Me.KryptonLabel4.Values.Text = "Easily and fast boost the performace of your Firefox browser!"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel18.Location = New System.Drawing.Point(105, 270)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(330, 20)
        Me.KryptonLabel18.TabIndex = 2
        Me.KryptonLabel18.Values.Text = "Remember to close mozilla firefox before applying tweaks!"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.KryptonButton7.Location = New System.Drawing.Point(156, 223)
        Me.KryptonButton7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 7)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(227, 37)
        Me.KryptonButton7.TabIndex = 5
        Me.KryptonButton7.Values.Image = My.Resources.Resources.Update
        Me.KryptonButton7.Values.Text = "Make Firefox faster now!"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KryptonLabel17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel17.Location = New System.Drawing.Point(212, 139)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel17.TabIndex = 1
        Me.KryptonLabel17.Values.Image = My.Resources.Resources.configure_4
        Me.KryptonLabel17.Values.Text = "Current Status: -"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KryptonLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel19.Location = New System.Drawing.Point(193, 84)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(153, 20)
        Me.KryptonLabel19.TabIndex = 1
        Me.KryptonLabel19.Values.Image = My.Resources.Resources.dialog_ok_2
        Me.KryptonLabel19.Values.Text = "Mozilla Firefox found: - "
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonButton3)
        Me.KryptonPanel2.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel2.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel2.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 491)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(7, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(816, 50)
        Me.KryptonPanel2.TabIndex = 21
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton3.Location = New System.Drawing.Point(435, 8)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(163, 34)
        Me.KryptonButton3.TabIndex = 3
        Me.KryptonButton3.Values.Image = My.Resources.Resources._Error
        Me.KryptonButton3.Values.Text = "Exit"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton2.Location = New System.Drawing.Point(619, 5)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(177, 38)
        Me.KryptonButton2.TabIndex = 2
        Me.KryptonButton2.Values.Image = My.Resources.Resources.Cache_1
        Me.KryptonButton2.Values.Text = "Apply Tweaks"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(19, 8)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(172, 34)
        Me.KryptonButton1.TabIndex = 1
        Me.KryptonButton1.Values.Image = My.Resources.Resources.Settings_2
        Me.KryptonButton1.Values.Text = "Settings"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(816, 1)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(7, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(816, 60)
        Me.KryptonPanel1.TabIndex = 20
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 59)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(816, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(711, 11)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(73, 38)
        Me.KryptonLinkLabel1.TabIndex = 1
        Me.KryptonLinkLabel1.Values.Image = My.Resources.Resources.Help_4
        Me.KryptonLinkLabel1.Values.Text = "Help"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(20, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(318, 50)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.ExtraText = "Gartalin Ultimate Tools"
        Me.KryptonLabel1.Values.Image = My.Resources.Resources.preferences_system_performance
        Me.KryptonLabel1.Values.Text = "Gartalin 7 Optimizer"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "configure-2.png")
        Me.ImageList1.Images.SetKeyName(1, "cpu-2.png")
        Me.ImageList1.Images.SetKeyName(2, "document-save-2.png")
        Me.ImageList1.Images.SetKeyName(3, "download.png")
        Me.ImageList1.Images.SetKeyName(4, "memory-rom.png")
        Me.ImageList1.Images.SetKeyName(5, "configure-4.png")
        Me.ImageList1.Images.SetKeyName(6, "media-flash-3.png")
        Me.ImageList1.Images.SetKeyName(7, "preferences-system-4.png")
        Me.ImageList1.Images.SetKeyName(8, "applications-system-4.png")
        Me.ImageList1.Images.SetKeyName(9, "system-shutdown-5.png")
        Me.ImageList1.Images.SetKeyName(10, "system-suspend.png")
        Me.ImageList1.Images.SetKeyName(11, "flag-2.png")
        Me.ImageList1.Images.SetKeyName(12, "identity.png")
        Me.ImageList1.Images.SetKeyName(13, "user-properties.png")
        Me.ImageList1.Images.SetKeyName(14, "system-lock-screen-4.png")
        Me.ImageList1.Images.SetKeyName(15, "applications-development-4.png")
        Me.ImageList1.Images.SetKeyName(16, "games-solve.png")
        Me.ImageList1.Images.SetKeyName(17, "applications-development-web.png")
        Me.ImageList1.Images.SetKeyName(18, "Internet Explorer.png")
        Me.ImageList1.Images.SetKeyName(19, "firefox_alt.png")
        Me.ImageList1.Images.SetKeyName(20, "configure-toolbars.png")
        Me.ImageList1.Images.SetKeyName(21, "development-application_designer.png")
        Me.ImageList1.Images.SetKeyName(22, "Menu.png")
        Me.ImageList1.Images.SetKeyName(23, "system-wifi.png")
        Me.ImageList1.Images.SetKeyName(24, "preferences-desktop-cryptography.png")
        Me.ImageList1.Images.SetKeyName(25, "system-config-rootpassword.png")
        Me.ImageList1.Images.SetKeyName(26, "Vista Options.png")
        Me.ImageList1.Images.SetKeyName(27, "games-solve.png")
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList3
        '
        Me.ImageList3.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList3.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Select application..."
        Me.OpenFileDialog1.Filter = "Applications (*.exe)|*.exe"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanToolStripMenuItem, Me.ThemeToolStripMenuItem, Me.ToolStripSeparator5, Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(171, 98)
        '
        'LanToolStripMenuItem
        '
        Me.LanToolStripMenuItem.Image = My.Resources.Resources.Update
        Me.LanToolStripMenuItem.Name = "LanToolStripMenuItem"
        Me.LanToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LanToolStripMenuItem.Text = "Language"
        '
        'ThemeToolStripMenuItem
        '
        Me.ThemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Office2010BlueToolStripMenuItem, Me.Office2010BlackToolStripMenuItem, Me.Office2010SilverToolStripMenuItem, Me.ToolStripSeparator9, Me.Office2007BlueToolStripMenuItem, Me.Office2007BlackToolStripMenuItem, Me.Office2007SilverToolStripMenuItem, Me.ToolStripSeparator7, Me.SparkleOrangeToolStripMenuItem, Me.SparklePurpleToolStripMenuItem, Me.SparkleToolStripMenuItem, Me.ToolStripSeparator8, Me.Office2003ToolStripMenuItem, Me.ProfessionalSystemToolStripMenuItem})
        Me.ThemeToolStripMenuItem.Image = My.Resources.Resources.Window_Style
        Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
        Me.ThemeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ThemeToolStripMenuItem.Text = "Theme"
        '
        'Office2010BlueToolStripMenuItem
        '
        Me.Office2010BlueToolStripMenuItem.Name = "Office2010BlueToolStripMenuItem"
        Me.Office2010BlueToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2010BlueToolStripMenuItem.Text = "Office 2010 - Blue"
        '
        'Office2010BlackToolStripMenuItem
        '
        Me.Office2010BlackToolStripMenuItem.Name = "Office2010BlackToolStripMenuItem"
        Me.Office2010BlackToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2010BlackToolStripMenuItem.Text = "Office 2010 - Black"
        '
        'Office2010SilverToolStripMenuItem
        '
        Me.Office2010SilverToolStripMenuItem.Name = "Office2010SilverToolStripMenuItem"
        Me.Office2010SilverToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2010SilverToolStripMenuItem.Text = "Office 2010 - Silver"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(205, 6)
        '
        'Office2007BlueToolStripMenuItem
        '
        Me.Office2007BlueToolStripMenuItem.Name = "Office2007BlueToolStripMenuItem"
        Me.Office2007BlueToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2007BlueToolStripMenuItem.Text = "Office 2007 - Blue"
        '
        'Office2007BlackToolStripMenuItem
        '
        Me.Office2007BlackToolStripMenuItem.Name = "Office2007BlackToolStripMenuItem"
        Me.Office2007BlackToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2007BlackToolStripMenuItem.Text = "Office 2007 - Black"
        '
        'Office2007SilverToolStripMenuItem
        '
        Me.Office2007SilverToolStripMenuItem.Name = "Office2007SilverToolStripMenuItem"
        Me.Office2007SilverToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2007SilverToolStripMenuItem.Text = "Office 2007 - Silver"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(205, 6)
        '
        'SparkleOrangeToolStripMenuItem
        '
        Me.SparkleOrangeToolStripMenuItem.Name = "SparkleOrangeToolStripMenuItem"
        Me.SparkleOrangeToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SparkleOrangeToolStripMenuItem.Text = "Sparkle - Orange"
        '
        'SparklePurpleToolStripMenuItem
        '
        Me.SparklePurpleToolStripMenuItem.Name = "SparklePurpleToolStripMenuItem"
        Me.SparklePurpleToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SparklePurpleToolStripMenuItem.Text = "Sparkle - Purple"
        '
        'SparkleToolStripMenuItem
        '
        Me.SparkleToolStripMenuItem.Name = "SparkleToolStripMenuItem"
        Me.SparkleToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SparkleToolStripMenuItem.Text = "Sparkle - Blue"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(205, 6)
        '
        'Office2003ToolStripMenuItem
        '
        Me.Office2003ToolStripMenuItem.Name = "Office2003ToolStripMenuItem"
        Me.Office2003ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.Office2003ToolStripMenuItem.Text = "Professional - Office 2003"
        '
        'ProfessionalSystemToolStripMenuItem
        '
        Me.ProfessionalSystemToolStripMenuItem.Name = "ProfessionalSystemToolStripMenuItem"
        Me.ProfessionalSystemToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ProfessionalSystemToolStripMenuItem.Text = "Professional - System"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(167, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = My.Resources.Resources.Update1
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.Technical_Support
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 541)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.KryptonSplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gartalin 7 Optimizer"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.KryptonSplitContainer1.Panel1.ResumeLayout(False)
        Me.KryptonSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.KryptonSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonSplitContainer1.ResumeLayout(False)
        Me.System_Submenu.ResumeLayout(False)
        Me.Security_SubMenu.ResumeLayout(False)
        Me.Custom_Submenu.ResumeLayout(False)
        Me.Performance_Submenu.ResumeLayout(False)
        Me.Utilities_Submenu.ResumeLayout(False)
        Me.Internet_Submenu.ResumeLayout(False)
        CType(Me.Win_Utilities_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Win_Utilities_Panel.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        CType(Me.Mz_Utilities_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mz_Utilities_Panel.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        CType(Me.InternetExp_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InternetExp_Panel.ResumeLayout(False)
        Me.InternetExp_Panel.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        CType(Me.Network_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Network_Panel.ResumeLayout(False)
        Me.Network_Panel.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        CType(Me.Core_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Core_Panel.ResumeLayout(False)
        Me.Core_Panel.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.Memory_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Memory_Panel.ResumeLayout(False)
        Me.Memory_Panel.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.HDD_Tweaks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HDD_Tweaks.ResumeLayout(False)
        Me.HDD_Tweaks.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.CPU_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CPU_Panel.ResumeLayout(False)
        Me.CPU_Panel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.Sec_Sys_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sec_Sys_Panel.ResumeLayout(False)
        Me.Sec_Sys_Panel.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        CType(Me.NET_Security_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NET_Security_Panel.ResumeLayout(False)
        Me.NET_Security_Panel.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        CType(Me.Context_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context_Panel.ResumeLayout(False)
        Me.Context_Panel.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        CType(Me.AERO_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AERO_Panel.ResumeLayout(False)
        Me.AERO_Panel.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Taskbar_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Taskbar_Panel.ResumeLayout(False)
        Me.Taskbar_Panel.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        CType(Me.StartUp_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartUp_Panel.ResumeLayout(False)
        Me.StartUp_Panel.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        CType(Me.Shutdown_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Shutdown_Panel.ResumeLayout(False)
        Me.Shutdown_Panel.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.KryptonComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.Firefox_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Firefox_Panel.ResumeLayout(False)
        Me.Firefox_Panel.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
