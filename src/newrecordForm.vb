Imports System.Data.OleDb

''' <summary>
''' New contact window. editrecordForm inherits its layout and overrides commit to save the shown
''' contact instead.
''' </summary>
Public Class newrecordForm

    Dim con As New OleDbConnection
    Protected ds As New DataSet
    Protected dsb As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub newrecordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = mainForm.Titlea1.Text
        GroupBox1.Text = mainForm.GroupBoxa1.Text
        btnCommit.Text = mainForm.buttona3.Text
        Button1.Text = mainForm.buttona1.Text

        Label1.Text = mainForm.Labela1.Text
        Label2.Text = mainForm.Labela2.Text
        Label3.Text = mainForm.Labela3.Text
        Label4.Text = mainForm.Labela4.Text
        Label5.Text = mainForm.Labela5.Text
        Label6.Text = mainForm.Labela6.Text
        Label7.Text = mainForm.Labela7.Text
        Label8.Text = mainForm.Labela8.Text
        Label9.Text = mainForm.Labela9.Text
        Label10.Text = mainForm.Labela10.Text

        updateGroupList()
        populatecombobox()
    End Sub

    Public Sub updateGroupList()
        Try
            ' Reset drops the rows of an earlier call, so Fill does not add them again.
            dsb.Reset()
            con.ConnectionString = mainForm.getconstring()
            sql = "SELECT ID,Name FROM Groups "
            da = New OleDbDataAdapter(sql, con)
            da.Fill(dsb, "Groups")
            con.Close()
        Catch ex As Exception
            MsgBox("(error #31) " & mainForm.msgtext1.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the group combo from the table that updateGroupList read: entry i is group row i.
    ''' </summary>
    Public Sub populatecombobox()
        Try
            ComboBox.Items.Clear()
            For i As Integer = 0 To dsb.Tables("Groups").Rows.Count - 1
                ComboBox.Items.Add(dsb.Tables("Groups").Rows(i)(1))
            Next
        Catch ex As Exception
            MsgBox("(error #32) " & mainForm.msgtext2.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The values stored for the fields and the group ID, in the order FirstName, Surname, Address1,
    ''' Address2, Phone, Phone2, Postcode, Email, Notes, groupidd.
    ''' </summary>
    Protected Function stored() As Object()
        Dim values As New Generic.List(Of Object)
        For Each t As TextBox In fields()
            ' The lists read every column as text, so an empty field is stored as a space.
            values.Add(If(t.Text.Length = 0, " ", t.Text))
        Next
        ' No group chosen stores 0.
        values.Add(If(ComboBox.SelectedIndex < 0, 0, dsb.Tables("Groups").Rows(ComboBox.SelectedIndex)(0)))
        Return values.ToArray()
    End Function

    ''' <summary>An adapter for sql whose first ten ? take the stored values.</summary>
    Protected Function fieldsAdapter(ByVal sql As String) As OleDbDataAdapter
        Dim a As New OleDbDataAdapter(sql, con)
        For Each value As Object In stored()
            a.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        Return a
    End Function

    Function fields() As TextBox()
        Return New TextBox() {txtFirstName, txtSurname, txtAddress1, txtAddress2, txtPhone1, txtPhone2, txtPostcode, txtEmail, txtNotes}
    End Function

    Protected Overridable Sub commit()
        sql = "INSERT INTO tblContacts (FirstName,Surname,Address1,Address2,Phone,Phone2,Postcode,Email,Notes,groupidd) VALUES (?,?,?,?,?,?,?,?,?,?)"
        ' Fill runs the INSERT, which returns no rows.
        fieldsAdapter(sql).Fill(ds, "AddressBook")
    End Sub

    Private Sub btnCommit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommit.Click
        If txtFirstName.Text.Length = 0 And txtSurname.Text.Length = 0 Then
            MsgBox(mainForm.infobox14.Text, MsgBoxStyle.Critical)
            Exit Sub
        End If

        con.ConnectionString = mainForm.getconstring()
        ds.Reset()
        Try
            commit()
        Catch ex As Exception
            MsgBox("(error #33) " & mainForm.msgtext5.Text, MsgBoxStyle.Critical)
        End Try
        ' The main list is reloaded whether or not the commit succeeded.
        mainForm.updateSearchList()
        mainForm.populateListbox()

        For Each t As TextBox In fields()
            t.Text = ""
        Next
        ComboBox.SelectedIndex = -1
        Me.Close()
    End Sub

End Class
