Partial Class mainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtSurname = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox = New System.Windows.Forms.ComboBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.searchBox = New System.Windows.Forms.TextBox
        Me.searchButton = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.searchList = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Labela3 = New System.Windows.Forms.Label
        Me.Labela4 = New System.Windows.Forms.Label
        Me.Labela6 = New System.Windows.Forms.Label
        Me.Labela9 = New System.Windows.Forms.Label
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.Labela5 = New System.Windows.Forms.Label
        Me.Labela10 = New System.Windows.Forms.Label
        Me.Labela8 = New System.Windows.Forms.Label
        Me.Labela7 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtPhone2 = New System.Windows.Forms.TextBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.txtPostcode = New System.Windows.Forms.TextBox
        Me.txtPhone1 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.Labela2 = New System.Windows.Forms.Label
        Me.Labela1 = New System.Windows.Forms.Label
        Me.db = New System.Windows.Forms.TextBox
        Me.ID = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BackupMdbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportDbAsXlsexcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewBtn = New System.Windows.Forms.ToolStripMenuItem
        Me.PresentedByToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Id2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageGroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TooltipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DonateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.resetButton = New System.Windows.Forms.Button
        Me.custBtn = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAddNew = New System.Windows.Forms.Button
        Me.GroupID = New System.Windows.Forms.TextBox
        Me.emailBtn = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tooltiptext1 = New System.Windows.Forms.TextBox
        Me.tooltiptext2 = New System.Windows.Forms.TextBox
        Me.tooltiptext4 = New System.Windows.Forms.TextBox
        Me.tooltiptext3 = New System.Windows.Forms.TextBox
        Me.tooltiptext6 = New System.Windows.Forms.TextBox
        Me.tooltiptext5 = New System.Windows.Forms.TextBox
        Me.msgtext5 = New System.Windows.Forms.TextBox
        Me.msgtext4 = New System.Windows.Forms.TextBox
        Me.msgtext3 = New System.Windows.Forms.TextBox
        Me.msgtext2 = New System.Windows.Forms.TextBox
        Me.msgtext1 = New System.Windows.Forms.TextBox
        Me.msgtext8 = New System.Windows.Forms.TextBox
        Me.msgtext6 = New System.Windows.Forms.TextBox
        Me.msgtext11 = New System.Windows.Forms.TextBox
        Me.msgtext9 = New System.Windows.Forms.TextBox
        Me.infobox1 = New System.Windows.Forms.TextBox
        Me.infobox11 = New System.Windows.Forms.TextBox
        Me.infobox2 = New System.Windows.Forms.TextBox
        Me.infobox3 = New System.Windows.Forms.TextBox
        Me.infobox4 = New System.Windows.Forms.TextBox
        Me.infobox5 = New System.Windows.Forms.TextBox
        Me.infobox6 = New System.Windows.Forms.TextBox
        Me.infobox7 = New System.Windows.Forms.TextBox
        Me.infobox8 = New System.Windows.Forms.TextBox
        Me.infobox9 = New System.Windows.Forms.TextBox
        Me.infobox10 = New System.Windows.Forms.TextBox
        Me.infobox12 = New System.Windows.Forms.TextBox
        Me.infobox13 = New System.Windows.Forms.TextBox
        Me.infobox14 = New System.Windows.Forms.TextBox
        Me.infobox15 = New System.Windows.Forms.TextBox
        Me.infobox17 = New System.Windows.Forms.TextBox
        Me.infobox16 = New System.Windows.Forms.TextBox
        Me.infobox18 = New System.Windows.Forms.TextBox
        Me.infobox19 = New System.Windows.Forms.TextBox
        Me.buttona5 = New System.Windows.Forms.TextBox
        Me.buttona4 = New System.Windows.Forms.TextBox
        Me.buttona3 = New System.Windows.Forms.TextBox
        Me.buttona2 = New System.Windows.Forms.TextBox
        Me.buttona1 = New System.Windows.Forms.TextBox
        Me.buttona6 = New System.Windows.Forms.TextBox
        Me.Titlea1 = New System.Windows.Forms.TextBox
        Me.Titlea2 = New System.Windows.Forms.TextBox
        Me.Titlea4 = New System.Windows.Forms.TextBox
        Me.Titlea3 = New System.Windows.Forms.TextBox
        Me.Titlea5 = New System.Windows.Forms.TextBox
        Me.Titlea9 = New System.Windows.Forms.TextBox
        Me.Titlea8 = New System.Windows.Forms.TextBox
        Me.Titlea7 = New System.Windows.Forms.TextBox
        Me.Titlea6 = New System.Windows.Forms.TextBox
        Me.GroupBoxa5 = New System.Windows.Forms.TextBox
        Me.GroupBoxa4 = New System.Windows.Forms.TextBox
        Me.GroupBoxa3 = New System.Windows.Forms.TextBox
        Me.GroupBoxa2 = New System.Windows.Forms.TextBox
        Me.GroupBoxa1 = New System.Windows.Forms.TextBox
        Me.GroupBoxa8 = New System.Windows.Forms.TextBox
        Me.GroupBoxa7 = New System.Windows.Forms.TextBox
        Me.GroupBoxa6 = New System.Windows.Forms.TextBox
        Me.Labela15 = New System.Windows.Forms.TextBox
        Me.Labela14 = New System.Windows.Forms.TextBox
        Me.Labela13 = New System.Windows.Forms.TextBox
        Me.Labela12 = New System.Windows.Forms.TextBox
        Me.Labela11 = New System.Windows.Forms.TextBox
        Me.Labela16 = New System.Windows.Forms.TextBox
        Me.Labela18 = New System.Windows.Forms.TextBox
        Me.Labela17 = New System.Windows.Forms.TextBox
        Me.infobox20 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtFirstName
        '
        Me.txtFirstName.AccessibleDescription = Nothing
        Me.txtFirstName.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFirstName, "txtFirstName")
        Me.txtFirstName.BackColor = My.MySettings.Default.fback
        Me.txtFirstName.BackgroundImage = Nothing
        Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtFirstName.Font = Nothing
        Me.txtFirstName.ForeColor = My.MySettings.Default.ffore
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFirstName, resources.GetString("txtFirstName.ToolTip"))
        '
        'txtSurname
        '
        Me.txtSurname.AccessibleDescription = Nothing
        Me.txtSurname.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSurname, "txtSurname")
        Me.txtSurname.BackColor = My.MySettings.Default.fback
        Me.txtSurname.BackgroundImage = Nothing
        Me.txtSurname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSurname.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSurname.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSurname.Font = Nothing
        Me.txtSurname.ForeColor = My.MySettings.Default.ffore
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtSurname, resources.GetString("txtSurname.ToolTip"))
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.AccessibleName = Nothing
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.ComboBox)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.searchBox)
        Me.GroupBox1.Controls.Add(Me.searchButton)
        Me.GroupBox1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.ForeColor = My.MySettings.Default.fcolor
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'ComboBox
        '
        Me.ComboBox.AccessibleDescription = Nothing
        Me.ComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox, "ComboBox")
        Me.ComboBox.BackgroundImage = Nothing
        Me.ComboBox.Font = Nothing
        Me.ComboBox.FormattingEnabled = True
        Me.ComboBox.Name = "ComboBox"
        Me.ToolTip1.SetToolTip(Me.ComboBox, resources.GetString("ComboBox.ToolTip"))
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = Nothing
        Me.LinkLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Font = Nothing
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, resources.GetString("LinkLabel1.ToolTip"))
        '
        'searchBox
        '
        Me.searchBox.AccessibleDescription = Nothing
        Me.searchBox.AccessibleName = Nothing
        resources.ApplyResources(Me.searchBox, "searchBox")
        Me.searchBox.BackColor = My.MySettings.Default.fback
        Me.searchBox.BackgroundImage = Nothing
        Me.searchBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.searchBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.searchBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.searchBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.searchBox.Font = Nothing
        Me.searchBox.ForeColor = My.MySettings.Default.ffore
        Me.searchBox.Name = "searchBox"
        Me.ToolTip1.SetToolTip(Me.searchBox, resources.GetString("searchBox.ToolTip"))
        '
        'searchButton
        '
        Me.searchButton.AccessibleDescription = Nothing
        Me.searchButton.AccessibleName = Nothing
        resources.ApplyResources(Me.searchButton, "searchButton")
        Me.searchButton.BackgroundImage = Nothing
        Me.searchButton.Font = Nothing
        Me.searchButton.Image = My.Resources.Resources.Search
        Me.searchButton.Name = "searchButton"
        Me.ToolTip1.SetToolTip(Me.searchButton, resources.GetString("searchButton.ToolTip"))
        Me.searchButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.searchList)
        Me.GroupBox2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.ForeColor = My.MySettings.Default.fcolor
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'searchList
        '
        Me.searchList.AccessibleDescription = Nothing
        Me.searchList.AccessibleName = Nothing
        resources.ApplyResources(Me.searchList, "searchList")
        Me.searchList.BackColor = My.MySettings.Default.fback
        Me.searchList.BackgroundImage = Nothing
        Me.searchList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.searchList.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.searchList.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.searchList.Font = Nothing
        Me.searchList.ForeColor = My.MySettings.Default.ffore
        Me.searchList.FormattingEnabled = True
        Me.searchList.Name = "searchList"
        Me.ToolTip1.SetToolTip(Me.searchList, resources.GetString("searchList.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.Labela3)
        Me.GroupBox3.Controls.Add(Me.Labela4)
        Me.GroupBox3.Controls.Add(Me.Labela6)
        Me.GroupBox3.Controls.Add(Me.Labela9)
        Me.GroupBox3.Controls.Add(Me.txtGroup)
        Me.GroupBox3.Controls.Add(Me.Labela5)
        Me.GroupBox3.Controls.Add(Me.Labela10)
        Me.GroupBox3.Controls.Add(Me.Labela8)
        Me.GroupBox3.Controls.Add(Me.Labela7)
        Me.GroupBox3.Controls.Add(Me.txtEmail)
        Me.GroupBox3.Controls.Add(Me.txtPhone2)
        Me.GroupBox3.Controls.Add(Me.txtNotes)
        Me.GroupBox3.Controls.Add(Me.txtPostcode)
        Me.GroupBox3.Controls.Add(Me.txtPhone1)
        Me.GroupBox3.Controls.Add(Me.txtAddress2)
        Me.GroupBox3.Controls.Add(Me.txtAddress1)
        Me.GroupBox3.Controls.Add(Me.Labela2)
        Me.GroupBox3.Controls.Add(Me.Labela1)
        Me.GroupBox3.Controls.Add(Me.txtSurname)
        Me.GroupBox3.Controls.Add(Me.txtFirstName)
        Me.GroupBox3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.ForeColor = My.MySettings.Default.fcolor
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Labela3
        '
        Me.Labela3.AccessibleDescription = Nothing
        Me.Labela3.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela3, "Labela3")
        Me.Labela3.Font = Nothing
        Me.Labela3.Name = "Labela3"
        Me.ToolTip1.SetToolTip(Me.Labela3, resources.GetString("Labela3.ToolTip"))
        '
        'Labela4
        '
        Me.Labela4.AccessibleDescription = Nothing
        Me.Labela4.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela4, "Labela4")
        Me.Labela4.Font = Nothing
        Me.Labela4.Name = "Labela4"
        Me.ToolTip1.SetToolTip(Me.Labela4, resources.GetString("Labela4.ToolTip"))
        '
        'Labela6
        '
        Me.Labela6.AccessibleDescription = Nothing
        Me.Labela6.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela6, "Labela6")
        Me.Labela6.Font = Nothing
        Me.Labela6.Name = "Labela6"
        Me.ToolTip1.SetToolTip(Me.Labela6, resources.GetString("Labela6.ToolTip"))
        '
        'Labela9
        '
        Me.Labela9.AccessibleDescription = Nothing
        Me.Labela9.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela9, "Labela9")
        Me.Labela9.Font = Nothing
        Me.Labela9.Name = "Labela9"
        Me.ToolTip1.SetToolTip(Me.Labela9, resources.GetString("Labela9.ToolTip"))
        '
        'txtGroup
        '
        Me.txtGroup.AccessibleDescription = Nothing
        Me.txtGroup.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGroup, "txtGroup")
        Me.txtGroup.BackColor = My.MySettings.Default.fback
        Me.txtGroup.BackgroundImage = Nothing
        Me.txtGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGroup.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtGroup.Font = Nothing
        Me.txtGroup.ForeColor = My.MySettings.Default.ffore
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtGroup, resources.GetString("txtGroup.ToolTip"))
        '
        'Labela5
        '
        Me.Labela5.AccessibleDescription = Nothing
        Me.Labela5.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela5, "Labela5")
        Me.Labela5.Font = Nothing
        Me.Labela5.Name = "Labela5"
        Me.ToolTip1.SetToolTip(Me.Labela5, resources.GetString("Labela5.ToolTip"))
        '
        'Labela10
        '
        Me.Labela10.AccessibleDescription = Nothing
        Me.Labela10.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela10, "Labela10")
        Me.Labela10.Font = Nothing
        Me.Labela10.Name = "Labela10"
        Me.ToolTip1.SetToolTip(Me.Labela10, resources.GetString("Labela10.ToolTip"))
        '
        'Labela8
        '
        Me.Labela8.AccessibleDescription = Nothing
        Me.Labela8.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela8, "Labela8")
        Me.Labela8.Font = Nothing
        Me.Labela8.Name = "Labela8"
        Me.ToolTip1.SetToolTip(Me.Labela8, resources.GetString("Labela8.ToolTip"))
        '
        'Labela7
        '
        Me.Labela7.AccessibleDescription = Nothing
        Me.Labela7.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela7, "Labela7")
        Me.Labela7.Font = Nothing
        Me.Labela7.Name = "Labela7"
        Me.ToolTip1.SetToolTip(Me.Labela7, resources.GetString("Labela7.ToolTip"))
        '
        'txtEmail
        '
        Me.txtEmail.AccessibleDescription = Nothing
        Me.txtEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.BackColor = My.MySettings.Default.fback
        Me.txtEmail.BackgroundImage = Nothing
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.Font = Nothing
        Me.txtEmail.ForeColor = My.MySettings.Default.ffore
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtEmail, resources.GetString("txtEmail.ToolTip"))
        '
        'txtPhone2
        '
        Me.txtPhone2.AccessibleDescription = Nothing
        Me.txtPhone2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPhone2, "txtPhone2")
        Me.txtPhone2.BackColor = My.MySettings.Default.fback
        Me.txtPhone2.BackgroundImage = Nothing
        Me.txtPhone2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone2.Font = Nothing
        Me.txtPhone2.ForeColor = My.MySettings.Default.ffore
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtPhone2, resources.GetString("txtPhone2.ToolTip"))
        '
        'txtNotes
        '
        Me.txtNotes.AccessibleDescription = Nothing
        Me.txtNotes.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNotes, "txtNotes")
        Me.txtNotes.BackColor = My.MySettings.Default.fback
        Me.txtNotes.BackgroundImage = Nothing
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtNotes.Font = Nothing
        Me.txtNotes.ForeColor = My.MySettings.Default.ffore
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtNotes, resources.GetString("txtNotes.ToolTip"))
        '
        'txtPostcode
        '
        Me.txtPostcode.AccessibleDescription = Nothing
        Me.txtPostcode.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPostcode, "txtPostcode")
        Me.txtPostcode.BackColor = My.MySettings.Default.fback
        Me.txtPostcode.BackgroundImage = Nothing
        Me.txtPostcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostcode.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPostcode.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPostcode.Font = Nothing
        Me.txtPostcode.ForeColor = My.MySettings.Default.ffore
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtPostcode, resources.GetString("txtPostcode.ToolTip"))
        '
        'txtPhone1
        '
        Me.txtPhone1.AccessibleDescription = Nothing
        Me.txtPhone1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPhone1, "txtPhone1")
        Me.txtPhone1.BackColor = My.MySettings.Default.fback
        Me.txtPhone1.BackgroundImage = Nothing
        Me.txtPhone1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPhone1.Font = Nothing
        Me.txtPhone1.ForeColor = My.MySettings.Default.ffore
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtPhone1, resources.GetString("txtPhone1.ToolTip"))
        '
        'txtAddress2
        '
        Me.txtAddress2.AccessibleDescription = Nothing
        Me.txtAddress2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress2, "txtAddress2")
        Me.txtAddress2.BackColor = My.MySettings.Default.fback
        Me.txtAddress2.BackgroundImage = Nothing
        Me.txtAddress2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress2.Font = Nothing
        Me.txtAddress2.ForeColor = My.MySettings.Default.ffore
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtAddress2, resources.GetString("txtAddress2.ToolTip"))
        '
        'txtAddress1
        '
        Me.txtAddress1.AccessibleDescription = Nothing
        Me.txtAddress1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress1, "txtAddress1")
        Me.txtAddress1.BackColor = My.MySettings.Default.fback
        Me.txtAddress1.BackgroundImage = Nothing
        Me.txtAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "fback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ffore", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAddress1.Font = Nothing
        Me.txtAddress1.ForeColor = My.MySettings.Default.ffore
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.ReadOnly = True
        Me.ToolTip1.SetToolTip(Me.txtAddress1, resources.GetString("txtAddress1.ToolTip"))
        '
        'Labela2
        '
        Me.Labela2.AccessibleDescription = Nothing
        Me.Labela2.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela2, "Labela2")
        Me.Labela2.Font = Nothing
        Me.Labela2.Name = "Labela2"
        Me.ToolTip1.SetToolTip(Me.Labela2, resources.GetString("Labela2.ToolTip"))
        '
        'Labela1
        '
        Me.Labela1.AccessibleDescription = Nothing
        Me.Labela1.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela1, "Labela1")
        Me.Labela1.Font = Nothing
        Me.Labela1.Name = "Labela1"
        Me.ToolTip1.SetToolTip(Me.Labela1, resources.GetString("Labela1.ToolTip"))
        '
        'db
        '
        Me.db.AccessibleDescription = Nothing
        Me.db.AccessibleName = Nothing
        resources.ApplyResources(Me.db, "db")
        Me.db.BackgroundImage = Nothing
        Me.db.Font = Nothing
        Me.db.Name = "db"
        Me.ToolTip1.SetToolTip(Me.db, resources.GetString("db.ToolTip"))
        '
        'ID
        '
        Me.ID.AccessibleDescription = Nothing
        Me.ID.AccessibleName = Nothing
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.BackgroundImage = Nothing
        Me.ID.Font = Nothing
        Me.ID.Name = "ID"
        Me.ToolTip1.SetToolTip(Me.ID, resources.GetString("ID.ToolTip"))
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AccessibleDescription = Nothing
        Me.MenuStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackgroundImage = Nothing
        Me.MenuStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "nfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenuStrip1.Font = My.MySettings.Default.nfont
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RecordToolStripMenuItem, Me.GroupsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.ToolTip1.SetToolTip(Me.MenuStrip1, resources.GetString("MenuStrip1.ToolTip"))
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.BackgroundImage = Nothing
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewDatabaseToolStripMenuItem, Me.LoadDatabaseToolStripMenuItem, Me.ToolStripSeparator1, Me.BackupMdbToolStripMenuItem, Me.ExportDbAsXlsexcelToolStripMenuItem, Me.BackupBaseToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NewDatabaseToolStripMenuItem
        '
        Me.NewDatabaseToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewDatabaseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewDatabaseToolStripMenuItem, "NewDatabaseToolStripMenuItem")
        Me.NewDatabaseToolStripMenuItem.BackgroundImage = Nothing
        Me.NewDatabaseToolStripMenuItem.Image = My.Resources.Resources.Add_Tab
        Me.NewDatabaseToolStripMenuItem.Name = "NewDatabaseToolStripMenuItem"
        Me.NewDatabaseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'LoadDatabaseToolStripMenuItem
        '
        Me.LoadDatabaseToolStripMenuItem.AccessibleDescription = Nothing
        Me.LoadDatabaseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LoadDatabaseToolStripMenuItem, "LoadDatabaseToolStripMenuItem")
        Me.LoadDatabaseToolStripMenuItem.BackgroundImage = Nothing
        Me.LoadDatabaseToolStripMenuItem.Image = My.Resources.Resources.Table_1
        Me.LoadDatabaseToolStripMenuItem.Name = "LoadDatabaseToolStripMenuItem"
        Me.LoadDatabaseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'BackupMdbToolStripMenuItem
        '
        Me.BackupMdbToolStripMenuItem.AccessibleDescription = Nothing
        Me.BackupMdbToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BackupMdbToolStripMenuItem, "BackupMdbToolStripMenuItem")
        Me.BackupMdbToolStripMenuItem.BackgroundImage = Nothing
        Me.BackupMdbToolStripMenuItem.Image = My.Resources.Resources.Save
        Me.BackupMdbToolStripMenuItem.Name = "BackupMdbToolStripMenuItem"
        Me.BackupMdbToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ExportDbAsXlsexcelToolStripMenuItem
        '
        Me.ExportDbAsXlsexcelToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExportDbAsXlsexcelToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExportDbAsXlsexcelToolStripMenuItem, "ExportDbAsXlsexcelToolStripMenuItem")
        Me.ExportDbAsXlsexcelToolStripMenuItem.BackgroundImage = Nothing
        Me.ExportDbAsXlsexcelToolStripMenuItem.Image = My.Resources.Resources.excel_icon_2
        Me.ExportDbAsXlsexcelToolStripMenuItem.Name = "ExportDbAsXlsexcelToolStripMenuItem"
        Me.ExportDbAsXlsexcelToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'BackupBaseToolStripMenuItem
        '
        Me.BackupBaseToolStripMenuItem.AccessibleDescription = Nothing
        Me.BackupBaseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BackupBaseToolStripMenuItem, "BackupBaseToolStripMenuItem")
        Me.BackupBaseToolStripMenuItem.BackgroundImage = Nothing
        Me.BackupBaseToolStripMenuItem.Image = My.Resources.Resources.Copy
        Me.BackupBaseToolStripMenuItem.Name = "BackupBaseToolStripMenuItem"
        Me.BackupBaseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExitToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.BackgroundImage = Nothing
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.Stop_2
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RecordToolStripMenuItem
        '
        Me.RecordToolStripMenuItem.AccessibleDescription = Nothing
        Me.RecordToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RecordToolStripMenuItem, "RecordToolStripMenuItem")
        Me.RecordToolStripMenuItem.BackgroundImage = Nothing
        Me.RecordToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.AddToolStripMenuItem, Me.DeletaToolStripMenuItem, Me.PreviewBtn, Me.PresentedByToolStripMenuItem})
        Me.RecordToolStripMenuItem.Name = "RecordToolStripMenuItem"
        Me.RecordToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.AccessibleDescription = Nothing
        Me.EditToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        Me.EditToolStripMenuItem.BackgroundImage = Nothing
        Me.EditToolStripMenuItem.Image = My.Resources.Resources.Rename___Edit
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.AccessibleDescription = Nothing
        Me.AddToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AddToolStripMenuItem, "AddToolStripMenuItem")
        Me.AddToolStripMenuItem.BackgroundImage = Nothing
        Me.AddToolStripMenuItem.Image = My.Resources.Resources.Add_Tab
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DeletaToolStripMenuItem
        '
        Me.DeletaToolStripMenuItem.AccessibleDescription = Nothing
        Me.DeletaToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeletaToolStripMenuItem, "DeletaToolStripMenuItem")
        Me.DeletaToolStripMenuItem.BackgroundImage = Nothing
        Me.DeletaToolStripMenuItem.Image = My.Resources.Resources._Stop
        Me.DeletaToolStripMenuItem.Name = "DeletaToolStripMenuItem"
        Me.DeletaToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PreviewBtn
        '
        Me.PreviewBtn.AccessibleDescription = Nothing
        Me.PreviewBtn.AccessibleName = Nothing
        resources.ApplyResources(Me.PreviewBtn, "PreviewBtn")
        Me.PreviewBtn.BackgroundImage = Nothing
        Me.PreviewBtn.Image = My.Resources.Resources.Print
        Me.PreviewBtn.Name = "PreviewBtn"
        Me.PreviewBtn.ShortcutKeyDisplayString = Nothing
        '
        'PresentedByToolStripMenuItem
        '
        Me.PresentedByToolStripMenuItem.AccessibleDescription = Nothing
        Me.PresentedByToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PresentedByToolStripMenuItem, "PresentedByToolStripMenuItem")
        Me.PresentedByToolStripMenuItem.BackgroundImage = Nothing
        Me.PresentedByToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NameToolStripMenuItem, Me.LastNameToolStripMenuItem, Me.IdToolStripMenuItem, Me.Id2ToolStripMenuItem})
        Me.PresentedByToolStripMenuItem.Image = My.Resources.Resources.Properties
        Me.PresentedByToolStripMenuItem.Name = "PresentedByToolStripMenuItem"
        Me.PresentedByToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'NameToolStripMenuItem
        '
        Me.NameToolStripMenuItem.AccessibleDescription = Nothing
        Me.NameToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NameToolStripMenuItem, "NameToolStripMenuItem")
        Me.NameToolStripMenuItem.BackgroundImage = Nothing
        Me.NameToolStripMenuItem.Name = "NameToolStripMenuItem"
        Me.NameToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'LastNameToolStripMenuItem
        '
        Me.LastNameToolStripMenuItem.AccessibleDescription = Nothing
        Me.LastNameToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LastNameToolStripMenuItem, "LastNameToolStripMenuItem")
        Me.LastNameToolStripMenuItem.BackgroundImage = Nothing
        Me.LastNameToolStripMenuItem.Name = "LastNameToolStripMenuItem"
        Me.LastNameToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'IdToolStripMenuItem
        '
        Me.IdToolStripMenuItem.AccessibleDescription = Nothing
        Me.IdToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.IdToolStripMenuItem, "IdToolStripMenuItem")
        Me.IdToolStripMenuItem.BackgroundImage = Nothing
        Me.IdToolStripMenuItem.Checked = True
        Me.IdToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IdToolStripMenuItem.Name = "IdToolStripMenuItem"
        Me.IdToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'Id2ToolStripMenuItem
        '
        Me.Id2ToolStripMenuItem.AccessibleDescription = Nothing
        Me.Id2ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.Id2ToolStripMenuItem, "Id2ToolStripMenuItem")
        Me.Id2ToolStripMenuItem.BackgroundImage = Nothing
        Me.Id2ToolStripMenuItem.Name = "Id2ToolStripMenuItem"
        Me.Id2ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GroupsToolStripMenuItem
        '
        Me.GroupsToolStripMenuItem.AccessibleDescription = Nothing
        Me.GroupsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupsToolStripMenuItem, "GroupsToolStripMenuItem")
        Me.GroupsToolStripMenuItem.BackgroundImage = Nothing
        Me.GroupsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageGroupsToolStripMenuItem})
        Me.GroupsToolStripMenuItem.Name = "GroupsToolStripMenuItem"
        Me.GroupsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ManageGroupsToolStripMenuItem
        '
        Me.ManageGroupsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ManageGroupsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ManageGroupsToolStripMenuItem, "ManageGroupsToolStripMenuItem")
        Me.ManageGroupsToolStripMenuItem.BackgroundImage = Nothing
        Me.ManageGroupsToolStripMenuItem.Image = My.Resources.Resources.Add_Card
        Me.ManageGroupsToolStripMenuItem.Name = "ManageGroupsToolStripMenuItem"
        Me.ManageGroupsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.AccessibleDescription = Nothing
        Me.OptionsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
        Me.OptionsToolStripMenuItem.BackgroundImage = Nothing
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomiseToolStripMenuItem, Me.TooltipsToolStripMenuItem, Me.LanguageToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CustomiseToolStripMenuItem
        '
        Me.CustomiseToolStripMenuItem.AccessibleDescription = Nothing
        Me.CustomiseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CustomiseToolStripMenuItem, "CustomiseToolStripMenuItem")
        Me.CustomiseToolStripMenuItem.BackgroundImage = Nothing
        Me.CustomiseToolStripMenuItem.Image = My.Resources.Resources.Advanced_Options
        Me.CustomiseToolStripMenuItem.Name = "CustomiseToolStripMenuItem"
        Me.CustomiseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TooltipsToolStripMenuItem
        '
        Me.TooltipsToolStripMenuItem.AccessibleDescription = Nothing
        Me.TooltipsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TooltipsToolStripMenuItem, "TooltipsToolStripMenuItem")
        Me.TooltipsToolStripMenuItem.BackgroundImage = Nothing
        Me.TooltipsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.TooltipsToolStripMenuItem.Image = My.Resources.Resources.Address_Book
        Me.TooltipsToolStripMenuItem.Name = "TooltipsToolStripMenuItem"
        Me.TooltipsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.AccessibleDescription = Nothing
        Me.OnToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OnToolStripMenuItem, "OnToolStripMenuItem")
        Me.OnToolStripMenuItem.BackgroundImage = Nothing
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.AccessibleDescription = Nothing
        Me.OffToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OffToolStripMenuItem, "OffToolStripMenuItem")
        Me.OffToolStripMenuItem.BackgroundImage = Nothing
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.AccessibleDescription = Nothing
        Me.LanguageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        Me.LanguageToolStripMenuItem.BackgroundImage = Nothing
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GreekToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Image = My.Resources.Resources.Chat1
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GreekToolStripMenuItem
        '
        Me.GreekToolStripMenuItem.AccessibleDescription = Nothing
        Me.GreekToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GreekToolStripMenuItem, "GreekToolStripMenuItem")
        Me.GreekToolStripMenuItem.BackgroundImage = Nothing
        Me.GreekToolStripMenuItem.Name = "GreekToolStripMenuItem"
        Me.GreekToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.AccessibleDescription = Nothing
        Me.EnglishToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        Me.EnglishToolStripMenuItem.BackgroundImage = Nothing
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.DonateToolStripMenuItem})
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.AccessibleDescription = Nothing
        Me.InfoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InfoToolStripMenuItem, "InfoToolStripMenuItem")
        Me.InfoToolStripMenuItem.BackgroundImage = Nothing
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources.Chat
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.AccessibleDescription = Nothing
        Me.WebsiteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.WebsiteToolStripMenuItem, "WebsiteToolStripMenuItem")
        Me.WebsiteToolStripMenuItem.BackgroundImage = Nothing
        Me.WebsiteToolStripMenuItem.Image = My.Resources.Resources.Link
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DonateToolStripMenuItem
        '
        Me.DonateToolStripMenuItem.AccessibleDescription = Nothing
        Me.DonateToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DonateToolStripMenuItem, "DonateToolStripMenuItem")
        Me.DonateToolStripMenuItem.BackgroundImage = Nothing
        Me.DonateToolStripMenuItem.Image = My.Resources.Resources.Favourites
        Me.DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        Me.DonateToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstructionsToolStripMenuItem, Me.LicenceToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.AccessibleDescription = Nothing
        Me.InstructionsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InstructionsToolStripMenuItem, "InstructionsToolStripMenuItem")
        Me.InstructionsToolStripMenuItem.BackgroundImage = Nothing
        Me.InstructionsToolStripMenuItem.Image = My.Resources.Resources.Address_Book
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'LicenceToolStripMenuItem
        '
        Me.LicenceToolStripMenuItem.AccessibleDescription = Nothing
        Me.LicenceToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LicenceToolStripMenuItem, "LicenceToolStripMenuItem")
        Me.LicenceToolStripMenuItem.BackgroundImage = Nothing
        Me.LicenceToolStripMenuItem.Image = My.Resources.Resources.Copy
        Me.LicenceToolStripMenuItem.Name = "LicenceToolStripMenuItem"
        Me.LicenceToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SaveDialog
        '
        resources.ApplyResources(Me.SaveDialog, "SaveDialog")
        Me.SaveDialog.RestoreDirectory = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.Font = Nothing
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'resetButton
        '
        Me.resetButton.AccessibleDescription = Nothing
        Me.resetButton.AccessibleName = Nothing
        resources.ApplyResources(Me.resetButton, "resetButton")
        Me.resetButton.BackgroundImage = Nothing
        Me.resetButton.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.resetButton.Font = Nothing
        Me.resetButton.ForeColor = My.MySettings.Default.fcolor
        Me.resetButton.Image = My.Resources.Resources.Refresh
        Me.resetButton.Name = "resetButton"
        Me.ToolTip1.SetToolTip(Me.resetButton, resources.GetString("resetButton.ToolTip"))
        Me.resetButton.UseVisualStyleBackColor = False
        '
        'custBtn
        '
        Me.custBtn.AccessibleDescription = Nothing
        Me.custBtn.AccessibleName = Nothing
        resources.ApplyResources(Me.custBtn, "custBtn")
        Me.custBtn.BackgroundImage = Nothing
        Me.custBtn.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.custBtn.Font = Nothing
        Me.custBtn.ForeColor = My.MySettings.Default.fcolor
        Me.custBtn.Image = My.Resources.Resources.Advanced_Options
        Me.custBtn.Name = "custBtn"
        Me.ToolTip1.SetToolTip(Me.custBtn, resources.GetString("custBtn.ToolTip"))
        Me.custBtn.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleDescription = Nothing
        Me.btnDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.BackgroundImage = Nothing
        Me.btnDelete.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnDelete.Font = Nothing
        Me.btnDelete.ForeColor = My.MySettings.Default.fcolor
        Me.btnDelete.Image = My.Resources.Resources.Stop_21
        Me.btnDelete.Name = "btnDelete"
        Me.ToolTip1.SetToolTip(Me.btnDelete, resources.GetString("btnDelete.ToolTip"))
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.AccessibleDescription = Nothing
        Me.btnEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEdit, "btnEdit")
        Me.btnEdit.BackgroundImage = Nothing
        Me.btnEdit.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnEdit.Font = Nothing
        Me.btnEdit.ForeColor = My.MySettings.Default.fcolor
        Me.btnEdit.Image = My.Resources.Resources.Save
        Me.btnEdit.Name = "btnEdit"
        Me.ToolTip1.SetToolTip(Me.btnEdit, resources.GetString("btnEdit.ToolTip"))
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnAddNew
        '
        Me.btnAddNew.AccessibleDescription = Nothing
        Me.btnAddNew.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAddNew, "btnAddNew")
        Me.btnAddNew.BackgroundImage = Nothing
        Me.btnAddNew.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnAddNew.Font = Nothing
        Me.btnAddNew.ForeColor = My.MySettings.Default.fcolor
        Me.btnAddNew.Image = My.Resources.Resources.Add_Window_2
        Me.btnAddNew.Name = "btnAddNew"
        Me.ToolTip1.SetToolTip(Me.btnAddNew, resources.GetString("btnAddNew.ToolTip"))
        Me.btnAddNew.UseVisualStyleBackColor = False
        '
        'GroupID
        '
        Me.GroupID.AccessibleDescription = Nothing
        Me.GroupID.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupID, "GroupID")
        Me.GroupID.BackgroundImage = Nothing
        Me.GroupID.Font = Nothing
        Me.GroupID.Name = "GroupID"
        Me.ToolTip1.SetToolTip(Me.GroupID, resources.GetString("GroupID.ToolTip"))
        '
        'emailBtn
        '
        Me.emailBtn.AccessibleDescription = Nothing
        Me.emailBtn.AccessibleName = Nothing
        resources.ApplyResources(Me.emailBtn, "emailBtn")
        Me.emailBtn.BackgroundImage = Nothing
        Me.emailBtn.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.emailBtn.Font = Nothing
        Me.emailBtn.ForeColor = My.MySettings.Default.fcolor
        Me.emailBtn.Image = My.Resources.Resources.Email_App_Icon
        Me.emailBtn.Name = "emailBtn"
        Me.ToolTip1.SetToolTip(Me.emailBtn, resources.GetString("emailBtn.ToolTip"))
        Me.emailBtn.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        '
        'tooltiptext1
        '
        Me.tooltiptext1.AccessibleDescription = Nothing
        Me.tooltiptext1.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext1, "tooltiptext1")
        Me.tooltiptext1.BackgroundImage = Nothing
        Me.tooltiptext1.Font = Nothing
        Me.tooltiptext1.Name = "tooltiptext1"
        Me.ToolTip1.SetToolTip(Me.tooltiptext1, resources.GetString("tooltiptext1.ToolTip"))
        '
        'tooltiptext2
        '
        Me.tooltiptext2.AccessibleDescription = Nothing
        Me.tooltiptext2.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext2, "tooltiptext2")
        Me.tooltiptext2.BackgroundImage = Nothing
        Me.tooltiptext2.Font = Nothing
        Me.tooltiptext2.Name = "tooltiptext2"
        Me.ToolTip1.SetToolTip(Me.tooltiptext2, resources.GetString("tooltiptext2.ToolTip"))
        '
        'tooltiptext4
        '
        Me.tooltiptext4.AccessibleDescription = Nothing
        Me.tooltiptext4.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext4, "tooltiptext4")
        Me.tooltiptext4.BackgroundImage = Nothing
        Me.tooltiptext4.Font = Nothing
        Me.tooltiptext4.Name = "tooltiptext4"
        Me.ToolTip1.SetToolTip(Me.tooltiptext4, resources.GetString("tooltiptext4.ToolTip"))
        '
        'tooltiptext3
        '
        Me.tooltiptext3.AccessibleDescription = Nothing
        Me.tooltiptext3.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext3, "tooltiptext3")
        Me.tooltiptext3.BackgroundImage = Nothing
        Me.tooltiptext3.Font = Nothing
        Me.tooltiptext3.Name = "tooltiptext3"
        Me.ToolTip1.SetToolTip(Me.tooltiptext3, resources.GetString("tooltiptext3.ToolTip"))
        '
        'tooltiptext6
        '
        Me.tooltiptext6.AccessibleDescription = Nothing
        Me.tooltiptext6.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext6, "tooltiptext6")
        Me.tooltiptext6.BackgroundImage = Nothing
        Me.tooltiptext6.Font = Nothing
        Me.tooltiptext6.Name = "tooltiptext6"
        Me.ToolTip1.SetToolTip(Me.tooltiptext6, resources.GetString("tooltiptext6.ToolTip"))
        '
        'tooltiptext5
        '
        Me.tooltiptext5.AccessibleDescription = Nothing
        Me.tooltiptext5.AccessibleName = Nothing
        resources.ApplyResources(Me.tooltiptext5, "tooltiptext5")
        Me.tooltiptext5.BackgroundImage = Nothing
        Me.tooltiptext5.Font = Nothing
        Me.tooltiptext5.Name = "tooltiptext5"
        Me.ToolTip1.SetToolTip(Me.tooltiptext5, resources.GetString("tooltiptext5.ToolTip"))
        '
        'msgtext5
        '
        Me.msgtext5.AccessibleDescription = Nothing
        Me.msgtext5.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext5, "msgtext5")
        Me.msgtext5.BackgroundImage = Nothing
        Me.msgtext5.Font = Nothing
        Me.msgtext5.Name = "msgtext5"
        Me.ToolTip1.SetToolTip(Me.msgtext5, resources.GetString("msgtext5.ToolTip"))
        '
        'msgtext4
        '
        Me.msgtext4.AccessibleDescription = Nothing
        Me.msgtext4.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext4, "msgtext4")
        Me.msgtext4.BackgroundImage = Nothing
        Me.msgtext4.Font = Nothing
        Me.msgtext4.Name = "msgtext4"
        Me.ToolTip1.SetToolTip(Me.msgtext4, resources.GetString("msgtext4.ToolTip"))
        '
        'msgtext3
        '
        Me.msgtext3.AccessibleDescription = Nothing
        Me.msgtext3.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext3, "msgtext3")
        Me.msgtext3.BackgroundImage = Nothing
        Me.msgtext3.Font = Nothing
        Me.msgtext3.Name = "msgtext3"
        Me.ToolTip1.SetToolTip(Me.msgtext3, resources.GetString("msgtext3.ToolTip"))
        '
        'msgtext2
        '
        Me.msgtext2.AccessibleDescription = Nothing
        Me.msgtext2.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext2, "msgtext2")
        Me.msgtext2.BackgroundImage = Nothing
        Me.msgtext2.Font = Nothing
        Me.msgtext2.Name = "msgtext2"
        Me.ToolTip1.SetToolTip(Me.msgtext2, resources.GetString("msgtext2.ToolTip"))
        '
        'msgtext1
        '
        Me.msgtext1.AccessibleDescription = Nothing
        Me.msgtext1.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext1, "msgtext1")
        Me.msgtext1.BackgroundImage = Nothing
        Me.msgtext1.Font = Nothing
        Me.msgtext1.Name = "msgtext1"
        Me.ToolTip1.SetToolTip(Me.msgtext1, resources.GetString("msgtext1.ToolTip"))
        '
        'msgtext8
        '
        Me.msgtext8.AccessibleDescription = Nothing
        Me.msgtext8.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext8, "msgtext8")
        Me.msgtext8.BackgroundImage = Nothing
        Me.msgtext8.Font = Nothing
        Me.msgtext8.Name = "msgtext8"
        Me.ToolTip1.SetToolTip(Me.msgtext8, resources.GetString("msgtext8.ToolTip"))
        '
        'msgtext6
        '
        Me.msgtext6.AccessibleDescription = Nothing
        Me.msgtext6.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext6, "msgtext6")
        Me.msgtext6.BackgroundImage = Nothing
        Me.msgtext6.Font = Nothing
        Me.msgtext6.Name = "msgtext6"
        Me.ToolTip1.SetToolTip(Me.msgtext6, resources.GetString("msgtext6.ToolTip"))
        '
        'msgtext11
        '
        Me.msgtext11.AccessibleDescription = Nothing
        Me.msgtext11.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext11, "msgtext11")
        Me.msgtext11.BackgroundImage = Nothing
        Me.msgtext11.Font = Nothing
        Me.msgtext11.Name = "msgtext11"
        Me.ToolTip1.SetToolTip(Me.msgtext11, resources.GetString("msgtext11.ToolTip"))
        '
        'msgtext9
        '
        Me.msgtext9.AccessibleDescription = Nothing
        Me.msgtext9.AccessibleName = Nothing
        resources.ApplyResources(Me.msgtext9, "msgtext9")
        Me.msgtext9.BackgroundImage = Nothing
        Me.msgtext9.Font = Nothing
        Me.msgtext9.Name = "msgtext9"
        Me.ToolTip1.SetToolTip(Me.msgtext9, resources.GetString("msgtext9.ToolTip"))
        '
        'infobox1
        '
        Me.infobox1.AccessibleDescription = Nothing
        Me.infobox1.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox1, "infobox1")
        Me.infobox1.BackgroundImage = Nothing
        Me.infobox1.Font = Nothing
        Me.infobox1.Name = "infobox1"
        Me.ToolTip1.SetToolTip(Me.infobox1, resources.GetString("infobox1.ToolTip"))
        '
        'infobox11
        '
        Me.infobox11.AccessibleDescription = Nothing
        Me.infobox11.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox11, "infobox11")
        Me.infobox11.BackgroundImage = Nothing
        Me.infobox11.Font = Nothing
        Me.infobox11.Name = "infobox11"
        Me.ToolTip1.SetToolTip(Me.infobox11, resources.GetString("infobox11.ToolTip"))
        '
        'infobox2
        '
        Me.infobox2.AccessibleDescription = Nothing
        Me.infobox2.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox2, "infobox2")
        Me.infobox2.BackgroundImage = Nothing
        Me.infobox2.Font = Nothing
        Me.infobox2.Name = "infobox2"
        Me.ToolTip1.SetToolTip(Me.infobox2, resources.GetString("infobox2.ToolTip"))
        '
        'infobox3
        '
        Me.infobox3.AccessibleDescription = Nothing
        Me.infobox3.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox3, "infobox3")
        Me.infobox3.BackgroundImage = Nothing
        Me.infobox3.Font = Nothing
        Me.infobox3.Name = "infobox3"
        Me.ToolTip1.SetToolTip(Me.infobox3, resources.GetString("infobox3.ToolTip"))
        '
        'infobox4
        '
        Me.infobox4.AccessibleDescription = Nothing
        Me.infobox4.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox4, "infobox4")
        Me.infobox4.BackgroundImage = Nothing
        Me.infobox4.Font = Nothing
        Me.infobox4.Name = "infobox4"
        Me.ToolTip1.SetToolTip(Me.infobox4, resources.GetString("infobox4.ToolTip"))
        '
        'infobox5
        '
        Me.infobox5.AccessibleDescription = Nothing
        Me.infobox5.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox5, "infobox5")
        Me.infobox5.BackgroundImage = Nothing
        Me.infobox5.Font = Nothing
        Me.infobox5.Name = "infobox5"
        Me.ToolTip1.SetToolTip(Me.infobox5, resources.GetString("infobox5.ToolTip"))
        '
        'infobox6
        '
        Me.infobox6.AccessibleDescription = Nothing
        Me.infobox6.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox6, "infobox6")
        Me.infobox6.BackgroundImage = Nothing
        Me.infobox6.Font = Nothing
        Me.infobox6.Name = "infobox6"
        Me.ToolTip1.SetToolTip(Me.infobox6, resources.GetString("infobox6.ToolTip"))
        '
        'infobox7
        '
        Me.infobox7.AccessibleDescription = Nothing
        Me.infobox7.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox7, "infobox7")
        Me.infobox7.BackgroundImage = Nothing
        Me.infobox7.Font = Nothing
        Me.infobox7.Name = "infobox7"
        Me.ToolTip1.SetToolTip(Me.infobox7, resources.GetString("infobox7.ToolTip"))
        '
        'infobox8
        '
        Me.infobox8.AccessibleDescription = Nothing
        Me.infobox8.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox8, "infobox8")
        Me.infobox8.BackgroundImage = Nothing
        Me.infobox8.Font = Nothing
        Me.infobox8.Name = "infobox8"
        Me.ToolTip1.SetToolTip(Me.infobox8, resources.GetString("infobox8.ToolTip"))
        '
        'infobox9
        '
        Me.infobox9.AccessibleDescription = Nothing
        Me.infobox9.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox9, "infobox9")
        Me.infobox9.BackgroundImage = Nothing
        Me.infobox9.Font = Nothing
        Me.infobox9.Name = "infobox9"
        Me.ToolTip1.SetToolTip(Me.infobox9, resources.GetString("infobox9.ToolTip"))
        '
        'infobox10
        '
        Me.infobox10.AccessibleDescription = Nothing
        Me.infobox10.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox10, "infobox10")
        Me.infobox10.BackgroundImage = Nothing
        Me.infobox10.Font = Nothing
        Me.infobox10.Name = "infobox10"
        Me.ToolTip1.SetToolTip(Me.infobox10, resources.GetString("infobox10.ToolTip"))
        '
        'infobox12
        '
        Me.infobox12.AccessibleDescription = Nothing
        Me.infobox12.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox12, "infobox12")
        Me.infobox12.BackgroundImage = Nothing
        Me.infobox12.Font = Nothing
        Me.infobox12.Name = "infobox12"
        Me.ToolTip1.SetToolTip(Me.infobox12, resources.GetString("infobox12.ToolTip"))
        '
        'infobox13
        '
        Me.infobox13.AccessibleDescription = Nothing
        Me.infobox13.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox13, "infobox13")
        Me.infobox13.BackgroundImage = Nothing
        Me.infobox13.Font = Nothing
        Me.infobox13.Name = "infobox13"
        Me.ToolTip1.SetToolTip(Me.infobox13, resources.GetString("infobox13.ToolTip"))
        '
        'infobox14
        '
        Me.infobox14.AccessibleDescription = Nothing
        Me.infobox14.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox14, "infobox14")
        Me.infobox14.BackgroundImage = Nothing
        Me.infobox14.Font = Nothing
        Me.infobox14.Name = "infobox14"
        Me.ToolTip1.SetToolTip(Me.infobox14, resources.GetString("infobox14.ToolTip"))
        '
        'infobox15
        '
        Me.infobox15.AccessibleDescription = Nothing
        Me.infobox15.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox15, "infobox15")
        Me.infobox15.BackgroundImage = Nothing
        Me.infobox15.Font = Nothing
        Me.infobox15.Name = "infobox15"
        Me.ToolTip1.SetToolTip(Me.infobox15, resources.GetString("infobox15.ToolTip"))
        '
        'infobox17
        '
        Me.infobox17.AccessibleDescription = Nothing
        Me.infobox17.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox17, "infobox17")
        Me.infobox17.BackgroundImage = Nothing
        Me.infobox17.Font = Nothing
        Me.infobox17.Name = "infobox17"
        Me.ToolTip1.SetToolTip(Me.infobox17, resources.GetString("infobox17.ToolTip"))
        '
        'infobox16
        '
        Me.infobox16.AccessibleDescription = Nothing
        Me.infobox16.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox16, "infobox16")
        Me.infobox16.BackgroundImage = Nothing
        Me.infobox16.Font = Nothing
        Me.infobox16.Name = "infobox16"
        Me.ToolTip1.SetToolTip(Me.infobox16, resources.GetString("infobox16.ToolTip"))
        '
        'infobox18
        '
        Me.infobox18.AccessibleDescription = Nothing
        Me.infobox18.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox18, "infobox18")
        Me.infobox18.BackgroundImage = Nothing
        Me.infobox18.Font = Nothing
        Me.infobox18.Name = "infobox18"
        Me.ToolTip1.SetToolTip(Me.infobox18, resources.GetString("infobox18.ToolTip"))
        '
        'infobox19
        '
        Me.infobox19.AccessibleDescription = Nothing
        Me.infobox19.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox19, "infobox19")
        Me.infobox19.BackgroundImage = Nothing
        Me.infobox19.Font = Nothing
        Me.infobox19.Name = "infobox19"
        Me.ToolTip1.SetToolTip(Me.infobox19, resources.GetString("infobox19.ToolTip"))
        '
        'buttona5
        '
        Me.buttona5.AccessibleDescription = Nothing
        Me.buttona5.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona5, "buttona5")
        Me.buttona5.BackgroundImage = Nothing
        Me.buttona5.Font = Nothing
        Me.buttona5.Name = "buttona5"
        Me.ToolTip1.SetToolTip(Me.buttona5, resources.GetString("buttona5.ToolTip"))
        '
        'buttona4
        '
        Me.buttona4.AccessibleDescription = Nothing
        Me.buttona4.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona4, "buttona4")
        Me.buttona4.BackgroundImage = Nothing
        Me.buttona4.Font = Nothing
        Me.buttona4.Name = "buttona4"
        Me.ToolTip1.SetToolTip(Me.buttona4, resources.GetString("buttona4.ToolTip"))
        '
        'buttona3
        '
        Me.buttona3.AccessibleDescription = Nothing
        Me.buttona3.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona3, "buttona3")
        Me.buttona3.BackgroundImage = Nothing
        Me.buttona3.Font = Nothing
        Me.buttona3.Name = "buttona3"
        Me.ToolTip1.SetToolTip(Me.buttona3, resources.GetString("buttona3.ToolTip"))
        '
        'buttona2
        '
        Me.buttona2.AccessibleDescription = Nothing
        Me.buttona2.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona2, "buttona2")
        Me.buttona2.BackgroundImage = Nothing
        Me.buttona2.Font = Nothing
        Me.buttona2.Name = "buttona2"
        Me.ToolTip1.SetToolTip(Me.buttona2, resources.GetString("buttona2.ToolTip"))
        '
        'buttona1
        '
        Me.buttona1.AccessibleDescription = Nothing
        Me.buttona1.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona1, "buttona1")
        Me.buttona1.BackgroundImage = Nothing
        Me.buttona1.Font = Nothing
        Me.buttona1.Name = "buttona1"
        Me.ToolTip1.SetToolTip(Me.buttona1, resources.GetString("buttona1.ToolTip"))
        '
        'buttona6
        '
        Me.buttona6.AccessibleDescription = Nothing
        Me.buttona6.AccessibleName = Nothing
        resources.ApplyResources(Me.buttona6, "buttona6")
        Me.buttona6.BackgroundImage = Nothing
        Me.buttona6.Font = Nothing
        Me.buttona6.Name = "buttona6"
        Me.ToolTip1.SetToolTip(Me.buttona6, resources.GetString("buttona6.ToolTip"))
        '
        'Titlea1
        '
        Me.Titlea1.AccessibleDescription = Nothing
        Me.Titlea1.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea1, "Titlea1")
        Me.Titlea1.BackgroundImage = Nothing
        Me.Titlea1.Font = Nothing
        Me.Titlea1.Name = "Titlea1"
        Me.ToolTip1.SetToolTip(Me.Titlea1, resources.GetString("Titlea1.ToolTip"))
        '
        'Titlea2
        '
        Me.Titlea2.AccessibleDescription = Nothing
        Me.Titlea2.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea2, "Titlea2")
        Me.Titlea2.BackgroundImage = Nothing
        Me.Titlea2.Font = Nothing
        Me.Titlea2.Name = "Titlea2"
        Me.ToolTip1.SetToolTip(Me.Titlea2, resources.GetString("Titlea2.ToolTip"))
        '
        'Titlea4
        '
        Me.Titlea4.AccessibleDescription = Nothing
        Me.Titlea4.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea4, "Titlea4")
        Me.Titlea4.BackgroundImage = Nothing
        Me.Titlea4.Font = Nothing
        Me.Titlea4.Name = "Titlea4"
        Me.ToolTip1.SetToolTip(Me.Titlea4, resources.GetString("Titlea4.ToolTip"))
        '
        'Titlea3
        '
        Me.Titlea3.AccessibleDescription = Nothing
        Me.Titlea3.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea3, "Titlea3")
        Me.Titlea3.BackgroundImage = Nothing
        Me.Titlea3.Font = Nothing
        Me.Titlea3.Name = "Titlea3"
        Me.ToolTip1.SetToolTip(Me.Titlea3, resources.GetString("Titlea3.ToolTip"))
        '
        'Titlea5
        '
        Me.Titlea5.AccessibleDescription = Nothing
        Me.Titlea5.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea5, "Titlea5")
        Me.Titlea5.BackgroundImage = Nothing
        Me.Titlea5.Font = Nothing
        Me.Titlea5.Name = "Titlea5"
        Me.ToolTip1.SetToolTip(Me.Titlea5, resources.GetString("Titlea5.ToolTip"))
        '
        'Titlea9
        '
        Me.Titlea9.AccessibleDescription = Nothing
        Me.Titlea9.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea9, "Titlea9")
        Me.Titlea9.BackgroundImage = Nothing
        Me.Titlea9.Font = Nothing
        Me.Titlea9.Name = "Titlea9"
        Me.ToolTip1.SetToolTip(Me.Titlea9, resources.GetString("Titlea9.ToolTip"))
        '
        'Titlea8
        '
        Me.Titlea8.AccessibleDescription = Nothing
        Me.Titlea8.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea8, "Titlea8")
        Me.Titlea8.BackgroundImage = Nothing
        Me.Titlea8.Font = Nothing
        Me.Titlea8.Name = "Titlea8"
        Me.ToolTip1.SetToolTip(Me.Titlea8, resources.GetString("Titlea8.ToolTip"))
        '
        'Titlea7
        '
        Me.Titlea7.AccessibleDescription = Nothing
        Me.Titlea7.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea7, "Titlea7")
        Me.Titlea7.BackgroundImage = Nothing
        Me.Titlea7.Font = Nothing
        Me.Titlea7.Name = "Titlea7"
        Me.ToolTip1.SetToolTip(Me.Titlea7, resources.GetString("Titlea7.ToolTip"))
        '
        'Titlea6
        '
        Me.Titlea6.AccessibleDescription = Nothing
        Me.Titlea6.AccessibleName = Nothing
        resources.ApplyResources(Me.Titlea6, "Titlea6")
        Me.Titlea6.BackgroundImage = Nothing
        Me.Titlea6.Font = Nothing
        Me.Titlea6.Name = "Titlea6"
        Me.ToolTip1.SetToolTip(Me.Titlea6, resources.GetString("Titlea6.ToolTip"))
        '
        'GroupBoxa5
        '
        Me.GroupBoxa5.AccessibleDescription = Nothing
        Me.GroupBoxa5.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa5, "GroupBoxa5")
        Me.GroupBoxa5.BackgroundImage = Nothing
        Me.GroupBoxa5.Font = Nothing
        Me.GroupBoxa5.Name = "GroupBoxa5"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa5, resources.GetString("GroupBoxa5.ToolTip"))
        '
        'GroupBoxa4
        '
        Me.GroupBoxa4.AccessibleDescription = Nothing
        Me.GroupBoxa4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa4, "GroupBoxa4")
        Me.GroupBoxa4.BackgroundImage = Nothing
        Me.GroupBoxa4.Font = Nothing
        Me.GroupBoxa4.Name = "GroupBoxa4"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa4, resources.GetString("GroupBoxa4.ToolTip"))
        '
        'GroupBoxa3
        '
        Me.GroupBoxa3.AccessibleDescription = Nothing
        Me.GroupBoxa3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa3, "GroupBoxa3")
        Me.GroupBoxa3.BackgroundImage = Nothing
        Me.GroupBoxa3.Font = Nothing
        Me.GroupBoxa3.Name = "GroupBoxa3"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa3, resources.GetString("GroupBoxa3.ToolTip"))
        '
        'GroupBoxa2
        '
        Me.GroupBoxa2.AccessibleDescription = Nothing
        Me.GroupBoxa2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa2, "GroupBoxa2")
        Me.GroupBoxa2.BackgroundImage = Nothing
        Me.GroupBoxa2.Font = Nothing
        Me.GroupBoxa2.Name = "GroupBoxa2"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa2, resources.GetString("GroupBoxa2.ToolTip"))
        '
        'GroupBoxa1
        '
        Me.GroupBoxa1.AccessibleDescription = Nothing
        Me.GroupBoxa1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa1, "GroupBoxa1")
        Me.GroupBoxa1.BackgroundImage = Nothing
        Me.GroupBoxa1.Font = Nothing
        Me.GroupBoxa1.Name = "GroupBoxa1"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa1, resources.GetString("GroupBoxa1.ToolTip"))
        '
        'GroupBoxa8
        '
        Me.GroupBoxa8.AccessibleDescription = Nothing
        Me.GroupBoxa8.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa8, "GroupBoxa8")
        Me.GroupBoxa8.BackgroundImage = Nothing
        Me.GroupBoxa8.Font = Nothing
        Me.GroupBoxa8.Name = "GroupBoxa8"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa8, resources.GetString("GroupBoxa8.ToolTip"))
        '
        'GroupBoxa7
        '
        Me.GroupBoxa7.AccessibleDescription = Nothing
        Me.GroupBoxa7.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa7, "GroupBoxa7")
        Me.GroupBoxa7.BackgroundImage = Nothing
        Me.GroupBoxa7.Font = Nothing
        Me.GroupBoxa7.Name = "GroupBoxa7"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa7, resources.GetString("GroupBoxa7.ToolTip"))
        '
        'GroupBoxa6
        '
        Me.GroupBoxa6.AccessibleDescription = Nothing
        Me.GroupBoxa6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxa6, "GroupBoxa6")
        Me.GroupBoxa6.BackgroundImage = Nothing
        Me.GroupBoxa6.Font = Nothing
        Me.GroupBoxa6.Name = "GroupBoxa6"
        Me.ToolTip1.SetToolTip(Me.GroupBoxa6, resources.GetString("GroupBoxa6.ToolTip"))
        '
        'Labela15
        '
        Me.Labela15.AccessibleDescription = Nothing
        Me.Labela15.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela15, "Labela15")
        Me.Labela15.BackgroundImage = Nothing
        Me.Labela15.Font = Nothing
        Me.Labela15.Name = "Labela15"
        Me.ToolTip1.SetToolTip(Me.Labela15, resources.GetString("Labela15.ToolTip"))
        '
        'Labela14
        '
        Me.Labela14.AccessibleDescription = Nothing
        Me.Labela14.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela14, "Labela14")
        Me.Labela14.BackgroundImage = Nothing
        Me.Labela14.Font = Nothing
        Me.Labela14.Name = "Labela14"
        Me.ToolTip1.SetToolTip(Me.Labela14, resources.GetString("Labela14.ToolTip"))
        '
        'Labela13
        '
        Me.Labela13.AccessibleDescription = Nothing
        Me.Labela13.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela13, "Labela13")
        Me.Labela13.BackgroundImage = Nothing
        Me.Labela13.Font = Nothing
        Me.Labela13.Name = "Labela13"
        Me.ToolTip1.SetToolTip(Me.Labela13, resources.GetString("Labela13.ToolTip"))
        '
        'Labela12
        '
        Me.Labela12.AccessibleDescription = Nothing
        Me.Labela12.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela12, "Labela12")
        Me.Labela12.BackgroundImage = Nothing
        Me.Labela12.Font = Nothing
        Me.Labela12.Name = "Labela12"
        Me.ToolTip1.SetToolTip(Me.Labela12, resources.GetString("Labela12.ToolTip"))
        '
        'Labela11
        '
        Me.Labela11.AccessibleDescription = Nothing
        Me.Labela11.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela11, "Labela11")
        Me.Labela11.BackgroundImage = Nothing
        Me.Labela11.Font = Nothing
        Me.Labela11.Name = "Labela11"
        Me.ToolTip1.SetToolTip(Me.Labela11, resources.GetString("Labela11.ToolTip"))
        '
        'Labela16
        '
        Me.Labela16.AccessibleDescription = Nothing
        Me.Labela16.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela16, "Labela16")
        Me.Labela16.BackgroundImage = Nothing
        Me.Labela16.Font = Nothing
        Me.Labela16.Name = "Labela16"
        Me.ToolTip1.SetToolTip(Me.Labela16, resources.GetString("Labela16.ToolTip"))
        '
        'Labela18
        '
        Me.Labela18.AccessibleDescription = Nothing
        Me.Labela18.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela18, "Labela18")
        Me.Labela18.BackgroundImage = Nothing
        Me.Labela18.Font = Nothing
        Me.Labela18.Name = "Labela18"
        Me.ToolTip1.SetToolTip(Me.Labela18, resources.GetString("Labela18.ToolTip"))
        '
        'Labela17
        '
        Me.Labela17.AccessibleDescription = Nothing
        Me.Labela17.AccessibleName = Nothing
        resources.ApplyResources(Me.Labela17, "Labela17")
        Me.Labela17.BackgroundImage = Nothing
        Me.Labela17.Font = Nothing
        Me.Labela17.Name = "Labela17"
        Me.ToolTip1.SetToolTip(Me.Labela17, resources.GetString("Labela17.ToolTip"))
        '
        'infobox20
        '
        Me.infobox20.AccessibleDescription = Nothing
        Me.infobox20.AccessibleName = Nothing
        resources.ApplyResources(Me.infobox20, "infobox20")
        Me.infobox20.BackgroundImage = Nothing
        Me.infobox20.Font = Nothing
        Me.infobox20.Name = "infobox20"
        Me.ToolTip1.SetToolTip(Me.infobox20, resources.GetString("infobox20.ToolTip"))
        '
        'mainForm
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.wback2
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.infobox20)
        Me.Controls.Add(Me.Labela18)
        Me.Controls.Add(Me.Labela17)
        Me.Controls.Add(Me.Labela16)
        Me.Controls.Add(Me.Labela15)
        Me.Controls.Add(Me.Labela14)
        Me.Controls.Add(Me.Labela13)
        Me.Controls.Add(Me.Labela12)
        Me.Controls.Add(Me.Labela11)
        Me.Controls.Add(Me.GroupBoxa8)
        Me.Controls.Add(Me.GroupBoxa7)
        Me.Controls.Add(Me.GroupBoxa6)
        Me.Controls.Add(Me.GroupBoxa5)
        Me.Controls.Add(Me.GroupBoxa4)
        Me.Controls.Add(Me.GroupBoxa3)
        Me.Controls.Add(Me.GroupBoxa2)
        Me.Controls.Add(Me.GroupBoxa1)
        Me.Controls.Add(Me.Titlea9)
        Me.Controls.Add(Me.Titlea8)
        Me.Controls.Add(Me.Titlea7)
        Me.Controls.Add(Me.Titlea6)
        Me.Controls.Add(Me.Titlea5)
        Me.Controls.Add(Me.Titlea4)
        Me.Controls.Add(Me.Titlea3)
        Me.Controls.Add(Me.Titlea2)
        Me.Controls.Add(Me.Titlea1)
        Me.Controls.Add(Me.buttona6)
        Me.Controls.Add(Me.buttona5)
        Me.Controls.Add(Me.buttona4)
        Me.Controls.Add(Me.buttona3)
        Me.Controls.Add(Me.buttona2)
        Me.Controls.Add(Me.buttona1)
        Me.Controls.Add(Me.infobox19)
        Me.Controls.Add(Me.infobox18)
        Me.Controls.Add(Me.infobox17)
        Me.Controls.Add(Me.infobox16)
        Me.Controls.Add(Me.infobox15)
        Me.Controls.Add(Me.infobox14)
        Me.Controls.Add(Me.infobox13)
        Me.Controls.Add(Me.infobox12)
        Me.Controls.Add(Me.infobox11)
        Me.Controls.Add(Me.infobox10)
        Me.Controls.Add(Me.infobox9)
        Me.Controls.Add(Me.infobox8)
        Me.Controls.Add(Me.infobox7)
        Me.Controls.Add(Me.infobox6)
        Me.Controls.Add(Me.infobox5)
        Me.Controls.Add(Me.infobox4)
        Me.Controls.Add(Me.infobox3)
        Me.Controls.Add(Me.infobox2)
        Me.Controls.Add(Me.infobox1)
        Me.Controls.Add(Me.msgtext11)
        Me.Controls.Add(Me.msgtext9)
        Me.Controls.Add(Me.msgtext8)
        Me.Controls.Add(Me.msgtext6)
        Me.Controls.Add(Me.msgtext5)
        Me.Controls.Add(Me.msgtext4)
        Me.Controls.Add(Me.msgtext3)
        Me.Controls.Add(Me.msgtext2)
        Me.Controls.Add(Me.msgtext1)
        Me.Controls.Add(Me.tooltiptext6)
        Me.Controls.Add(Me.tooltiptext5)
        Me.Controls.Add(Me.tooltiptext4)
        Me.Controls.Add(Me.tooltiptext3)
        Me.Controls.Add(Me.tooltiptext2)
        Me.Controls.Add(Me.tooltiptext1)
        Me.Controls.Add(Me.emailBtn)
        Me.Controls.Add(Me.GroupID)
        Me.Controls.Add(Me.db)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ID)
        Me.Controls.Add(Me.resetButton)
        Me.Controls.Add(Me.custBtn)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "fcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "nfont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "wback2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.nfont
        Me.ForeColor = My.MySettings.Default.fcolor
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "mainForm"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
