' Mono work-around, not the program's own code: Mono's Process.Start(url) finds xdg-open on PATH but
' does not run it (it throws Win32Exception). This class of the program wins over
' System.Diagnostics.Process in the program's own code and starts xdg-open by name. Compiled into
' the program only off Windows (src/addressbook1.vbproj); README names it.
Public Class Process

    ''' <summary>Opens a web address or a mailto: address; the quotes keep it one argument.</summary>
    Public Shared Sub Start(ByVal url As String)
        Global.System.Diagnostics.Process.Start("xdg-open", """" & url & """")
    End Sub

End Class
