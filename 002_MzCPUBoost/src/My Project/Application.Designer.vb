Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MzCPUBoost.Main
        End Sub

    End Class

End Namespace
