' Applies the saved Culture setting as the user-interface culture when the application starts up.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Only the UI culture changes, so number and date formatting keep the current culture.
            My.Application.ChangeUICulture(My.Settings.Culture)
        End Sub

    End Class

End Namespace
