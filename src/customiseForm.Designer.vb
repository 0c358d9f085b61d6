<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customiseForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customiseForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnfcolor = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnfback = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnffore = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnwback2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnnfont = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Text colour"
        '
        'btnfcolor
        '
        Me.btnfcolor.BackColor = My.MySettings.Default.wback2
        Me.btnfcolor.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnfcolor.Location = New System.Drawing.Point(150, 24)
        Me.btnfcolor.Name = "btnfcolor"
        Me.btnfcolor.Size = New System.Drawing.Size(92, 28)
        Me.btnfcolor.TabIndex = 0
        Me.btnfcolor.Tag = "fcolor"
        Me.btnfcolor.Text = "&Change..."
        Me.btnfcolor.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Field colour"
        '
        'btnfback
        '
        Me.btnfback.BackColor = My.MySettings.Default.wback2
        Me.btnfback.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnfback.Location = New System.Drawing.Point(150, 60)
        Me.btnfback.Name = "btnfback"
        Me.btnfback.Size = New System.Drawing.Size(92, 28)
        Me.btnfback.TabIndex = 1
        Me.btnfback.Tag = "fback"
        Me.btnfback.Text = "&Change..."
        Me.btnfback.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Field text colour"
        '
        'btnffore
        '
        Me.btnffore.BackColor = My.MySettings.Default.wback2
        Me.btnffore.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnffore.Location = New System.Drawing.Point(150, 96)
        Me.btnffore.Name = "btnffore"
        Me.btnffore.Size = New System.Drawing.Size(92, 28)
        Me.btnffore.TabIndex = 2
        Me.btnffore.Tag = "ffore"
        Me.btnffore.Text = "&Change..."
        Me.btnffore.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Window colour"
        '
        'btnwback2
        '
        Me.btnwback2.BackColor = My.MySettings.Default.wback2
        Me.btnwback2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnwback2.Location = New System.Drawing.Point(150, 132)
        Me.btnwback2.Name = "btnwback2"
        Me.btnwback2.Size = New System.Drawing.Size(92, 28)
        Me.btnwback2.TabIndex = 3
        Me.btnwback2.Tag = "wback2"
        Me.btnwback2.Text = "&Change..."
        Me.btnwback2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "Font"
        '
        'btnnfont
        '
        Me.btnnfont.BackColor = My.MySettings.Default.wback2
        Me.btnnfont.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnnfont.Location = New System.Drawing.Point(150, 168)
        Me.btnnfont.Name = "btnnfont"
        Me.btnnfont.Size = New System.Drawing.Size(92, 28)
        Me.btnnfont.TabIndex = 4
        Me.btnnfont.Text = "&Change..."
        Me.btnnfont.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = My.MySettings.Default.wback2
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Image = My.Resources.Resources.Stop_2
        Me.Button1.Location = New System.Drawing.Point(180, 223)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 55)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Close"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnfcolor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnfback)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btnffore)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnwback2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnnfont)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 205)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Colours and font"
        '
        'customiseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.wback2
        Me.ClientSize = New System.Drawing.Size(284, 290)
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
        Me.Name = "customiseForm"
        Me.Text = "Customise"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnfcolor As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnfback As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnffore As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnwback2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnnfont As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
