<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class groupsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(groupsForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupList = New System.Windows.Forms.ListBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.db = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtIDName = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupList)
        Me.GroupBox2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox2.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(164, 266)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Groups"
        '
        'GroupList
        '
        Me.GroupList.BackColor = Global.addressbook1.My.MySettings.Default.fback
        Me.GroupList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GroupList.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.addressbook1.My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupList.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupList.ForeColor = Global.addressbook1.My.MySettings.Default.ffore
        Me.GroupList.FormattingEnabled = True
        Me.GroupList.Location = New System.Drawing.Point(6, 23)
        Me.GroupList.Name = "GroupList"
        Me.GroupList.Size = New System.Drawing.Size(152, 234)
        Me.GroupList.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnDelete.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.btnDelete.Image = Global.addressbook1.My.Resources.Resources.Stop_21
        Me.btnDelete.Location = New System.Drawing.Point(182, 220)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(99, 58)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Close"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnUpdate.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.btnUpdate.Image = Global.addressbook1.My.Resources.Resources.Save
        Me.btnUpdate.Location = New System.Drawing.Point(182, 86)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(99, 58)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "&Edit"
        Me.btnUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnAddNew
        '
        Me.btnAddNew.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnAddNew.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.btnAddNew.Image = Global.addressbook1.My.Resources.Resources.Add_Window_2
        Me.btnAddNew.Location = New System.Drawing.Point(182, 19)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(99, 58)
        Me.btnAddNew.TabIndex = 1
        Me.btnAddNew.Text = " &Add New"
        Me.btnAddNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAddNew.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.Button1.Image = Global.addressbook1.My.Resources.Resources._Stop
        Me.Button1.Location = New System.Drawing.Point(182, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 58)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Delete"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'db
        '
        Me.db.Location = New System.Drawing.Point(140, -7)
        Me.db.Name = "db"
        Me.db.Size = New System.Drawing.Size(100, 21)
        Me.db.TabIndex = 70
        Me.db.Visible = False
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(34, -7)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(100, 21)
        Me.txtID.TabIndex = 71
        Me.txtID.Visible = False
        '
        'txtIDName
        '
        Me.txtIDName.Location = New System.Drawing.Point(208, 2)
        Me.txtIDName.Name = "txtIDName"
        Me.txtIDName.Size = New System.Drawing.Size(100, 21)
        Me.txtIDName.TabIndex = 72
        Me.txtIDName.Visible = False
        '
        'groupsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = Global.addressbook1.My.MySettings.Default.wback2
        Me.ClientSize = New System.Drawing.Size(304, 295)
        Me.Controls.Add(Me.txtIDName)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.db)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnAddNew)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.addressbook1.My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.addressbook1.My.MySettings.Default, "nfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.addressbook1.My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Global.addressbook1.My.MySettings.Default.nfont
        Me.ForeColor = Global.addressbook1.My.MySettings.Default.fcolor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "groupsForm"
        Me.Text = "Groups Manager"
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupList As System.Windows.Forms.ListBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents db As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtIDName As System.Windows.Forms.TextBox
End Class
