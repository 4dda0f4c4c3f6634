' Stand-in for the ComponentFactory.Krypton.Toolkit control library: each control is the matching
' Windows Forms control with only the members that the programs use. No theme drawing.

Public Class KryptonForm
    Inherits Form
End Class

''' <summary>
''' KryptonButton inherits Button, which has its own PerformClick. Its Values.ExtraText is stored
''' but never drawn, since this stub adds no paint override. Krypton's button shows its extra text.
''' </summary>
Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As New ContentValues(Me)
End Class

Public Class KryptonCheckButton
    Inherits CheckBox

    Public ReadOnly Property Values As New ContentValues(Me)

    Public Sub New()
        Appearance = Appearance.Button
        TextAlign = ContentAlignment.MiddleCenter
    End Sub

    Public Sub PerformClick()
        OnClick(EventArgs.Empty)
    End Sub
End Class

Public Class KryptonCheckBox
    Inherits CheckBox

    Public ReadOnly Property Values As New ContentValues(Me)
    Public Property LabelStyle As LabelStyle
End Class

Public Class KryptonRadioButton
    Inherits RadioButton

    Public ReadOnly Property Values As New ContentValues(Me)
    Public Property LabelStyle As LabelStyle
End Class

Public Class KryptonLabel
    Inherits Label

    Public ReadOnly Property Values As New ContentValues(Me)
    Public Property LabelStyle As LabelStyle

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Values.DrawExtraText(e)
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel

    Public ReadOnly Property Values As New ContentValues(Me)
    Public Property LabelStyle As LabelStyle

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Values.DrawExtraText(e)
    End Sub
End Class

Public Class KryptonHeader
    Inherits Label

    Public ReadOnly Property Values As New ContentValues(Me)
    Public Property HeaderStyle As HeaderStyle

    Public Sub New()
        TextAlign = ContentAlignment.MiddleLeft
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Values.DrawExtraText(e)
    End Sub
End Class

Public Class KryptonBorderEdge
    Inherits Control

    Public Sub New()
        BackColor = SystemColors.ControlDark
    End Sub
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Property PanelBackStyle As PaletteBackStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' In this stub, reading or setting Values.Image throws an InvalidCastException, because a GroupBox
''' is neither a ButtonBase nor a Label. Krypton's group box keeps a caption image.
''' </summary>
Public Class KryptonGroupBox
    Inherits GroupBox
    Implements ISupportInitialize

    Public ReadOnly Property Values As New ContentValues(Me)
    Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(Panel)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' The two sides of a KryptonSplitContainer: the split container's own panels, with the back style
''' that the designer sets on them.
''' </summary>
Public Class KryptonSplitterPanel
    Private ReadOnly panel As SplitterPanel

    Public Property PanelBackStyle As PaletteBackStyle

    Friend Sub New(panel As SplitterPanel)
        Me.panel = panel
    End Sub

    Public ReadOnly Property Controls As Control.ControlCollection
        Get
            Return panel.Controls
        End Get
    End Property

    Public Sub SuspendLayout()
        panel.SuspendLayout()
    End Sub

    Public Sub ResumeLayout(performLayout As Boolean)
        panel.ResumeLayout(performLayout)
    End Sub
End Class

''' <summary>
''' Each side here is a wrapper that exposes only Controls and layout suspension, not a control of
''' its own. In Krypton, each KryptonSplitterPanel is itself a panel control.
''' </summary>
Public Class KryptonSplitContainer
    Inherits SplitContainer

    Public Shadows ReadOnly Property Panel1 As New KryptonSplitterPanel(MyBase.Panel1)
    Public Shadows ReadOnly Property Panel2 As New KryptonSplitterPanel(MyBase.Panel2)
End Class

Public Class KryptonComboBox
    Inherits ComboBox
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonNumericUpDown
    Inherits NumericUpDown
End Class

Public Class KryptonTrackBar
    Inherits TrackBar

    Public Property DrawBackground As Boolean
    Public Property TrackBarSize As PaletteTrackBarSize
End Class
