' Adds a new group from a small dialog, taking its captions and messages from controls on
' mainForm. On commit, a non-empty name is inserted into the Groups table of the Access database
' whose path comes from My.Settings.db. Whether or not the insert succeeds, the group lists on
' groupsForm, newrecordForm, editrecordForm and mainForm are then reloaded, and the dialog closes.
Imports System.Data.OleDb

Public Class newgroupForm

    Dim inc As Integer
    Dim MaxRows As Integer
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String
    Dim total As Integer
    Dim rec As Integer = 0

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub newgroupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea8.Text
        GroupBox1.Text = mainForm.GroupBoxa7.Text
        btnCommit.Text = mainForm.buttona3.Text
       
        Label2.Text = mainForm.Labela1.Text
    End Sub


    Function qt(ByVal origText As String) As String
        'This function replaces an apostrophe to double apostrophe
        'Useful if you are passing string values with apostrophe
        'into access database fields
        Return origText.Replace("'", "''")
    End Function

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit.Click

        ' Only an empty name is rejected; a name of two spaces has Length 2 and is inserted.
        If txtGroupName.Text.Length < 1 Then
            MsgBox(mainForm.infobox13.Text, MsgBoxStyle.Critical)
        Else
            ' insert data into Groups table
            con.ConnectionString = getconstring()
            ' Clears any tables left in the DataSet by an earlier commit.
            ds.Reset()

            Try
                con.Open()
                ' OleDb matches parameters by position, not name, so the single ? takes the group
                ' name and quotes need no qt escaping.
                sql = "INSERT INTO Groups (Name) VALUES (?)"
                da = New OleDbDataAdapter(sql, con)
                da.SelectCommand.Parameters.AddWithValue("?", txtGroupName.Text)
                ' Fill runs the adapter's command, which here is the INSERT; no rows come back.
                da.Fill(ds, "Groups")
            Catch ex As Exception
                MsgBox("(error #16) " & mainForm.msgtext11.Text, MsgBoxStyle.Critical)
            End Try
            ' Runs after the Try, so the connection is closed on success and on error.
            con.Close()

            groupsForm.updateGroupList()
            groupsForm.populateListbox()
            newrecordForm.updateGroupList()
            newrecordForm.populatecombobox()
            editrecordForm.updateGroupList()
            editrecordForm.populatecombobox()
            mainForm.ComboBox.Items.Clear()
            mainForm.updateGroupList()
            mainForm.populatecombobox()
            
            
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies the saved database path into mainForm.db and builds a Jet 4.0 connection string from
    ''' it; on an exception it shows a message and returns Nothing.
    ''' </summary>
    Function getconstring() As String
        Try
            mainForm.db.Text = My.Settings.db
            Return "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & mainForm.db.Text
        Catch ex As Exception
            MsgBox("(error #17) " & mainForm.msgtext1.Text, MsgBoxStyle.OkOnly)
        End Try
        Return Nothing
    End Function

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub txtGroupName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGroupName.TextChanged

    End Sub

End Class
