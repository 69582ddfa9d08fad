Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Startup fires before the main form is created, so Iniciar runs before any window
            ' opens.
            DialogosMono.Iniciar()
        End Sub
    End Class
End Namespace
