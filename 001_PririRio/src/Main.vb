' Declares the controls of a Krypton-styled window and a few plain fields that its methods share
' as state. The controls are WithEvents fields, so any method with a Handles clause naming one of
' them receives that control's events. A context menu groups a language entry, a theme submenu
' whose choices are split by separators, an update check and an about entry.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Xml
Imports Microsoft.Win32.Registry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonTrackBar2 As ComponentFactory.Krypton.Toolkit.KryptonTrackBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KryptonCheckBox80 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox82 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonCheckBox83 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' Holds the language, theme, update-check and about items declared below.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each theme choice is its own menu item, so each needs its own handler.
    ''' </summary>
    Friend WithEvents Office2010BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2010BlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2010SilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Office2007BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2007BlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Office2007SilverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SparkleOrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparklePurpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparkleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Office2003ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfessionalSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so controls should be touched only from ProgressChanged
    ''' or RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Dim at class level makes this Private; like the other Booleans here it starts False until
    ''' assigned.
    ''' </summary>
    Dim Load_Values_Done As Boolean
    ''' <summary>
    ''' Unlike the other fields it is Public, so other classes can read it; it is Nothing until
    ''' assigned.
    ''' </summary>
    Public Language As String

    Dim mem_alloc As Boolean

    ''' <summary>
    ''' Starts as Nothing, so it should be checked before use.
    ''' </summary>
    Dim firefox_folder As String
    Dim firefox_optimized As Boolean

    Dim ie_trackbar As Boolean

End Class
