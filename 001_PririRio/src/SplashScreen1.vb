''' <summary>
''' A splash form that takes a loading caption and a theme name from the current user's registry
''' key, applies them, then starts a timer that advances the progress bar until the form closes; the
''' load handler sets the caption first, then the theme, and only then starts the timer.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub MzLoad() Handles MyBase.Load
        Try
            ' The third argument is returned only when the value is absent; if the whole key is
            ' absent, GetValue returns Nothing instead.
            Dim MzLoad_Str As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Load_Str", "Loading")
            ' In Visual Basic, Nothing compares equal to an empty string, so both a missing key
            ' and an empty stored value fall back to "Loading".
            If MzLoad_Str = "" Or MzLoad_Str Is Nothing Then
                MzLoad_Str = "Loading"
            End If
            ' A stored value of "Starting" gives the label "Starting Gartalin 7 Optimizer...".
            KryptonLabel1.Text = MzLoad_Str + " Gartalin 7 Optimizer..."
        Catch
        End Try
        ' A registry or conversion error in the caption step is swallowed, so the theme still
        ' loads and the timer still starts.
        Load_Theme()
        Timer1.Start()
    End Sub

    Private Sub Me_Closing() Handles Me.FormClosing
        ' Stopping here keeps ticks from stepping the bar of a form that is closing.
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds the bar's Step to its Value, which stops at Maximum.
        ProgressBar1.PerformStep()
    End Sub

    Public Sub Load_Theme()
        Dim PririRio_theme_get As String
        ' Names must match a branch exactly; a missing key yields Nothing and reaches the Else
        ' branch.
        PririRio_theme_get = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Theme", "Office 2010 - Blue")
        If PririRio_theme_get = "Office 2007 - Blue" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
        ElseIf PririRio_theme_get = "Office 2007 - Silver" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
        ElseIf PririRio_theme_get = "Office 2007 - Black" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
        ElseIf PririRio_theme_get = "Office 2010 - Blue" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue
        ElseIf PririRio_theme_get = "Office 2010 - Silver" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        ElseIf PririRio_theme_get = "Office 2010 - Black" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Black
        ElseIf PririRio_theme_get = "Sparkle - Blue" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.SparkleBlue
        ElseIf PririRio_theme_get = "Sparkle - Orange" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.SparkleOrange
        ElseIf PririRio_theme_get = "Sparkle - Purple" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.SparklePurple
        ElseIf PririRio_theme_get = "Professional - Office 2003" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalOffice2003
        ElseIf PririRio_theme_get = "Professional - System" Then
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalSystem
        Else
            ' This fallback matches the registry default, so unknown, missing and default names
            ' all get Office 2010 Blue.
            KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue
        End If
    End Sub

End Class
