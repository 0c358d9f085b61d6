Public Class BrowserExec

    ''' <summary>
    ''' Opens the address (a web page or a mailto: address) in the user's browser or mail program.
    ''' </summary>
    Public Shared Sub LaunchNewBrowser(ByVal url As String)
        Process.Start(url)
    End Sub

End Class
