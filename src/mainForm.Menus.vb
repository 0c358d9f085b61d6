' Handles the main window's menus and buttons for an address book kept in an Access .mdb file
' reached through OLE DB. It loads, creates and backs up the database file, exports every contact
' to a text or tab-separated file, deletes and updates the shown record, sorts and searches, and
' prints the shown record. Most actions share the class fields con, ds, sql and da; the current
' result always lives in the DataSet table "AddressBook". The usual sequence is to set
' con.ConnectionString from getconstring, fill ds, then call populateListbox so that each
' searchList entry lines up by index with a row of ds. The database path is kept in My.Settings.db
' and mirrored in the db text box.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list index is used as the row position in ds, because populateListbox adds one entry per
    ''' row of AddressBook in table order, so list entry 3 is row 3.
    ''' </summary>
    Private Sub searchList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchList.SelectedIndexChanged
        inc = searchList.SelectedIndex
        NavigateRecords()
    End Sub


    Private Sub deleteRec()
        ' Asks for confirmation with the text of infobox2, and only Yes deletes; on No a notice is
        ' shown and nothing else changes.
        Select Case MsgBox(infobox2.Text, MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                con.ConnectionString = getconstring()
                Try
                    sql = "DELETE FROM tblContacts WHERE ID=?"

                    ' The DELETE runs through the adapter's select command: Fill executes it and,
                    ' since it returns no rows, adds nothing to ds. OLE DB matches parameters by
                    ' position, so the name @id is not used and ID.Text fills the single ?.
                    da = New OleDbDataAdapter(sql, con)
                    da.SelectCommand.Parameters.AddWithValue("@id", ID.Text)
                    da.Fill(ds, "AddressBook")
                    ' An empty ID marks that no record is selected, which makes the Edit menu
                    ' refuse to open the editor.
                    ID.Text = ""


                Catch ex As Exception
                    MsgBox("(error #4) " + msgtext4.Text, MsgBoxStyle.Critical)
                End Try
                con.Close()
                ' The list is rebuilt from a fresh query so the deleted contact disappears;
                ' updateSearchList reruns the current search and group filter, then
                ' populateListbox fills the list from that result.
                updateSearchList()
                populateListbox()

            Case MsgBoxResult.No

                MsgBox(infobox10.Text, MsgBoxStyle.Information)
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Writes the text boxes back to the row whose ID is in ID.Text. Text values go into the SQL as
    ''' quoted literals after qt doubles their single quotes, while the ID goes in as the one
    ''' positional parameter.
    ''' </summary>
    Private Sub saveChanges()
        con.ConnectionString = getconstring()
        'access must have field,mustn't contain NULL values..insert space in texbox                
        If txtFirstName.Text.Length = 0 Then txtFirstName.Text &= " "
        If txtSurname.Text.Length = 0 Then txtSurname.Text &= " "
        If txtAddress2.Text.Length = 0 Then txtAddress2.Text &= " "
        If txtPhone1.Text.Length = 0 Then txtPhone1.Text &= " "
        If txtPhone2.Text.Length = 0 Then txtPhone2.Text &= " "
        If txtPostcode.Text.Length = 0 Then txtPostcode.Text &= " "
        If txtEmail.Text.Length = 0 Then txtEmail.Text &= " "
        If txtNotes.Text.Length = 0 Then txtNotes.Text &= " "
        Try
            ' Example: a surname O'Neil is written as O''Neil inside the quotes, which Access
            ' stores as O'Neil.
            sql = "UPDATE tblContacts  SET FirstName='" + qt(txtFirstName.Text) + "', Surname= '" + qt(txtSurname.Text) _
                          + "',Address1 ='" + qt(txtAddress1.Text) + "', Address2='" + qt(txtAddress2.Text) + "', Phone='" + qt(txtPhone1.Text) _
                          + "', Phone2='" + qt(txtPhone2.Text) + "', Postcode='" + qt(txtPostcode.Text) + "', Email='" + qt(txtEmail.Text) + "', Notes='" _
                          + qt(txtNotes.Text) + "' WHERE ID=?"
            da = New OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@id", ID.Text)
            ' As in deleteRec, Fill only serves to execute the UPDATE; no rows come back into ds.
            da.Fill(ds, "AddressBook")

        Catch ex As Exception
            MsgBox("(error #5) " + msgtext5.Text, MsgBoxStyle.OkOnly)
        End Try

        con.Close()
        ' MaxRows is taken from the AddressBook table already in ds, which the UPDATE leaves as it
        ' was.
        MaxRows = ds.Tables("AddressBook").Rows.Count
    End Sub
    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal; text with no
    ''' quote comes back unchanged.
    ''' </summary>
    Function qt(ByVal origText As String) As String
        'format text for saving to database, replacing ' with ''
        Return origText.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Appends one entry per row of AddressBook without clearing the list first, so callers clear
    ''' searchList (updateSearchList does) before calling it. Item(1) and Item(2) are FirstName and
    ''' Surname, following the column order that updateSearchList selects.
    ''' </summary>
    Public Sub populateListbox()
        Dim entry As String : Dim i As Integer
        Try
            For i = 0 To ds.Tables("AddressBook").Rows.Count - 1
                ' The comparison needs the exact stored value, leading space included. Example:
                ' FirstName Ann and Surname Lee give "Lee Ann" when sorting by surname and "Ann
                ' Lee" in every other order, so the shown name starts with the sort key.
                If My.Settings.recordOrder = " Surname ASC" Then
                    entry = ds.Tables("AddressBook").Rows(i).Item(2) + " " + ds.Tables("AddressBook").Rows(i).Item(1)
                Else
                    entry = ds.Tables("AddressBook").Rows(i).Item(1) + " " + ds.Tables("AddressBook").Rows(i).Item(2)
                End If
                searchList.Items.Add(entry)
            Next

        Catch ex As Exception
            MsgBox("(error #6) " + msgtext2.Text, MsgBoxStyle.OkOnly)
        End Try
    End Sub


    Private Sub txtSurname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSurname.TextChanged
    End Sub

    Private Sub Labela1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela1.Click
    End Sub

    Private Sub Labela6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela6.Click
    End Sub

    Private Sub Labela8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela8.Click
    End Sub

    Private Sub txtAddress2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress2.TextChanged
    End Sub

    Private Sub Labela10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela10.Click
    End Sub

    Private Sub txtPostcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostcode.TextChanged
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtAddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress1.TextChanged
    End Sub

    Private Sub Labela7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela7.Click
    End Sub

    Private Sub Labela2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela2.Click
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged

    End Sub


    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub custBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custBtn.Click
        customiseForm.ShowDialog()
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Shared by two menu items. It reloads every contact, then writes one line per row to the
    ''' chosen file, with fields separated by | for the text export or by a tab when the Excel item
    ''' raised the event.
    ''' </summary>
    Sub BackupBaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles BackupBaseToolStripMenuItem.Click, ExportDbAsXlsexcelToolStripMenuItem.Click


        SaveDialog.DefaultExt = ".rtf"
        SaveDialog.OverwritePrompt = True
        SaveDialog.InitialDirectory = Application.StartupPath
        SaveDialog.Title = infobox7.Text
        SaveDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        SaveDialog.FileName = "addressbook_txt.txt"
        ' Export to Excel writes the same rows to an .xls file, the columns separated by tabs.
        Dim sep As String = "|"
        ' The sender is compared by reference to tell which menu item was clicked; any other
        ' sender keeps the text export settings.
        If sender Is ExportDbAsXlsexcelToolStripMenuItem Then
            sep = vbTab
            SaveDialog.DefaultExt = ".xls"
            SaveDialog.Title = ExportDbAsXlsexcelToolStripMenuItem.Text.Replace("&", "")
            SaveDialog.Filter = "Excel Files (*.xls)|*.xls|All Files (*.*)|*.*"
            SaveDialog.FileName = "addressbook.xls"
        End If
        ' Cancelling the dialog leaves the list, ds and the file system untouched.
        If (SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            searchList.Items.Clear()
            ' Reset drops every table in ds, so the unfiltered SELECT below builds AddressBook
            ' from scratch instead of appending to the last search result.
            ds.Reset()

            Dim entry As String : Dim i As Integer
            con.ConnectionString = getconstring()


            ' SELECT * returns the table's columns in their stored order, and the Item(1) to
            ' Item(9) indexes below depend on that order.
            sql = "SELECT * FROM tblContacts   "

            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "AddressBook")
            con.Close()

            MaxRows = ds.Tables("AddressBook").Rows.Count

            ' After this, ds holds every contact in table order and inc is -1, the same state that
            ' updateSearchList leaves behind.
            total = MaxRows : inc = -1

            ' The file is created, or an existing one overwritten, before the loop starts; the
            ' dialog has already asked about overwriting.
            Dim writer As New StreamWriter(SaveDialog.FileName)
            Try
                For i = 0 To ds.Tables("AddressBook").Rows.Count - 1
                    ' Columns 1 to 9 are joined with sep, and column 0 is left out. A row comes
                    ' out as, for example, Ann|Lee|1 High St|... in the text export.
                    entry = ds.Tables("AddressBook").Rows(i).Item(1) + sep + ds.Tables("AddressBook").Rows(i).Item(2) _
                                 + sep + ds.Tables("AddressBook").Rows(i).Item(3) + sep _
                                + ds.Tables("AddressBook").Rows(i).Item(4) + sep _
                                + ds.Tables("AddressBook").Rows(i).Item(5) + sep + ds.Tables("AddressBook").Rows(i).Item(6) _
                                + sep + ds.Tables("AddressBook").Rows(i).Item(7) + sep + ds.Tables("AddressBook").Rows(i).Item(8) _
                                + sep + ds.Tables("AddressBook").Rows(i).Item(9)


                    writer.WriteLine(entry)
                Next
                writer.Close()
                MsgBox(infobox3.Text, MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("(error #7) " + msgtext6.Text, MsgBoxStyle.Critical)


            End Try

            documentTitle = SaveDialog.FileName

        End If

    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                 Handles WebsiteToolStripMenuItem.Click

        BrowserExec.LaunchNewBrowser("http://www.contacts-app.example")

    End Sub

    Private Sub DonateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
              Handles DonateToolStripMenuItem.Click


        BrowserExec.LaunchNewBrowser("http://www.contacts-app.example/donate.php")
    End Sub


    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        infoForm.ShowDialog()
    End Sub



    Private Sub searchBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles searchBox.TextChanged
    End Sub

    ''' <summary>
    ''' Pressing Enter in the search box runs the same handler as the search button, passing on the
    ''' key event's sender and arguments.
    ''' </summary>
    Private Sub searchBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles searchBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            searchButton_Click(sender, e)
        End If
    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
    End Sub
    ''' <summary>
    ''' Backs up by copying the database file itself to the chosen path with FileCopy; the contacts
    ''' are not read through OLE DB for this.
    ''' </summary>
    Private Sub BackupMdbToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupMdbToolStripMenuItem.Click

        SaveDialog.DefaultExt = ".mdb"
        SaveDialog.OverwritePrompt = True
        SaveDialog.InitialDirectory = Application.StartupPath
        SaveDialog.Title = infobox5.Text
        SaveDialog.Filter = "Access Databases (*.mdb)|*.mdb|All Files (*.*)|*.*"
        SaveDialog.FileName = "addressbook_backup.mdb"
        If (SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            searchList.Items.Clear()
            ' ds is emptied before the copy, and the refill after the Try runs whether or not the
            ' copy succeeded.
            ds.Reset()

            Try
                FileCopy(My.Settings.db, SaveDialog.FileName)
                MsgBox("Database : " & vbNewLine & My.Settings.db + vbNewLine & infobox8.Text + vbNewLine + SaveDialog.FileName)

            Catch ex As Exception
                MsgBox("(error #12) " + msgtext6.Text, MsgBoxStyle.Critical)
            End Try
            ' The list was cleared above, so it is filled again from the database.
            updateSearchList()
            populateListbox()

            documentTitle = SaveDialog.FileName

        End If
    End Sub

    ''' <summary>
    ''' Clears the search text and empties the group box, so the following updateSearchList sees no
    ''' search text and SelectedIndex -1 and loads every contact. Groups are reloaded before the
    ''' combo box is refilled from them.
    ''' </summary>
    Private Sub resetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetButton.Click
        ' A missing path only shows a warning; the reset still goes on.
        If db.Text.Length = 0 Then MsgBox("(error #8) " + msgtext1.Text)
        searchBox.Text = ""
        searchList.Items.Clear()
        ComboBox.Items.Clear()
        updateGroupList()
        updateSearchList()
        populateListbox()
        populatecombobox()
        ' Selecting index 0 needs populatecombobox to have added at least one item; it also raises
        ' ComboBox_SelectedIndexChanged, which sets incb to -1.
        ComboBox.SelectedIndex = 0
    End Sub

    ' Declaramos la variables que emplearemos como objetos de impresión
    Private WithEvents SampleDoc As Printing.PrintDocument

    ''' <summary>
    ''' Prints the record shown in the text boxes as ten "label : value" lines, wrapping long lines
    ''' at a space found at or after character 80. Each line is drawn 25 units below the last one,
    ''' starting at y 50 because ypos is raised before every draw.
    ''' </summary>
    Private Sub SampleDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles SampleDoc.PrintPage

        Dim printfont As New Font("Arial", 12, FontStyle.Regular)


        Dim doc() As String = {Labela1.Text + " : " + txtFirstName.Text, Labela2.Text + " : " + txtSurname.Text, Labela4.Text + " : " + txtGroup.Text, Labela7.Text + " : " + txtAddress1.Text, Labela8.Text + " : " + txtAddress2.Text, Labela3.Text + " : " + txtPhone1.Text, Labela5.Text + " : " + txtPhone2.Text, Labela10.Text + " : " + txtPostcode.Text, "Email : " + txtEmail.Text, Labela6.Text + " : " + txtNotes.Text}
        Dim xpos As Integer = 25
        Dim ypos As Integer = 25
        Dim singleline As String, printstring As String
        Dim numchars As Integer = 80  'length of each line before return
        'Cut each line up into chunks of about 80 characters

        Try

            For Each singleline In doc
                If singleline.Length > 0 Then
                    ' Worked example: in a 100 character line whose first space from character 80
                    ' on is at 85, characters 1 to 85 print on one line. Mid then keeps characters
                    ' 85 to 100, which is 16 characters starting with that space, and they print
                    ' on the next line.
                    Do While singleline.Length > 80
                        'Find next space inside the line, from character 80 of what is left
                        numchars = 80
                        ' Mid is 1-based, so numchars counts characters from the start of the
                        ' line; the loop also stops at the end of the line when no space follows.
                        Do While Mid(singleline, numchars, 1) <> " " And numchars < singleline.Length
                            numchars = numchars + 1
                        Loop
                        ypos += 25
                        printstring = Mid(singleline, 1, numchars)

                        e.Graphics.DrawString(printstring, printfont, Brushes.Black, xpos, ypos)
                        singleline = Mid(singleline, numchars, singleline.Length)  'remove last line and set up next one
                    Loop
                    ypos += 25
                    e.Graphics.DrawString(singleline, printfont, Brushes.Black, xpos, ypos)
                End If

            Next singleline
        Catch ex As Exception

        End Try
        ' Everything is drawn on one page; lines that pass the bottom edge are not carried onto a
        ' second page.
        e.HasMorePages = False
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked
    End Sub

    ''' <summary>
    ''' Switches to another .mdb file. It clears the shown record and the list, points the db box
    ''' and My.Settings.db at the new file, then reloads contacts and groups from it.
    ''' </summary>
    Private Sub LoadDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDatabaseToolStripMenuItem.Click
        Dim loadD As Windows.Forms.OpenFileDialog
        loadD = New Windows.Forms.OpenFileDialog
        loadD.DefaultExt = ".mdb"
        loadD.InitialDirectory = Application.StartupPath
        loadD.Title = infobox9.Text
        loadD.Filter = "Access Databases (*.mdb)|*.mdb|All Files (*.*)|*.*"
        loadD.FileName = "addressbook.mdb"
        loadD.RestoreDirectory = True
        If (loadD.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            searchList.Items.Clear()
            txtFirstName.Text = ""
            txtSurname.Text = ""
            txtAddress1.Text = ""
            txtAddress2.Text = ""
            txtPhone1.Text = ""
            txtPhone2.Text = ""
            txtPostcode.Text = ""
            txtEmail.Text = ""
            txtNotes.Text = ""
            ID.Text = ""
            ds.Reset()
            ' This string is built from the old path. It does no harm, because updateSearchList
            ' calls getconstring itself after My.Settings.db has been set to the new file below.
            con.ConnectionString = getconstring()
            ' Changing db.Text raises db_TextChanged, which already stores the path in
            ' My.Settings.db; the next line stores the same value again.
            db.Text = loadD.FileName
            My.Settings.db = loadD.FileName
            documentTitle = loadD.FileName
            updateSearchList()
            populateListbox()
            ComboBox.Items.Clear()
            updateGroupList()
            populatecombobox()
        End If
    End Sub


    ''' <summary>
    ''' Copies the saved path into the db box and builds a Jet 4.0 OLE DB connection string from it.
    ''' Example: the path book.mdb gives PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = book.mdb. If
    ''' the Try fails, a message is shown and the function returns Nothing.
    ''' </summary>
    Public Function getconstring() As String
        ' Returns the connection String
        Try
            db.Text = My.Settings.db
            Return "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & db.Text
        Catch ex As Exception
            MsgBox("(error #9) " + msgtext1.Text)
        End Try
    End Function
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This keeps the setting in step with the box. Every change is saved, including the one made
    ''' inside getconstring.
    ''' </summary>
    Private Sub db_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles db.TextChanged
        My.Settings.db = db.Text
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub


    Private Sub InstructionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstructionsToolStripMenuItem.Click
        Instructions.ShowDialog()
    End Sub

    Private Sub LicenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenceToolStripMenuItem.Click
        Licence.ShowDialog()
    End Sub

    ''' <summary>
    ''' Makes a new database by copying the file named by getTemplatePath to the path chosen in the
    ''' dialog.
    ''' </summary>
    Private Sub NewDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewDatabaseToolStripMenuItem.Click
        SaveDialog.DefaultExt = ".mdb"
        SaveDialog.OverwritePrompt = True
        SaveDialog.InitialDirectory = Application.StartupPath
        SaveDialog.Title = "New File"
        SaveDialog.Filter = "Access Databases (*.mdb)|*.mdb|All Files (*.*)|*.*"
        SaveDialog.FileName = "new_addressbook.mdb"
        If (SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The file named by getTemplatePath is a relative path. It is resolved against the
            ' current directory, not Application.StartupPath; the file dialogs restore that
            ' directory when they close. The new file is not opened, and the db setting is left
            ' unchanged.
            FileCopy(getTemplatePath, SaveDialog.FileName)
            documentTitle = SaveDialog.FileName

            MsgBox(infobox11.Text + vbNewLine + SaveDialog.FileName + vbNewLine + infobox12.Text, MsgBoxStyle.Information)

        End If
    End Sub

    ''' <summary>
    ''' Returns a fixed file name with no directory part, which NewDatabaseToolStripMenuItem_Click
    ''' copies as the template for a new database.
    ''' </summary>
    Public Function getTemplatePath() As String
        Try

            Return "bu.bu"
        Catch ex As Exception
            MsgBox("(error #10) " + msgtext8.Text)
        End Try
    End Function


    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        advsearchform.ShowDialog()
    End Sub

    ''' <summary>
    ''' ID.Text is empty when no record is selected, for example after deleteRec or after loading
    ''' another database, and then the editor is not opened.
    ''' </summary>
    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        If ID.Text.Length > 0 Then
            editrecordForm.ShowDialog()
        Else
            MsgBox(infobox1.Text, MsgBoxStyle.Critical)

            Return
        End If
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        newrecordForm.ShowDialog()
    End Sub

    Private Sub DeletaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletaToolStripMenuItem.Click
        deleteRec()

    End Sub

    ''' <summary>
    ''' A new PrintDocument is made on every preview. Assigning it to the WithEvents field SampleDoc
    ''' moves the Handles SampleDoc.PrintPage link to the new object, so SampleDoc_PrintPage draws
    ''' the pages the dialog shows.
    ''' </summary>
    Private Sub PreviewBtn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewBtn.Click
        Dim PPV As New Windows.Forms.PrintPreviewDialog
        SampleDoc = New Printing.PrintDocument  ' Creamos una instancia del documento

        PPV.Width = 800 'ancho
        PPV.Height = 600
        PPV.Left = 40
        PPV.Top = 40
        PPV.Document = SampleDoc

        PPV.ShowDialog()
    End Sub

    Private Sub PreviewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        advsearchform.ShowDialog()
    End Sub

    Private Sub Labela4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela4.Click

    End Sub

    Private Sub Labela9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labela9.Click

    End Sub

    Private Sub txtGroup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGroup.TextChanged

    End Sub

    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        groupsForm.ShowDialog()


    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox.SelectedIndexChanged
        ' This uses the same mapping as updateSearchList. Index 0 (no group) gives incb = -1 and
        ' index 3 gives 2.
        incb = ComboBox.SelectedIndex - 1
    End Sub

    Private Sub SearchList2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ManageGroupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageGroupsToolStripMenuItem.Click
        groupsForm.ShowDialog()
    End Sub

    Private Sub RecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Reloads AddressBook in ds from tblContacts, filtered by the search text and the group box
    ''' when either is set, and sorted by My.Settings.recordOrder. It clears the list but does not
    ''' refill it, so callers follow with populateListbox. Afterwards total and MaxRows hold the row
    ''' count and inc is -1.
    ''' </summary>
    Sub updateSearchList()
        Try
            searchList.Items.Clear()
            ds.Reset()
            con.ConnectionString = getconstring()
            Dim cmd As New OleDbCommand()
            sql = "SELECT ID,FirstName,Surname,Address1,Address2,Phone,Phone2,Postcode,Email,Notes,groupidd  FROM tblContacts "
            ' SelectedIndex 0 is the no-group entry and -1 means an emptied box; only values above
            ' 0 add a group filter.
            If (searchBox.Text.Length > 0 Or ComboBox.SelectedIndex > 0) Then
                sql += "WHERE ("

                If searchBox.Text.Length > 0 Then
                    ' Example: the search text Ann with no group gives WHERE ((FirstName like ?)
                    ' OR  (Surname like ?)  ) with both parameters set to %Ann%, which match any
                    ' first name or surname containing Ann.
                    sql += "(FirstName like ?) OR  (Surname like ?)  "
                    ' OLE DB binds parameters by position, so they must be added in the order
                    ' their ? marks appear: first name, then surname, then group.
                    cmd.Parameters.AddWithValue("@first", "%" + searchBox.Text + "%")
                    cmd.Parameters.AddWithValue("@last", "%" + searchBox.Text + "%")
                End If
                If (searchBox.Text.Length > 0 And ComboBox.SelectedIndex > 0) Then sql += " AND "
                If ComboBox.SelectedIndex > 0 Then
                    ' Combo index 1 maps to row 0 of grouparray, and column 1 of that row is the
                    ' value compared with groupidd.
                    Dim groupid As Integer = ComboBox.SelectedIndex - 1
                    sql += " groupidd= ?"
                    cmd.Parameters.AddWithValue("@group", grouparray(groupid, 1))

                End If
                sql += ")"

            End If
            'ADD order by statement
            sql += " ORDER BY " + My.Settings.recordOrder

            cmd.CommandText = sql
            cmd.Connection = con
            da = New OleDbDataAdapter(cmd)
            ' Fill opens con when it is closed and adds the result as AddressBook, which Reset
            ' left empty.
            da.Fill(ds, "AddressBook")
            con.Close()

            MaxRows = ds.Tables("AddressBook").Rows.Count

            total = MaxRows : inc = -1
        Catch ex As Exception
            MsgBox("(error #11) " + msgtext1.Text)
        End Try
    End Sub

    Private Sub IdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdToolStripMenuItem.Click

        ' The four sort items act as one choice: each handler checks its own item, clears the
        ' other three, saves the order and reloads the list in that order.
        IdToolStripMenuItem.CheckState = CheckState.Checked
        Id2ToolStripMenuItem.CheckState = CheckState.Unchecked
        NameToolStripMenuItem.CheckState = CheckState.Unchecked
        LastNameToolStripMenuItem.CheckState = CheckState.Unchecked
        My.Settings.recordOrder = " ID ASC"  'leave space in front 
        searchList.Items.Clear()
        updateSearchList()
        populateListbox()
    End Sub

    Private Sub NameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameToolStripMenuItem.Click
        IdToolStripMenuItem.CheckState = CheckState.Unchecked
        Id2ToolStripMenuItem.CheckState = CheckState.Unchecked
        NameToolStripMenuItem.CheckState = CheckState.Checked
        LastNameToolStripMenuItem.CheckState = CheckState.Unchecked
        My.Settings.recordOrder = " FirstName ASC"
        searchList.Items.Clear()
        updateSearchList()
        populateListbox()
    End Sub

    Private Sub LastNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastNameToolStripMenuItem.Click
        IdToolStripMenuItem.CheckState = CheckState.Unchecked
        Id2ToolStripMenuItem.CheckState = CheckState.Unchecked
        NameToolStripMenuItem.CheckState = CheckState.Unchecked
        LastNameToolStripMenuItem.CheckState = CheckState.Checked
        ' populateListbox compares recordOrder with exactly this string, leading space included,
        ' to decide whether to show the surname first.
        My.Settings.recordOrder = " Surname ASC"
        searchList.Items.Clear()
        updateSearchList()
        populateListbox()
    End Sub

    Private Sub Id2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Id2ToolStripMenuItem.Click
        Id2ToolStripMenuItem.CheckState = CheckState.Checked
        IdToolStripMenuItem.CheckState = CheckState.Unchecked
        NameToolStripMenuItem.CheckState = CheckState.Unchecked
        LastNameToolStripMenuItem.CheckState = CheckState.Unchecked
        My.Settings.recordOrder = " ID DESC"
        searchList.Items.Clear()
        updateSearchList()
        populateListbox()
    End Sub

    Private Sub emailBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailBtn.Click
        If txtEmail.Text.Length > 1 Then
            Process.Start("mailto:" + txtEmail.Text)
        Else
            MsgBox(infobox6.Text)
        End If


    End Sub

    Private Sub GroupID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupID.TextChanged

    End Sub

    Private Sub TooltipsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TooltipsToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Tooltips on is saved as an empty showtips value and off as 1; setting ToolTip1.Active
    ''' applies the change at once.
    ''' </summary>
    Private Sub OnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem.Click
        OnToolStripMenuItem.CheckState = CheckState.Checked
        OffToolStripMenuItem.CheckState = CheckState.Unchecked
        My.Settings.showtips = ""
        ToolTip1.Active = True
    End Sub

    Private Sub OffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem.Click
        OnToolStripMenuItem.CheckState = CheckState.Unchecked
        OffToolStripMenuItem.CheckState = CheckState.Checked
        My.Settings.showtips = 1
        ToolTip1.Active = False
    End Sub

    Private Sub CustomiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomiseToolStripMenuItem.Click
        customiseForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' An empty Culture value selects English and el selects Greek. This handler only changes the
    ''' setting and the check marks; it does not reload the form's texts.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        My.Settings.Culture = ""
        GreekToolStripMenuItem.CheckState = CheckState.Unchecked
        EnglishToolStripMenuItem.CheckState = CheckState.Checked
        MsgBox(infobox4.Text)
    End Sub

    Private Sub GreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToolStripMenuItem.Click
        My.Settings.Culture = "el"
        EnglishToolStripMenuItem.CheckState = CheckState.Unchecked
        GreekToolStripMenuItem.CheckState = CheckState.Checked
        MsgBox(infobox4.Text)
    End Sub


End Class
