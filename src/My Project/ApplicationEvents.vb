Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Runs at application startup, before the startup form is created.
            BindingFix.Install()
        End Sub
    End Class
End Namespace
