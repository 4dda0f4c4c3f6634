' Stand-in for the ComponentFactory.Krypton.Toolkit control library: the style and palette names
' that the programs' designers set. They are kept as plain values; nothing is drawn from them.

Public Enum LabelStyle
    NormalPanel
    ItalicControl
    TitleControl
    TitlePanel
End Enum

Public Enum HeaderStyle
    Primary
    Secondary
End Enum

Public Enum PaletteBackStyle
    PanelClient
    PanelStandalone
End Enum

Public Enum PaletteTrackBarSize
    Medium
    Small
End Enum

Public Enum PaletteModeManager
    Office2010Blue
    Office2010Silver
    Office2010Black
    Office2007Blue
    Office2007Silver
    Office2007Black
    SparkleBlue
    SparkleOrange
    SparklePurple
    ProfessionalOffice2003
    ProfessionalSystem
End Enum

''' <summary>
''' Stand-in for Krypton's global palette manager: it only keeps the mode that was set, one for the
''' whole program, whichever manager sets or reads it.
''' </summary>
Public Class KryptonManager
    Inherits Component

    Private Shared palette_mode As PaletteModeManager

    Public Property GlobalPaletteMode As PaletteModeManager
        Get
            Return palette_mode
        End Get
        Set(value As PaletteModeManager)
            palette_mode = value
        End Set
    End Property

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

''' <summary>
''' Stand-in for Krypton's message box: a real Windows Forms message box, returning the user's answer.
''' </summary>
Public NotInheritable Class KryptonMessageBox
    Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class
