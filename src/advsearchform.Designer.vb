<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class advsearchform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(advsearchform))
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtFind = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFind = New System.Windows.Forms.Button
        Me.resultList = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = My.MySettings.Default.wback2
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Image = My.Resources.Resources.Stop_2
        Me.Button1.Location = New System.Drawing.Point(180, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 55)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Close"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtFind
        '
        Me.txtFind.BackColor = My.MySettings.Default.fback
        Me.txtFind.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFind.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFind.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFind.ForeColor = My.MySettings.Default.ffore
        Me.txtFind.Location = New System.Drawing.Point(21, 50)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(140, 14)
        Me.txtFind.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Text to find"
        '
        'btnFind
        '
        Me.btnFind.BackColor = My.MySettings.Default.wback2
        Me.btnFind.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnFind.Image = My.Resources.Resources.Search
        Me.btnFind.Location = New System.Drawing.Point(170, 19)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(80, 55)
        Me.btnFind.TabIndex = 1
        Me.btnFind.Text = "&Find"
        Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFind.UseVisualStyleBackColor = False
        '
        'resultList
        '
        Me.resultList.BackColor = My.MySettings.Default.fback
        Me.resultList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.resultList.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.resultList.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.resultList.ForeColor = My.MySettings.Default.ffore
        Me.resultList.FormattingEnabled = True
        Me.resultList.Location = New System.Drawing.Point(21, 84)
        Me.resultList.Name = "resultList"
        Me.resultList.Size = New System.Drawing.Size(229, 156)
        Me.resultList.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtFind)
        Me.GroupBox1.Controls.Add(Me.btnFind)
        Me.GroupBox1.Controls.Add(Me.resultList)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 254)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search in other fields"
        '
        'advsearchform
        '
        Me.AcceptButton = Me.btnFind
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.wback2
        Me.ClientSize = New System.Drawing.Size(284, 339)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "nfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.nfont
        Me.ForeColor = My.MySettings.Default.fcolor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "advsearchform"
        Me.Text = "Advanced Search"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents resultList As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
