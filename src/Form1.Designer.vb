Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.tsbtnSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnOpenHive = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnCloseHive = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnBackupDrive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tscmbLanguageSelection = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.tscmbProductSelection = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.XPPreactivationCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeXPKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeOwnershipDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreserverOEMActivationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.UseCurrentLoginCredentialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseAnotherLoginCredentialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tslblLogin = New System.Windows.Forms.ToolStripLabel()
        Me.tstxtLogin = New System.Windows.Forms.ToolStripTextBox()
        Me.tslblPassword = New System.Windows.Forms.ToolStripLabel()
        Me.tstxtPassword = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tscmbRemoteMachine = New System.Windows.Forms.ToolStripComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.cmdPreActivation = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdEMail = New System.Windows.Forms.Button()
        Me.cmdChange = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtOSbit = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtKeyInfo = New System.Windows.Forms.TextBox()
        Me.lblSalesChannel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lvwFolders = New System.Windows.Forms.ListView()
        Me.lvwInfo = New System.Windows.Forms.ListView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lvwSoftware = New System.Windows.Forms.ListView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtSMTPPassword = New System.Windows.Forms.MaskedTextBox()
        Me.chkEnableSSL = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSMTPLogin = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtSmtpHost = New System.Windows.Forms.TextBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.AccessibleDescription = Nothing
        Me.ToolStripContainer1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1, "ToolStripContainer1")
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.BottomToolStripPanel, "ToolStripContainer1.BottomToolStripPanel")
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1.BottomToolStripPanel, resources.GetString("ToolStripContainer1.BottomToolStripPanel.Error"))
        Me.ToolStripContainer1.BottomToolStripPanel.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1.BottomToolStripPanel, CType(resources.GetObject("ToolStripContainer1.BottomToolStripPanel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1.BottomToolStripPanel, CType(resources.GetObject("ToolStripContainer1.BottomToolStripPanel.IconPadding"), Integer))
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.ContentPanel.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.ContentPanel, "ToolStripContainer1.ContentPanel")
        Me.ToolStripContainer1.ContentPanel.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1.ContentPanel, resources.GetString("ToolStripContainer1.ContentPanel.Error"))
        Me.ToolStripContainer1.ContentPanel.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1.ContentPanel, CType(resources.GetObject("ToolStripContainer1.ContentPanel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1.ContentPanel, CType(resources.GetObject("ToolStripContainer1.ContentPanel.IconPadding"), Integer))
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1, resources.GetString("ToolStripContainer1.Error"))
        Me.ToolStripContainer1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1, CType(resources.GetObject("ToolStripContainer1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1, CType(resources.GetObject("ToolStripContainer1.IconPadding"), Integer))
        '
        'ToolStripContainer1.LeftToolStripPanel
        '
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.LeftToolStripPanel, "ToolStripContainer1.LeftToolStripPanel")
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1.LeftToolStripPanel, resources.GetString("ToolStripContainer1.LeftToolStripPanel.Error"))
        Me.ToolStripContainer1.LeftToolStripPanel.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1.LeftToolStripPanel, CType(resources.GetObject("ToolStripContainer1.LeftToolStripPanel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1.LeftToolStripPanel, CType(resources.GetObject("ToolStripContainer1.LeftToolStripPanel.IconPadding"), Integer))
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        '
        'ToolStripContainer1.RightToolStripPanel
        '
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.RightToolStripPanel, "ToolStripContainer1.RightToolStripPanel")
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1.RightToolStripPanel, resources.GetString("ToolStripContainer1.RightToolStripPanel.Error"))
        Me.ToolStripContainer1.RightToolStripPanel.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1.RightToolStripPanel, CType(resources.GetObject("ToolStripContainer1.RightToolStripPanel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1.RightToolStripPanel, CType(resources.GetObject("ToolStripContainer1.RightToolStripPanel.IconPadding"), Integer))
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.TopToolStripPanel, "ToolStripContainer1.TopToolStripPanel")
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip2)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip3)
        Me.ErrorProvider1.SetError(Me.ToolStripContainer1.TopToolStripPanel, resources.GetString("ToolStripContainer1.TopToolStripPanel.Error"))
        Me.ToolStripContainer1.TopToolStripPanel.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.ToolStripContainer1.TopToolStripPanel, CType(resources.GetObject("ToolStripContainer1.TopToolStripPanel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ToolStripContainer1.TopToolStripPanel, CType(resources.GetObject("ToolStripContainer1.TopToolStripPanel.IconPadding"), Integer))
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AccessibleDescription = Nothing
        Me.ToolStrip2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.BackgroundImage = Nothing
        Me.ToolStrip2.Font = Nothing
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnSave, Me.tsbtnPrint, Me.tsbtnOpenHive, Me.tsbtnCloseHive, Me.tsbtnBackupDrive, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.tscmbLanguageSelection})
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'tsbtnSave
        '
        Me.tsbtnSave.AccessibleDescription = Nothing
        Me.tsbtnSave.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbtnSave, "tsbtnSave")
        Me.tsbtnSave.BackgroundImage = Nothing
        Me.tsbtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnSave.Image = My.Resources.Resources.SaveIcon
        Me.tsbtnSave.Name = "tsbtnSave"
        '
        'tsbtnPrint
        '
        Me.tsbtnPrint.AccessibleDescription = Nothing
        Me.tsbtnPrint.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbtnPrint, "tsbtnPrint")
        Me.tsbtnPrint.BackgroundImage = Nothing
        Me.tsbtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnPrint.Image = My.Resources.Resources.PrinterIcon
        Me.tsbtnPrint.Name = "tsbtnPrint"
        '
        'tsbtnOpenHive
        '
        Me.tsbtnOpenHive.AccessibleDescription = Nothing
        Me.tsbtnOpenHive.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbtnOpenHive, "tsbtnOpenHive")
        Me.tsbtnOpenHive.BackgroundImage = Nothing
        Me.tsbtnOpenHive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnOpenHive.Name = "tsbtnOpenHive"
        '
        'tsbtnCloseHive
        '
        Me.tsbtnCloseHive.AccessibleDescription = Nothing
        Me.tsbtnCloseHive.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbtnCloseHive, "tsbtnCloseHive")
        Me.tsbtnCloseHive.BackgroundImage = Nothing
        Me.tsbtnCloseHive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnCloseHive.Image = My.Resources.Resources.HiveUnload
        Me.tsbtnCloseHive.Name = "tsbtnCloseHive"
        '
        'tsbtnBackupDrive
        '
        Me.tsbtnBackupDrive.AccessibleDescription = Nothing
        Me.tsbtnBackupDrive.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbtnBackupDrive, "tsbtnBackupDrive")
        Me.tsbtnBackupDrive.BackgroundImage = Nothing
        Me.tsbtnBackupDrive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnBackupDrive.Image = My.Resources.Resources.BackUpSave
        Me.tsbtnBackupDrive.Name = "tsbtnBackupDrive"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AccessibleDescription = Nothing
        Me.ToolStripLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.BackgroundImage = Nothing
        Me.ToolStripLabel1.Image = My.Resources.Resources.speech
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'tscmbLanguageSelection
        '
        Me.tscmbLanguageSelection.AccessibleDescription = Nothing
        Me.tscmbLanguageSelection.AccessibleName = Nothing
        resources.ApplyResources(Me.tscmbLanguageSelection, "tscmbLanguageSelection")
        Me.tscmbLanguageSelection.Items.AddRange(New Object() {resources.GetString("tscmbLanguageSelection.Items"), resources.GetString("tscmbLanguageSelection.Items1"), resources.GetString("tscmbLanguageSelection.Items2"), resources.GetString("tscmbLanguageSelection.Items3"), resources.GetString("tscmbLanguageSelection.Items4"), resources.GetString("tscmbLanguageSelection.Items5"), resources.GetString("tscmbLanguageSelection.Items6"), resources.GetString("tscmbLanguageSelection.Items7"), resources.GetString("tscmbLanguageSelection.Items8"), resources.GetString("tscmbLanguageSelection.Items9"), resources.GetString("tscmbLanguageSelection.Items10")})
        Me.tscmbLanguageSelection.Name = "tscmbLanguageSelection"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.tscmbProductSelection, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1, Me.HelpToolStripButton})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AccessibleDescription = Nothing
        Me.ToolStripLabel2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.BackgroundImage = Nothing
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'tscmbProductSelection
        '
        Me.tscmbProductSelection.AccessibleDescription = Nothing
        Me.tscmbProductSelection.AccessibleName = Nothing
        resources.ApplyResources(Me.tscmbProductSelection, "tscmbProductSelection")
        Me.tscmbProductSelection.DropDownWidth = 350
        Me.tscmbProductSelection.Items.AddRange(New Object() {resources.GetString("tscmbProductSelection.Items"), resources.GetString("tscmbProductSelection.Items1"), resources.GetString("tscmbProductSelection.Items2"), resources.GetString("tscmbProductSelection.Items3"), resources.GetString("tscmbProductSelection.Items4"), resources.GetString("tscmbProductSelection.Items5"), resources.GetString("tscmbProductSelection.Items6"), resources.GetString("tscmbProductSelection.Items7"), resources.GetString("tscmbProductSelection.Items8"), resources.GetString("tscmbProductSelection.Items9"), resources.GetString("tscmbProductSelection.Items10"), resources.GetString("tscmbProductSelection.Items11"), resources.GetString("tscmbProductSelection.Items12"), resources.GetString("tscmbProductSelection.Items13"), resources.GetString("tscmbProductSelection.Items14"), resources.GetString("tscmbProductSelection.Items15"), resources.GetString("tscmbProductSelection.Items16"), resources.GetString("tscmbProductSelection.Items17"), resources.GetString("tscmbProductSelection.Items18"), resources.GetString("tscmbProductSelection.Items19"), resources.GetString("tscmbProductSelection.Items20"), resources.GetString("tscmbProductSelection.Items21"), resources.GetString("tscmbProductSelection.Items22"), resources.GetString("tscmbProductSelection.Items23"), resources.GetString("tscmbProductSelection.Items24")})
        Me.tscmbProductSelection.Name = "tscmbProductSelection"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.BackgroundImage = Nothing
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XPPreactivationCheckToolStripMenuItem, Me.ChangeXPKeyToolStripMenuItem, Me.ChangeOwnershipDetailsToolStripMenuItem, Me.PreserverOEMActivationToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.WindowsXPIcon2
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'XPPreactivationCheckToolStripMenuItem
        '
        Me.XPPreactivationCheckToolStripMenuItem.AccessibleDescription = Nothing
        Me.XPPreactivationCheckToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.XPPreactivationCheckToolStripMenuItem, "XPPreactivationCheckToolStripMenuItem")
        Me.XPPreactivationCheckToolStripMenuItem.BackgroundImage = Nothing
        Me.XPPreactivationCheckToolStripMenuItem.Name = "XPPreactivationCheckToolStripMenuItem"
        Me.XPPreactivationCheckToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ChangeXPKeyToolStripMenuItem
        '
        Me.ChangeXPKeyToolStripMenuItem.AccessibleDescription = Nothing
        Me.ChangeXPKeyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ChangeXPKeyToolStripMenuItem, "ChangeXPKeyToolStripMenuItem")
        Me.ChangeXPKeyToolStripMenuItem.BackgroundImage = Nothing
        Me.ChangeXPKeyToolStripMenuItem.Name = "ChangeXPKeyToolStripMenuItem"
        Me.ChangeXPKeyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ChangeOwnershipDetailsToolStripMenuItem
        '
        Me.ChangeOwnershipDetailsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ChangeOwnershipDetailsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ChangeOwnershipDetailsToolStripMenuItem, "ChangeOwnershipDetailsToolStripMenuItem")
        Me.ChangeOwnershipDetailsToolStripMenuItem.BackgroundImage = Nothing
        Me.ChangeOwnershipDetailsToolStripMenuItem.Name = "ChangeOwnershipDetailsToolStripMenuItem"
        Me.ChangeOwnershipDetailsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PreserverOEMActivationToolStripMenuItem
        '
        Me.PreserverOEMActivationToolStripMenuItem.AccessibleDescription = Nothing
        Me.PreserverOEMActivationToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PreserverOEMActivationToolStripMenuItem, "PreserverOEMActivationToolStripMenuItem")
        Me.PreserverOEMActivationToolStripMenuItem.BackgroundImage = Nothing
        Me.PreserverOEMActivationToolStripMenuItem.Name = "PreserverOEMActivationToolStripMenuItem"
        Me.PreserverOEMActivationToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.AccessibleDescription = Nothing
        Me.HelpToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripButton, "HelpToolStripButton")
        Me.HelpToolStripButton.BackgroundImage = Nothing
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ToolStripSeparator3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStrip3
        '
        Me.ToolStrip3.AccessibleDescription = Nothing
        Me.ToolStrip3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.BackgroundImage = Nothing
        Me.ToolStrip3.Font = Nothing
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton2, Me.tslblLogin, Me.tstxtLogin, Me.tslblPassword, Me.tstxtPassword, Me.ToolStripSeparator2, Me.tscmbRemoteMachine})
        Me.ToolStrip3.Name = "ToolStrip3"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripDropDownButton2, "ToolStripDropDownButton2")
        Me.ToolStripDropDownButton2.BackgroundImage = Nothing
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UseCurrentLoginCredentialsToolStripMenuItem, Me.UseAnotherLoginCredentialToolStripMenuItem})
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        '
        'UseCurrentLoginCredentialsToolStripMenuItem
        '
        Me.UseCurrentLoginCredentialsToolStripMenuItem.AccessibleDescription = Nothing
        Me.UseCurrentLoginCredentialsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.UseCurrentLoginCredentialsToolStripMenuItem, "UseCurrentLoginCredentialsToolStripMenuItem")
        Me.UseCurrentLoginCredentialsToolStripMenuItem.BackgroundImage = Nothing
        Me.UseCurrentLoginCredentialsToolStripMenuItem.Name = "UseCurrentLoginCredentialsToolStripMenuItem"
        Me.UseCurrentLoginCredentialsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'UseAnotherLoginCredentialToolStripMenuItem
        '
        Me.UseAnotherLoginCredentialToolStripMenuItem.AccessibleDescription = Nothing
        Me.UseAnotherLoginCredentialToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.UseAnotherLoginCredentialToolStripMenuItem, "UseAnotherLoginCredentialToolStripMenuItem")
        Me.UseAnotherLoginCredentialToolStripMenuItem.BackgroundImage = Nothing
        Me.UseAnotherLoginCredentialToolStripMenuItem.Name = "UseAnotherLoginCredentialToolStripMenuItem"
        Me.UseAnotherLoginCredentialToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'tslblLogin
        '
        Me.tslblLogin.AccessibleDescription = Nothing
        Me.tslblLogin.AccessibleName = Nothing
        resources.ApplyResources(Me.tslblLogin, "tslblLogin")
        Me.tslblLogin.BackgroundImage = Nothing
        Me.tslblLogin.Name = "tslblLogin"
        '
        'tstxtLogin
        '
        Me.tstxtLogin.AccessibleDescription = Nothing
        Me.tstxtLogin.AccessibleName = Nothing
        resources.ApplyResources(Me.tstxtLogin, "tstxtLogin")
        ' Mono gives an empty tool strip text box no width; it keeps the width from the resources.
        Me.tstxtLogin.TextBox.MinimumSize = Me.tstxtLogin.Size
        Me.tstxtLogin.Name = "tstxtLogin"
        '
        'tslblPassword
        '
        Me.tslblPassword.AccessibleDescription = Nothing
        Me.tslblPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.tslblPassword, "tslblPassword")
        Me.tslblPassword.BackgroundImage = Nothing
        Me.tslblPassword.Name = "tslblPassword"
        '
        'tstxtPassword
        '
        Me.tstxtPassword.AccessibleDescription = Nothing
        Me.tstxtPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.tstxtPassword, "tstxtPassword")
        Me.tstxtPassword.TextBox.MinimumSize = Me.tstxtPassword.Size
        Me.tstxtPassword.Name = "tstxtPassword"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tscmbRemoteMachine
        '
        Me.tscmbRemoteMachine.AccessibleDescription = Nothing
        Me.tscmbRemoteMachine.AccessibleName = Nothing
        resources.ApplyResources(Me.tscmbRemoteMachine, "tscmbRemoteMachine")
        Me.tscmbRemoteMachine.Name = "tscmbRemoteMachine"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.ErrorProvider1.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.ErrorProvider1.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.ErrorProvider1.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.ErrorProvider1.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.ErrorProvider1.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.ErrorProvider1.SetError(Me.Label6, resources.GetString("Label6.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label6, CType(resources.GetObject("Label6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label6, CType(resources.GetObject("Label6.IconPadding"), Integer))
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.ErrorProvider1.SetError(Me.Label7, resources.GetString("Label7.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label7, CType(resources.GetObject("Label7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label7, CType(resources.GetObject("Label7.IconPadding"), Integer))
        Me.Label7.Name = "Label7"
        '
        'ComboBox1
        '
        Me.ComboBox1.AccessibleDescription = Nothing
        Me.ComboBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.ComboBox1, resources.GetString("ComboBox1.Error"))
        Me.ComboBox1.Font = Nothing
        Me.ComboBox1.FormattingEnabled = True
        Me.ErrorProvider1.SetIconAlignment(Me.ComboBox1, CType(resources.GetObject("ComboBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.ComboBox1, CType(resources.GetObject("ComboBox1.IconPadding"), Integer))
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ErrorProvider1.SetError(Me.Label8, resources.GetString("Label8.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label8, CType(resources.GetObject("Label8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label8, CType(resources.GetObject("Label8.IconPadding"), Integer))
        Me.Label8.Name = "Label8"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = Nothing
        Me.LinkLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ErrorProvider1.SetError(Me.LinkLabel1, resources.GetString("LinkLabel1.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.LinkLabel1, CType(resources.GetObject("LinkLabel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.LinkLabel1, CType(resources.GetObject("LinkLabel1.IconPadding"), Integer))
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AccessibleDescription = Nothing
        Me.LinkLabel2.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.ErrorProvider1.SetError(Me.LinkLabel2, resources.GetString("LinkLabel2.Error"))
        Me.LinkLabel2.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.LinkLabel2, CType(resources.GetObject("LinkLabel2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.LinkLabel2, CType(resources.GetObject("LinkLabel2.IconPadding"), Integer))
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ErrorProvider1.SetError(Me.Label9, resources.GetString("Label9.Error"))
        Me.Label9.Font = Nothing
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider1.SetIconAlignment(Me.Label9, CType(resources.GetObject("Label9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label9, CType(resources.GetObject("Label9.IconPadding"), Integer))
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.ErrorProvider1.SetError(Me.Label10, resources.GetString("Label10.Error"))
        Me.Label10.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label10, CType(resources.GetObject("Label10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label10, CType(resources.GetObject("Label10.IconPadding"), Integer))
        Me.Label10.Name = "Label10"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AccessibleDescription = Nothing
        Me.LinkLabel3.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.ErrorProvider1.SetError(Me.LinkLabel3, resources.GetString("LinkLabel3.Error"))
        Me.LinkLabel3.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.LinkLabel3, CType(resources.GetObject("LinkLabel3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.LinkLabel3, CType(resources.GetObject("LinkLabel3.IconPadding"), Integer))
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'cmdPreActivation
        '
        Me.cmdPreActivation.AccessibleDescription = Nothing
        Me.cmdPreActivation.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdPreActivation, "cmdPreActivation")
        Me.cmdPreActivation.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.cmdPreActivation, resources.GetString("cmdPreActivation.Error"))
        Me.cmdPreActivation.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.cmdPreActivation, CType(resources.GetObject("cmdPreActivation.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cmdPreActivation, CType(resources.GetObject("cmdPreActivation.IconPadding"), Integer))
        Me.cmdPreActivation.Name = "cmdPreActivation"
        Me.cmdPreActivation.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.AccessibleDescription = Nothing
        Me.cmdPrint.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdPrint, "cmdPrint")
        Me.cmdPrint.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.cmdPrint, resources.GetString("cmdPrint.Error"))
        Me.cmdPrint.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.cmdPrint, CType(resources.GetObject("cmdPrint.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cmdPrint, CType(resources.GetObject("cmdPrint.IconPadding"), Integer))
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.AccessibleDescription = Nothing
        Me.cmdSave.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdSave, "cmdSave")
        Me.cmdSave.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.cmdSave, resources.GetString("cmdSave.Error"))
        Me.cmdSave.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.cmdSave, CType(resources.GetObject("cmdSave.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cmdSave, CType(resources.GetObject("cmdSave.IconPadding"), Integer))
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEMail
        '
        Me.cmdEMail.AccessibleDescription = Nothing
        Me.cmdEMail.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdEMail, "cmdEMail")
        Me.cmdEMail.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.cmdEMail, resources.GetString("cmdEMail.Error"))
        Me.cmdEMail.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.cmdEMail, CType(resources.GetObject("cmdEMail.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cmdEMail, CType(resources.GetObject("cmdEMail.IconPadding"), Integer))
        Me.cmdEMail.Name = "cmdEMail"
        Me.cmdEMail.UseVisualStyleBackColor = True
        '
        'cmdChange
        '
        Me.cmdChange.AccessibleDescription = Nothing
        Me.cmdChange.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdChange, "cmdChange")
        Me.cmdChange.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.cmdChange, resources.GetString("cmdChange.Error"))
        Me.cmdChange.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.cmdChange, CType(resources.GetObject("cmdChange.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.cmdChange, CType(resources.GetObject("cmdChange.IconPadding"), Integer))
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AccessibleDescription = Nothing
        Me.LinkLabel4.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.ErrorProvider1.SetError(Me.LinkLabel4, resources.GetString("LinkLabel4.Error"))
        Me.LinkLabel4.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.LinkLabel4, CType(resources.GetObject("LinkLabel4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.LinkLabel4, CType(resources.GetObject("LinkLabel4.IconPadding"), Integer))
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'lblWarning
        '
        Me.lblWarning.AccessibleDescription = Nothing
        Me.lblWarning.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWarning, "lblWarning")
        Me.ErrorProvider1.SetError(Me.lblWarning, resources.GetString("lblWarning.Error"))
        Me.lblWarning.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.lblWarning, CType(resources.GetObject("lblWarning.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblWarning, CType(resources.GetObject("lblWarning.IconPadding"), Integer))
        Me.lblWarning.Name = "lblWarning"
        '
        'lblInfo
        '
        Me.lblInfo.AccessibleDescription = Nothing
        Me.lblInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.ErrorProvider1.SetError(Me.lblInfo, resources.GetString("lblInfo.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lblInfo, CType(resources.GetObject("lblInfo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblInfo, CType(resources.GetObject("lblInfo.IconPadding"), Integer))
        Me.lblInfo.Name = "lblInfo"
        '
        'txtOSbit
        '
        Me.txtOSbit.AccessibleDescription = Nothing
        Me.txtOSbit.AccessibleName = Nothing
        resources.ApplyResources(Me.txtOSbit, "txtOSbit")
        Me.ErrorProvider1.SetError(Me.txtOSbit, resources.GetString("txtOSbit.Error"))
        Me.txtOSbit.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ErrorProvider1.SetIconAlignment(Me.txtOSbit, CType(resources.GetObject("txtOSbit.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtOSbit, CType(resources.GetObject("txtOSbit.IconPadding"), Integer))
        Me.txtOSbit.Name = "txtOSbit"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.ErrorProvider1.SetError(Me.TabControl1, resources.GetString("TabControl1.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.TabControl1, CType(resources.GetObject("TabControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.TabControl1, CType(resources.GetObject("TabControl1.IconPadding"), Integer))
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.txtKeyInfo)
        Me.TabPage1.Controls.Add(Me.lblSalesChannel)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.lblInfo)
        Me.TabPage1.Controls.Add(Me.txtOSbit)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtKeyInfo
        '
        Me.txtKeyInfo.AccessibleDescription = Nothing
        Me.txtKeyInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtKeyInfo, "txtKeyInfo")
        Me.txtKeyInfo.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtKeyInfo, resources.GetString("txtKeyInfo.Error"))
        Me.txtKeyInfo.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtKeyInfo, CType(resources.GetObject("txtKeyInfo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtKeyInfo, CType(resources.GetObject("txtKeyInfo.IconPadding"), Integer))
        Me.txtKeyInfo.Name = "txtKeyInfo"
        '
        'lblSalesChannel
        '
        Me.lblSalesChannel.AccessibleDescription = Nothing
        Me.lblSalesChannel.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSalesChannel, "lblSalesChannel")
        Me.ErrorProvider1.SetError(Me.lblSalesChannel, resources.GetString("lblSalesChannel.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lblSalesChannel, CType(resources.GetObject("lblSalesChannel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lblSalesChannel, CType(resources.GetObject("lblSalesChannel.IconPadding"), Integer))
        Me.lblSalesChannel.Name = "lblSalesChannel"
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.ErrorProvider1.SetError(Me.Label20, resources.GetString("Label20.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label20, CType(resources.GetObject("Label20.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label20, CType(resources.GetObject("Label20.IconPadding"), Integer))
        Me.Label20.Name = "Label20"
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.lvwFolders)
        Me.TabPage2.Controls.Add(Me.lvwInfo)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lvwFolders
        '
        Me.lvwFolders.AccessibleDescription = Nothing
        Me.lvwFolders.AccessibleName = Nothing
        resources.ApplyResources(Me.lvwFolders, "lvwFolders")
        Me.lvwFolders.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.lvwFolders, resources.GetString("lvwFolders.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lvwFolders, CType(resources.GetObject("lvwFolders.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lvwFolders, CType(resources.GetObject("lvwFolders.IconPadding"), Integer))
        Me.lvwFolders.Name = "lvwFolders"
        Me.lvwFolders.UseCompatibleStateImageBehavior = False
        Me.lvwFolders.View = System.Windows.Forms.View.Details
        '
        'lvwInfo
        '
        Me.lvwInfo.AccessibleDescription = Nothing
        Me.lvwInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lvwInfo, "lvwInfo")
        Me.lvwInfo.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.lvwInfo, resources.GetString("lvwInfo.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lvwInfo, CType(resources.GetObject("lvwInfo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lvwInfo, CType(resources.GetObject("lvwInfo.IconPadding"), Integer))
        Me.lvwInfo.Name = "lvwInfo"
        Me.lvwInfo.UseCompatibleStateImageBehavior = False
        Me.lvwInfo.View = System.Windows.Forms.View.Details
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.ErrorProvider1.SetError(Me.Label12, resources.GetString("Label12.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label12, CType(resources.GetObject("Label12.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label12, CType(resources.GetObject("Label12.IconPadding"), Integer))
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.ErrorProvider1.SetError(Me.Label11, resources.GetString("Label11.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.Label11, CType(resources.GetObject("Label11.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label11, CType(resources.GetObject("Label11.IconPadding"), Integer))
        Me.Label11.Name = "Label11"
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.lvwSoftware)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lvwSoftware
        '
        Me.lvwSoftware.AccessibleDescription = Nothing
        Me.lvwSoftware.AccessibleName = Nothing
        resources.ApplyResources(Me.lvwSoftware, "lvwSoftware")
        Me.lvwSoftware.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.lvwSoftware, resources.GetString("lvwSoftware.Error"))
        Me.ErrorProvider1.SetIconAlignment(Me.lvwSoftware, CType(resources.GetObject("lvwSoftware.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.lvwSoftware, CType(resources.GetObject("lvwSoftware.IconPadding"), Integer))
        Me.lvwSoftware.Name = "lvwSoftware"
        Me.lvwSoftware.UseCompatibleStateImageBehavior = False
        Me.lvwSoftware.View = System.Windows.Forms.View.Details
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.Controls.Add(Me.txtSMTPPassword)
        Me.TabPage4.Controls.Add(Me.chkEnableSSL)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.txtSMTPLogin)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.txtPort)
        Me.TabPage4.Controls.Add(Me.txtSmtpHost)
        Me.TabPage4.Controls.Add(Me.txtTo)
        Me.TabPage4.Controls.Add(Me.txtFrom)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtSMTPPassword
        '
        Me.txtSMTPPassword.AccessibleDescription = Nothing
        Me.txtSMTPPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSMTPPassword, "txtSMTPPassword")
        Me.txtSMTPPassword.BackgroundImage = Nothing
        Me.txtSMTPPassword.Culture = New System.Globalization.CultureInfo("en-US")
        Me.ErrorProvider1.SetError(Me.txtSMTPPassword, resources.GetString("txtSMTPPassword.Error"))
        Me.txtSMTPPassword.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtSMTPPassword, CType(resources.GetObject("txtSMTPPassword.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtSMTPPassword, CType(resources.GetObject("txtSMTPPassword.IconPadding"), Integer))
        Me.txtSMTPPassword.Name = "txtSMTPPassword"
        Me.txtSMTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'chkEnableSSL
        '
        Me.chkEnableSSL.AccessibleDescription = Nothing
        Me.chkEnableSSL.AccessibleName = Nothing
        resources.ApplyResources(Me.chkEnableSSL, "chkEnableSSL")
        Me.chkEnableSSL.BackgroundImage = Nothing
        Me.chkEnableSSL.Checked = True
        Me.chkEnableSSL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ErrorProvider1.SetError(Me.chkEnableSSL, resources.GetString("chkEnableSSL.Error"))
        Me.chkEnableSSL.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.chkEnableSSL, CType(resources.GetObject("chkEnableSSL.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.chkEnableSSL, CType(resources.GetObject("chkEnableSSL.IconPadding"), Integer))
        Me.chkEnableSSL.Name = "chkEnableSSL"
        Me.chkEnableSSL.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.ErrorProvider1.SetError(Me.Label18, resources.GetString("Label18.Error"))
        Me.Label18.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label18, CType(resources.GetObject("Label18.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label18, CType(resources.GetObject("Label18.IconPadding"), Integer))
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.ErrorProvider1.SetError(Me.Label17, resources.GetString("Label17.Error"))
        Me.Label17.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label17, CType(resources.GetObject("Label17.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label17, CType(resources.GetObject("Label17.IconPadding"), Integer))
        Me.Label17.Name = "Label17"
        '
        'txtSMTPLogin
        '
        Me.txtSMTPLogin.AccessibleDescription = Nothing
        Me.txtSMTPLogin.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSMTPLogin, "txtSMTPLogin")
        Me.txtSMTPLogin.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtSMTPLogin, resources.GetString("txtSMTPLogin.Error"))
        Me.txtSMTPLogin.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtSMTPLogin, CType(resources.GetObject("txtSMTPLogin.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtSMTPLogin, CType(resources.GetObject("txtSMTPLogin.IconPadding"), Integer))
        Me.txtSMTPLogin.Name = "txtSMTPLogin"
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.Button1, resources.GetString("Button1.Error"))
        Me.Button1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Button1, CType(resources.GetObject("Button1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Button1, CType(resources.GetObject("Button1.IconPadding"), Integer))
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.ErrorProvider1.SetError(Me.Label16, resources.GetString("Label16.Error"))
        Me.Label16.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label16, CType(resources.GetObject("Label16.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label16, CType(resources.GetObject("Label16.IconPadding"), Integer))
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.ErrorProvider1.SetError(Me.Label15, resources.GetString("Label15.Error"))
        Me.Label15.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label15, CType(resources.GetObject("Label15.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label15, CType(resources.GetObject("Label15.IconPadding"), Integer))
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.ErrorProvider1.SetError(Me.Label14, resources.GetString("Label14.Error"))
        Me.Label14.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label14, CType(resources.GetObject("Label14.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label14, CType(resources.GetObject("Label14.IconPadding"), Integer))
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.ErrorProvider1.SetError(Me.Label13, resources.GetString("Label13.Error"))
        Me.Label13.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.Label13, CType(resources.GetObject("Label13.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.Label13, CType(resources.GetObject("Label13.IconPadding"), Integer))
        Me.Label13.Name = "Label13"
        '
        'txtPort
        '
        Me.txtPort.AccessibleDescription = Nothing
        Me.txtPort.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPort, "txtPort")
        Me.txtPort.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtPort, resources.GetString("txtPort.Error"))
        Me.txtPort.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtPort, CType(resources.GetObject("txtPort.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtPort, CType(resources.GetObject("txtPort.IconPadding"), Integer))
        Me.txtPort.Name = "txtPort"
        '
        'txtSmtpHost
        '
        Me.txtSmtpHost.AccessibleDescription = Nothing
        Me.txtSmtpHost.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSmtpHost, "txtSmtpHost")
        Me.txtSmtpHost.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtSmtpHost, resources.GetString("txtSmtpHost.Error"))
        Me.txtSmtpHost.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtSmtpHost, CType(resources.GetObject("txtSmtpHost.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtSmtpHost, CType(resources.GetObject("txtSmtpHost.IconPadding"), Integer))
        Me.txtSmtpHost.Name = "txtSmtpHost"
        '
        'txtTo
        '
        Me.txtTo.AccessibleDescription = Nothing
        Me.txtTo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtTo, "txtTo")
        Me.txtTo.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtTo, resources.GetString("txtTo.Error"))
        Me.txtTo.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtTo, CType(resources.GetObject("txtTo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtTo, CType(resources.GetObject("txtTo.IconPadding"), Integer))
        Me.txtTo.Name = "txtTo"
        '
        'txtFrom
        '
        Me.txtFrom.AccessibleDescription = Nothing
        Me.txtFrom.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFrom, "txtFrom")
        Me.txtFrom.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.txtFrom, resources.GetString("txtFrom.Error"))
        Me.txtFrom.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.txtFrom, CType(resources.GetObject("txtFrom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.txtFrom, CType(resources.GetObject("txtFrom.IconPadding"), Integer))
        Me.txtFrom.Name = "txtFrom"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider1.ContainerControl = Me
        resources.ApplyResources(Me.ErrorProvider1, "ErrorProvider1")
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = Nothing
        Me.PictureBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox1, resources.GetString("PictureBox1.Error"))
        Me.PictureBox1.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox1, CType(resources.GetObject("PictureBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox1, CType(resources.GetObject("PictureBox1.IconPadding"), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.productkeylogo2
        Me.PictureBox1.ImageLocation = Nothing
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = Nothing
        Me.PictureBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox2.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox2, resources.GetString("PictureBox2.Error"))
        Me.PictureBox2.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox2, CType(resources.GetObject("PictureBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox2, CType(resources.GetObject("PictureBox2.IconPadding"), Integer))
        Me.PictureBox2.ImageLocation = Nothing
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleDescription = Nothing
        Me.PictureBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.BackgroundImage = Nothing
        Me.ErrorProvider1.SetError(Me.PictureBox3, resources.GetString("PictureBox3.Error"))
        Me.PictureBox3.Font = Nothing
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBox3, CType(resources.GetObject("PictureBox3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider1.SetIconPadding(Me.PictureBox3, CType(resources.GetObject("PictureBox3.IconPadding"), Integer))
        Me.PictureBox3.ImageLocation = Nothing
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'Form1
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.cmdChange)
        Me.Controls.Add(Me.cmdEMail)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPreActivation)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
