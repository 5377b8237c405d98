Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MenuMain = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxOpenEventLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLogFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxOpenFromSD = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentralUnitFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackMagicFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxItaliano = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxInglese = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxSpagnolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxPortoghese = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxTedesco = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseAdvancedToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CPUUsersManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetVersionFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequenzaSendToCPUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequenzaReceiveFromCPUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertConfigToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.LoadEventLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxChangeSerialPwd = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxFirmwareUpgrade = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintableReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChannelConfigurationREportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelaysConfigurationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullSystemReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventsLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportChannelConfigurationMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportRelaysConfigurationMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportFullSystemMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportEventsLogMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.LabelUser = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDuplicate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCompare = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SerialToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UserManagerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CPUPasswordToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CPUPasswordToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LogoutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AccessLogToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonSequenzaSendToCPU = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSequenzaReceiveFromCPU = New System.Windows.Forms.ToolStripButton()
        Me.TestToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblMultisystem = New System.Windows.Forms.Label()
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.TabPageSystemInformation = New System.Windows.Forms.TabPage()
        Me.TabPageGeneralSettings = New System.Windows.Forms.TabPage()
        Me.TabPageAreas = New System.Windows.Forms.TabPage()
        Me.TabPageModuli = New System.Windows.Forms.TabPage()
        Me.TabPageCanaliIn = New System.Windows.Forms.TabPage()
        Me.TabPageCanaliOut = New System.Windows.Forms.TabPage()
        Me.bsConfig = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelLogin = New System.Windows.Forms.Panel()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.TextBoxUserName = New System.Windows.Forms.TextBox()
        Me.LabelUserName = New System.Windows.Forms.Label()
        Me.uxVersion = New System.Windows.Forms.Label()
        Me.PictureBoxLogin = New System.Windows.Forms.PictureBox()
        Me.ButtonLogin = New System.Windows.Forms.Button()
        Me.PanelStart = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxAccesLog = New System.Windows.Forms.PictureBox()
        Me.LinkLabelAccessLog = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxLogout = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAUM = New System.Windows.Forms.PictureBox()
        Me.LinkLabelLogout = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelAUM = New System.Windows.Forms.LinkLabel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxExit = New System.Windows.Forms.PictureBox()
        Me.LinkLabelExit = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxHelp = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfo = New System.Windows.Forms.PictureBox()
        Me.LinkLabelHelp = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelInfo = New System.Windows.Forms.LinkLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelUploadConfigFromCPU = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelTest = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelImportProfile = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSerialPort = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxOpen6 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelOpen6 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxOpen5 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelOpen5 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxOpen4 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelOpen4 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxOpen = New System.Windows.Forms.PictureBox()
        Me.LinkLabelOpenFile = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxOpen3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOpen2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOpen1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelOpen3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelOpen2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelOpen1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.uxPnlGalileo = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelNewGalileo = New System.Windows.Forms.LinkLabel()
        Me.uxPnlMultiscan = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelNewMultiscan = New System.Windows.Forms.LinkLabel()
        Me.uxTmrSerialPass = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblUserPlease = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblDefMod = New System.Windows.Forms.Label()
        Me.lblNoProceed = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblCUSel = New System.Windows.Forms.Label()
        Me.lblCUNotRec = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnConfigDetect = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbSILCU = New System.Windows.Forms.ComboBox()
        Me.chkRackCU = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pbCancel = New System.Windows.Forms.PictureBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.pbOk = New System.Windows.Forms.PictureBox()
        Me.cmbCU = New System.Windows.Forms.ComboBox()
        Me.btnAutoDetection = New System.Windows.Forms.Button()
        Me.chkParkCU = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.PanelCUDetection = New System.Windows.Forms.Panel()
        Me.PageSystemInfo1 = New PageSystemInfo()
        Me.PageGeneralSettings1 = New PageGeneralSettings()
        Me.PageZone1 = New PageZone()
        Me.PageModuli1 = New PageModuli()
        Me.PageCanali1 = New PageCanali()
        Me.PageRelay1 = New PageRelay()
        Me.MenuMain.SuspendLayout
        Me.ToolStrip1.SuspendLayout
        Me.Panel13.SuspendLayout
        Me.TabControlMain.SuspendLayout
        Me.TabPageSystemInformation.SuspendLayout
        Me.TabPageGeneralSettings.SuspendLayout
        Me.TabPageAreas.SuspendLayout
        Me.TabPageModuli.SuspendLayout
        Me.TabPageCanaliIn.SuspendLayout
        Me.TabPageCanaliOut.SuspendLayout
        CType(Me.bsConfig,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelLogin.SuspendLayout
        CType(Me.PictureBoxLogin,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelStart.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.GroupBox7.SuspendLayout
        CType(Me.PictureBoxAccesLog,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxLogout,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxAUM,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox6.SuspendLayout
        CType(Me.PictureBoxExit,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxHelp,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxInfo,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox4.SuspendLayout
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox5.SuspendLayout
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox13,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox3.SuspendLayout
        CType(Me.PictureBoxOpen6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBoxOpen1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox2.SuspendLayout
        Me.FlowLayoutPanel1.SuspendLayout
        Me.uxPnlGalileo.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.uxPnlMultiscan.SuspendLayout
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.GroupBox8.SuspendLayout
        CType(Me.pbCancel,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pbOk,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelCUDetection.SuspendLayout
        Me.SuspendLayout
        '
        'MenuMain
        '
        Me.MenuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.LoginToolStripMenuItem, Me.CommunicationToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.InfoToolStripMenuItem, Me.ToolStripMenuItem3})
        resources.ApplyResources(Me.MenuMain, "MenuMain")
        Me.MenuMain.Name = "MenuMain"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.uxOpenEventLog, Me.SaveToolStripMenuItem, Me.DuplicateToolStripMenuItem, Me.CompareToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ExitToolStripMenuItem})
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        '
        'NewToolStripMenuItem
        '
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        '
        'OpenToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        '
        'uxOpenEventLog
        '
        Me.uxOpenEventLog.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenLogFileToolStripMenuItem, Me.uxOpenFromSD})
        Me.uxOpenEventLog.Name = "uxOpenEventLog"
        resources.ApplyResources(Me.uxOpenEventLog, "uxOpenEventLog")
        '
        'OpenLogFileToolStripMenuItem
        '
        Me.OpenLogFileToolStripMenuItem.Name = "OpenLogFileToolStripMenuItem"
        resources.ApplyResources(Me.OpenLogFileToolStripMenuItem, "OpenLogFileToolStripMenuItem")
        '
        'uxOpenFromSD
        '
        Me.uxOpenFromSD.Name = "uxOpenFromSD"
        resources.ApplyResources(Me.uxOpenFromSD, "uxOpenFromSD")
        '
        'SaveToolStripMenuItem
        '
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        '
        'DuplicateToolStripMenuItem
        '
        resources.ApplyResources(Me.DuplicateToolStripMenuItem, "DuplicateToolStripMenuItem")
        Me.DuplicateToolStripMenuItem.Name = "DuplicateToolStripMenuItem"
        '
        'CompareToolStripMenuItem
        '
        resources.ApplyResources(Me.CompareToolStripMenuItem, "CompareToolStripMenuItem")
        Me.CompareToolStripMenuItem.Name = "CompareToolStripMenuItem"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CentralUnitFileToolStripMenuItem, Me.BlackMagicFileToolStripMenuItem})
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'CentralUnitFileToolStripMenuItem
        '
        Me.CentralUnitFileToolStripMenuItem.Name = "CentralUnitFileToolStripMenuItem"
        resources.ApplyResources(Me.CentralUnitFileToolStripMenuItem, "CentralUnitFileToolStripMenuItem")
        '
        'BlackMagicFileToolStripMenuItem
        '
        Me.BlackMagicFileToolStripMenuItem.Name = "BlackMagicFileToolStripMenuItem"
        resources.ApplyResources(Me.BlackMagicFileToolStripMenuItem, "BlackMagicFileToolStripMenuItem")
        '
        'CloseToolStripMenuItem
        '
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortSelectionToolStripMenuItem, Me.ImportProfileToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.UseAdvancedToolBarToolStripMenuItem})
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        '
        'PortSelectionToolStripMenuItem
        '
        resources.ApplyResources(Me.PortSelectionToolStripMenuItem, "PortSelectionToolStripMenuItem")
        Me.PortSelectionToolStripMenuItem.Name = "PortSelectionToolStripMenuItem"
        '
        'ImportProfileToolStripMenuItem
        '
        resources.ApplyResources(Me.ImportProfileToolStripMenuItem, "ImportProfileToolStripMenuItem")
        Me.ImportProfileToolStripMenuItem.Name = "ImportProfileToolStripMenuItem"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewLanguageToolStripMenuItem, Me.uxItaliano, Me.uxInglese, Me.uxSpagnolo, Me.uxPortoghese, Me.uxTedesco})
        resources.ApplyResources(Me.LanguageToolStripMenuItem, "LanguageToolStripMenuItem")
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        '
        'AddNewLanguageToolStripMenuItem
        '
        Me.AddNewLanguageToolStripMenuItem.Name = "AddNewLanguageToolStripMenuItem"
        resources.ApplyResources(Me.AddNewLanguageToolStripMenuItem, "AddNewLanguageToolStripMenuItem")
        '
        'uxItaliano
        '
        Me.uxItaliano.Name = "uxItaliano"
        resources.ApplyResources(Me.uxItaliano, "uxItaliano")
        Me.uxItaliano.Tag = "it"
        '
        'uxInglese
        '
        Me.uxInglese.Name = "uxInglese"
        resources.ApplyResources(Me.uxInglese, "uxInglese")
        Me.uxInglese.Tag = "en"
        '
        'uxSpagnolo
        '
        Me.uxSpagnolo.Name = "uxSpagnolo"
        resources.ApplyResources(Me.uxSpagnolo, "uxSpagnolo")
        Me.uxSpagnolo.Tag = "es"
        '
        'uxPortoghese
        '
        Me.uxPortoghese.Name = "uxPortoghese"
        resources.ApplyResources(Me.uxPortoghese, "uxPortoghese")
        Me.uxPortoghese.Tag = "pt"
        '
        'uxTedesco
        '
        Me.uxTedesco.Name = "uxTedesco"
        resources.ApplyResources(Me.uxTedesco, "uxTedesco")
        Me.uxTedesco.Tag = "de"
        '
        'UseAdvancedToolBarToolStripMenuItem
        '
        Me.UseAdvancedToolBarToolStripMenuItem.Name = "UseAdvancedToolBarToolStripMenuItem"
        resources.ApplyResources(Me.UseAdvancedToolBarToolStripMenuItem, "UseAdvancedToolBarToolStripMenuItem")
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserManagerToolStripMenuItem, Me.CPUUsersManagementToolStripMenuItem, Me.LogoutToolStripMenuItem, Me.UserLogToolStripMenuItem})
        resources.ApplyResources(Me.LoginToolStripMenuItem, "LoginToolStripMenuItem")
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        '
        'UserManagerToolStripMenuItem
        '
        resources.ApplyResources(Me.UserManagerToolStripMenuItem, "UserManagerToolStripMenuItem")
        Me.UserManagerToolStripMenuItem.Name = "UserManagerToolStripMenuItem"
        '
        'CPUUsersManagementToolStripMenuItem
        '
        resources.ApplyResources(Me.CPUUsersManagementToolStripMenuItem, "CPUUsersManagementToolStripMenuItem")
        Me.CPUUsersManagementToolStripMenuItem.Name = "CPUUsersManagementToolStripMenuItem"
        '
        'LogoutToolStripMenuItem
        '
        resources.ApplyResources(Me.LogoutToolStripMenuItem, "LogoutToolStripMenuItem")
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        '
        'UserLogToolStripMenuItem
        '
        resources.ApplyResources(Me.UserLogToolStripMenuItem, "UserLogToolStripMenuItem")
        Me.UserLogToolStripMenuItem.Name = "UserLogToolStripMenuItem"
        '
        'CommunicationToolStripMenuItem
        '
        Me.CommunicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalibrationToolStripMenuItem, Me.TestToolStripMenuItem, Me.GetModeToolStripMenuItem, Me.GetVersionFirmwareToolStripMenuItem, Me.TestsToolStripMenuItem, Me.SequenzaSendToCPUToolStripMenuItem, Me.SequenzaReceiveFromCPUToolStripMenuItem, Me.ConvertConfigToolStripMenuItem, Me.LoadEventLogToolStripMenuItem, Me.uxChangeSerialPwd, Me.uxFirmwareUpgrade})
        resources.ApplyResources(Me.CommunicationToolStripMenuItem, "CommunicationToolStripMenuItem")
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        '
        'CalibrationToolStripMenuItem
        '
        resources.ApplyResources(Me.CalibrationToolStripMenuItem, "CalibrationToolStripMenuItem")
        Me.CalibrationToolStripMenuItem.Name = "CalibrationToolStripMenuItem"
        '
        'TestToolStripMenuItem
        '
        resources.ApplyResources(Me.TestToolStripMenuItem, "TestToolStripMenuItem")
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        '
        'GetModeToolStripMenuItem
        '
        resources.ApplyResources(Me.GetModeToolStripMenuItem, "GetModeToolStripMenuItem")
        Me.GetModeToolStripMenuItem.Name = "GetModeToolStripMenuItem"
        '
        'GetVersionFirmwareToolStripMenuItem
        '
        resources.ApplyResources(Me.GetVersionFirmwareToolStripMenuItem, "GetVersionFirmwareToolStripMenuItem")
        Me.GetVersionFirmwareToolStripMenuItem.Name = "GetVersionFirmwareToolStripMenuItem"
        '
        'TestsToolStripMenuItem
        '
        Me.TestsToolStripMenuItem.Name = "TestsToolStripMenuItem"
        resources.ApplyResources(Me.TestsToolStripMenuItem, "TestsToolStripMenuItem")
        '
        'SequenzaSendToCPUToolStripMenuItem
        '
        resources.ApplyResources(Me.SequenzaSendToCPUToolStripMenuItem, "SequenzaSendToCPUToolStripMenuItem")
        Me.SequenzaSendToCPUToolStripMenuItem.Name = "SequenzaSendToCPUToolStripMenuItem"
        '
        'SequenzaReceiveFromCPUToolStripMenuItem
        '
        resources.ApplyResources(Me.SequenzaReceiveFromCPUToolStripMenuItem, "SequenzaReceiveFromCPUToolStripMenuItem")
        Me.SequenzaReceiveFromCPUToolStripMenuItem.Name = "SequenzaReceiveFromCPUToolStripMenuItem"
        '
        'ConvertConfigToolStripMenuItem
        '
        Me.ConvertConfigToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertConfigToolStripComboBox})
        Me.ConvertConfigToolStripMenuItem.Name = "ConvertConfigToolStripMenuItem"
        resources.ApplyResources(Me.ConvertConfigToolStripMenuItem, "ConvertConfigToolStripMenuItem")
        '
        'ConvertConfigToolStripComboBox
        '
        Me.ConvertConfigToolStripComboBox.Name = "ConvertConfigToolStripComboBox"
        resources.ApplyResources(Me.ConvertConfigToolStripComboBox, "ConvertConfigToolStripComboBox")
        '
        'LoadEventLogToolStripMenuItem
        '
        Me.LoadEventLogToolStripMenuItem.Name = "LoadEventLogToolStripMenuItem"
        resources.ApplyResources(Me.LoadEventLogToolStripMenuItem, "LoadEventLogToolStripMenuItem")
        '
        'uxChangeSerialPwd
        '
        resources.ApplyResources(Me.uxChangeSerialPwd, "uxChangeSerialPwd")
        Me.uxChangeSerialPwd.Name = "uxChangeSerialPwd"
        '
        'uxFirmwareUpgrade
        '
        resources.ApplyResources(Me.uxFirmwareUpgrade, "uxFirmwareUpgrade")
        Me.uxFirmwareUpgrade.Name = "uxFirmwareUpgrade"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintableReportsToolStripMenuItem, Me.ExportToFileToolStripMenuItem})
        resources.ApplyResources(Me.ReportsToolStripMenuItem, "ReportsToolStripMenuItem")
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        '
        'PrintableReportsToolStripMenuItem
        '
        Me.PrintableReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChannelConfigurationREportToolStripMenuItem, Me.RelaysConfigurationReportToolStripMenuItem, Me.FullSystemReportToolStripMenuItem, Me.EventsLogToolStripMenuItem})
        resources.ApplyResources(Me.PrintableReportsToolStripMenuItem, "PrintableReportsToolStripMenuItem")
        Me.PrintableReportsToolStripMenuItem.Name = "PrintableReportsToolStripMenuItem"
        '
        'ChannelConfigurationREportToolStripMenuItem
        '
        Me.ChannelConfigurationREportToolStripMenuItem.Name = "ChannelConfigurationREportToolStripMenuItem"
        resources.ApplyResources(Me.ChannelConfigurationREportToolStripMenuItem, "ChannelConfigurationREportToolStripMenuItem")
        '
        'RelaysConfigurationReportToolStripMenuItem
        '
        Me.RelaysConfigurationReportToolStripMenuItem.Name = "RelaysConfigurationReportToolStripMenuItem"
        resources.ApplyResources(Me.RelaysConfigurationReportToolStripMenuItem, "RelaysConfigurationReportToolStripMenuItem")
        '
        'FullSystemReportToolStripMenuItem
        '
        Me.FullSystemReportToolStripMenuItem.Name = "FullSystemReportToolStripMenuItem"
        resources.ApplyResources(Me.FullSystemReportToolStripMenuItem, "FullSystemReportToolStripMenuItem")
        '
        'EventsLogToolStripMenuItem
        '
        Me.EventsLogToolStripMenuItem.Name = "EventsLogToolStripMenuItem"
        resources.ApplyResources(Me.EventsLogToolStripMenuItem, "EventsLogToolStripMenuItem")
        '
        'ExportToFileToolStripMenuItem
        '
        Me.ExportToFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportChannelConfigurationMenuItem, Me.ExportRelaysConfigurationMenuItem, Me.ExportFullSystemMenuItem, Me.ExportEventsLogMenuItem})
        resources.ApplyResources(Me.ExportToFileToolStripMenuItem, "ExportToFileToolStripMenuItem")
        Me.ExportToFileToolStripMenuItem.Name = "ExportToFileToolStripMenuItem"
        '
        'ExportChannelConfigurationMenuItem
        '
        Me.ExportChannelConfigurationMenuItem.Name = "ExportChannelConfigurationMenuItem"
        resources.ApplyResources(Me.ExportChannelConfigurationMenuItem, "ExportChannelConfigurationMenuItem")
        '
        'ExportRelaysConfigurationMenuItem
        '
        Me.ExportRelaysConfigurationMenuItem.Name = "ExportRelaysConfigurationMenuItem"
        resources.ApplyResources(Me.ExportRelaysConfigurationMenuItem, "ExportRelaysConfigurationMenuItem")
        '
        'ExportFullSystemMenuItem
        '
        Me.ExportFullSystemMenuItem.Name = "ExportFullSystemMenuItem"
        resources.ApplyResources(Me.ExportFullSystemMenuItem, "ExportFullSystemMenuItem")
        '
        'ExportEventsLogMenuItem
        '
        Me.ExportEventsLogMenuItem.Name = "ExportEventsLogMenuItem"
        resources.ApplyResources(Me.ExportEventsLogMenuItem, "ExportEventsLogMenuItem")
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.HelpToolStripMenuItem, Me.ConfigurationInfoToolStripMenuItem})
        resources.ApplyResources(Me.InfoToolStripMenuItem, "InfoToolStripMenuItem")
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        '
        'InfoToolStripMenuItem1
        '
        resources.ApplyResources(Me.InfoToolStripMenuItem1, "InfoToolStripMenuItem1")
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        '
        'ToolStripMenuItem2
        '
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'HelpToolStripMenuItem
        '
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        '
        'ConfigurationInfoToolStripMenuItem
        '
        Me.ConfigurationInfoToolStripMenuItem.Name = "ConfigurationInfoToolStripMenuItem"
        resources.ApplyResources(Me.ConfigurationInfoToolStripMenuItem, "ConfigurationInfoToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelUser, Me.ToolStripLabel2, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripButtonDuplicate, Me.ToolStripButtonCompare, Me.ToolStripButtonClose, Me.ToolStripSeparator1, Me.SerialToolStripButton, Me.ToolStripSeparator2, Me.UserManagerToolStripButton, Me.CPUPasswordToolStripButton, Me.CPUPasswordToolStripLabel, Me.LogoutToolStripButton, Me.AccessLogToolStripButton, Me.ToolStripSeparator3, Me.ToolStripButtonSequenzaSendToCPU, Me.ToolStripButtonSequenzaReceiveFromCPU, Me.TestToolStripButton, Me.ToolStripSeparator4, Me.InfoToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'LabelUser
        '
        resources.ApplyResources(Me.LabelUser, "LabelUser")
        Me.LabelUser.ForeColor = System.Drawing.Color.Maroon
        Me.LabelUser.Name = "LabelUser"
        '
        'ToolStripLabel2
        '
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.NewToolStripButton, "NewToolStripButton")
        Me.NewToolStripButton.Name = "NewToolStripButton"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.OpenToolStripButton, "OpenToolStripButton")
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SaveToolStripButton, "SaveToolStripButton")
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        '
        'ToolStripButtonDuplicate
        '
        Me.ToolStripButtonDuplicate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonDuplicate, "ToolStripButtonDuplicate")
        Me.ToolStripButtonDuplicate.Name = "ToolStripButtonDuplicate"
        '
        'ToolStripButtonCompare
        '
        Me.ToolStripButtonCompare.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonCompare, "ToolStripButtonCompare")
        Me.ToolStripButtonCompare.Name = "ToolStripButtonCompare"
        '
        'ToolStripButtonClose
        '
        Me.ToolStripButtonClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonClose, "ToolStripButtonClose")
        Me.ToolStripButtonClose.Name = "ToolStripButtonClose"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'SerialToolStripButton
        '
        Me.SerialToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SerialToolStripButton, "SerialToolStripButton")
        Me.SerialToolStripButton.Name = "SerialToolStripButton"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'UserManagerToolStripButton
        '
        Me.UserManagerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.UserManagerToolStripButton, "UserManagerToolStripButton")
        Me.UserManagerToolStripButton.Name = "UserManagerToolStripButton"
        '
        'CPUPasswordToolStripButton
        '
        Me.CPUPasswordToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.CPUPasswordToolStripButton, "CPUPasswordToolStripButton")
        Me.CPUPasswordToolStripButton.Name = "CPUPasswordToolStripButton"
        '
        'CPUPasswordToolStripLabel
        '
        Me.CPUPasswordToolStripLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CPUPasswordToolStripLabel.Name = "CPUPasswordToolStripLabel"
        resources.ApplyResources(Me.CPUPasswordToolStripLabel, "CPUPasswordToolStripLabel")
        '
        'LogoutToolStripButton
        '
        Me.LogoutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.LogoutToolStripButton, "LogoutToolStripButton")
        Me.LogoutToolStripButton.Name = "LogoutToolStripButton"
        '
        'AccessLogToolStripButton
        '
        Me.AccessLogToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.AccessLogToolStripButton, "AccessLogToolStripButton")
        Me.AccessLogToolStripButton.Name = "AccessLogToolStripButton"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButtonSequenzaSendToCPU
        '
        Me.ToolStripButtonSequenzaSendToCPU.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonSequenzaSendToCPU, "ToolStripButtonSequenzaSendToCPU")
        Me.ToolStripButtonSequenzaSendToCPU.Name = "ToolStripButtonSequenzaSendToCPU"
        '
        'ToolStripButtonSequenzaReceiveFromCPU
        '
        Me.ToolStripButtonSequenzaReceiveFromCPU.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonSequenzaReceiveFromCPU, "ToolStripButtonSequenzaReceiveFromCPU")
        Me.ToolStripButtonSequenzaReceiveFromCPU.Name = "ToolStripButtonSequenzaReceiveFromCPU"
        '
        'TestToolStripButton
        '
        Me.TestToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.TestToolStripButton, "TestToolStripButton")
        Me.TestToolStripButton.Name = "TestToolStripButton"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'InfoToolStripButton
        '
        Me.InfoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.InfoToolStripButton, "InfoToolStripButton")
        Me.InfoToolStripButton.Name = "InfoToolStripButton"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.lblMultisystem)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'lblMultisystem
        '
        resources.ApplyResources(Me.lblMultisystem, "lblMultisystem")
        Me.lblMultisystem.Name = "lblMultisystem"
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabPageSystemInformation)
        Me.TabControlMain.Controls.Add(Me.TabPageGeneralSettings)
        Me.TabControlMain.Controls.Add(Me.TabPageAreas)
        Me.TabControlMain.Controls.Add(Me.TabPageModuli)
        Me.TabControlMain.Controls.Add(Me.TabPageCanaliIn)
        Me.TabControlMain.Controls.Add(Me.TabPageCanaliOut)
        resources.ApplyResources(Me.TabControlMain, "TabControlMain")
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        '
        'TabPageSystemInformation
        '
        Me.TabPageSystemInformation.Controls.Add(Me.PageSystemInfo1)
        resources.ApplyResources(Me.TabPageSystemInformation, "TabPageSystemInformation")
        Me.TabPageSystemInformation.Name = "TabPageSystemInformation"
        Me.TabPageSystemInformation.UseVisualStyleBackColor = true
        '
        'TabPageGeneralSettings
        '
        Me.TabPageGeneralSettings.Controls.Add(Me.PageGeneralSettings1)
        resources.ApplyResources(Me.TabPageGeneralSettings, "TabPageGeneralSettings")
        Me.TabPageGeneralSettings.Name = "TabPageGeneralSettings"
        Me.TabPageGeneralSettings.UseVisualStyleBackColor = true
        '
        'TabPageAreas
        '
        Me.TabPageAreas.Controls.Add(Me.PageZone1)
        resources.ApplyResources(Me.TabPageAreas, "TabPageAreas")
        Me.TabPageAreas.Name = "TabPageAreas"
        Me.TabPageAreas.UseVisualStyleBackColor = true
        '
        'TabPageModuli
        '
        Me.TabPageModuli.Controls.Add(Me.PageModuli1)
        resources.ApplyResources(Me.TabPageModuli, "TabPageModuli")
        Me.TabPageModuli.Name = "TabPageModuli"
        Me.TabPageModuli.UseVisualStyleBackColor = true
        '
        'TabPageCanaliIn
        '
        Me.TabPageCanaliIn.Controls.Add(Me.PageCanali1)
        resources.ApplyResources(Me.TabPageCanaliIn, "TabPageCanaliIn")
        Me.TabPageCanaliIn.Name = "TabPageCanaliIn"
        Me.TabPageCanaliIn.UseVisualStyleBackColor = true
        '
        'TabPageCanaliOut
        '
        Me.TabPageCanaliOut.Controls.Add(Me.PageRelay1)
        resources.ApplyResources(Me.TabPageCanaliOut, "TabPageCanaliOut")
        Me.TabPageCanaliOut.Name = "TabPageCanaliOut"
        Me.TabPageCanaliOut.UseVisualStyleBackColor = true
        '
        'PanelLogin
        '
        Me.PanelLogin.Controls.Add(Me.TextBoxPassword)
        Me.PanelLogin.Controls.Add(Me.LabelPassword)
        Me.PanelLogin.Controls.Add(Me.TextBoxUserName)
        Me.PanelLogin.Controls.Add(Me.LabelUserName)
        Me.PanelLogin.Controls.Add(Me.uxVersion)
        Me.PanelLogin.Controls.Add(Me.PictureBoxLogin)
        Me.PanelLogin.Controls.Add(Me.ButtonLogin)
        resources.ApplyResources(Me.PanelLogin, "PanelLogin")
        Me.PanelLogin.Name = "PanelLogin"
        '
        'TextBoxPassword
        '
        resources.ApplyResources(Me.TextBoxPassword, "TextBoxPassword")
        Me.TextBoxPassword.Name = "TextBoxPassword"
        '
        'LabelPassword
        '
        resources.ApplyResources(Me.LabelPassword, "LabelPassword")
        Me.LabelPassword.Name = "LabelPassword"
        '
        'TextBoxUserName
        '
        resources.ApplyResources(Me.TextBoxUserName, "TextBoxUserName")
        Me.TextBoxUserName.Name = "TextBoxUserName"
        '
        'LabelUserName
        '
        resources.ApplyResources(Me.LabelUserName, "LabelUserName")
        Me.LabelUserName.Name = "LabelUserName"
        '
        'uxVersion
        '
        resources.ApplyResources(Me.uxVersion, "uxVersion")
        Me.uxVersion.Name = "uxVersion"
        '
        'PictureBoxLogin
        '
        resources.ApplyResources(Me.PictureBoxLogin, "PictureBoxLogin")
        Me.PictureBoxLogin.Name = "PictureBoxLogin"
        Me.PictureBoxLogin.TabStop = false
        '
        'ButtonLogin
        '
        resources.ApplyResources(Me.ButtonLogin, "ButtonLogin")
        Me.ButtonLogin.Name = "ButtonLogin"
        Me.ButtonLogin.UseVisualStyleBackColor = true
        '
        'PanelStart
        '
        Me.PanelStart.Controls.Add(Me.GroupBox1)
        Me.PanelStart.Controls.Add(Me.GroupBox7)
        Me.PanelStart.Controls.Add(Me.GroupBox6)
        Me.PanelStart.Controls.Add(Me.GroupBox4)
        Me.PanelStart.Controls.Add(Me.GroupBox5)
        Me.PanelStart.Controls.Add(Me.GroupBox3)
        Me.PanelStart.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.PanelStart, "PanelStart")
        Me.PanelStart.Name = "PanelStart"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = false
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.PictureBoxAccesLog)
        Me.GroupBox7.Controls.Add(Me.LinkLabelAccessLog)
        Me.GroupBox7.Controls.Add(Me.PictureBoxLogout)
        Me.GroupBox7.Controls.Add(Me.PictureBoxAUM)
        Me.GroupBox7.Controls.Add(Me.LinkLabelLogout)
        Me.GroupBox7.Controls.Add(Me.LinkLabelAUM)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = false
        '
        'PictureBoxAccesLog
        '
        resources.ApplyResources(Me.PictureBoxAccesLog, "PictureBoxAccesLog")
        Me.PictureBoxAccesLog.Name = "PictureBoxAccesLog"
        Me.PictureBoxAccesLog.TabStop = false
        '
        'LinkLabelAccessLog
        '
        Me.LinkLabelAccessLog.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelAccessLog, "LinkLabelAccessLog")
        Me.LinkLabelAccessLog.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelAccessLog.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelAccessLog.Name = "LinkLabelAccessLog"
        Me.LinkLabelAccessLog.TabStop = true
        '
        'PictureBoxLogout
        '
        resources.ApplyResources(Me.PictureBoxLogout, "PictureBoxLogout")
        Me.PictureBoxLogout.Name = "PictureBoxLogout"
        Me.PictureBoxLogout.TabStop = false
        '
        'PictureBoxAUM
        '
        resources.ApplyResources(Me.PictureBoxAUM, "PictureBoxAUM")
        Me.PictureBoxAUM.Name = "PictureBoxAUM"
        Me.PictureBoxAUM.TabStop = false
        '
        'LinkLabelLogout
        '
        Me.LinkLabelLogout.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelLogout, "LinkLabelLogout")
        Me.LinkLabelLogout.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelLogout.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelLogout.Name = "LinkLabelLogout"
        Me.LinkLabelLogout.TabStop = true
        '
        'LinkLabelAUM
        '
        Me.LinkLabelAUM.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelAUM, "LinkLabelAUM")
        Me.LinkLabelAUM.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelAUM.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelAUM.Name = "LinkLabelAUM"
        Me.LinkLabelAUM.TabStop = true
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.PictureBoxExit)
        Me.GroupBox6.Controls.Add(Me.LinkLabelExit)
        Me.GroupBox6.Controls.Add(Me.PictureBoxHelp)
        Me.GroupBox6.Controls.Add(Me.PictureBoxInfo)
        Me.GroupBox6.Controls.Add(Me.LinkLabelHelp)
        Me.GroupBox6.Controls.Add(Me.LinkLabelInfo)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = false
        '
        'PictureBoxExit
        '
        resources.ApplyResources(Me.PictureBoxExit, "PictureBoxExit")
        Me.PictureBoxExit.Name = "PictureBoxExit"
        Me.PictureBoxExit.TabStop = false
        '
        'LinkLabelExit
        '
        Me.LinkLabelExit.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelExit, "LinkLabelExit")
        Me.LinkLabelExit.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelExit.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelExit.Name = "LinkLabelExit"
        Me.LinkLabelExit.TabStop = true
        '
        'PictureBoxHelp
        '
        resources.ApplyResources(Me.PictureBoxHelp, "PictureBoxHelp")
        Me.PictureBoxHelp.Name = "PictureBoxHelp"
        Me.PictureBoxHelp.TabStop = false
        '
        'PictureBoxInfo
        '
        resources.ApplyResources(Me.PictureBoxInfo, "PictureBoxInfo")
        Me.PictureBoxInfo.Name = "PictureBoxInfo"
        Me.PictureBoxInfo.TabStop = false
        '
        'LinkLabelHelp
        '
        Me.LinkLabelHelp.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelHelp, "LinkLabelHelp")
        Me.LinkLabelHelp.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelHelp.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelHelp.Name = "LinkLabelHelp"
        Me.LinkLabelHelp.TabStop = true
        '
        'LinkLabelInfo
        '
        Me.LinkLabelInfo.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelInfo, "LinkLabelInfo")
        Me.LinkLabelInfo.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelInfo.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelInfo.Name = "LinkLabelInfo"
        Me.LinkLabelInfo.TabStop = true
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.PictureBox9)
        Me.GroupBox4.Controls.Add(Me.PictureBox10)
        Me.GroupBox4.Controls.Add(Me.LinkLabelUploadConfigFromCPU)
        Me.GroupBox4.Controls.Add(Me.LinkLabelTest)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = false
        '
        'PictureBox9
        '
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = false
        '
        'PictureBox10
        '
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = false
        '
        'LinkLabelUploadConfigFromCPU
        '
        Me.LinkLabelUploadConfigFromCPU.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelUploadConfigFromCPU, "LinkLabelUploadConfigFromCPU")
        Me.LinkLabelUploadConfigFromCPU.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelUploadConfigFromCPU.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelUploadConfigFromCPU.Name = "LinkLabelUploadConfigFromCPU"
        Me.LinkLabelUploadConfigFromCPU.TabStop = true
        '
        'LinkLabelTest
        '
        Me.LinkLabelTest.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelTest, "LinkLabelTest")
        Me.LinkLabelTest.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelTest.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelTest.Name = "LinkLabelTest"
        Me.LinkLabelTest.TabStop = true
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.PictureBox12)
        Me.GroupBox5.Controls.Add(Me.PictureBox13)
        Me.GroupBox5.Controls.Add(Me.LinkLabelImportProfile)
        Me.GroupBox5.Controls.Add(Me.LinkLabelSerialPort)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = false
        '
        'PictureBox12
        '
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = false
        '
        'PictureBox13
        '
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = false
        '
        'LinkLabelImportProfile
        '
        Me.LinkLabelImportProfile.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelImportProfile, "LinkLabelImportProfile")
        Me.LinkLabelImportProfile.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelImportProfile.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelImportProfile.Name = "LinkLabelImportProfile"
        Me.LinkLabelImportProfile.TabStop = true
        '
        'LinkLabelSerialPort
        '
        Me.LinkLabelSerialPort.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelSerialPort, "LinkLabelSerialPort")
        Me.LinkLabelSerialPort.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelSerialPort.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelSerialPort.Name = "LinkLabelSerialPort"
        Me.LinkLabelSerialPort.TabStop = true
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen6)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen6)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen5)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen5)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen4)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen4)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpenFile)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen3)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen2)
        Me.GroupBox3.Controls.Add(Me.PictureBoxOpen1)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen3)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen2)
        Me.GroupBox3.Controls.Add(Me.LinkLabelOpen1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = false
        '
        'PictureBoxOpen6
        '
        resources.ApplyResources(Me.PictureBoxOpen6, "PictureBoxOpen6")
        Me.PictureBoxOpen6.Name = "PictureBoxOpen6"
        Me.PictureBoxOpen6.TabStop = false
        '
        'LinkLabelOpen6
        '
        Me.LinkLabelOpen6.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen6, "LinkLabelOpen6")
        Me.LinkLabelOpen6.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen6.Name = "LinkLabelOpen6"
        Me.LinkLabelOpen6.TabStop = true
        '
        'PictureBoxOpen5
        '
        resources.ApplyResources(Me.PictureBoxOpen5, "PictureBoxOpen5")
        Me.PictureBoxOpen5.Name = "PictureBoxOpen5"
        Me.PictureBoxOpen5.TabStop = false
        '
        'LinkLabelOpen5
        '
        Me.LinkLabelOpen5.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen5, "LinkLabelOpen5")
        Me.LinkLabelOpen5.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen5.Name = "LinkLabelOpen5"
        Me.LinkLabelOpen5.TabStop = true
        '
        'PictureBoxOpen4
        '
        resources.ApplyResources(Me.PictureBoxOpen4, "PictureBoxOpen4")
        Me.PictureBoxOpen4.Name = "PictureBoxOpen4"
        Me.PictureBoxOpen4.TabStop = false
        '
        'LinkLabelOpen4
        '
        Me.LinkLabelOpen4.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen4, "LinkLabelOpen4")
        Me.LinkLabelOpen4.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen4.Name = "LinkLabelOpen4"
        Me.LinkLabelOpen4.TabStop = true
        '
        'PictureBoxOpen
        '
        resources.ApplyResources(Me.PictureBoxOpen, "PictureBoxOpen")
        Me.PictureBoxOpen.Name = "PictureBoxOpen"
        Me.PictureBoxOpen.TabStop = false
        '
        'LinkLabelOpenFile
        '
        Me.LinkLabelOpenFile.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpenFile, "LinkLabelOpenFile")
        Me.LinkLabelOpenFile.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpenFile.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpenFile.Name = "LinkLabelOpenFile"
        Me.LinkLabelOpenFile.TabStop = true
        '
        'PictureBoxOpen3
        '
        resources.ApplyResources(Me.PictureBoxOpen3, "PictureBoxOpen3")
        Me.PictureBoxOpen3.Name = "PictureBoxOpen3"
        Me.PictureBoxOpen3.TabStop = false
        '
        'PictureBoxOpen2
        '
        resources.ApplyResources(Me.PictureBoxOpen2, "PictureBoxOpen2")
        Me.PictureBoxOpen2.Name = "PictureBoxOpen2"
        Me.PictureBoxOpen2.TabStop = false
        '
        'PictureBoxOpen1
        '
        resources.ApplyResources(Me.PictureBoxOpen1, "PictureBoxOpen1")
        Me.PictureBoxOpen1.Name = "PictureBoxOpen1"
        Me.PictureBoxOpen1.TabStop = false
        '
        'LinkLabelOpen3
        '
        Me.LinkLabelOpen3.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen3, "LinkLabelOpen3")
        Me.LinkLabelOpen3.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen3.Name = "LinkLabelOpen3"
        Me.LinkLabelOpen3.TabStop = true
        '
        'LinkLabelOpen2
        '
        Me.LinkLabelOpen2.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen2, "LinkLabelOpen2")
        Me.LinkLabelOpen2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen2.Name = "LinkLabelOpen2"
        Me.LinkLabelOpen2.TabStop = true
        '
        'LinkLabelOpen1
        '
        Me.LinkLabelOpen1.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelOpen1, "LinkLabelOpen1")
        Me.LinkLabelOpen1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelOpen1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelOpen1.Name = "LinkLabelOpen1"
        Me.LinkLabelOpen1.TabStop = true
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = false
        '
        'FlowLayoutPanel1
        '
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Controls.Add(Me.uxPnlGalileo)
        Me.FlowLayoutPanel1.Controls.Add(Me.uxPnlMultiscan)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'uxPnlGalileo
        '
        Me.uxPnlGalileo.Controls.Add(Me.PictureBox1)
        Me.uxPnlGalileo.Controls.Add(Me.LinkLabelNewGalileo)
        resources.ApplyResources(Me.uxPnlGalileo, "uxPnlGalileo")
        Me.uxPnlGalileo.Name = "uxPnlGalileo"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = false
        '
        'LinkLabelNewGalileo
        '
        Me.LinkLabelNewGalileo.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelNewGalileo, "LinkLabelNewGalileo")
        Me.LinkLabelNewGalileo.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelNewGalileo.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelNewGalileo.Name = "LinkLabelNewGalileo"
        Me.LinkLabelNewGalileo.TabStop = true
        '
        'uxPnlMultiscan
        '
        Me.uxPnlMultiscan.Controls.Add(Me.PictureBox5)
        Me.uxPnlMultiscan.Controls.Add(Me.LinkLabelNewMultiscan)
        resources.ApplyResources(Me.uxPnlMultiscan, "uxPnlMultiscan")
        Me.uxPnlMultiscan.Name = "uxPnlMultiscan"
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = false
        '
        'LinkLabelNewMultiscan
        '
        Me.LinkLabelNewMultiscan.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LinkLabelNewMultiscan, "LinkLabelNewMultiscan")
        Me.LinkLabelNewMultiscan.ForeColor = System.Drawing.Color.Black
        Me.LinkLabelNewMultiscan.LinkColor = System.Drawing.Color.Black
        Me.LinkLabelNewMultiscan.Name = "LinkLabelNewMultiscan"
        Me.LinkLabelNewMultiscan.TabStop = true
        '
        'uxTmrSerialPass
        '
        Me.uxTmrSerialPass.Interval = 180000
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblUserPlease)
        Me.Panel1.Controls.Add(Me.lblUser)
        Me.Panel1.Controls.Add(Me.lblDefMod)
        Me.Panel1.Controls.Add(Me.lblNoProceed)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblCUSel)
        Me.Panel1.Controls.Add(Me.lblCUNotRec)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblUserPlease
        '
        resources.ApplyResources(Me.lblUserPlease, "lblUserPlease")
        Me.lblUserPlease.Name = "lblUserPlease"
        '
        'lblUser
        '
        resources.ApplyResources(Me.lblUser, "lblUser")
        Me.lblUser.Name = "lblUser"
        '
        'lblDefMod
        '
        resources.ApplyResources(Me.lblDefMod, "lblDefMod")
        Me.lblDefMod.Name = "lblDefMod"
        '
        'lblNoProceed
        '
        resources.ApplyResources(Me.lblNoProceed, "lblNoProceed")
        Me.lblNoProceed.Name = "lblNoProceed"
        '
        'lblTitle
        '
        resources.ApplyResources(Me.lblTitle, "lblTitle")
        Me.lblTitle.Name = "lblTitle"
        '
        'lblCUSel
        '
        resources.ApplyResources(Me.lblCUSel, "lblCUSel")
        Me.lblCUSel.Name = "lblCUSel"
        '
        'lblCUNotRec
        '
        resources.ApplyResources(Me.lblCUNotRec, "lblCUNotRec")
        Me.lblCUNotRec.Name = "lblCUNotRec"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnConfigDetect)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.cmbSILCU)
        Me.GroupBox8.Controls.Add(Me.chkRackCU)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.pbCancel)
        Me.GroupBox8.Controls.Add(Me.btnOk)
        Me.GroupBox8.Controls.Add(Me.pbOk)
        Me.GroupBox8.Controls.Add(Me.cmbCU)
        Me.GroupBox8.Controls.Add(Me.btnAutoDetection)
        Me.GroupBox8.Controls.Add(Me.chkParkCU)
        Me.GroupBox8.Controls.Add(Me.btnCancel)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = false
        '
        'btnConfigDetect
        '
        resources.ApplyResources(Me.btnConfigDetect, "btnConfigDetect")
        Me.btnConfigDetect.Name = "btnConfigDetect"
        Me.btnConfigDetect.UseVisualStyleBackColor = true
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cmbSILCU
        '
        Me.cmbSILCU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSILCU.FormattingEnabled = true
        resources.ApplyResources(Me.cmbSILCU, "cmbSILCU")
        Me.cmbSILCU.Name = "cmbSILCU"
        '
        'chkRackCU
        '
        resources.ApplyResources(Me.chkRackCU, "chkRackCU")
        Me.chkRackCU.Name = "chkRackCU"
        Me.chkRackCU.UseVisualStyleBackColor = true
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'pbCancel
        '
        Me.pbCancel.Image = Global.My.Resources.Resources.button_cancel48
        resources.ApplyResources(Me.pbCancel, "pbCancel")
        Me.pbCancel.Name = "pbCancel"
        Me.pbCancel.TabStop = false
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        Me.btnOk.UseVisualStyleBackColor = true
        '
        'pbOk
        '
        Me.pbOk.Image = Global.My.Resources.Resources.button_ok
        resources.ApplyResources(Me.pbOk, "pbOk")
        Me.pbOk.Name = "pbOk"
        Me.pbOk.TabStop = false
        '
        'cmbCU
        '
        Me.cmbCU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCU.FormattingEnabled = true
        resources.ApplyResources(Me.cmbCU, "cmbCU")
        Me.cmbCU.Name = "cmbCU"
        '
        'btnAutoDetection
        '
        resources.ApplyResources(Me.btnAutoDetection, "btnAutoDetection")
        Me.btnAutoDetection.Name = "btnAutoDetection"
        Me.btnAutoDetection.UseVisualStyleBackColor = true
        '
        'chkParkCU
        '
        resources.ApplyResources(Me.chkParkCU, "chkParkCU")
        Me.chkParkCU.Name = "chkParkCU"
        Me.chkParkCU.UseVisualStyleBackColor = true
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = true
        '
        'PanelCUDetection
        '
        Me.PanelCUDetection.Controls.Add(Me.GroupBox8)
        Me.PanelCUDetection.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.PanelCUDetection, "PanelCUDetection")
        Me.PanelCUDetection.Name = "PanelCUDetection"
        '
        'PageSystemInfo1
        '
        resources.ApplyResources(Me.PageSystemInfo1, "PageSystemInfo1")
        Me.PageSystemInfo1.Name = "PageSystemInfo1"
        '
        'PageGeneralSettings1
        '
        resources.ApplyResources(Me.PageGeneralSettings1, "PageGeneralSettings1")
        Me.PageGeneralSettings1.Name = "PageGeneralSettings1"
        '
        'PageZone1
        '
        resources.ApplyResources(Me.PageZone1, "PageZone1")
        Me.PageZone1.Name = "PageZone1"
        '
        'PageModuli1
        '
        resources.ApplyResources(Me.PageModuli1, "PageModuli1")
        Me.PageModuli1.Name = "PageModuli1"
        '
        'PageCanali1
        '
        resources.ApplyResources(Me.PageCanali1, "PageCanali1")
        Me.PageCanali1.Name = "PageCanali1"
        '
        'PageRelay1
        '
        resources.ApplyResources(Me.PageRelay1, "PageRelay1")
        Me.PageRelay1.Name = "PageRelay1"
        '
        'FormMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelCUDetection)
        Me.Controls.Add(Me.TabControlMain)
        Me.Controls.Add(Me.PanelLogin)
        Me.Controls.Add(Me.PanelStart)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuMain)
        Me.Name = "FormMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuMain.ResumeLayout(false)
        Me.MenuMain.PerformLayout
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        Me.Panel13.ResumeLayout(false)
        Me.Panel13.PerformLayout
        Me.TabControlMain.ResumeLayout(false)
        Me.TabPageSystemInformation.ResumeLayout(false)
        Me.TabPageGeneralSettings.ResumeLayout(false)
        Me.TabPageAreas.ResumeLayout(false)
        Me.TabPageModuli.ResumeLayout(false)
        Me.TabPageCanaliIn.ResumeLayout(false)
        Me.TabPageCanaliOut.ResumeLayout(false)
        CType(Me.bsConfig,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelLogin.ResumeLayout(false)
        Me.PanelLogin.PerformLayout
        CType(Me.PictureBoxLogin,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelStart.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        CType(Me.PictureBoxAccesLog,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxLogout,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxAUM,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        CType(Me.PictureBoxExit,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxHelp,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxInfo,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox13,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.PictureBoxOpen6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxOpen1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.FlowLayoutPanel1.ResumeLayout(false)
        Me.uxPnlGalileo.ResumeLayout(false)
        Me.uxPnlGalileo.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.uxPnlMultiscan.ResumeLayout(false)
        Me.uxPnlMultiscan.PerformLayout
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.GroupBox8.ResumeLayout(false)
        Me.GroupBox8.PerformLayout
        CType(Me.pbCancel,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pbOk,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelCUDetection.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

    End Sub
End Class
