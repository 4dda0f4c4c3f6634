Imports PririRio
Imports Xunit

Public Class StartTests
    Inherits Program_Test

    ''' <summary>
    ''' Also: the theme saved before the start, which the splash screen applies, is the one that the
    ''' main window's Theme menu ticks once the splash has closed.
    ''' </summary>
    <Fact>
    Public Sub Start_Shows_The_Splash_Then_The_Main_Window_In_English()
        Microsoft.Win32.Registry.SetValue(Tools, "PririRio_Theme", "Sparkle - Orange")
        Dim splash_seen As Boolean
        Dim main_caption As String = Nothing
        Dim theme_ticked As Boolean
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                splash_seen = splash_seen Or Application.OpenForms.OfType(Of SplashScreen1)().Any(Function(form) form.Visible)
                Dim main As Main = Application.OpenForms.OfType(Of Main)().FirstOrDefault()
                If main IsNot Nothing AndAlso main.Visible AndAlso Not main.BackgroundWorker1.IsBusy AndAlso splash_seen AndAlso Not Application.OpenForms.OfType(Of SplashScreen1)().Any() Then
                    watch.Stop()
                    main_caption = main.KryptonHeader8.Text
                    main.KryptonButton1.PerformClick()
                    theme_ticked = main.SparkleOrangeToolStripMenuItem.Checked
                    main.ContextMenuStrip2.Close()
                    main.Close()
                End If
            End Sub
        watch.Start()
        Call New PririRio.My.MyApplication().Run(New String() {})
        Assert.True(splash_seen)
        Assert.Equal("Windows StartUp Tweaks:", main_caption)
        Assert.Equal("Loading", Read(Tools, "PririRio_Load_Str"))
        Assert.True(theme_ticked)
    End Sub

    ''' <summary>
    ''' With the check that Windows makes under a debugger, a control touched from another thread
    ''' throws, so a box that the worker loads stays as the designer left it.
    ''' </summary>
    <Fact>
    Public Sub The_Worker_Loads_The_Settings_On_The_Window_Thread()
        Microsoft.Win32.Registry.SetValue(Advanced, "TaskbarSmallIcons", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Assert.True(Open_Main().KryptonCheckBox41.Checked)
        Finally
            Control.CheckForIllegalCrossThreadCalls = False
        End Try
    End Sub

End Class
