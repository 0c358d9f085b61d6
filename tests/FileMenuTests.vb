''' <summary>
''' Checks the File menu: a new database made from a template, loading another database, backups,
''' the text and spreadsheet exports, and print preview. File dialogs are answered with ChooseFile,
''' which types a path and presses Save or Open, and the program's confirmation message is answered
''' with OK. The results are checked by comparing file bytes, querying the files through SQLite and
''' reading the exported lines.
''' </summary>
Public Class FileMenuTests

    <Fact>
    Sub NewDatabaseCopiesTheEmptyTemplateFromTheCurrentFolder()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' The working folder is moved to a new, empty temp folder, so the only template
                  ' the program can find there is the one made next.
                  Environment.CurrentDirectory = Directory.CreateDirectory(TempFile("")).FullName
                  ' The relative name puts the template in that folder; it holds the schema and no
                  ' rows.
                  Dim template As String = MakeDatabase("bu.bu", "")
                  Dim target As String = TempFile(".mdb")
                  Answer(ChooseFile(target), Click("OK"))
                  main.NewDatabaseToolStripMenuItem.PerformClick()
                  ' Byte equality shows that the new database is a plain copy of the template.
                  Assert.Equal(File.ReadAllBytes(template), File.ReadAllBytes(target))
                  Assert.Equal({"0"}, Query(target, "SELECT COUNT(*) FROM tblContacts"))
                  ' The message only has to begin with the infobox11 text; more may follow it.
                  Assert.StartsWith(main.infobox11.Text, Messages(0))
              End Sub)
    End Sub

    <Fact>
    Sub LoadDatabaseListsTheChosenFileAndKeepsItAsTheSetting()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' The only group has ID 3, so the filter list can hold nothing from the first
                  ' database.
                  Dim other As String = MakeDatabase(TempFile(".mdb"), "INSERT INTO Groups (ID, Name) VALUES (3, 'CLUB'); INSERT INTO tblContacts (FirstName, Surname, groupidd) VALUES ('Eve', 'Stone', 3);")
                  Answer(ChooseFile(other))
                  main.LoadDatabaseToolStripMenuItem.PerformClick()
                  Assert.Equal({"Eve Stone"}, Items(main.searchList))
                  Assert.Equal(other, addressbook1.My.Settings.db)
                  main.searchList.SelectedIndex = 0
                  Assert.Equal("CLUB", main.txtGroup.Text)
                  ' The group filter is rebuilt from the loaded file, and filtering by CLUB still
                  ' finds its one contact.
                  Assert.Equal({"All", "CLUB"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  main.ComboBox.SelectedIndex = 1
                  main.searchButton.PerformClick()
                  Assert.Equal({"Eve Stone"}, Items(main.searchList))
              End Sub)
    End Sub

    <Fact>
    Sub BackupCopiesTheDatabaseFileKeepsTheListAndReportsAFailedCopy()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim copy As String = TempFile(".mdb")
                  ' Two answers are queued for each backup. The second target lies in a folder
                  ' that was never created, so that copy fails.
                  Answer(ChooseFile(copy), Click("OK"), ChooseFile(Path.Combine(TempFile(""), "backup.mdb")), Click("OK"))
                  main.BackupMdbToolStripMenuItem.PerformClick()
                  Assert.Equal(File.ReadAllBytes(addressbook1.My.Settings.db), File.ReadAllBytes(copy))
                  ' A backup leaves the list of contacts as it was.
                  Assert.Equal({"Ann Lee", "Bob Adams", "Al Leeds"}, Items(main.searchList))
                  main.BackupMdbToolStripMenuItem.PerformClick()
                  ' Skip(1) drops the first backup's message; the failed copy is reported with the
                  ' msgtext6 text after an "(error #12) " prefix.
                  Assert.Equal({"(error #12) " & main.msgtext6.Text}, Messages.Skip(1))
              End Sub)
    End Sub

    <Fact>
    Sub TheExportsWriteEveryContactAsARowOfNineColumns()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' The search narrows the list to one contact, yet the exports below still hold
                  ' three lines.
                  main.searchBox.Text = "ADAMS"
                  main.searchButton.PerformClick()
                  Dim text As String = TempFile(".txt")
                  Dim sheet As String = TempFile(".xls")
                  Answer(ChooseFile(text), Click("OK"), ChooseFile(sheet), Click("OK"))
                  main.BackupBaseToolStripMenuItem.PerformClick()
                  main.ExportDbAsXlsexcelToolStripMenuItem.PerformClick()
                  Assert.Equal({main.infobox3.Text, main.infobox3.Text}, Messages)
                  Dim lines() As String = File.ReadAllLines(text)
                  Assert.Equal(3, lines.Length)
                  ' The second line is the second contact in ID order, with nine fields; its email
                  ' is a single space and the group is not written.
                  Assert.Equal("Bob|Adams|2 Low Rd|Flat 3|555-9876|555-0000|ZZ9 9ZZ| |Colleague", lines(1))
                  ' The spreadsheet file holds the same rows, with tabs in place of the "|"
                  ' separators.
                  Assert.Equal(lines.Select(Function(l) l.Replace("|", vbTab)).ToArray(), File.ReadAllLines(sheet))
              End Sub)
    End Sub

    <Fact>
    Sub PreviewDrawsThePageOfTheShownContact()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.searchList.SelectedIndex = 0
                  Dim pages() As Drawing.Printing.PreviewPageInfo = Nothing
                  ' The preview dialog's document is printed again into a PreviewPrintController
                  ' to capture the page images, and then the dialog is closed.
                  Answer(Sub(f)
                             Dim preview As New Drawing.Printing.PreviewPrintController
                             Dim document = DirectCast(f, PrintPreviewDialog).Document
                             document.PrintController = preview
                             document.Print()
                             pages = preview.GetPreviewPageInfo()
                             f.Close()
                         End Sub)
                  main.PreviewBtn.PerformClick()
                  Assert.Single(pages)
                  Dim page As New Drawing.Bitmap(pages(0).Image)
                  Dim dark As Integer = 0
                  ' Every second pixel is sampled in both directions; more than 100 dark samples
                  ' count as drawn text on the page.
                  For y As Integer = 0 To page.Height - 1 Step 2
                      For x As Integer = 0 To page.Width - 1 Step 2
                          If page.GetPixel(x, y).GetBrightness() < 0.5 Then dark += 1
                      Next
                  Next
                  Assert.True(dark > 100, "The page is blank")
              End Sub)
    End Sub
End Class
