''' <summary>
''' An About window that shows the product name and version from the assembly info, with captions
''' taken from mainForm.
''' </summary>
Public Class infoForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub infoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea7.Text
        GroupBox1.Text = mainForm.GroupBoxa8.Text
        Label1.Text = My.Application.Info.ProductName
        ' Version.ToString joins the version numbers with dots.
        Label2.Text = mainForm.Labela17.Text & " " & My.Application.Info.Version.ToString
    End Sub

End Class
