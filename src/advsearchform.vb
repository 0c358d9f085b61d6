Imports System.Data.OleDb

Public Class advsearchform

    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub advsearchform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea5.Text
        GroupBox1.Text = mainForm.GroupBoxa3.Text
        btnFind.Text = mainForm.buttona2.Text
        Label1.Text = mainForm.Labela11.Text
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            resultList.Items.Clear()
            ds.Reset()
            con.ConnectionString = mainForm.getconstring()
            Dim cmd As New OleDbCommand()
            sql = "SELECT ID,FirstName,Surname,Address1,Address2,Phone,Phone2,Postcode,Email,Notes,groupidd  FROM tblContacts "
            ' An empty text lists every contact, as the name search does.
            If txtFind.Text.Length > 0 Then
                sql += "WHERE (Address1 like ?) OR (Address2 like ?) OR (Phone like ?) OR (Phone2 like ?) OR (Postcode like ?) OR (Email like ?) OR (Notes like ?) "
                ' One parameter per ? mark, all the same text.
                For i As Integer = 1 To 7
                    cmd.Parameters.AddWithValue("?", "%" & txtFind.Text & "%")
                Next
            End If
            cmd.CommandText = sql + " ORDER BY " + My.Settings.recordOrder
            cmd.Connection = con
            da = New OleDbDataAdapter(cmd)
            da.Fill(ds, "AddressBook")
            con.Close()
            ' List item i is row i, so resultList_SelectedIndexChanged can read the row back.
            For Each row As DataRow In ds.Tables("AddressBook").Rows
                resultList.Items.Add(row(1) & " " & row(2))
            Next
        Catch ex As Exception
            MsgBox("(error #31) " & mainForm.msgtext1.Text, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the picked contact in mainForm's fields, as mainForm.NavigateRecords does, so that
    ''' its Edit, Delete, Preview and Email act on it.
    ''' </summary>
    Private Sub resultList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resultList.SelectedIndexChanged
        ' Clearing the list raises this event with no item picked.
        If resultList.SelectedIndex < 0 Then Exit Sub
        Try
            Dim row As DataRow = ds.Tables("AddressBook").Rows(resultList.SelectedIndex)
            ' In the column order of the SELECT in btnFind_Click.
            Dim fields() As Control = {mainForm.ID, mainForm.txtFirstName, mainForm.txtSurname, mainForm.txtAddress1, mainForm.txtAddress2, _
                mainForm.txtPhone1, mainForm.txtPhone2, mainForm.txtPostcode, mainForm.txtEmail, mainForm.txtNotes, mainForm.GroupID}
            For i As Integer = 0 To fields.Length - 1
                fields(i).Text = row(i).ToString()
            Next

            Dim groups As New DataSet
            sql = "SELECT Name FROM Groups WHERE ID=?"
            da = New OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("?", row(10))
            mainForm.txtGroup.Text = ""
            If da.Fill(groups, "Groups") > 0 Then mainForm.txtGroup.Text = groups.Tables("Groups").Rows(0)(0)
            con.Close()
        Catch ex As Exception
            MsgBox("(error #32) " & mainForm.msgtext3.Text, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
