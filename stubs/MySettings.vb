' Mono work-around, not the program's own code: Mono's bindings do not follow the settings'
' PropertyChanged, so a changed colour or font would reach no open window until it is opened again.
' Compiled into the program only off Windows (src/addressbook1.vbproj); README names it.
Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Every open window reads its bound settings again. Twice: a Mono list box whose colour
        ''' equals its group box's follows the group box, and only the second read gives it its own colour.
        ''' </summary>
        Private Sub MonoBindings_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles MyBase.PropertyChanged
            For i As Integer = 1 To 2
                For Each f As Form In Application.OpenForms
                    readBindings(f)
                Next
            Next
        End Sub

        ''' <summary>
        ''' Children first, and no binding writes back: a control that follows its parent's new
        ''' colour would otherwise store that colour in its own setting.
        ''' </summary>
        Private Shared Sub readBindings(ByVal c As Control)
            For Each child As Control In c.Controls
                readBindings(child)
            Next
            For Each b As Binding In c.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                b.ReadValue()
            Next
        End Sub

    End Class

End Namespace
