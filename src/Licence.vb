''' <summary>
''' The Instructions window with the licence text and its own title.
''' </summary>
Public Class Licence
    Inherits Instructions

    Private Sub Licence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = mainForm.LicenceToolStripMenuItem.Text.Replace("&", "")
        TextBox1.Text = "This program is free. You may use it, copy it and give copies to others." & vbCrLf & vbCrLf & _
            "It comes without any warranty. You use it at your own risk; its authors are not liable for any loss or damage it causes."
    End Sub

End Class
