''' <summary>
''' A settings window whose button closes it. Load copies captions from mainForm, and one handler
''' serves all five change buttons, opening a font or colour dialog and writing the choice into
''' My.Settings.
''' </summary>
Public Class customiseForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub customiseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea6.Text
        GroupBox1.Text = mainForm.GroupBoxa5.Text
        Label1.Text = mainForm.Labela12.Text
        Label2.Text = mainForm.Labela13.Text
        Label3.Text = mainForm.Labela14.Text
        Label4.Text = mainForm.Labela15.Text
        Label5.Text = mainForm.Labela16.Text
        ' All five change buttons share one caption from mainForm.
        For Each b As Button In New Button() {btnfcolor, btnfback, btnffore, btnwback2, btnnfont}
            b.Text = mainForm.buttona4.Text
        Next
    End Sub

    ''' <summary>
    ''' Each colour button's Tag names its setting. My.Application saves the settings on exit.
    ''' </summary>
    Private Sub Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfcolor.Click, btnfback.Click, btnffore.Click, btnwback2.Click, btnnfont.Click
        ' btnnfont is the only button that edits a font, and it writes nfont directly rather than
        ' going through Tag.
        If sender Is btnnfont Then
            FontDialog1.Font = My.Settings.nfont
            If FontDialog1.ShowDialog() = DialogResult.OK Then My.Settings.nfont = FontDialog1.Font
        Else
            ' The dialog opens on the current value, and the setting changes only on OK, so Cancel
            ' leaves it as it was.
            ColorDialog1.Color = My.Settings(sender.Tag)
            If ColorDialog1.ShowDialog() = DialogResult.OK Then My.Settings(sender.Tag) = ColorDialog1.Color
        End If
    End Sub

End Class
