' Renames a group: on load the dialog takes the current name from groupsForm and its captions from
' controls on mainForm. On commit it rejects an empty name, opens a Jet OLE DB connection to the
' database path in settings and runs a parameterized UPDATE keyed by groupsForm's ID. Whether or
' not that succeeds, it then reloads group lists on several forms and closes.
Imports System.Data.OleDb

Public Class editGroup
    Dim inc, MaxRows As Integer
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String
    Dim total As Integer
    Dim rec As Integer = 0

    Private Sub txtGroupName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGroupName.TextChanged

    End Sub

    Private Sub editGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtGroupName.Text = groupsForm.txtIDName.Text
        Me.btnCommit.Text = mainForm.btnEdit.Text
        Me.Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea3.Text
        Me.GroupBox1.Text = mainForm.GroupBoxa4.Text
        Me.Label2.Text = mainForm.Labela1.Text
    End Sub

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit.Click
        ' Only an empty name is rejected; whitespace passes.
        If txtGroupName.Text.Length < 1 Then
            MsgBox(mainForm.infobox13.Text, MsgBoxStyle.Critical)
            Exit Sub
        End If

        con.ConnectionString = Me.getconstring

        ds.Reset()
        Try
            con.Open()
            ' OLE DB binds "?" markers by position, so the name must be added before the ID.
            sql = "UPDATE groups  SET Name=? WHERE ID=?"
            da = New OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("?", txtGroupName.Text)
            ' CInt throws on a non-numeric ID, which lands in the Catch below.
            da.SelectCommand.Parameters.AddWithValue("?", CInt(groupsForm.txtID.Text))
            ' Fill executes the UPDATE through SelectCommand; nothing is returned into ds.
            da.Fill(ds, "Groups")

        Catch ex As Exception
            MsgBox(mainForm.msgtext9.Text, MsgBoxStyle.Critical)
        End Try
        ' Reached after a failure too, so the lists below refresh either way.
        con.Close()
        groupsForm.updateGroupList()
        groupsForm.populateListbox()
        groupsForm.txtID.Text = ""
        groupsForm.txtIDName.Text = ""

        newrecordForm.updateGroupList()
        newrecordForm.populatecombobox()
        mainForm.searchList.Items.Clear()
        mainForm.ComboBox.Items.Clear()
        mainForm.updateGroupList()
        mainForm.populatecombobox()
        editrecordForm.updateGroupList()
        editrecordForm.populatecombobox()

        Me.Close()
    End Sub
    Function getconstring() As String
        Dim constring As String = Nothing

        Try
            mainForm.db.Text = My.Settings.db
            constring = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & mainForm.db.Text
        Catch ex As Exception
            MsgBox("(error#30) " & mainForm.msgtext1.Text)
        End Try
        ' Nothing if reading the setting threw.
        Return constring
    End Function
    Function qt(ByVal origText As String) As String
        ' Doubles single quotes for SQL literals, e.g. it's becomes it''s.
        Return origText.Replace("'", "''")
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
