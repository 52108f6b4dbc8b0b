' Routes the application framework's Startup and Shutdown events straight to Module1.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Startup is raised before the main form is created.
            Module1.ApplicationStartup()
        End Sub

        Private Sub MyApplication_Shutdown(sender As Object, e As EventArgs) Handles Me.Shutdown
            Module1.ApplicationShutdown()
        End Sub

    End Class

End Namespace
