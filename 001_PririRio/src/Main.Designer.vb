Partial Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonCheckButton6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonSplitContainer1 = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.System_Submenu = New System.Windows.Forms.TableLayoutPanel()
        Me.Shutdown_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Core_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.StartUp_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Security_SubMenu = New System.Windows.Forms.TableLayoutPanel()
        Me.SecNet_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.WinSec_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.UAC_Button = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Custom_Submenu = New System.Windows.Forms.TableLayoutPanel()
        Me.Taskbar_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Context_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Aero_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Performance_Submenu = New System.Windows.Forms.TableLayoutPanel()
        Me.CPU_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Memory_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.HDD_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Utilities_Submenu = New System.Windows.Forms.TableLayoutPanel()
        Me.Mz_Utilities_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Win_Utilities_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Internet_Submenu = New System.Windows.Forms.TableLayoutPanel()
        Me.Firefox_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Network_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.InternetExplorer_Button = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.Win_Utilities_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLinkLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Mz_Utilities_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.InternetExp_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader9 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonTrackBar1 = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.kryptonCheckBox49 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox50 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox59 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox52 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox45 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox56 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox55 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Network_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader10 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox32 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox25 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonNumericUpDown6 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonCheckBox39 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox58 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox24 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox44 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox42 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonNumericUpDown11 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonCheckBox38 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox40 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonCheckBox51 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Core_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox21 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox22 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox17 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox13 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox36 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox35 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox34 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox65 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Memory_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonComboBox3 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonCheckBox11 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox12 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonComboBox2 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonRadioButton6 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonRadioButton5 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox14 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox15 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox16 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.HDD_Tweaks = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.CPU_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox33 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonRadioButton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonRadioButton4 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonRadioButton2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonRadioButton3 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.Sec_Sys_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader17 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox75 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox76 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox77 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox78 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox79 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox81 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox80 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox82 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox83 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.NET_Security_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader16 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox67 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox68 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox69 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox70 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox71 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox72 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox73 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Context_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader15 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox54 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox62 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox63 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox64 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox61 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox60 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox66 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.AERO_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader14 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown5 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonNumericUpDown12 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox23 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox46 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox37 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox53 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox57 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox48 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox47 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Taskbar_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader11 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.KryptonCheckBox43 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonRadioButton7 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonNumericUpDown9 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonRadioButton8 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox20 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox41 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown8 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonNumericUpDown7 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown10 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.StartUp_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonCheckBox19 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox28 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox29 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox30 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox31 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox18 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown1 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Shutdown_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader12 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.KryptonComboBox4 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonTrackBar4 = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.KryptonTrackBar3 = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.KryptonTrackBar2 = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonCheckBox27 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox26 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Firefox_Panel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader13 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2010SilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Office2007BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2007BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Office2007SilverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SparkleOrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SparklePurpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SparkleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Office2003ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfessionalSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.KryptonSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonSplitContainer1.Panel1.SuspendLayout()
        Me.KryptonSplitContainer1.Panel2.SuspendLayout()
        Me.KryptonSplitContainer1.SuspendLayout()
        Me.System_Submenu.SuspendLayout()
        Me.Security_SubMenu.SuspendLayout()
        Me.Custom_Submenu.SuspendLayout()
        Me.Performance_Submenu.SuspendLayout()
        Me.Utilities_Submenu.SuspendLayout()
        Me.Internet_Submenu.SuspendLayout()
        CType(Me.Win_Utilities_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Win_Utilities_Panel.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.Mz_Utilities_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mz_Utilities_Panel.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        CType(Me.InternetExp_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InternetExp_Panel.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.Network_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Network_Panel.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.Core_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Core_Panel.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.Memory_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Memory_Panel.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.HDD_Tweaks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HDD_Tweaks.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.CPU_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CPU_Panel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Sec_Sys_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sec_Sys_Panel.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.NET_Security_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NET_Security_Panel.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.Context_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context_Panel.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        CType(Me.AERO_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AERO_Panel.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Taskbar_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Taskbar_Panel.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.StartUp_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartUp_Panel.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.Shutdown_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Shutdown_Panel.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.KryptonComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.Firefox_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Firefox_Panel.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonButton6, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton6, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonCheckButton1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.KryptonButton5, 0, 7)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 9
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.47194!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.58417!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.58417!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(205, 403)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonButton6.Location = New System.Drawing.Point(3, 353)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(199, 47)
        Me.KryptonButton6.TabIndex = 7
        Me.KryptonButton6.Values.Image = My.Resources.Resources.Help_3
        Me.KryptonButton6.Values.Text = "Backup-Restore Center"
        '
        'KryptonCheckButton6
        '
        Me.KryptonCheckButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton6.Location = New System.Drawing.Point(3, 238)
        Me.KryptonCheckButton6.Name = "KryptonCheckButton6"
        Me.KryptonCheckButton6.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton6.TabIndex = 5
        Me.KryptonCheckButton6.Values.Image = My.Resources.Resources.Windows_Theme
        Me.KryptonCheckButton6.Values.Text = "Usefull Utilities"
        '
        'KryptonCheckButton5
        '
        Me.KryptonCheckButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(3, 191)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton5.TabIndex = 4
        Me.KryptonCheckButton5.Values.Image = My.Resources.Resources.system_password
        Me.KryptonCheckButton5.Values.Text = "Security Tweaks"
        '
        'KryptonCheckButton4
        '
        Me.KryptonCheckButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(3, 144)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton4.TabIndex = 3
        Me.KryptonCheckButton4.Values.Image = My.Resources.Resources.Draw
        Me.KryptonCheckButton4.Values.Text = "Customization Tweaks"
        '
        'KryptonCheckButton3
        '
        Me.KryptonCheckButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton3.Location = New System.Drawing.Point(3, 97)
        Me.KryptonCheckButton3.Name = "KryptonCheckButton3"
        Me.KryptonCheckButton3.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton3.TabIndex = 2
        Me.KryptonCheckButton3.Values.Image = My.Resources.Resources.Cache_2
        Me.KryptonCheckButton3.Values.Text = "Internet Tweaks"
        '
        'KryptonCheckButton2
        '
        Me.KryptonCheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(3, 50)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton2.TabIndex = 1
        Me.KryptonCheckButton2.Values.Image = My.Resources.Resources.DLL_File
        Me.KryptonCheckButton2.Values.Text = "Windows Tweaks"
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(199, 41)
        Me.KryptonCheckButton1.TabIndex = 0
        Me.KryptonCheckButton1.Values.Image = My.Resources.Resources.Vista_Disk_Defragmenter
        Me.KryptonCheckButton1.Values.Text = "Performance Tweaks"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonButton5.Location = New System.Drawing.Point(3, 305)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(199, 42)
        Me.KryptonButton5.TabIndex = 6
        Me.KryptonButton5.Values.Image = My.Resources.Resources.tools_wizard_3
        Me.KryptonButton5.Values.Text = "Automatic Optimization"
        '
        'KryptonSplitContainer1
        '
        Me.KryptonSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonSplitContainer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.KryptonSplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.KryptonSplitContainer1.Location = New System.Drawing.Point(0, 59)
        Me.KryptonSplitContainer1.Name = "KryptonSplitContainer1"
        '
        'KryptonSplitContainer1.Panel1
        '
        Me.KryptonSplitContainer1.Panel1.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonSplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.KryptonSplitContainer1.Panel1.PanelBackStyle = CType(50, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        '
        'KryptonSplitContainer1.Panel2
        '
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.System_Submenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Security_SubMenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Custom_Submenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Performance_Submenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Utilities_Submenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Internet_Submenu)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Win_Utilities_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Mz_Utilities_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.InternetExp_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Network_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Core_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Memory_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.HDD_Tweaks)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.CPU_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Sec_Sys_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.NET_Security_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Context_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.AERO_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Taskbar_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.StartUp_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Shutdown_Panel)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Firefox_Panel)
        Me.KryptonSplitContainer1.Size = New System.Drawing.Size(816, 437)
        Me.KryptonSplitContainer1.SplitterDistance = 216
        Me.KryptonSplitContainer1.TabIndex = 19
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(214, 0)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(2, 437)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'System_Submenu
        '
        Me.System_Submenu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.System_Submenu.BackColor = System.Drawing.Color.Transparent
        Me.System_Submenu.ColumnCount = 3
        Me.System_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.System_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.System_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.System_Submenu.Controls.Add(Me.Shutdown_Button, 2, 0)
        Me.System_Submenu.Controls.Add(Me.Core_Button, 0, 0)
        Me.System_Submenu.Controls.Add(Me.StartUp_Button, 1, 0)
        Me.System_Submenu.Location = New System.Drawing.Point(0, 0)
        Me.System_Submenu.Name = "System_Submenu"
        Me.System_Submenu.RowCount = 1
        Me.System_Submenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.System_Submenu.Size = New System.Drawing.Size(595, 37)
        Me.System_Submenu.TabIndex = 9
        '
        'Shutdown_Button
        '
        Me.Shutdown_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Shutdown_Button.Location = New System.Drawing.Point(395, 4)
        Me.Shutdown_Button.Margin = New System.Windows.Forms.Padding(3, 4, 10, 1)
        Me.Shutdown_Button.Name = "Shutdown_Button"
        Me.Shutdown_Button.Size = New System.Drawing.Size(190, 32)
        Me.Shutdown_Button.TabIndex = 2
        Me.Shutdown_Button.Values.Text = "Shutdown Tweaks"
        '
        'Core_Button
        '
        Me.Core_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Core_Button.Checked = True
        Me.Core_Button.Location = New System.Drawing.Point(8, 4)
        Me.Core_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.Core_Button.Name = "Core_Button"
        Me.Core_Button.Size = New System.Drawing.Size(185, 32)
        Me.Core_Button.TabIndex = 0
        Me.Core_Button.Values.Text = "Core System Tweaks"
        '
        'StartUp_Button
        '
        Me.StartUp_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartUp_Button.Location = New System.Drawing.Point(199, 4)
        Me.StartUp_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 1)
        Me.StartUp_Button.Name = "StartUp_Button"
        Me.StartUp_Button.Size = New System.Drawing.Size(190, 32)
        Me.StartUp_Button.TabIndex = 1
        Me.StartUp_Button.Values.Text = "StartUp Tweaks"
        '
        'Security_SubMenu
        '
        Me.Security_SubMenu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Security_SubMenu.BackColor = System.Drawing.Color.Transparent
        Me.Security_SubMenu.ColumnCount = 3
        Me.Security_SubMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.Security_SubMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.Security_SubMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.Security_SubMenu.Controls.Add(Me.SecNet_Button, 0, 0)
        Me.Security_SubMenu.Controls.Add(Me.WinSec_Button, 1, 0)
        Me.Security_SubMenu.Controls.Add(Me.UAC_Button, 2, 0)
        Me.Security_SubMenu.Location = New System.Drawing.Point(0, 0)
        Me.Security_SubMenu.Name = "Security_SubMenu"
        Me.Security_SubMenu.RowCount = 1
        Me.Security_SubMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Security_SubMenu.Size = New System.Drawing.Size(595, 37)
        Me.Security_SubMenu.TabIndex = 21
        '
        'SecNet_Button
        '
        Me.SecNet_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecNet_Button.Checked = True
        Me.SecNet_Button.Location = New System.Drawing.Point(8, 4)
        Me.SecNet_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.SecNet_Button.Name = "SecNet_Button"
        Me.SecNet_Button.Size = New System.Drawing.Size(185, 32)
        Me.SecNet_Button.TabIndex = 0
        Me.SecNet_Button.Values.Text = "Network Security Tweaks"
        '
        'WinSec_Button
        '
        Me.WinSec_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WinSec_Button.Location = New System.Drawing.Point(199, 4)
        Me.WinSec_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 1)
        Me.WinSec_Button.Name = "WinSec_Button"
        Me.WinSec_Button.Size = New System.Drawing.Size(190, 32)
        Me.WinSec_Button.TabIndex = 1
        Me.WinSec_Button.Values.Text = "Windows Security Tweaks"
        '
        'UAC_Button
        '
        Me.UAC_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UAC_Button.Location = New System.Drawing.Point(395, 4)
        Me.UAC_Button.Margin = New System.Windows.Forms.Padding(3, 4, 8, 3)
        Me.UAC_Button.Name = "UAC_Button"
        Me.UAC_Button.Size = New System.Drawing.Size(192, 30)
        Me.UAC_Button.TabIndex = 2
        Me.UAC_Button.Values.Text = "UAC Control Center"
        '
        'Custom_Submenu
        '
        Me.Custom_Submenu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Custom_Submenu.BackColor = System.Drawing.Color.Transparent
        Me.Custom_Submenu.ColumnCount = 3
        Me.Custom_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.Custom_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.Custom_Submenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.Custom_Submenu.Controls.Add(Me.Taskbar_Button, 0, 0)
        Me.Custom_Submenu.Controls.Add(Me.Context_Button, 2, 0)
        Me.Custom_Submenu.Controls.Add(Me.Aero_Button, 1, 0)
        Me.Custom_Submenu.Location = New System.Drawing.Point(0, 0)
        Me.Custom_Submenu.Name = "Custom_Submenu"
        Me.Custom_Submenu.RowCount = 1
        Me.Custom_Submenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Custom_Submenu.Size = New System.Drawing.Size(595, 37)
        Me.Custom_Submenu.TabIndex = 14
        '
        'Taskbar_Button
        '
        Me.Taskbar_Button.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Taskbar_Button.Checked = True
        Me.Taskbar_Button.Location = New System.Drawing.Point(8, 4)
        Me.Taskbar_Button.Margin = New System.Windows.Forms.Padding(8, 4, 3, 1)
        Me.Taskbar_Button.Name = "Taskbar_Button"
        Me.Taskbar_Button.Size = New System.Drawing.Size(185, 32)
        Me.Taskbar_Button.TabIndex = 0
        Me.Taskbar_Button.Values.Text = "Taskbar Tweaks"
        InitializeSubmenusAndUtilities()
        InitializeInternetAndMemoryPanels()
        InitializePerformanceAndSecurityPanels()
        InitializeCustomizationAndSystemPanels()
        InitializeFirefoxPanelAndMenu()
    End Sub
End Class
