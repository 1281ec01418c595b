Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonateStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbSavegameinfo = New System.Windows.Forms.GroupBox()
        Me.lblMap = New System.Windows.Forms.Label()
        Me.lblSavedate = New System.Windows.Forms.Label()
        Me.lblPlayername = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSavegame = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnPfad = New System.Windows.Forms.Button()
        Me.cbPfad = New System.Windows.Forms.ComboBox()
        Me.gbMoneyinfo = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.tbLoan = New System.Windows.Forms.TextBox()
        Me.tbMoney = New System.Windows.Forms.TextBox()
        Me.lblMoney = New System.Windows.Forms.Label()
        Me.lblLoan = New System.Windows.Forms.Label()
        Me.gbAnimalinfo = New System.Windows.Forms.GroupBox()
        Me.gbvehicle = New System.Windows.Forms.GroupBox()
        Me.cbCleanvehicle = New System.Windows.Forms.CheckBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pbinfoanimal = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.tbcsgrass2 = New System.Windows.Forms.TextBox()
        Me.lblcsgrass2 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.tbcshay2 = New System.Windows.Forms.TextBox()
        Me.lblcshay2 = New System.Windows.Forms.Label()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.tbcspowerfood2 = New System.Windows.Forms.TextBox()
        Me.lblcspowerfood2 = New System.Windows.Forms.Label()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.tbcssilage2 = New System.Windows.Forms.TextBox()
        Me.lblcssilage2 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.tbcsgrass1 = New System.Windows.Forms.TextBox()
        Me.lblcsgrass1 = New System.Windows.Forms.Label()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.tbcshay1 = New System.Windows.Forms.TextBox()
        Me.lblcshay1 = New System.Windows.Forms.Label()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.tbcsstraw = New System.Windows.Forms.TextBox()
        Me.lblcsstraw = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.tbcspowerfood1 = New System.Windows.Forms.TextBox()
        Me.lblcspowerfood1 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.tbcssilage1 = New System.Windows.Forms.TextBox()
        Me.lblcssilage1 = New System.Windows.Forms.Label()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.tbcswater = New System.Windows.Forms.TextBox()
        Me.lblcswater = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.tbsshay = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblMilk = New System.Windows.Forms.Label()
        Me.lblsshay = New System.Windows.Forms.Label()
        Me.tbMilk = New System.Windows.Forms.TextBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.tbssGrass = New System.Windows.Forms.TextBox()
        Me.lblssgrass = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.tbsswater = New System.Windows.Forms.TextBox()
        Me.lblsswater = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.tbpssugarbeet = New System.Windows.Forms.TextBox()
        Me.lblpssugarbeet = New System.Windows.Forms.Label()
        Me.tbpspotato = New System.Windows.Forms.TextBox()
        Me.lblpspotato = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.tbchickenmale = New System.Windows.Forms.TextBox()
        Me.lblchickenmale = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.tbcowsmale = New System.Windows.Forms.TextBox()
        Me.lblcowsmale = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.tbsheepsmale = New System.Windows.Forms.TextBox()
        Me.lblsheepsmale = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.tbpigsmale = New System.Windows.Forms.TextBox()
        Me.lblpigsmale = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.tbpsstraw = New System.Windows.Forms.TextBox()
        Me.lblpsstraw = New System.Windows.Forms.Label()
        Me.tbpswater = New System.Windows.Forms.TextBox()
        Me.lblpswater = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.tbpsmaize = New System.Windows.Forms.TextBox()
        Me.lblpsmaize = New System.Windows.Forms.Label()
        Me.tbpssunflower = New System.Windows.Forms.TextBox()
        Me.lblpssunflower = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.tbpssoybean = New System.Windows.Forms.TextBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.lblpssoybean = New System.Windows.Forms.Label()
        Me.tbpsbarley = New System.Windows.Forms.TextBox()
        Me.tbpsrape = New System.Windows.Forms.TextBox()
        Me.lblpsbarley = New System.Windows.Forms.Label()
        Me.lblpsrape = New System.Windows.Forms.Label()
        Me.tbpswheat = New System.Windows.Forms.TextBox()
        Me.lblpswheat = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tbEggs = New System.Windows.Forms.TextBox()
        Me.lblEgg = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tbPigs = New System.Windows.Forms.TextBox()
        Me.lblPigs = New System.Windows.Forms.Label()
        Me.tbSheeps = New System.Windows.Forms.TextBox()
        Me.lblSheeps = New System.Windows.Forms.Label()
        Me.tbChickens = New System.Windows.Forms.TextBox()
        Me.lblChicken = New System.Windows.Forms.Label()
        Me.tbCows = New System.Windows.Forms.TextBox()
        Me.lblCows = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbmanure = New System.Windows.Forms.GroupBox()
        Me.pbinfomanure = New System.Windows.Forms.PictureBox()
        Me.lblbga = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.tbbga = New System.Windows.Forms.TextBox()
        Me.lblmpig = New System.Windows.Forms.Label()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.tbmpig = New System.Windows.Forms.TextBox()
        Me.tblmpig = New System.Windows.Forms.TextBox()
        Me.lbllmpig = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.lbllmcow = New System.Windows.Forms.Label()
        Me.tblmcow = New System.Windows.Forms.TextBox()
        Me.tbmcow = New System.Windows.Forms.TextBox()
        Me.lblmcow = New System.Windows.Forms.Label()
        Me.gbSiloinfo = New System.Windows.Forms.GroupBox()
        Me.pbinfosilo = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.tbmaize = New System.Windows.Forms.TextBox()
        Me.lblmaize = New System.Windows.Forms.Label()
        Me.tbsoybean = New System.Windows.Forms.TextBox()
        Me.lblsoybean = New System.Windows.Forms.Label()
        Me.tbSunflower = New System.Windows.Forms.TextBox()
        Me.lblsunflower = New System.Windows.Forms.Label()
        Me.tbRape = New System.Windows.Forms.TextBox()
        Me.lblrape = New System.Windows.Forms.Label()
        Me.tbBarley = New System.Windows.Forms.TextBox()
        Me.lblbarley = New System.Windows.Forms.Label()
        Me.tbWheat = New System.Windows.Forms.TextBox()
        Me.lblWheat = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnPaypal = New System.Windows.Forms.Button()
        Me.ttip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.gbSavegameinfo.SuspendLayout()
        Me.gbMoneyinfo.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAnimalinfo.SuspendLayout()
        Me.gbvehicle.SuspendLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbinfoanimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbmanure.SuspendLayout()
        CType(Me.pbinfomanure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSiloinfo.SuspendLayout()
        CType(Me.pbinfosilo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(42, 21)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Checked = True
        Me.SettingsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.DeutschToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.LanguageToolStripMenuItem.Text = "Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'DeutschToolStripMenuItem
        '
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        Me.DeutschToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.DeutschToolStripMenuItem.Text = "Deutsch"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoStripMenuItem, Me.DonateStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(56, 21)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'InfoStripMenuItem
        '
        Me.InfoStripMenuItem.Name = "InfoStripMenuItem"
        Me.InfoStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.InfoStripMenuItem.Text = "Info"
        '
        'DonateStripMenuItem
        '
        Me.DonateStripMenuItem.Name = "DonateStripMenuItem"
        Me.DonateStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DonateStripMenuItem.Text = "Donate"
        '
        'gbSavegameinfo
        '
        Me.gbSavegameinfo.BackColor = System.Drawing.Color.Transparent
        Me.gbSavegameinfo.Controls.Add(Me.lblMap)
        Me.gbSavegameinfo.Controls.Add(Me.lblSavedate)
        Me.gbSavegameinfo.Controls.Add(Me.lblPlayername)
        Me.gbSavegameinfo.Controls.Add(Me.Label5)
        Me.gbSavegameinfo.Controls.Add(Me.lblSavegame)
        Me.gbSavegameinfo.Controls.Add(Me.Label3)
        Me.gbSavegameinfo.Controls.Add(Me.Label1)
        Me.gbSavegameinfo.Controls.Add(Me.Label2)
        Me.gbSavegameinfo.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSavegameinfo.Location = New System.Drawing.Point(12, 83)
        Me.gbSavegameinfo.Name = "gbSavegameinfo"
        Me.gbSavegameinfo.Size = New System.Drawing.Size(263, 149)
        Me.gbSavegameinfo.TabIndex = 1
        Me.gbSavegameinfo.TabStop = False
        Me.gbSavegameinfo.Text = "savegame information"
        '
        'lblMap
        '
        Me.lblMap.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblMap.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMap.Location = New System.Drawing.Point(107, 115)
        Me.lblMap.Name = "lblMap"
        Me.lblMap.Size = New System.Drawing.Size(138, 15)
        Me.lblMap.TabIndex = 11
        Me.lblMap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSavedate
        '
        Me.lblSavedate.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblSavedate.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSavedate.Location = New System.Drawing.Point(107, 85)
        Me.lblSavedate.Name = "lblSavedate"
        Me.lblSavedate.Size = New System.Drawing.Size(138, 15)
        Me.lblSavedate.TabIndex = 10
        Me.lblSavedate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayername
        '
        Me.lblPlayername.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblPlayername.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayername.Location = New System.Drawing.Point(107, 55)
        Me.lblPlayername.Name = "lblPlayername"
        Me.lblPlayername.Size = New System.Drawing.Size(138, 15)
        Me.lblPlayername.TabIndex = 9
        Me.lblPlayername.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Map:"
        '
        'lblSavegame
        '
        Me.lblSavegame.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblSavegame.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSavegame.Location = New System.Drawing.Point(107, 25)
        Me.lblSavegame.Name = "lblSavegame"
        Me.lblSavegame.Size = New System.Drawing.Size(138, 15)
        Me.lblSavegame.TabIndex = 7
        Me.lblSavegame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Playername:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Savegamename:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Savedate:"
        '
        'btnPfad
        '
        Me.btnPfad.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPfad.Location = New System.Drawing.Point(12, 44)
        Me.btnPfad.Name = "btnPfad"
        Me.btnPfad.Size = New System.Drawing.Size(153, 30)
        Me.btnPfad.TabIndex = 1
        Me.btnPfad.Text = "Load Savegame ..."
        Me.btnPfad.UseVisualStyleBackColor = True
        '
        'cbPfad
        '
        Me.cbPfad.FormattingEnabled = True
        Me.cbPfad.Location = New System.Drawing.Point(171, 50)
        Me.cbPfad.Name = "cbPfad"
        Me.cbPfad.Size = New System.Drawing.Size(788, 21)
        Me.cbPfad.TabIndex = 3
        '
        'gbMoneyinfo
        '
        Me.gbMoneyinfo.BackColor = System.Drawing.Color.Transparent
        Me.gbMoneyinfo.Controls.Add(Me.PictureBox8)
        Me.gbMoneyinfo.Controls.Add(Me.PictureBox7)
        Me.gbMoneyinfo.Controls.Add(Me.tbLoan)
        Me.gbMoneyinfo.Controls.Add(Me.tbMoney)
        Me.gbMoneyinfo.Controls.Add(Me.lblMoney)
        Me.gbMoneyinfo.Controls.Add(Me.lblLoan)
        Me.gbMoneyinfo.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMoneyinfo.Location = New System.Drawing.Point(281, 83)
        Me.gbMoneyinfo.Name = "gbMoneyinfo"
        Me.gbMoneyinfo.Size = New System.Drawing.Size(168, 149)
        Me.gbMoneyinfo.TabIndex = 4
        Me.gbMoneyinfo.TabStop = False
        Me.gbMoneyinfo.Text = "money information"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.dollars_31085_960_720
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(6, 85)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox8.TabIndex = 33
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.money_147782_960_720
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox7.TabIndex = 32
        Me.PictureBox7.TabStop = False
        '
        'tbLoan
        '
        Me.tbLoan.Location = New System.Drawing.Point(58, 108)
        Me.tbLoan.MaxLength = 12
        Me.tbLoan.Name = "tbLoan"
        Me.tbLoan.Size = New System.Drawing.Size(100, 22)
        Me.tbLoan.TabIndex = 3
        '
        'tbMoney
        '
        Me.tbMoney.Location = New System.Drawing.Point(57, 44)
        Me.tbMoney.MaxLength = 12
        Me.tbMoney.Name = "tbMoney"
        Me.tbMoney.Size = New System.Drawing.Size(100, 22)
        Me.tbMoney.TabIndex = 2
        '
        'lblMoney
        '
        Me.lblMoney.AutoSize = True
        Me.lblMoney.BackColor = System.Drawing.Color.LightGray
        Me.lblMoney.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoney.Location = New System.Drawing.Point(54, 25)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(47, 15)
        Me.lblMoney.TabIndex = 7
        Me.lblMoney.Text = "Money:"
        '
        'lblLoan
        '
        Me.lblLoan.AutoSize = True
        Me.lblLoan.BackColor = System.Drawing.Color.LightGray
        Me.lblLoan.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoan.Location = New System.Drawing.Point(55, 89)
        Me.lblLoan.Name = "lblLoan"
        Me.lblLoan.Size = New System.Drawing.Size(39, 15)
        Me.lblLoan.TabIndex = 6
        Me.lblLoan.Text = "Loan:"
        '
        'gbAnimalinfo
        '
        Me.gbAnimalinfo.BackColor = System.Drawing.Color.Transparent
        Me.gbAnimalinfo.Controls.Add(Me.gbvehicle)
        Me.gbAnimalinfo.Controls.Add(Me.Label7)
        Me.gbAnimalinfo.Controls.Add(Me.Label6)
        Me.gbAnimalinfo.Controls.Add(Me.pbinfoanimal)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox53)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox48)
        Me.gbAnimalinfo.Controls.Add(Me.tbcsgrass2)
        Me.gbAnimalinfo.Controls.Add(Me.lblcsgrass2)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox49)
        Me.gbAnimalinfo.Controls.Add(Me.tbcshay2)
        Me.gbAnimalinfo.Controls.Add(Me.lblcshay2)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox50)
        Me.gbAnimalinfo.Controls.Add(Me.tbcspowerfood2)
        Me.gbAnimalinfo.Controls.Add(Me.lblcspowerfood2)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox51)
        Me.gbAnimalinfo.Controls.Add(Me.tbcssilage2)
        Me.gbAnimalinfo.Controls.Add(Me.lblcssilage2)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox47)
        Me.gbAnimalinfo.Controls.Add(Me.tbcsgrass1)
        Me.gbAnimalinfo.Controls.Add(Me.lblcsgrass1)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox46)
        Me.gbAnimalinfo.Controls.Add(Me.tbcshay1)
        Me.gbAnimalinfo.Controls.Add(Me.lblcshay1)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox45)
        Me.gbAnimalinfo.Controls.Add(Me.tbcsstraw)
        Me.gbAnimalinfo.Controls.Add(Me.lblcsstraw)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox44)
        Me.gbAnimalinfo.Controls.Add(Me.tbcspowerfood1)
        Me.gbAnimalinfo.Controls.Add(Me.lblcspowerfood1)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox43)
        Me.gbAnimalinfo.Controls.Add(Me.tbcssilage1)
        Me.gbAnimalinfo.Controls.Add(Me.lblcssilage1)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox42)
        Me.gbAnimalinfo.Controls.Add(Me.tbcswater)
        Me.gbAnimalinfo.Controls.Add(Me.lblcswater)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox41)
        Me.gbAnimalinfo.Controls.Add(Me.tbsshay)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox5)
        Me.gbAnimalinfo.Controls.Add(Me.lblMilk)
        Me.gbAnimalinfo.Controls.Add(Me.lblsshay)
        Me.gbAnimalinfo.Controls.Add(Me.tbMilk)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox40)
        Me.gbAnimalinfo.Controls.Add(Me.tbssGrass)
        Me.gbAnimalinfo.Controls.Add(Me.lblssgrass)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox39)
        Me.gbAnimalinfo.Controls.Add(Me.tbsswater)
        Me.gbAnimalinfo.Controls.Add(Me.lblsswater)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox37)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox38)
        Me.gbAnimalinfo.Controls.Add(Me.tbpssugarbeet)
        Me.gbAnimalinfo.Controls.Add(Me.lblpssugarbeet)
        Me.gbAnimalinfo.Controls.Add(Me.tbpspotato)
        Me.gbAnimalinfo.Controls.Add(Me.lblpspotato)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox35)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox36)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox33)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox34)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox31)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox32)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox30)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox29)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox28)
        Me.gbAnimalinfo.Controls.Add(Me.tbchickenmale)
        Me.gbAnimalinfo.Controls.Add(Me.lblchickenmale)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox27)
        Me.gbAnimalinfo.Controls.Add(Me.tbcowsmale)
        Me.gbAnimalinfo.Controls.Add(Me.lblcowsmale)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox26)
        Me.gbAnimalinfo.Controls.Add(Me.tbsheepsmale)
        Me.gbAnimalinfo.Controls.Add(Me.lblsheepsmale)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox25)
        Me.gbAnimalinfo.Controls.Add(Me.tbpigsmale)
        Me.gbAnimalinfo.Controls.Add(Me.lblpigsmale)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox23)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox24)
        Me.gbAnimalinfo.Controls.Add(Me.tbpsstraw)
        Me.gbAnimalinfo.Controls.Add(Me.lblpsstraw)
        Me.gbAnimalinfo.Controls.Add(Me.tbpswater)
        Me.gbAnimalinfo.Controls.Add(Me.lblpswater)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox21)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox22)
        Me.gbAnimalinfo.Controls.Add(Me.tbpsmaize)
        Me.gbAnimalinfo.Controls.Add(Me.lblpsmaize)
        Me.gbAnimalinfo.Controls.Add(Me.tbpssunflower)
        Me.gbAnimalinfo.Controls.Add(Me.lblpssunflower)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox19)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox16)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox20)
        Me.gbAnimalinfo.Controls.Add(Me.tbpssoybean)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox18)
        Me.gbAnimalinfo.Controls.Add(Me.lblpssoybean)
        Me.gbAnimalinfo.Controls.Add(Me.tbpsbarley)
        Me.gbAnimalinfo.Controls.Add(Me.tbpsrape)
        Me.gbAnimalinfo.Controls.Add(Me.lblpsbarley)
        Me.gbAnimalinfo.Controls.Add(Me.lblpsrape)
        Me.gbAnimalinfo.Controls.Add(Me.tbpswheat)
        Me.gbAnimalinfo.Controls.Add(Me.lblpswheat)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox6)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox4)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox3)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox2)
        Me.gbAnimalinfo.Controls.Add(Me.tbEggs)
        Me.gbAnimalinfo.Controls.Add(Me.lblEgg)
        Me.gbAnimalinfo.Controls.Add(Me.PictureBox1)
        Me.gbAnimalinfo.Controls.Add(Me.tbPigs)
        Me.gbAnimalinfo.Controls.Add(Me.lblPigs)
        Me.gbAnimalinfo.Controls.Add(Me.tbSheeps)
        Me.gbAnimalinfo.Controls.Add(Me.lblSheeps)
        Me.gbAnimalinfo.Controls.Add(Me.tbChickens)
        Me.gbAnimalinfo.Controls.Add(Me.lblChicken)
        Me.gbAnimalinfo.Controls.Add(Me.tbCows)
        Me.gbAnimalinfo.Controls.Add(Me.lblCows)
        Me.gbAnimalinfo.Controls.Add(Me.Label4)
        Me.gbAnimalinfo.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAnimalinfo.Location = New System.Drawing.Point(12, 247)
        Me.gbAnimalinfo.Name = "gbAnimalinfo"
        Me.gbAnimalinfo.Size = New System.Drawing.Size(1090, 422)
        Me.gbAnimalinfo.TabIndex = 5
        Me.gbAnimalinfo.TabStop = False
        Me.gbAnimalinfo.Text = "animal information"
        '
        'gbvehicle
        '
        Me.gbvehicle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.gbvehicle.Controls.Add(Me.cbCleanvehicle)
        Me.gbvehicle.Controls.Add(Me.PictureBox54)
        Me.gbvehicle.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbvehicle.Location = New System.Drawing.Point(377, 310)
        Me.gbvehicle.Name = "gbvehicle"
        Me.gbvehicle.Size = New System.Drawing.Size(171, 97)
        Me.gbvehicle.TabIndex = 47
        Me.gbvehicle.TabStop = False
        Me.gbvehicle.Text = "vehicle information "
        '
        'cbCleanvehicle
        '
        Me.cbCleanvehicle.AutoSize = True
        Me.cbCleanvehicle.BackColor = System.Drawing.Color.LightGray
        Me.cbCleanvehicle.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCleanvehicle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCleanvehicle.Location = New System.Drawing.Point(6, 68)
        Me.cbCleanvehicle.Name = "cbCleanvehicle"
        Me.cbCleanvehicle.Size = New System.Drawing.Size(118, 19)
        Me.cbCleanvehicle.TabIndex = 0
        Me.cbCleanvehicle.Text = "clean all vehicle"
        Me.cbCleanvehicle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCleanvehicle.UseVisualStyleBackColor = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox54.BackgroundImage = My.Resources.Resources.bucket_24300_960_720
        Me.PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox54.Location = New System.Drawing.Point(51, 17)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox54.TabIndex = 68
        Me.PictureBox54.TabStop = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(909, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(3, 380)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(545, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(3, 270)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Label6"
        '
        'pbinfoanimal
        '
        Me.pbinfoanimal.BackColor = System.Drawing.Color.Transparent
        Me.pbinfoanimal.BackgroundImage = My.Resources.Resources.info_148099_960_720
        Me.pbinfoanimal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbinfoanimal.Location = New System.Drawing.Point(1059, 14)
        Me.pbinfoanimal.Name = "pbinfoanimal"
        Me.pbinfoanimal.Size = New System.Drawing.Size(25, 25)
        Me.pbinfoanimal.TabIndex = 135
        Me.pbinfoanimal.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Location = New System.Drawing.Point(945, 392)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(25, 24)
        Me.PictureBox53.TabIndex = 133
        Me.PictureBox53.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox48.BackgroundImage = My.Resources.Resources.Grass
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.Location = New System.Drawing.Point(193, 248)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox48.TabIndex = 132
        Me.PictureBox48.TabStop = False
        '
        'tbcsgrass2
        '
        Me.tbcsgrass2.Location = New System.Drawing.Point(244, 271)
        Me.tbcsgrass2.Name = "tbcsgrass2"
        Me.tbcsgrass2.Size = New System.Drawing.Size(100, 22)
        Me.tbcsgrass2.TabIndex = 23
        '
        'lblcsgrass2
        '
        Me.lblcsgrass2.AutoSize = True
        Me.lblcsgrass2.BackColor = System.Drawing.Color.LightGray
        Me.lblcsgrass2.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcsgrass2.Location = New System.Drawing.Point(241, 253)
        Me.lblcsgrass2.Name = "lblcsgrass2"
        Me.lblcsgrass2.Size = New System.Drawing.Size(106, 15)
        Me.lblcsgrass2.TabIndex = 131
        Me.lblcsgrass2.Text = "Grass: (cowshed)"
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox49.BackgroundImage = My.Resources.Resources.Heu
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.Location = New System.Drawing.Point(193, 192)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox49.TabIndex = 129
        Me.PictureBox49.TabStop = False
        '
        'tbcshay2
        '
        Me.tbcshay2.Location = New System.Drawing.Point(244, 215)
        Me.tbcshay2.Name = "tbcshay2"
        Me.tbcshay2.Size = New System.Drawing.Size(100, 22)
        Me.tbcshay2.TabIndex = 22
        '
        'lblcshay2
        '
        Me.lblcshay2.AutoSize = True
        Me.lblcshay2.BackColor = System.Drawing.Color.LightGray
        Me.lblcshay2.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcshay2.Location = New System.Drawing.Point(241, 197)
        Me.lblcshay2.Name = "lblcshay2"
        Me.lblcshay2.Size = New System.Drawing.Size(95, 15)
        Me.lblcshay2.TabIndex = 128
        Me.lblcshay2.Text = "Hay: (cowshed)"
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox50.BackgroundImage = My.Resources.Resources.Kraftfutter
        Me.PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox50.Location = New System.Drawing.Point(193, 306)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox50.TabIndex = 126
        Me.PictureBox50.TabStop = False
        '
        'tbcspowerfood2
        '
        Me.tbcspowerfood2.Location = New System.Drawing.Point(244, 329)
        Me.tbcspowerfood2.Name = "tbcspowerfood2"
        Me.tbcspowerfood2.Size = New System.Drawing.Size(100, 22)
        Me.tbcspowerfood2.TabIndex = 24
        '
        'lblcspowerfood2
        '
        Me.lblcspowerfood2.AutoSize = True
        Me.lblcspowerfood2.BackColor = System.Drawing.Color.LightGray
        Me.lblcspowerfood2.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcspowerfood2.Location = New System.Drawing.Point(241, 310)
        Me.lblcspowerfood2.Name = "lblcspowerfood2"
        Me.lblcspowerfood2.Size = New System.Drawing.Size(134, 15)
        Me.lblcspowerfood2.TabIndex = 125
        Me.lblcspowerfood2.Text = "Powerfood: (cowshed)"
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox51.BackgroundImage = My.Resources.Resources.Silage
        Me.PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox51.Location = New System.Drawing.Point(193, 362)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox51.TabIndex = 123
        Me.PictureBox51.TabStop = False
        '
        'tbcssilage2
        '
        Me.tbcssilage2.Location = New System.Drawing.Point(244, 385)
        Me.tbcssilage2.Name = "tbcssilage2"
        Me.tbcssilage2.Size = New System.Drawing.Size(100, 22)
        Me.tbcssilage2.TabIndex = 25
        '
        'lblcssilage2
        '
        Me.lblcssilage2.AutoSize = True
        Me.lblcssilage2.BackColor = System.Drawing.Color.LightGray
        Me.lblcssilage2.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcssilage2.Location = New System.Drawing.Point(241, 366)
        Me.lblcssilage2.Name = "lblcssilage2"
        Me.lblcssilage2.Size = New System.Drawing.Size(108, 15)
        Me.lblcssilage2.TabIndex = 122
        Me.lblcssilage2.Text = "Silage: (cowshed)"
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox47.BackgroundImage = My.Resources.Resources.Grass
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.Location = New System.Drawing.Point(9, 248)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox47.TabIndex = 120
        Me.PictureBox47.TabStop = False
        '
        'tbcsgrass1
        '
        Me.tbcsgrass1.Location = New System.Drawing.Point(60, 271)
        Me.tbcsgrass1.Name = "tbcsgrass1"
        Me.tbcsgrass1.Size = New System.Drawing.Size(100, 22)
        Me.tbcsgrass1.TabIndex = 17
        '
        'lblcsgrass1
        '
        Me.lblcsgrass1.AutoSize = True
        Me.lblcsgrass1.BackColor = System.Drawing.Color.LightGray
        Me.lblcsgrass1.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcsgrass1.Location = New System.Drawing.Point(57, 253)
        Me.lblcsgrass1.Name = "lblcsgrass1"
        Me.lblcsgrass1.Size = New System.Drawing.Size(85, 15)
        Me.lblcsgrass1.TabIndex = 119
        Me.lblcsgrass1.Text = "Grass: (Field)"
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox46.BackgroundImage = My.Resources.Resources.Heu
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.Location = New System.Drawing.Point(9, 192)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox46.TabIndex = 117
        Me.PictureBox46.TabStop = False
        '
        'tbcshay1
        '
        Me.tbcshay1.Location = New System.Drawing.Point(60, 215)
        Me.tbcshay1.Name = "tbcshay1"
        Me.tbcshay1.Size = New System.Drawing.Size(100, 22)
        Me.tbcshay1.TabIndex = 16
        '
        'lblcshay1
        '
        Me.lblcshay1.AutoSize = True
        Me.lblcshay1.BackColor = System.Drawing.Color.LightGray
        Me.lblcshay1.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcshay1.Location = New System.Drawing.Point(57, 197)
        Me.lblcshay1.Name = "lblcshay1"
        Me.lblcshay1.Size = New System.Drawing.Size(74, 15)
        Me.lblcshay1.TabIndex = 116
        Me.lblcshay1.Text = "Hay: (Field)"
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox45.BackgroundImage = CType(resources.GetObject("PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.Location = New System.Drawing.Point(193, 22)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox45.TabIndex = 114
        Me.PictureBox45.TabStop = False
        '
        'tbcsstraw
        '
        Me.tbcsstraw.Location = New System.Drawing.Point(244, 45)
        Me.tbcsstraw.Name = "tbcsstraw"
        Me.tbcsstraw.Size = New System.Drawing.Size(100, 22)
        Me.tbcsstraw.TabIndex = 20
        '
        'lblcsstraw
        '
        Me.lblcsstraw.AutoSize = True
        Me.lblcsstraw.BackColor = System.Drawing.Color.LightGray
        Me.lblcsstraw.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcsstraw.Location = New System.Drawing.Point(241, 27)
        Me.lblcsstraw.Name = "lblcsstraw"
        Me.lblcsstraw.Size = New System.Drawing.Size(44, 15)
        Me.lblcsstraw.TabIndex = 113
        Me.lblcsstraw.Text = "Straw:"
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox44.BackgroundImage = My.Resources.Resources.Kraftfutter
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.Location = New System.Drawing.Point(9, 306)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox44.TabIndex = 111
        Me.PictureBox44.TabStop = False
        '
        'tbcspowerfood1
        '
        Me.tbcspowerfood1.Location = New System.Drawing.Point(60, 329)
        Me.tbcspowerfood1.Name = "tbcspowerfood1"
        Me.tbcspowerfood1.Size = New System.Drawing.Size(100, 22)
        Me.tbcspowerfood1.TabIndex = 18
        '
        'lblcspowerfood1
        '
        Me.lblcspowerfood1.AutoSize = True
        Me.lblcspowerfood1.BackColor = System.Drawing.Color.LightGray
        Me.lblcspowerfood1.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcspowerfood1.Location = New System.Drawing.Point(57, 310)
        Me.lblcspowerfood1.Name = "lblcspowerfood1"
        Me.lblcspowerfood1.Size = New System.Drawing.Size(113, 15)
        Me.lblcspowerfood1.TabIndex = 110
        Me.lblcspowerfood1.Text = "Powerfood: (Field)"
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox43.BackgroundImage = My.Resources.Resources.Silage
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.Location = New System.Drawing.Point(9, 362)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox43.TabIndex = 108
        Me.PictureBox43.TabStop = False
        '
        'tbcssilage1
        '
        Me.tbcssilage1.Location = New System.Drawing.Point(60, 385)
        Me.tbcssilage1.Name = "tbcssilage1"
        Me.tbcssilage1.Size = New System.Drawing.Size(100, 22)
        Me.tbcssilage1.TabIndex = 19
        '
        'lblcssilage1
        '
        Me.lblcssilage1.AutoSize = True
        Me.lblcssilage1.BackColor = System.Drawing.Color.LightGray
        Me.lblcssilage1.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcssilage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcssilage1.Location = New System.Drawing.Point(57, 366)
        Me.lblcssilage1.Name = "lblcssilage1"
        Me.lblcssilage1.Size = New System.Drawing.Size(87, 15)
        Me.lblcssilage1.TabIndex = 107
        Me.lblcssilage1.Text = "Silage: (Field)"
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox42.BackgroundImage = My.Resources.Resources.wasserhahn2
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.Location = New System.Drawing.Point(9, 136)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox42.TabIndex = 105
        Me.PictureBox42.TabStop = False
        '
        'tbcswater
        '
        Me.tbcswater.Location = New System.Drawing.Point(60, 159)
        Me.tbcswater.Name = "tbcswater"
        Me.tbcswater.Size = New System.Drawing.Size(100, 22)
        Me.tbcswater.TabIndex = 15
        '
        'lblcswater
        '
        Me.lblcswater.AutoSize = True
        Me.lblcswater.BackColor = System.Drawing.Color.LightGray
        Me.lblcswater.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcswater.Location = New System.Drawing.Point(57, 140)
        Me.lblcswater.Name = "lblcswater"
        Me.lblcswater.Size = New System.Drawing.Size(44, 15)
        Me.lblcswater.TabIndex = 104
        Me.lblcswater.Text = "Water:"
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox41.BackgroundImage = My.Resources.Resources.Heu
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox41.Location = New System.Drawing.Point(377, 192)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox41.TabIndex = 102
        Me.PictureBox41.TabStop = False
        '
        'tbsshay
        '
        Me.tbsshay.Location = New System.Drawing.Point(428, 215)
        Me.tbsshay.Name = "tbsshay"
        Me.tbsshay.Size = New System.Drawing.Size(100, 22)
        Me.tbsshay.TabIndex = 29
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.milk_312369_960_720
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(193, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox5.TabIndex = 35
        Me.PictureBox5.TabStop = False
        '
        'lblMilk
        '
        Me.lblMilk.AutoSize = True
        Me.lblMilk.BackColor = System.Drawing.Color.LightGray
        Me.lblMilk.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMilk.Location = New System.Drawing.Point(241, 82)
        Me.lblMilk.Name = "lblMilk"
        Me.lblMilk.Size = New System.Drawing.Size(36, 15)
        Me.lblMilk.TabIndex = 17
        Me.lblMilk.Text = "Milk:"
        '
        'lblsshay
        '
        Me.lblsshay.AutoSize = True
        Me.lblsshay.BackColor = System.Drawing.Color.LightGray
        Me.lblsshay.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsshay.Location = New System.Drawing.Point(425, 197)
        Me.lblsshay.Name = "lblsshay"
        Me.lblsshay.Size = New System.Drawing.Size(33, 15)
        Me.lblsshay.TabIndex = 101
        Me.lblsshay.Text = "Hay:"
        '
        'tbMilk
        '
        Me.tbMilk.BackColor = System.Drawing.SystemColors.Window
        Me.tbMilk.Location = New System.Drawing.Point(244, 101)
        Me.tbMilk.Name = "tbMilk"
        Me.tbMilk.Size = New System.Drawing.Size(100, 22)
        Me.tbMilk.TabIndex = 21
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox40.BackgroundImage = My.Resources.Resources.Grass
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox40.Location = New System.Drawing.Point(377, 248)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox40.TabIndex = 99
        Me.PictureBox40.TabStop = False
        '
        'tbssGrass
        '
        Me.tbssGrass.Location = New System.Drawing.Point(428, 271)
        Me.tbssGrass.Name = "tbssGrass"
        Me.tbssGrass.Size = New System.Drawing.Size(100, 22)
        Me.tbssGrass.TabIndex = 30
        '
        'lblssgrass
        '
        Me.lblssgrass.AutoSize = True
        Me.lblssgrass.BackColor = System.Drawing.Color.LightGray
        Me.lblssgrass.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblssgrass.Location = New System.Drawing.Point(425, 253)
        Me.lblssgrass.Name = "lblssgrass"
        Me.lblssgrass.Size = New System.Drawing.Size(44, 15)
        Me.lblssgrass.TabIndex = 98
        Me.lblssgrass.Text = "Grass:"
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox39.BackgroundImage = My.Resources.Resources.wasserhahn2
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox39.Location = New System.Drawing.Point(377, 136)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox39.TabIndex = 96
        Me.PictureBox39.TabStop = False
        '
        'tbsswater
        '
        Me.tbsswater.Location = New System.Drawing.Point(428, 159)
        Me.tbsswater.Name = "tbsswater"
        Me.tbsswater.Size = New System.Drawing.Size(100, 22)
        Me.tbsswater.TabIndex = 28
        '
        'lblsswater
        '
        Me.lblsswater.AutoSize = True
        Me.lblsswater.BackColor = System.Drawing.Color.LightGray
        Me.lblsswater.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsswater.Location = New System.Drawing.Point(425, 140)
        Me.lblsswater.Name = "lblsswater"
        Me.lblsswater.Size = New System.Drawing.Size(44, 15)
        Me.lblsswater.TabIndex = 95
        Me.lblsswater.Text = "Water:"
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox37.BackgroundImage = My.Resources.Resources.sugarbeet
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox37.Location = New System.Drawing.Point(561, 192)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox37.TabIndex = 93
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox38.BackgroundImage = My.Resources.Resources.potato
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox38.Location = New System.Drawing.Point(561, 248)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox38.TabIndex = 92
        Me.PictureBox38.TabStop = False
        '
        'tbpssugarbeet
        '
        Me.tbpssugarbeet.Location = New System.Drawing.Point(612, 215)
        Me.tbpssugarbeet.Name = "tbpssugarbeet"
        Me.tbpssugarbeet.Size = New System.Drawing.Size(100, 22)
        Me.tbpssugarbeet.TabIndex = 34
        '
        'lblpssugarbeet
        '
        Me.lblpssugarbeet.AutoSize = True
        Me.lblpssugarbeet.BackColor = System.Drawing.Color.LightGray
        Me.lblpssugarbeet.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpssugarbeet.Location = New System.Drawing.Point(609, 197)
        Me.lblpssugarbeet.Name = "lblpssugarbeet"
        Me.lblpssugarbeet.Size = New System.Drawing.Size(72, 15)
        Me.lblpssugarbeet.TabIndex = 91
        Me.lblpssugarbeet.Text = "Sugar beet:"
        '
        'tbpspotato
        '
        Me.tbpspotato.Location = New System.Drawing.Point(612, 271)
        Me.tbpspotato.Name = "tbpspotato"
        Me.tbpspotato.Size = New System.Drawing.Size(100, 22)
        Me.tbpspotato.TabIndex = 35
        '
        'lblpspotato
        '
        Me.lblpspotato.AutoSize = True
        Me.lblpspotato.BackColor = System.Drawing.Color.LightGray
        Me.lblpspotato.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpspotato.Location = New System.Drawing.Point(609, 252)
        Me.lblpspotato.Name = "lblpspotato"
        Me.lblpspotato.Size = New System.Drawing.Size(48, 15)
        Me.lblpspotato.TabIndex = 90
        Me.lblpspotato.Text = "Potato:"
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox35.BackgroundImage = CType(resources.GetObject("PictureBox35.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(1044, 27)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(12, 15)
        Me.PictureBox35.TabIndex = 87
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox36.BackgroundImage = My.Resources.Resources.boy_bearbeitet_34275_960_720
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(1044, 83)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox36.TabIndex = 86
        Me.PictureBox36.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox33.BackgroundImage = CType(resources.GetObject("PictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(148, 27)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(12, 15)
        Me.PictureBox33.TabIndex = 85
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox34.BackgroundImage = My.Resources.Resources.boy_bearbeitet_34275_960_720
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Location = New System.Drawing.Point(145, 83)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox34.TabIndex = 84
        Me.PictureBox34.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox31.BackgroundImage = CType(resources.GetObject("PictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(516, 27)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(12, 15)
        Me.PictureBox31.TabIndex = 83
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.boy_bearbeitet_34275_960_720
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(513, 83)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox32.TabIndex = 82
        Me.PictureBox32.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox30.BackgroundImage = CType(resources.GetObject("PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(700, 27)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(12, 15)
        Me.PictureBox30.TabIndex = 81
        Me.PictureBox30.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.boy_bearbeitet_34275_960_720
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(697, 83)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox29.TabIndex = 80
        Me.PictureBox29.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.chicken_40335_960_720
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(926, 78)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox28.TabIndex = 79
        Me.PictureBox28.TabStop = False
        '
        'tbchickenmale
        '
        Me.tbchickenmale.Location = New System.Drawing.Point(977, 101)
        Me.tbchickenmale.MaxLength = 8
        Me.tbchickenmale.Name = "tbchickenmale"
        Me.tbchickenmale.Size = New System.Drawing.Size(100, 22)
        Me.tbchickenmale.TabIndex = 44
        '
        'lblchickenmale
        '
        Me.lblchickenmale.AutoSize = True
        Me.lblchickenmale.BackColor = System.Drawing.Color.LightGray
        Me.lblchickenmale.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchickenmale.Location = New System.Drawing.Point(974, 83)
        Me.lblchickenmale.Name = "lblchickenmale"
        Me.lblchickenmale.Size = New System.Drawing.Size(64, 15)
        Me.lblchickenmale.TabIndex = 78
        Me.lblchickenmale.Text = "Chicken's:"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.stier_161341_960_720
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(9, 78)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox27.TabIndex = 76
        Me.PictureBox27.TabStop = False
        '
        'tbcowsmale
        '
        Me.tbcowsmale.Location = New System.Drawing.Point(60, 101)
        Me.tbcowsmale.MaxLength = 8
        Me.tbcowsmale.Name = "tbcowsmale"
        Me.tbcowsmale.Size = New System.Drawing.Size(100, 22)
        Me.tbcowsmale.TabIndex = 14
        '
        'lblcowsmale
        '
        Me.lblcowsmale.AutoSize = True
        Me.lblcowsmale.BackColor = System.Drawing.Color.LightGray
        Me.lblcowsmale.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcowsmale.Location = New System.Drawing.Point(57, 83)
        Me.lblcowsmale.Name = "lblcowsmale"
        Me.lblcowsmale.Size = New System.Drawing.Size(43, 15)
        Me.lblcowsmale.TabIndex = 75
        Me.lblcowsmale.Text = "Cow's:"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.ram_295332_960_720
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(377, 78)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox26.TabIndex = 73
        Me.PictureBox26.TabStop = False
        '
        'tbsheepsmale
        '
        Me.tbsheepsmale.Location = New System.Drawing.Point(428, 101)
        Me.tbsheepsmale.MaxLength = 8
        Me.tbsheepsmale.Name = "tbsheepsmale"
        Me.tbsheepsmale.Size = New System.Drawing.Size(100, 22)
        Me.tbsheepsmale.TabIndex = 27
        '
        'lblsheepsmale
        '
        Me.lblsheepsmale.AutoSize = True
        Me.lblsheepsmale.BackColor = System.Drawing.Color.LightGray
        Me.lblsheepsmale.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsheepsmale.Location = New System.Drawing.Point(425, 83)
        Me.lblsheepsmale.Name = "lblsheepsmale"
        Me.lblsheepsmale.Size = New System.Drawing.Size(52, 15)
        Me.lblsheepsmale.TabIndex = 72
        Me.lblsheepsmale.Text = "Sheep's:"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.eber_295270_960_720
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(561, 78)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox25.TabIndex = 70
        Me.PictureBox25.TabStop = False
        '
        'tbpigsmale
        '
        Me.tbpigsmale.Location = New System.Drawing.Point(612, 101)
        Me.tbpigsmale.MaxLength = 8
        Me.tbpigsmale.Name = "tbpigsmale"
        Me.tbpigsmale.Size = New System.Drawing.Size(100, 22)
        Me.tbpigsmale.TabIndex = 32
        '
        'lblpigsmale
        '
        Me.lblpigsmale.AutoSize = True
        Me.lblpigsmale.BackColor = System.Drawing.Color.LightGray
        Me.lblpigsmale.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpigsmale.Location = New System.Drawing.Point(609, 83)
        Me.lblpigsmale.Name = "lblpigsmale"
        Me.lblpigsmale.Size = New System.Drawing.Size(42, 15)
        Me.lblpigsmale.TabIndex = 69
        Me.lblpigsmale.Text = "Pig's :"
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(561, 304)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox23.TabIndex = 67
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.wasserhahn2
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(561, 136)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox24.TabIndex = 66
        Me.PictureBox24.TabStop = False
        '
        'tbpsstraw
        '
        Me.tbpsstraw.Location = New System.Drawing.Point(612, 327)
        Me.tbpsstraw.Name = "tbpsstraw"
        Me.tbpsstraw.Size = New System.Drawing.Size(100, 22)
        Me.tbpsstraw.TabIndex = 36
        '
        'lblpsstraw
        '
        Me.lblpsstraw.AutoSize = True
        Me.lblpsstraw.BackColor = System.Drawing.Color.LightGray
        Me.lblpsstraw.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpsstraw.Location = New System.Drawing.Point(609, 309)
        Me.lblpsstraw.Name = "lblpsstraw"
        Me.lblpsstraw.Size = New System.Drawing.Size(44, 15)
        Me.lblpsstraw.TabIndex = 65
        Me.lblpsstraw.Text = "Straw:"
        '
        'tbpswater
        '
        Me.tbpswater.Location = New System.Drawing.Point(612, 159)
        Me.tbpswater.Name = "tbpswater"
        Me.tbpswater.Size = New System.Drawing.Size(100, 22)
        Me.tbpswater.TabIndex = 33
        '
        'lblpswater
        '
        Me.lblpswater.AutoSize = True
        Me.lblpswater.BackColor = System.Drawing.Color.LightGray
        Me.lblpswater.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpswater.Location = New System.Drawing.Point(609, 140)
        Me.lblpswater.Name = "lblpswater"
        Me.lblpswater.Size = New System.Drawing.Size(44, 15)
        Me.lblpswater.TabIndex = 64
        Me.lblpswater.Text = "Water:"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.mais
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(742, 304)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox21.TabIndex = 61
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.sonnenblume
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(742, 248)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox22.TabIndex = 60
        Me.PictureBox22.TabStop = False
        '
        'tbpsmaize
        '
        Me.tbpsmaize.Location = New System.Drawing.Point(793, 327)
        Me.tbpsmaize.Name = "tbpsmaize"
        Me.tbpsmaize.Size = New System.Drawing.Size(100, 22)
        Me.tbpsmaize.TabIndex = 42
        '
        'lblpsmaize
        '
        Me.lblpsmaize.AutoSize = True
        Me.lblpsmaize.BackColor = System.Drawing.Color.LightGray
        Me.lblpsmaize.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpsmaize.Location = New System.Drawing.Point(790, 309)
        Me.lblpsmaize.Name = "lblpsmaize"
        Me.lblpsmaize.Size = New System.Drawing.Size(44, 15)
        Me.lblpsmaize.TabIndex = 59
        Me.lblpsmaize.Text = "Maize:"
        '
        'tbpssunflower
        '
        Me.tbpssunflower.Location = New System.Drawing.Point(793, 271)
        Me.tbpssunflower.Name = "tbpssunflower"
        Me.tbpssunflower.Size = New System.Drawing.Size(100, 22)
        Me.tbpssunflower.TabIndex = 41
        '
        'lblpssunflower
        '
        Me.lblpssunflower.AutoSize = True
        Me.lblpssunflower.BackColor = System.Drawing.Color.LightGray
        Me.lblpssunflower.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpssunflower.Location = New System.Drawing.Point(790, 253)
        Me.lblpssunflower.Name = "lblpssunflower"
        Me.lblpssunflower.Size = New System.Drawing.Size(68, 15)
        Me.lblpssunflower.TabIndex = 58
        Me.lblpssunflower.Text = "Sunflower:"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.raps
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(742, 192)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox19.TabIndex = 43
        Me.PictureBox19.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.gerste
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(742, 78)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox16.TabIndex = 55
        Me.PictureBox16.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.sojabohne
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(742, 136)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox20.TabIndex = 42
        Me.PictureBox20.TabStop = False
        '
        'tbpssoybean
        '
        Me.tbpssoybean.Location = New System.Drawing.Point(793, 159)
        Me.tbpssoybean.Name = "tbpssoybean"
        Me.tbpssoybean.Size = New System.Drawing.Size(100, 22)
        Me.tbpssoybean.TabIndex = 39
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.weizen
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(742, 22)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox18.TabIndex = 54
        Me.PictureBox18.TabStop = False
        '
        'lblpssoybean
        '
        Me.lblpssoybean.AutoSize = True
        Me.lblpssoybean.BackColor = System.Drawing.Color.LightGray
        Me.lblpssoybean.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpssoybean.Location = New System.Drawing.Point(790, 141)
        Me.lblpssoybean.Name = "lblpssoybean"
        Me.lblpssoybean.Size = New System.Drawing.Size(58, 15)
        Me.lblpssoybean.TabIndex = 41
        Me.lblpssoybean.Text = "Soybean:"
        '
        'tbpsbarley
        '
        Me.tbpsbarley.Location = New System.Drawing.Point(793, 101)
        Me.tbpsbarley.Name = "tbpsbarley"
        Me.tbpsbarley.Size = New System.Drawing.Size(100, 22)
        Me.tbpsbarley.TabIndex = 38
        '
        'tbpsrape
        '
        Me.tbpsrape.Location = New System.Drawing.Point(793, 215)
        Me.tbpsrape.Name = "tbpsrape"
        Me.tbpsrape.Size = New System.Drawing.Size(100, 22)
        Me.tbpsrape.TabIndex = 40
        '
        'lblpsbarley
        '
        Me.lblpsbarley.AutoSize = True
        Me.lblpsbarley.BackColor = System.Drawing.Color.LightGray
        Me.lblpsbarley.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpsbarley.Location = New System.Drawing.Point(790, 83)
        Me.lblpsbarley.Name = "lblpsbarley"
        Me.lblpsbarley.Size = New System.Drawing.Size(48, 15)
        Me.lblpsbarley.TabIndex = 53
        Me.lblpsbarley.Text = "Barley:"
        '
        'lblpsrape
        '
        Me.lblpsrape.AutoSize = True
        Me.lblpsrape.BackColor = System.Drawing.Color.LightGray
        Me.lblpsrape.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpsrape.Location = New System.Drawing.Point(790, 197)
        Me.lblpsrape.Name = "lblpsrape"
        Me.lblpsrape.Size = New System.Drawing.Size(39, 15)
        Me.lblpsrape.TabIndex = 40
        Me.lblpsrape.Text = "Rape:"
        '
        'tbpswheat
        '
        Me.tbpswheat.Location = New System.Drawing.Point(793, 45)
        Me.tbpswheat.Name = "tbpswheat"
        Me.tbpswheat.Size = New System.Drawing.Size(100, 22)
        Me.tbpswheat.TabIndex = 37
        '
        'lblpswheat
        '
        Me.lblpswheat.AutoSize = True
        Me.lblpswheat.BackColor = System.Drawing.Color.LightGray
        Me.lblpswheat.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpswheat.Location = New System.Drawing.Point(790, 27)
        Me.lblpswheat.Name = "lblpswheat"
        Me.lblpswheat.Size = New System.Drawing.Size(45, 15)
        Me.lblpswheat.TabIndex = 52
        Me.lblpswheat.Text = "Wheat:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.egg_25369_960_720
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(926, 136)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox6.TabIndex = 36
        Me.PictureBox6.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.pig_47920_960_720
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(561, 22)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox4.TabIndex = 34
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.sheep_47527_960_720
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(377, 22)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.huhn_303631_960_720
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(926, 22)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'tbEggs
        '
        Me.tbEggs.BackColor = System.Drawing.SystemColors.Window
        Me.tbEggs.Location = New System.Drawing.Point(977, 159)
        Me.tbEggs.Name = "tbEggs"
        Me.tbEggs.Size = New System.Drawing.Size(100, 22)
        Me.tbEggs.TabIndex = 45
        '
        'lblEgg
        '
        Me.lblEgg.AutoSize = True
        Me.lblEgg.BackColor = System.Drawing.Color.LightGray
        Me.lblEgg.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEgg.Location = New System.Drawing.Point(974, 140)
        Me.lblEgg.Name = "lblEgg"
        Me.lblEgg.Size = New System.Drawing.Size(40, 15)
        Me.lblEgg.TabIndex = 19
        Me.lblEgg.Text = "Egg's:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.cow_35561_960_720
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(9, 22)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'tbPigs
        '
        Me.tbPigs.Location = New System.Drawing.Point(612, 45)
        Me.tbPigs.MaxLength = 8
        Me.tbPigs.Name = "tbPigs"
        Me.tbPigs.Size = New System.Drawing.Size(100, 22)
        Me.tbPigs.TabIndex = 31
        '
        'lblPigs
        '
        Me.lblPigs.AutoSize = True
        Me.lblPigs.BackColor = System.Drawing.Color.LightGray
        Me.lblPigs.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPigs.Location = New System.Drawing.Point(609, 27)
        Me.lblPigs.Name = "lblPigs"
        Me.lblPigs.Size = New System.Drawing.Size(38, 15)
        Me.lblPigs.TabIndex = 15
        Me.lblPigs.Text = "Pig's:"
        '
        'tbSheeps
        '
        Me.tbSheeps.Location = New System.Drawing.Point(428, 45)
        Me.tbSheeps.MaxLength = 8
        Me.tbSheeps.Name = "tbSheeps"
        Me.tbSheeps.Size = New System.Drawing.Size(100, 22)
        Me.tbSheeps.TabIndex = 26
        '
        'lblSheeps
        '
        Me.lblSheeps.AutoSize = True
        Me.lblSheeps.BackColor = System.Drawing.Color.LightGray
        Me.lblSheeps.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSheeps.Location = New System.Drawing.Point(425, 27)
        Me.lblSheeps.Name = "lblSheeps"
        Me.lblSheeps.Size = New System.Drawing.Size(52, 15)
        Me.lblSheeps.TabIndex = 13
        Me.lblSheeps.Text = "Sheep's:"
        '
        'tbChickens
        '
        Me.tbChickens.Location = New System.Drawing.Point(977, 45)
        Me.tbChickens.MaxLength = 8
        Me.tbChickens.Name = "tbChickens"
        Me.tbChickens.Size = New System.Drawing.Size(100, 22)
        Me.tbChickens.TabIndex = 43
        '
        'lblChicken
        '
        Me.lblChicken.AutoSize = True
        Me.lblChicken.BackColor = System.Drawing.Color.LightGray
        Me.lblChicken.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChicken.Location = New System.Drawing.Point(974, 27)
        Me.lblChicken.Name = "lblChicken"
        Me.lblChicken.Size = New System.Drawing.Size(64, 15)
        Me.lblChicken.TabIndex = 11
        Me.lblChicken.Text = "Chicken's:"
        '
        'tbCows
        '
        Me.tbCows.Location = New System.Drawing.Point(60, 45)
        Me.tbCows.MaxLength = 8
        Me.tbCows.Name = "tbCows"
        Me.tbCows.Size = New System.Drawing.Size(100, 22)
        Me.tbCows.TabIndex = 13
        '
        'lblCows
        '
        Me.lblCows.AutoSize = True
        Me.lblCows.BackColor = System.Drawing.Color.LightGray
        Me.lblCows.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCows.Location = New System.Drawing.Point(57, 27)
        Me.lblCows.Name = "lblCows"
        Me.lblCows.Size = New System.Drawing.Size(43, 15)
        Me.lblCows.TabIndex = 9
        Me.lblCows.Text = "Cow's:"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(360, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(3, 270)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "Label4"
        '
        'gbmanure
        '
        Me.gbmanure.BackColor = System.Drawing.Color.Transparent
        Me.gbmanure.Controls.Add(Me.pbinfomanure)
        Me.gbmanure.Controls.Add(Me.lblbga)
        Me.gbmanure.Controls.Add(Me.PictureBox17)
        Me.gbmanure.Controls.Add(Me.tbbga)
        Me.gbmanure.Controls.Add(Me.lblmpig)
        Me.gbmanure.Controls.Add(Me.PictureBox52)
        Me.gbmanure.Controls.Add(Me.tbmpig)
        Me.gbmanure.Controls.Add(Me.tblmpig)
        Me.gbmanure.Controls.Add(Me.lbllmpig)
        Me.gbmanure.Controls.Add(Me.PictureBox15)
        Me.gbmanure.Controls.Add(Me.lbllmcow)
        Me.gbmanure.Controls.Add(Me.tblmcow)
        Me.gbmanure.Controls.Add(Me.tbmcow)
        Me.gbmanure.Controls.Add(Me.lblmcow)
        Me.gbmanure.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbmanure.Location = New System.Drawing.Point(996, 51)
        Me.gbmanure.Name = "gbmanure"
        Me.gbmanure.Size = New System.Drawing.Size(260, 181)
        Me.gbmanure.TabIndex = 34
        Me.gbmanure.TabStop = False
        Me.gbmanure.Text = "manure / digestate  information"
        '
        'pbinfomanure
        '
        Me.pbinfomanure.BackColor = System.Drawing.Color.Transparent
        Me.pbinfomanure.BackgroundImage = My.Resources.Resources.info_148099_960_720
        Me.pbinfomanure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbinfomanure.Location = New System.Drawing.Point(229, 14)
        Me.pbinfomanure.Name = "pbinfomanure"
        Me.pbinfomanure.Size = New System.Drawing.Size(25, 25)
        Me.pbinfomanure.TabIndex = 134
        Me.pbinfomanure.TabStop = False
        '
        'lblbga
        '
        Me.lblbga.AutoSize = True
        Me.lblbga.BackColor = System.Drawing.Color.LightGray
        Me.lblbga.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbga.Location = New System.Drawing.Point(57, 127)
        Me.lblbga.Name = "lblbga"
        Me.lblbga.Size = New System.Drawing.Size(68, 15)
        Me.lblbga.TabIndex = 51
        Me.lblbga.Text = "Digestate: "
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.fePIG_154137_960_720
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(9, 21)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox17.TabIndex = 49
        Me.PictureBox17.TabStop = False
        '
        'tbbga
        '
        Me.tbbga.BackColor = System.Drawing.SystemColors.Window
        Me.tbbga.Location = New System.Drawing.Point(60, 146)
        Me.tbbga.Name = "tbbga"
        Me.tbbga.Size = New System.Drawing.Size(100, 22)
        Me.tbbga.TabIndex = 12
        '
        'lblmpig
        '
        Me.lblmpig.AutoSize = True
        Me.lblmpig.BackColor = System.Drawing.Color.LightGray
        Me.lblmpig.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmpig.Location = New System.Drawing.Point(163, 26)
        Me.lblmpig.Name = "lblmpig"
        Me.lblmpig.Size = New System.Drawing.Size(54, 15)
        Me.lblmpig.TabIndex = 42
        Me.lblmpig.Text = "Manure:"
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox52.BackgroundImage = My.Resources.Resources.biogas
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox52.Location = New System.Drawing.Point(9, 123)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox52.TabIndex = 52
        Me.PictureBox52.TabStop = False
        '
        'tbmpig
        '
        Me.tbmpig.BackColor = System.Drawing.SystemColors.ControlDark
        Me.tbmpig.Cursor = System.Windows.Forms.Cursors.No
        Me.tbmpig.Location = New System.Drawing.Point(166, 45)
        Me.tbmpig.Name = "tbmpig"
        Me.tbmpig.ReadOnly = True
        Me.tbmpig.Size = New System.Drawing.Size(90, 22)
        Me.tbmpig.TabIndex = 43
        '
        'tblmpig
        '
        Me.tblmpig.BackColor = System.Drawing.SystemColors.Window
        Me.tblmpig.Location = New System.Drawing.Point(60, 44)
        Me.tblmpig.Name = "tblmpig"
        Me.tblmpig.Size = New System.Drawing.Size(100, 22)
        Me.tblmpig.TabIndex = 10
        '
        'lbllmpig
        '
        Me.lbllmpig.AutoSize = True
        Me.lbllmpig.BackColor = System.Drawing.Color.LightGray
        Me.lbllmpig.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllmpig.Location = New System.Drawing.Point(57, 25)
        Me.lbllmpig.Name = "lbllmpig"
        Me.lbllmpig.Size = New System.Drawing.Size(95, 15)
        Me.lbllmpig.TabIndex = 47
        Me.lbllmpig.Text = "Liquid manure:"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.feCOW_154137_960_720
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(9, 72)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox15.TabIndex = 37
        Me.PictureBox15.TabStop = False
        '
        'lbllmcow
        '
        Me.lbllmcow.AutoSize = True
        Me.lbllmcow.BackColor = System.Drawing.Color.LightGray
        Me.lbllmcow.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllmcow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllmcow.Location = New System.Drawing.Point(57, 76)
        Me.lbllmcow.Name = "lbllmcow"
        Me.lbllmcow.Size = New System.Drawing.Size(95, 15)
        Me.lbllmcow.TabIndex = 38
        Me.lbllmcow.Text = "Liquid manure:"
        '
        'tblmcow
        '
        Me.tblmcow.BackColor = System.Drawing.SystemColors.Window
        Me.tblmcow.Location = New System.Drawing.Point(60, 95)
        Me.tblmcow.Name = "tblmcow"
        Me.tblmcow.Size = New System.Drawing.Size(100, 22)
        Me.tblmcow.TabIndex = 11
        '
        'tbmcow
        '
        Me.tbmcow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.tbmcow.Cursor = System.Windows.Forms.Cursors.No
        Me.tbmcow.Location = New System.Drawing.Point(166, 95)
        Me.tbmcow.Name = "tbmcow"
        Me.tbmcow.ReadOnly = True
        Me.tbmcow.Size = New System.Drawing.Size(90, 22)
        Me.tbmcow.TabIndex = 46
        '
        'lblmcow
        '
        Me.lblmcow.AutoSize = True
        Me.lblmcow.BackColor = System.Drawing.Color.LightGray
        Me.lblmcow.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcow.Location = New System.Drawing.Point(163, 76)
        Me.lblmcow.Name = "lblmcow"
        Me.lblmcow.Size = New System.Drawing.Size(54, 15)
        Me.lblmcow.TabIndex = 45
        Me.lblmcow.Text = "Manure:"
        '
        'gbSiloinfo
        '
        Me.gbSiloinfo.BackColor = System.Drawing.Color.Transparent
        Me.gbSiloinfo.Controls.Add(Me.pbinfosilo)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox14)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox13)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox12)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox11)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox10)
        Me.gbSiloinfo.Controls.Add(Me.PictureBox9)
        Me.gbSiloinfo.Controls.Add(Me.tbmaize)
        Me.gbSiloinfo.Controls.Add(Me.lblmaize)
        Me.gbSiloinfo.Controls.Add(Me.tbsoybean)
        Me.gbSiloinfo.Controls.Add(Me.lblsoybean)
        Me.gbSiloinfo.Controls.Add(Me.tbSunflower)
        Me.gbSiloinfo.Controls.Add(Me.lblsunflower)
        Me.gbSiloinfo.Controls.Add(Me.tbRape)
        Me.gbSiloinfo.Controls.Add(Me.lblrape)
        Me.gbSiloinfo.Controls.Add(Me.tbBarley)
        Me.gbSiloinfo.Controls.Add(Me.lblbarley)
        Me.gbSiloinfo.Controls.Add(Me.tbWheat)
        Me.gbSiloinfo.Controls.Add(Me.lblWheat)
        Me.gbSiloinfo.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSiloinfo.Location = New System.Drawing.Point(455, 83)
        Me.gbSiloinfo.Name = "gbSiloinfo"
        Me.gbSiloinfo.Size = New System.Drawing.Size(535, 149)
        Me.gbSiloinfo.TabIndex = 6
        Me.gbSiloinfo.TabStop = False
        Me.gbSiloinfo.Text = "silo information"
        '
        'pbinfosilo
        '
        Me.pbinfosilo.BackColor = System.Drawing.Color.Transparent
        Me.pbinfosilo.BackgroundImage = My.Resources.Resources.info_148099_960_720
        Me.pbinfosilo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbinfosilo.Location = New System.Drawing.Point(504, 14)
        Me.pbinfosilo.Name = "pbinfosilo"
        Me.pbinfosilo.Size = New System.Drawing.Size(25, 25)
        Me.pbinfosilo.TabIndex = 136
        Me.pbinfosilo.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.mais
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(377, 78)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox14.TabIndex = 37
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.sonnenblume
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(377, 22)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox13.TabIndex = 36
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.raps
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(193, 78)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox12.TabIndex = 35
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.sojabohne
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(193, 22)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(30, 8, 3, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox11.TabIndex = 34
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.gerste
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(9, 78)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox10.TabIndex = 33
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.weizen
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(9, 22)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox9.TabIndex = 32
        Me.PictureBox9.TabStop = False
        '
        'tbmaize
        '
        Me.tbmaize.Location = New System.Drawing.Point(428, 101)
        Me.tbmaize.Name = "tbmaize"
        Me.tbmaize.Size = New System.Drawing.Size(100, 22)
        Me.tbmaize.TabIndex = 9
        '
        'lblmaize
        '
        Me.lblmaize.AutoSize = True
        Me.lblmaize.BackColor = System.Drawing.Color.LightGray
        Me.lblmaize.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaize.Location = New System.Drawing.Point(425, 83)
        Me.lblmaize.Name = "lblmaize"
        Me.lblmaize.Size = New System.Drawing.Size(44, 15)
        Me.lblmaize.TabIndex = 25
        Me.lblmaize.Text = "Maize:"
        '
        'tbsoybean
        '
        Me.tbsoybean.Location = New System.Drawing.Point(244, 45)
        Me.tbsoybean.Name = "tbsoybean"
        Me.tbsoybean.Size = New System.Drawing.Size(100, 22)
        Me.tbsoybean.TabIndex = 6
        '
        'lblsoybean
        '
        Me.lblsoybean.AutoSize = True
        Me.lblsoybean.BackColor = System.Drawing.Color.LightGray
        Me.lblsoybean.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsoybean.Location = New System.Drawing.Point(241, 27)
        Me.lblsoybean.Name = "lblsoybean"
        Me.lblsoybean.Size = New System.Drawing.Size(58, 15)
        Me.lblsoybean.TabIndex = 23
        Me.lblsoybean.Text = "Soybean:"
        '
        'tbSunflower
        '
        Me.tbSunflower.Location = New System.Drawing.Point(428, 45)
        Me.tbSunflower.Name = "tbSunflower"
        Me.tbSunflower.Size = New System.Drawing.Size(100, 22)
        Me.tbSunflower.TabIndex = 8
        '
        'lblsunflower
        '
        Me.lblsunflower.AutoSize = True
        Me.lblsunflower.BackColor = System.Drawing.Color.LightGray
        Me.lblsunflower.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsunflower.Location = New System.Drawing.Point(425, 27)
        Me.lblsunflower.Name = "lblsunflower"
        Me.lblsunflower.Size = New System.Drawing.Size(68, 15)
        Me.lblsunflower.TabIndex = 21
        Me.lblsunflower.Text = "Sunflower:"
        '
        'tbRape
        '
        Me.tbRape.Location = New System.Drawing.Point(244, 101)
        Me.tbRape.Name = "tbRape"
        Me.tbRape.Size = New System.Drawing.Size(100, 22)
        Me.tbRape.TabIndex = 7
        '
        'lblrape
        '
        Me.lblrape.AutoSize = True
        Me.lblrape.BackColor = System.Drawing.Color.LightGray
        Me.lblrape.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrape.Location = New System.Drawing.Point(241, 83)
        Me.lblrape.Name = "lblrape"
        Me.lblrape.Size = New System.Drawing.Size(39, 15)
        Me.lblrape.TabIndex = 19
        Me.lblrape.Text = "Rape:"
        '
        'tbBarley
        '
        Me.tbBarley.Location = New System.Drawing.Point(60, 101)
        Me.tbBarley.Name = "tbBarley"
        Me.tbBarley.Size = New System.Drawing.Size(100, 22)
        Me.tbBarley.TabIndex = 5
        '
        'lblbarley
        '
        Me.lblbarley.AutoSize = True
        Me.lblbarley.BackColor = System.Drawing.Color.LightGray
        Me.lblbarley.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbarley.Location = New System.Drawing.Point(57, 83)
        Me.lblbarley.Name = "lblbarley"
        Me.lblbarley.Size = New System.Drawing.Size(48, 15)
        Me.lblbarley.TabIndex = 13
        Me.lblbarley.Text = "Barley:"
        '
        'tbWheat
        '
        Me.tbWheat.Location = New System.Drawing.Point(60, 45)
        Me.tbWheat.Name = "tbWheat"
        Me.tbWheat.Size = New System.Drawing.Size(100, 22)
        Me.tbWheat.TabIndex = 4
        '
        'lblWheat
        '
        Me.lblWheat.AutoSize = True
        Me.lblWheat.BackColor = System.Drawing.Color.LightGray
        Me.lblWheat.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWheat.Location = New System.Drawing.Point(57, 27)
        Me.lblWheat.Name = "lblWheat"
        Me.lblWheat.Size = New System.Drawing.Size(45, 15)
        Me.lblWheat.TabIndex = 11
        Me.lblWheat.Text = "Wheat:"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Britannic Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(957, 639)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(189, 30)
        Me.btnSave.TabIndex = 46
        Me.btnSave.Text = "Save game data"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(1171, 25)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(93, 15)
        Me.lblVersion.TabIndex = 27
        Me.lblVersion.Text = "version: 2.0.0."
        '
        'btnPaypal
        '
        Me.btnPaypal.BackgroundImage = My.Resources.Resources.Paypal_Donate_Button_Image
        Me.btnPaypal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPaypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPaypal.Location = New System.Drawing.Point(1152, 619)
        Me.btnPaypal.Name = "btnPaypal"
        Me.btnPaypal.Size = New System.Drawing.Size(100, 50)
        Me.btnPaypal.TabIndex = 30
        Me.btnPaypal.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.hintergrund_programm
        Me.ClientSize = New System.Drawing.Size(1264, 681)
        Me.Controls.Add(Me.gbmanure)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPaypal)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.gbSiloinfo)
        Me.Controls.Add(Me.gbAnimalinfo)
        Me.Controls.Add(Me.gbMoneyinfo)
        Me.Controls.Add(Me.cbPfad)
        Me.Controls.Add(Me.btnPfad)
        Me.Controls.Add(Me.gbSavegameinfo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Farming Simulator 17 Savegame Editor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.gbSavegameinfo.ResumeLayout(False)
        Me.gbSavegameinfo.PerformLayout()
        Me.gbMoneyinfo.ResumeLayout(False)
        Me.gbMoneyinfo.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAnimalinfo.ResumeLayout(False)
        Me.gbAnimalinfo.PerformLayout()
        Me.gbvehicle.ResumeLayout(False)
        Me.gbvehicle.PerformLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbinfoanimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbmanure.ResumeLayout(False)
        Me.gbmanure.PerformLayout()
        CType(Me.pbinfomanure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSiloinfo.ResumeLayout(False)
        Me.gbSiloinfo.PerformLayout()
        CType(Me.pbinfosilo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
