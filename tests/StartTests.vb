Imports PririRio
Imports Xunit

Public Class StartTests
    Inherits Program_Test

    <Fact>
    Public Sub Start_Shows_The_Splash_Then_The_Main_Window_In_English()
        Dim splash_seen As Boolean
        Dim main_caption As String = Nothing
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                splash_seen = splash_seen Or Application.OpenForms.OfType(Of SplashScreen1)().Any(Function(form) form.Visible)
                Dim main As Main = Application.OpenForms.OfType(Of Main)().FirstOrDefault()
                If main IsNot Nothing AndAlso main.Visible AndAlso Not main.BackgroundWorker1.IsBusy Then
                    watch.Stop()
                    main_caption = main.KryptonHeader8.Text
                    main.Close()
                End If
            End Sub
        watch.Start()
        Call New PririRio.My.MyApplication().Run(New String() {})
        Assert.True(splash_seen)
        Assert.Equal("Windows StartUp Tweaks:", main_caption)
        Assert.Equal("Loading", Read(Tools, "PririRio_Load_Str"))
    End Sub

End Class
