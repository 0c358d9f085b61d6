' TEMPORARY: empty stand-ins so the build compiles while the real windows are written. Removed before submit.
Public Class newrecordForm : Inherits Form
    Sub updateGroupList() : End Sub
    Sub populatecombobox() : End Sub
End Class
Public Class editrecordForm : Inherits Form
    Sub updateGroupList() : End Sub
    Sub populatecombobox() : End Sub
End Class
Public Class advsearchform : Inherits Form : End Class
Public Class customiseForm : Inherits Form : End Class
Public Class infoForm : Inherits Form : End Class
Public Class Instructions : Inherits Form : End Class
Public Class Licence : Inherits Form : End Class
Public Class BrowserExec
    Shared Sub LaunchNewBrowser(ByVal url As String) : End Sub
End Class
