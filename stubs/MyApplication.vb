' Mono work-around, not the program's own code: Mono's settings store loses what the program keeps
' in two settings. Compiled into the program only off Windows (src/addressbook1.vbproj); README names it.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MonoSettings_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Mono reads a stored setting back without the leading space that the sort orders keep.
            My.Settings.recordOrder = " " & My.Settings.recordOrder.TrimStart()
        End Sub

        Private Sub MonoSettings_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            ' Mono saves a setting that still holds its default value as empty. Given its own value
            ' again, each setting is saved as it is.
            For Each p As System.Configuration.SettingsProperty In My.Settings.Properties
                My.Settings(p.Name) = My.Settings(p.Name)
            Next
        End Sub

    End Class

End Namespace
