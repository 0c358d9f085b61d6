<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newrecordForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newrecordForm))
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnCommit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSurname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPhone1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPhone2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPostcode = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = My.MySettings.Default.wback2
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Image = My.Resources.Resources.Stop_2
        Me.Button1.Location = New System.Drawing.Point(120, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 55)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Close"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnCommit
        '
        Me.btnCommit.BackColor = My.MySettings.Default.wback2
        Me.btnCommit.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnCommit.Image = My.Resources.Resources.Add_Window_2
        Me.btnCommit.Location = New System.Drawing.Point(12, 346)
        Me.btnCommit.Name = "btnCommit"
        Me.btnCommit.Size = New System.Drawing.Size(102, 55)
        Me.btnCommit.TabIndex = 1
        Me.btnCommit.Text = "&Insert"
        Me.btnCommit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCommit.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtFirstName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtSurname)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtAddress1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtAddress2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtPhone1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtPhone2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtPostcode)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(306, 322)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New contact"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = My.MySettings.Default.fback
        Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFirstName.ForeColor = My.MySettings.Default.ffore
        Me.txtFirstName.Location = New System.Drawing.Point(90, 24)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(206, 14)
        Me.txtFirstName.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Surname"
        '
        'txtSurname
        '
        Me.txtSurname.BackColor = My.MySettings.Default.fback
        Me.txtSurname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSurname.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSurname.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSurname.ForeColor = My.MySettings.Default.ffore
        Me.txtSurname.Location = New System.Drawing.Point(90, 48)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(206, 14)
        Me.txtSurname.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Group"
        '
        'ComboBox
        '
        Me.ComboBox.BackColor = My.MySettings.Default.fback
        Me.ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox.ForeColor = My.MySettings.Default.ffore
        Me.ComboBox.FormattingEnabled = True
        Me.ComboBox.Location = New System.Drawing.Point(90, 69)
        Me.ComboBox.Name = "ComboBox"
        Me.ComboBox.Size = New System.Drawing.Size(206, 21)
        Me.ComboBox.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Address 1"
        '
        'txtAddress1
        '
        Me.txtAddress1.BackColor = My.MySettings.Default.fback
        Me.txtAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress1.ForeColor = My.MySettings.Default.ffore
        Me.txtAddress1.Location = New System.Drawing.Point(90, 96)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(206, 14)
        Me.txtAddress1.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Address 2"
        '
        'txtAddress2
        '
        Me.txtAddress2.BackColor = My.MySettings.Default.fback
        Me.txtAddress2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress2.ForeColor = My.MySettings.Default.ffore
        Me.txtAddress2.Location = New System.Drawing.Point(90, 120)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(206, 14)
        Me.txtAddress2.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Phone 1"
        '
        'txtPhone1
        '
        Me.txtPhone1.BackColor = My.MySettings.Default.fback
        Me.txtPhone1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone1.ForeColor = My.MySettings.Default.ffore
        Me.txtPhone1.Location = New System.Drawing.Point(90, 144)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(206, 14)
        Me.txtPhone1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Phone 2"
        '
        'txtPhone2
        '
        Me.txtPhone2.BackColor = My.MySettings.Default.fback
        Me.txtPhone2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone2.ForeColor = My.MySettings.Default.ffore
        Me.txtPhone2.Location = New System.Drawing.Point(90, 168)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(206, 14)
        Me.txtPhone2.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Postcode"
        '
        'txtPostcode
        '
        Me.txtPostcode.BackColor = My.MySettings.Default.fback
        Me.txtPostcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostcode.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPostcode.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPostcode.ForeColor = My.MySettings.Default.ffore
        Me.txtPostcode.Location = New System.Drawing.Point(90, 192)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(206, 14)
        Me.txtPostcode.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = My.MySettings.Default.fback
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.ForeColor = My.MySettings.Default.ffore
        Me.txtEmail.Location = New System.Drawing.Point(90, 216)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(206, 14)
        Me.txtEmail.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = My.MySettings.Default.fback
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNotes.ForeColor = My.MySettings.Default.ffore
        Me.txtNotes.Location = New System.Drawing.Point(90, 240)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(206, 70)
        Me.txtNotes.TabIndex = 9
        '
        'newrecordForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.wback2
        Me.ClientSize = New System.Drawing.Size(330, 414)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCommit)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "nfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.nfont
        Me.ForeColor = My.MySettings.Default.fcolor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "newrecordForm"
        Me.Text = "New Contact"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnCommit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSurname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPostcode As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
End Class
