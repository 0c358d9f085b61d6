' Lists the groups stored in a Jet OLEDB database, shows the selected group's ID and name, and
' opens dialogs to add or edit a group. On load, the Groups table is read into ds and the list is
' filled from it. Every contact's group id is also read into dsb, so a delete is refused while any
' contact still uses that group. List positions match row indexes in ds, which is reloaded after
' each delete.
Imports System.Data.OleDb
Public Class groupsForm

    Dim inc As Integer
    Dim MaxRows As Integer
    Dim con As New System.Data.OleDb.OleDbConnection
    Dim ds As New DataSet
    Dim dsb As New DataSet
    Dim da As OleDb.OleDbDataAdapter
    Dim sql As String
    Dim total As Integer
    Dim rec As Integer = 0

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        newgroupForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reloads the Groups table into ds and empties the list, but does not refill it, so callers
    ''' follow it with populateListbox.
    ''' </summary>
    Public Sub updateGroupList()
        Try

        GroupList.Items.Clear()
        ' Reset drops the old table; otherwise Fill would add the same rows again to it.
        ds.Reset()
        con.ConnectionString = getconstring()
        sql = "SELECT ID,Name FROM Groups "
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Groups")
            con.Close()
            MaxRows = ds.Tables("Groups").Rows.Count
            total = MaxRows
            inc = -1

        Catch ex As Exception
            MsgBox("(error #25) " + mainForm.msgtext1.Text)
        End Try
    End Sub
    Public Sub populateListbox()
        Try
            Dim i As Integer
            Dim setid As Integer
            For i = 0 To ds.Tables("Groups").Rows.Count - 1
                ' The number shown is the position plus one, not the database ID: the third row
                ' shows "3 " and its name whatever its ID is.
                setid = i + 1
                GroupList.Items.Add(setid.ToString + " " + ds.Tables("Groups").Rows(i).Item(1))
            Next
        Catch ex As Exception
            MsgBox("(error #26) " + mainForm.msgtext2.Text)
        End Try
    End Sub

    Function getconstring() As String

        Try
            db.Text = My.Settings.db
            ' Builds the connection string from the database path saved in settings. If reading it
            ' fails, the message is shown and the function returns Nothing.
            Return "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " + db.Text
           
        Catch ex As Exception
            MsgBox("(error #27) " + mainForm.msgtext1.Text)
        End Try
    End Function


    Private Sub groupsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        db.Text = My.Settings.db


        GroupList.Items.Clear()
        updateGroupList()
        populateListbox()

        btnAddNew.Text = mainForm.btnAddNew.Text
        btnUpdate.Text = mainForm.btnEdit.Text
        btnDelete.Text = mainForm.buttona1.Text
        ' Button1 is the delete action and btnDelete only closes the form, because their captions
        ' are taken crosswise from mainForm.
        Button1.Text = mainForm.btnDelete.Text
        Me.Text = mainForm.Titlea4.Text
        GroupBox2.Text = mainForm.GroupBoxa6.Text

        Try

            dsb.Reset()
            con.ConnectionString = getconstring()
            ' Only the group column of each contact is loaded; Button1_Click scans it before
            ' deleting.
            sql = "SELECT groupidd  FROM tblContacts "
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(dsb, "AddressBook")
            con.Close()
            MaxRows = dsb.Tables("AddressBook").Rows.Count
            total = MaxRows
            inc = -1

        Catch ex As Exception
            MsgBox("(error #28) " + mainForm.msgtext1.Text)
        End Try

    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Close()
    End Sub

    Private Sub GroupList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupList.SelectedIndexChanged
        Try
            Dim i As Integer
            ' SelectedIndex is -1 after the list is cleared; Rows(-1) then throws, the empty Catch
            ' swallows it, and the text boxes keep their values.
            i = GroupList.SelectedIndex
            txtID.Text = ds.Tables("Groups").Rows(i).Item(0)
            txtIDName.Text = ds.Tables("Groups").Rows(i).Item(1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        If txtID.Text.Length > 0 Then


            editGroup.ShowDialog()

        Else
            MsgBox(mainForm.infobox1.Text)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtID.Text.Length > 0 Then


            Select Case MsgBox(mainForm.infobox16.Text, vbYesNo)
                Case Is = vbYes
                    Dim b As Integer
                    For b = 0 To dsb.Tables("AddressBook").Rows.Count - 1

                        ' Any contact whose group id equals the selected ID stops the delete
                        ' before the database is touched.
                        If dsb.Tables("AddressBook").Rows(b).Item(0) = txtID.Text Then
                            MsgBox(mainForm.infobox17.Text)
                            Exit Sub
                        End If

                    Next
                    con.ConnectionString = getconstring()
                    Try
                        sql = "DELETE FROM Groups WHERE ID=?"
                        da = New OleDb.OleDbDataAdapter(sql, con)
                        ' OleDb binds the ? placeholder by position, so the parameter's name does
                        ' not matter.
                        da.SelectCommand.Parameters.AddWithValue("@ID", txtID.Text)
                        ' Fill runs the DELETE as the adapter's select command. It returns no
                        ' rows, and ds is reset by the reload below anyway.
                        da.Fill(ds, "Groups")
                    Catch ex As Exception
                        MsgBox("(error #29) " + mainForm.msgtext4.Text, MsgBoxStyle.Critical)
                    End Try
                    con.Close()
                    updateGroupList()
                    populateListbox()
                    ' The list is filled again with no row selected, so no group is chosen.
                    txtID.Text = ""
                    txtIDName.Text = ""

                Case Is = vbNo

            End Select

        Else
            MsgBox(mainForm.infobox1.Text)
        End If

    End Sub
End Class
