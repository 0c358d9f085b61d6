Public Class BrowserExec

    ''' <summary>
    ''' Opens the address (a web page or a mailto: address) in the user's browser or mail program.
    ''' Mono's Process.Start(url) finds xdg-open on PATH but does not run it, so there xdg-open is
    ''' started by name; the quotes keep the address one argument.
    ''' </summary>
    Public Shared Sub LaunchNewBrowser(ByVal url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & url & """")
        Else
            Process.Start(url)
        End If
    End Sub

End Class
