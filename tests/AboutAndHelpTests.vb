''' <summary>
''' Checks the main window's help menu items: each click runs inside RunUi, and what the opened
''' window or browser shows is recorded. Each handler given to Answer copies a dialog's title and
''' text, then presses Close, so the modal window ends and PerformClick returns. The same handler is
''' passed twice because instructions and licence both open an Instructions window, and shown keeps
''' the order of the clicks. BrowserLog marks the log before the clicks, and Opened then expects one
''' address after Website and two after Donate.
''' </summary>
Public Class AboutAndHelpTests

    <Fact>
    Sub InfoShowsTheProgramAndWebsiteAndDonateOpenTheirPages()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim log As String = BrowserLog()
                  Dim shown() As String = Nothing
                  Answer(Sub(f)
                             Dim info = DirectCast(f, infoForm)
                             shown = {info.Text, info.Label1.Text, info.Label2.Text}
                             Click("Close")(f)
                         End Sub)
                  main.InfoToolStripMenuItem.PerformClick()
                  Assert.Equal({main.Titlea7.Text, "Address Book", main.Labela17.Text & " 1.0.0.0"}, shown)
                  main.WebsiteToolStripMenuItem.PerformClick()
                  Opened(log, 1)
                  main.DonateToolStripMenuItem.PerformClick()
                  Assert.Equal({"http://www.contacts-app.example", "http://www.contacts-app.example/donate.php"}, Opened(log, 2))
              End Sub)
    End Sub

    <Fact>
    Sub InstructionsAndLicenceShowTheirTextAndTitle()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim shown As New List(Of String)
                  Dim read As Action(Of Form) = Sub(f)
                                                    Dim help = DirectCast(f, Instructions)
                                                    shown.Add(help.Text & ": " & help.TextBox1.Lines(0))
                                                    Click("Close")(f)
                                                End Sub
                  Answer(read, read)
                  main.InstructionsToolStripMenuItem.PerformClick()
                  main.LicenceToolStripMenuItem.PerformClick()
                  Assert.Equal({main.Titlea9.Text & ": MAIN WINDOW", "Licence: This program is free. You may use it, copy it and give copies to others."}, shown)
              End Sub)
    End Sub
End Class
