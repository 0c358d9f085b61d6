' Sets up the address book's main form and shows one contact record at a time. On load it reads
' the Groups table over OleDb into dsb, then fills the group combo box and two lookup arrays from
' it. NavigateRecords then copies row inc of the AddressBook table in ds into the text boxes,
' using grouparrayb to turn the group ID into a name. updateGroupList must run before
' populatecombobox and NavigateRecords, since both read dsb or the arrays it fills. The edit and
' delete buttons only act once a record has put a value in ID.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Win32


Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Application.StartupPath

        ' db.Text is read before the default is applied, so when the setting is empty the box
        ' stays blank while the setting gets the startup folder's addressbook.mdb path.
        db.Text = My.Settings.db
        If My.Settings.db.Length = 0 Then
            My.Settings.db = Application.StartupPath & "\addressbook.mdb"
        End If

        GroupID.Text = ""

        searchList.Items.Clear()

        updateGroupList()
        updateSearchList()
        populateListbox()

        populatecombobox()
        ' Index 0 is the "All" entry, which populatecombobox adds before any group.
        ComboBox.SelectedIndex = 0

        ToolTip1.SetToolTip(searchButton, tooltiptext1.Text)
        ToolTip1.SetToolTip(resetButton, tooltiptext2.Text)
        ToolTip1.SetToolTip(btnAddNew, tooltiptext3.Text)
        ToolTip1.SetToolTip(btnEdit, tooltiptext4.Text)
        ToolTip1.SetToolTip(custBtn, tooltiptext5.Text)
        ToolTip1.SetToolTip(emailBtn, tooltiptext6.Text)

        ' Any non-empty showtips value turns tips off; only an empty value leaves them on.
        If My.Settings.showtips.Length > 0 Then

            ToolTip1.Active = False
            OffToolStripMenuItem.CheckState = CheckState.Checked
        Else

            ToolTip1.Active = True
            OnToolStripMenuItem.CheckState = CheckState.Checked
        End If

        ' An empty Culture ticks English; any other value ticks Greek.
        If (My.Settings.Culture = "") Then
            EnglishToolStripMenuItem.CheckState = CheckState.Checked
        Else
            GreekToolStripMenuItem.CheckState = CheckState.Checked
        End If

    End Sub

    Sub updateGroupList()

        Try
            ' Reset drops the old tables so a repeat call rebuilds Groups rather than adding rows
            ' to it. If the fill fails, dsb has no Groups table and populatecombobox then reports
            ' error #2.
            dsb.Reset()

            conb.ConnectionString = getconstring()
            sql = "SELECT ID,Name FROM Groups  "
            dab = New OleDbDataAdapter(sql, conb)
            dab.Fill(dsb, "Groups")
            conb.Close()

        Catch ex As Exception
            MsgBox("(error #1) " & msgtext1.Text)
        End Try

    End Sub


    Sub populatecombobox()
        Try

            Dim texttoshow As String

            ComboBox.Items.Add("All")
            ' grouparray is keyed by position and holds (position, ID, name); grouparrayb is keyed
            ' by group ID and holds (ID, position, name). For example, row 0 with ID 5 and name
            ' Friends gives grouparray(0,…) = "0", 5, Friends and grouparrayb(5,…) = 5, "0",
            ' Friends. Combo index is position + 1 because of "All". A group ID outside
            ' grouparrayb's bounds throws and stops the loop, but entries already added stay.
            For i As Integer = 0 To dsb.Tables("Groups").Rows.Count - 1

                texttoshow = dsb.Tables("Groups").Rows(i)(1)

                ComboBox.Items.Add(texttoshow)

                grouparray(i, 0) = CStr(i)
                grouparray(i, 1) = dsb.Tables("Groups").Rows(i)(0)
                grouparray(i, 2) = dsb.Tables("Groups").Rows(i)(1)
                grouparrayb(dsb.Tables("Groups").Rows(i)(0), 0) = dsb.Tables("Groups").Rows(i)(0)
                grouparrayb(dsb.Tables("Groups").Rows(i)(0), 1) = CStr(i)
                grouparrayb(dsb.Tables("Groups").Rows(i)(0), 2) = dsb.Tables("Groups").Rows(i)(1)

            Next

        Catch ex As Exception
            MsgBox("(error #2) " & msgtext2.Text)
        End Try
    End Sub

    Private Sub NavigateRecords()
        ' inc of -1 means no current record, so the fields are left as they are.
        If inc > -1 Then
            Try

                ' Each field is first set to "-". If reading the column throws, that field shows "-",
                ' and the fields after it are not updated. A null column shows as an empty field.
                txtFirstName.Text = "-"
                txtFirstName.Text = ds.Tables("AddressBook").Rows(inc)(1).ToString
                txtSurname.Text = "-"
                txtSurname.Text = ds.Tables("AddressBook").Rows(inc)(2).ToString
                txtAddress1.Text = "-"
                txtAddress1.Text = ds.Tables("AddressBook").Rows(inc)(3).ToString
                txtAddress2.Text = "-"
                txtAddress2.Text = ds.Tables("AddressBook").Rows(inc)(4).ToString
                txtPhone1.Text = "-"
                txtPhone1.Text = ds.Tables("AddressBook").Rows(inc)(5).ToString
                txtPhone2.Text = "-"
                txtPhone2.Text = ds.Tables("AddressBook").Rows(inc)(6).ToString
                txtPostcode.Text = "-"
                txtPostcode.Text = ds.Tables("AddressBook").Rows(inc)(7).ToString
                txtEmail.Text = "-"
                txtEmail.Text = ds.Tables("AddressBook").Rows(inc)(8).ToString
                txtNotes.Text = "-"
                txtNotes.Text = ds.Tables("AddressBook").Rows(inc)(9).ToString

                ID.Text = "-"
                ' Unlike the ToString fields above, a null ID throws here instead of showing
                ' blank.
                ID.Text = ds.Tables("AddressBook").Rows(inc)(0)

                ' GroupID and txtGroup are not reset to "-", so a failure here leaves the previous
                ' record's group showing.
                GroupID.Text = ds.Tables("AddressBook").Rows(inc)(10)

                ' Column 10 holds the group ID, used as the row index into grouparrayb; column 2
                ' there is the group name.
                txtGroup.Text = grouparrayb(ds.Tables("AddressBook").Rows(inc)(10), 2)

            Catch ex As Exception
                MsgBox("(error #3) " & msgtext3.Text)

            End Try

        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        My.Forms.newrecordForm.ShowDialog()
    End Sub


    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' An empty ID means no record is displayed, so the user gets the infobox1 warning instead
        ' of the editor.
        If ID.Text.Length > 0 Then
            My.Forms.editrecordForm.ShowDialog()
        Else
            MsgBox(infobox1.Text, MsgBoxStyle.Critical)

        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Same check as editing, so deleteRec only runs while a record is shown.
        If ID.Text.Length > 0 Then
            deleteRec()
        Else
            MsgBox(infobox1.Text, MsgBoxStyle.Critical)

        End If

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub updateLabel()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter
    End Sub

    Private Sub searchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchButton.Click
        db.Text = My.Settings.db
        ' Clearing first keeps results from a previous search from staying in the list.
        searchList.Items.Clear()

        updateSearchList()
        populateListbox()
    End Sub


End Class
