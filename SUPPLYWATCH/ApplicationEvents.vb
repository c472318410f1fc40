Namespace My

    Partial Friend Class MyApplication

        ' The log is written beside the program; the e-mail class writes its failures to it.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ClassLoggerSW.Init("")
        End Sub

    End Class

End Namespace
