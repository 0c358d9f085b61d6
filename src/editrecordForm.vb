''' <summary>
''' Edit contact window: newrecordForm's layout, opened on the contact that mainForm shows, whose
''' button saves that row instead of adding one.
''' </summary>
Public Class editrecordForm
    Inherits newrecordForm

    ' A closed modal window is only hidden and Load may not run when it is shown again, so the
    ' contact is copied in each time the window becomes visible (after Load on the first time).
    Private Sub editrecordForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Me.Text = mainForm.Titlea2.Text
        GroupBox1.Text = mainForm.GroupBoxa2.Text
        btnCommit.Text = mainForm.btnEdit.Text

        txtFirstName.Text = mainForm.txtFirstName.Text
        txtSurname.Text = mainForm.txtSurname.Text
        txtAddress1.Text = mainForm.txtAddress1.Text
        txtAddress2.Text = mainForm.txtAddress2.Text
        txtPhone1.Text = mainForm.txtPhone1.Text
        txtPhone2.Text = mainForm.txtPhone2.Text
        txtPostcode.Text = mainForm.txtPostcode.Text
        txtEmail.Text = mainForm.txtEmail.Text
        txtNotes.Text = mainForm.txtNotes.Text
        ComboBox.SelectedIndex = -1
        For i As Integer = 0 To dsb.Tables("Groups").Rows.Count - 1
            If CStr(dsb.Tables("Groups").Rows(i)(0)) = mainForm.GroupID.Text Then ComboBox.SelectedIndex = i
        Next
    End Sub

    Protected Overrides Sub commit()
        Dim da As System.Data.OleDb.OleDbDataAdapter = fieldsAdapter("UPDATE tblContacts SET FirstName=?,Surname=?,Address1=?,Address2=?,Phone=?,Phone2=?,Postcode=?,Email=?,Notes=?,groupidd=? WHERE ID=?")
        da.SelectCommand.Parameters.AddWithValue("?", mainForm.ID.Text)
        da.Fill(ds, "AddressBook")
        ' The main window shows the contact as saved, so Preview, Email and a second Edit act on it.
        Dim values() As Object = stored()
        Dim shown() As TextBox = {mainForm.txtFirstName, mainForm.txtSurname, mainForm.txtAddress1, mainForm.txtAddress2, mainForm.txtPhone1, mainForm.txtPhone2, mainForm.txtPostcode, mainForm.txtEmail, mainForm.txtNotes}
        For i As Integer = 0 To shown.Length - 1
            shown(i).Text = values(i)
        Next
        mainForm.GroupID.Text = values(shown.Length)
        mainForm.txtGroup.Text = ComboBox.Text
    End Sub
End Class
