<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageCanali
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageCanali))
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBoxLegend6 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend6 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend8 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend8 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend10 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend10 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend14 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend14 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend9 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend9 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend11 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend11 = New System.Windows.Forms.Label()
        Me.LabelChannels = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.uxChannelFlow = New System.Windows.Forms.FlowLayoutPanel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EventsOverview1 = New EventsOverview()
        Me.uxOverviewAim = New AIMOverview()
        Me.uxOverviewLoop = New LOOPOverview()
        Me.dgvCanali = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModAddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RealModAddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblMaintenance = New System.Windows.Forms.Label()
        Me.lblRedundant = New System.Windows.Forms.Label()
        Me.lblModule = New System.Windows.Forms.Label()
        Me.CtlRedundantWarning1 = New obdelia.CtlRedundantWarning()
        Me.CtlSoglie1 = New CtlSoglie()
        Me.LabelChannelValue = New System.Windows.Forms.Label()
        Me.LabelModule = New System.Windows.Forms.Label()
        Me.LabelRedundantTitle = New System.Windows.Forms.Label()
        Me.LabelProfileTitle = New System.Windows.Forms.Label()
        Me.LabelGasTitle = New System.Windows.Forms.Label()
        Me.LabelDetectorTitle = New System.Windows.Forms.Label()
        Me.lblProfile = New System.Windows.Forms.Label()
        Me.lblGas = New System.Windows.Forms.Label()
        Me.lblDetector = New System.Windows.Forms.Label()
        Me.ButtonResetChannel = New System.Windows.Forms.Button()
        Me.ButtonCloneChannel = New System.Windows.Forms.Button()
        Me.LabelMantenaceInterval = New System.Windows.Forms.Label()
        Me.TabControlChannelManager = New System.Windows.Forms.TabControl()
        Me.TabPageDetector = New System.Windows.Forms.TabPage()
        Me.gbInputType = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbDetector = New System.Windows.Forms.RadioButton()
        Me.rbRemoteACK = New System.Windows.Forms.RadioButton()
        Me.ComboBoxZones = New System.Windows.Forms.ComboBox()
        Me.btnNewDet = New System.Windows.Forms.Button()
        Me.ComboBoxDetectorModel = New System.Windows.Forms.ComboBox()
        Me.LabelDetectorModel = New System.Windows.Forms.Label()
        Me.chkDisableBuzzer = New System.Windows.Forms.CheckBox()
        Me.LabelDetectorType = New System.Windows.Forms.Label()
        Me.ComboBoxChannelDescription = New System.Windows.Forms.ComboBox()
        Me.TextBoxGasValue = New System.Windows.Forms.Label()
        Me.TextBoxModuleDescr = New System.Windows.Forms.Label()
        Me.TextBoxModuleOtherInfo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelChannelZone = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxRange = New System.Windows.Forms.Label()
        Me.LabelRange = New System.Windows.Forms.Label()
        Me.TextBoxFullScale = New System.Windows.Forms.Label()
        Me.TextBoxDescription = New System.Windows.Forms.Label()
        Me.TextBoxFormula = New System.Windows.Forms.Label()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.ComboBoxGasType = New System.Windows.Forms.ComboBox()
        Me.LabelLEL = New System.Windows.Forms.Label()
        Me.LabelFormula = New System.Windows.Forms.Label()
        Me.LabelGasType = New System.Windows.Forms.Label()
        Me.LabelChannelDescription = New System.Windows.Forms.Label()
        Me.ComboBoxLinearizationTable = New System.Windows.Forms.ComboBox()
        Me.LabelLinearizationTable = New System.Windows.Forms.Label()
        Me.ComboBoxFullscales = New System.Windows.Forms.ComboBox()
        Me.LabelFullScale = New System.Windows.Forms.Label()
        Me.ComboBoxProfile = New System.Windows.Forms.ComboBox()
        Me.LabelProfile = New System.Windows.Forms.Label()
        Me.TabPageAllarmSettings = New System.Windows.Forms.TabPage()
        Me.CtlAllarmi1 = New CtlAllarmi()
        Me.TabPageAreaRedundancy = New System.Windows.Forms.TabPage()
        Me.lblRedChan = New System.Windows.Forms.Label()
        Me.LabelRedChannel = New System.Windows.Forms.Label()
        Me.lblRedModType = New System.Windows.Forms.Label()
        Me.LabelRedModuletype = New System.Windows.Forms.Label()
        Me.lblRedDet = New System.Windows.Forms.Label()
        Me.ButtonRemoveRedundantChannel = New System.Windows.Forms.Button()
        Me.lblRedGas = New System.Windows.Forms.Label()
        Me.LabelRedDetector = New System.Windows.Forms.Label()
        Me.lblRedProf = New System.Windows.Forms.Label()
        Me.LabelRedGas = New System.Windows.Forms.Label()
        Me.lblRedMod = New System.Windows.Forms.Label()
        Me.LabelRedProfile = New System.Windows.Forms.Label()
        Me.lblRedBus = New System.Windows.Forms.Label()
        Me.LabelRedModule = New System.Windows.Forms.Label()
        Me.LabelRedBus = New System.Windows.Forms.Label()
        Me.ButtonChangeRedundantChannel = New System.Windows.Forms.Button()
        Me.LabelRedundantChannel = New System.Windows.Forms.Label()
        Me.tmrPerAttivareCanale = New System.Windows.Forms.Timer(Me.components)
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBoxLegend6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvCanali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabControlChannelManager.SuspendLayout()
        Me.TabPageDetector.SuspendLayout()
        Me.gbInputType.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TabPageAllarmSettings.SuspendLayout()
        Me.TabPageAreaRedundancy.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel11.Controls.Add(Me.LabelChannels)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend6, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend8, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend8, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend10, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend10, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend14, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend14, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend9, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend9, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBoxLegend11, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelLegend11, 11, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'PictureBoxLegend6
        '
        Me.PictureBoxLegend6.BackColor = System.Drawing.Color.LightCoral
        Me.PictureBoxLegend6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend6, "PictureBoxLegend6")
        Me.PictureBoxLegend6.Name = "PictureBoxLegend6"
        Me.PictureBoxLegend6.TabStop = False
        '
        'LabelLegend6
        '
        resources.ApplyResources(Me.LabelLegend6, "LabelLegend6")
        Me.LabelLegend6.Name = "LabelLegend6"
        '
        'PictureBoxLegend8
        '
        Me.PictureBoxLegend8.BackColor = System.Drawing.Color.LemonChiffon
        Me.PictureBoxLegend8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend8, "PictureBoxLegend8")
        Me.PictureBoxLegend8.Name = "PictureBoxLegend8"
        Me.PictureBoxLegend8.TabStop = False
        '
        'LabelLegend8
        '
        resources.ApplyResources(Me.LabelLegend8, "LabelLegend8")
        Me.LabelLegend8.Name = "LabelLegend8"
        '
        'PictureBoxLegend10
        '
        Me.PictureBoxLegend10.BackColor = System.Drawing.Color.Yellow
        Me.PictureBoxLegend10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend10, "PictureBoxLegend10")
        Me.PictureBoxLegend10.Name = "PictureBoxLegend10"
        Me.PictureBoxLegend10.TabStop = False
        '
        'LabelLegend10
        '
        resources.ApplyResources(Me.LabelLegend10, "LabelLegend10")
        Me.LabelLegend10.Name = "LabelLegend10"
        '
        'PictureBoxLegend14
        '
        Me.PictureBoxLegend14.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxLegend14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend14, "PictureBoxLegend14")
        Me.PictureBoxLegend14.Name = "PictureBoxLegend14"
        Me.PictureBoxLegend14.TabStop = False
        '
        'LabelLegend14
        '
        resources.ApplyResources(Me.LabelLegend14, "LabelLegend14")
        Me.LabelLegend14.Name = "LabelLegend14"
        '
        'PictureBoxLegend9
        '
        Me.PictureBoxLegend9.BackColor = System.Drawing.Color.LightGreen
        Me.PictureBoxLegend9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend9, "PictureBoxLegend9")
        Me.PictureBoxLegend9.Name = "PictureBoxLegend9"
        Me.PictureBoxLegend9.TabStop = False
        '
        'LabelLegend9
        '
        resources.ApplyResources(Me.LabelLegend9, "LabelLegend9")
        Me.LabelLegend9.Name = "LabelLegend9"
        '
        'PictureBoxLegend11
        '
        Me.PictureBoxLegend11.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBoxLegend11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend11, "PictureBoxLegend11")
        Me.PictureBoxLegend11.Name = "PictureBoxLegend11"
        Me.PictureBoxLegend11.TabStop = False
        '
        'LabelLegend11
        '
        resources.ApplyResources(Me.LabelLegend11, "LabelLegend11")
        Me.LabelLegend11.Name = "LabelLegend11"
        '
        'LabelChannels
        '
        resources.ApplyResources(Me.LabelChannels, "LabelChannels")
        Me.LabelChannels.Name = "LabelChannels"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.uxChannelFlow)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'uxChannelFlow
        '
        resources.ApplyResources(Me.uxChannelFlow, "uxChannelFlow")
        Me.uxChannelFlow.Name = "uxChannelFlow"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.TabControlChannelManager)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.EventsOverview1)
        Me.Panel1.Controls.Add(Me.uxOverviewAim)
        Me.Panel1.Controls.Add(Me.uxOverviewLoop)
        Me.Panel1.Controls.Add(Me.dgvCanali)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'EventsOverview1
        '
        resources.ApplyResources(Me.EventsOverview1, "EventsOverview1")
        Me.EventsOverview1.Name = "EventsOverview1"
        '
        'uxOverviewAim
        '
        Me.uxOverviewAim.Address = 0
        Me.uxOverviewAim.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.uxOverviewAim, "uxOverviewAim")
        Me.uxOverviewAim.Name = "uxOverviewAim"
        Me.uxOverviewAim.SelectedChannel = -1
        '
        'uxOverviewLoop
        '
        Me.uxOverviewLoop.Address = 0
        resources.ApplyResources(Me.uxOverviewLoop, "uxOverviewLoop")
        Me.uxOverviewLoop.Name = "uxOverviewLoop"
        Me.uxOverviewLoop.SelectedChannel = -1
        '
        'dgvCanali
        '
        Me.dgvCanali.AllowUserToAddRows = False
        Me.dgvCanali.AllowUserToDeleteRows = False
        Me.dgvCanali.AllowUserToResizeRows = False
        Me.dgvCanali.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCanali.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCanali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.ModAddr, Me.RealModAddr, Me.Column5, Me.Column6, Me.Column7})
        resources.ApplyResources(Me.dgvCanali, "dgvCanali")
        Me.dgvCanali.MultiSelect = False
        Me.dgvCanali.Name = "dgvCanali"
        Me.dgvCanali.ReadOnly = True
        Me.dgvCanali.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "DescTipoMod"
        Me.Column1.FillWeight = 151.0152!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "IDZona"
        Me.Column2.FillWeight = 60.56287!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "DescZona"
        Me.Column3.FillWeight = 171.1897!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ModAddr
        '
        Me.ModAddr.DataPropertyName = "ModAddr"
        Me.ModAddr.FillWeight = 50.0!
        resources.ApplyResources(Me.ModAddr, "ModAddr")
        Me.ModAddr.Name = "ModAddr"
        Me.ModAddr.ReadOnly = True
        '
        'RealModAddr
        '
        Me.RealModAddr.DataPropertyName = "RealModAddr"
        Me.RealModAddr.FillWeight = 58.80992!
        resources.ApplyResources(Me.RealModAddr, "RealModAddr")
        Me.RealModAddr.Name = "RealModAddr"
        Me.RealModAddr.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Address"
        Me.Column5.FillWeight = 66.0428!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "Ridondante"
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column6.FillWeight = 85.59486!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "DescChan"
        Me.Column7.FillWeight = 256.7846!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblMaintenance)
        Me.Panel3.Controls.Add(Me.lblRedundant)
        Me.Panel3.Controls.Add(Me.lblModule)
        Me.Panel3.Controls.Add(Me.CtlRedundantWarning1)
        Me.Panel3.Controls.Add(Me.CtlSoglie1)
        Me.Panel3.Controls.Add(Me.LabelChannelValue)
        Me.Panel3.Controls.Add(Me.LabelModule)
        Me.Panel3.Controls.Add(Me.LabelRedundantTitle)
        Me.Panel3.Controls.Add(Me.LabelProfileTitle)
        Me.Panel3.Controls.Add(Me.LabelGasTitle)
        Me.Panel3.Controls.Add(Me.LabelDetectorTitle)
        Me.Panel3.Controls.Add(Me.lblProfile)
        Me.Panel3.Controls.Add(Me.lblGas)
        Me.Panel3.Controls.Add(Me.lblDetector)
        Me.Panel3.Controls.Add(Me.ButtonResetChannel)
        Me.Panel3.Controls.Add(Me.ButtonCloneChannel)
        Me.Panel3.Controls.Add(Me.LabelMantenaceInterval)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'lblMaintenance
        '
        resources.ApplyResources(Me.lblMaintenance, "lblMaintenance")
        Me.lblMaintenance.ForeColor = System.Drawing.Color.Navy
        Me.lblMaintenance.Name = "lblMaintenance"
        '
        'lblRedundant
        '
        resources.ApplyResources(Me.lblRedundant, "lblRedundant")
        Me.lblRedundant.ForeColor = System.Drawing.Color.Navy
        Me.lblRedundant.Name = "lblRedundant"
        '
        'lblModule
        '
        resources.ApplyResources(Me.lblModule, "lblModule")
        Me.lblModule.ForeColor = System.Drawing.Color.Navy
        Me.lblModule.Name = "lblModule"
        '
        'CtlRedundantWarning1
        '
        resources.ApplyResources(Me.CtlRedundantWarning1, "CtlRedundantWarning1")
        Me.CtlRedundantWarning1.Name = "CtlRedundantWarning1"
        '
        'CtlSoglie1
        '
        resources.ApplyResources(Me.CtlSoglie1, "CtlSoglie1")
        Me.CtlSoglie1.Name = "CtlSoglie1"
        '
        'LabelChannelValue
        '
        resources.ApplyResources(Me.LabelChannelValue, "LabelChannelValue")
        Me.LabelChannelValue.ForeColor = System.Drawing.Color.Navy
        Me.LabelChannelValue.Name = "LabelChannelValue"
        '
        'LabelModule
        '
        resources.ApplyResources(Me.LabelModule, "LabelModule")
        Me.LabelModule.ForeColor = System.Drawing.Color.Navy
        Me.LabelModule.Name = "LabelModule"
        '
        'LabelRedundantTitle
        '
        resources.ApplyResources(Me.LabelRedundantTitle, "LabelRedundantTitle")
        Me.LabelRedundantTitle.ForeColor = System.Drawing.Color.Navy
        Me.LabelRedundantTitle.Name = "LabelRedundantTitle"
        '
        'LabelProfileTitle
        '
        resources.ApplyResources(Me.LabelProfileTitle, "LabelProfileTitle")
        Me.LabelProfileTitle.ForeColor = System.Drawing.Color.Navy
        Me.LabelProfileTitle.Name = "LabelProfileTitle"
        '
        'LabelGasTitle
        '
        resources.ApplyResources(Me.LabelGasTitle, "LabelGasTitle")
        Me.LabelGasTitle.ForeColor = System.Drawing.Color.Navy
        Me.LabelGasTitle.Name = "LabelGasTitle"
        '
        'LabelDetectorTitle
        '
        resources.ApplyResources(Me.LabelDetectorTitle, "LabelDetectorTitle")
        Me.LabelDetectorTitle.ForeColor = System.Drawing.Color.Navy
        Me.LabelDetectorTitle.Name = "LabelDetectorTitle"
        '
        'lblProfile
        '
        resources.ApplyResources(Me.lblProfile, "lblProfile")
        Me.lblProfile.ForeColor = System.Drawing.Color.Navy
        Me.lblProfile.Name = "lblProfile"
        '
        'lblGas
        '
        resources.ApplyResources(Me.lblGas, "lblGas")
        Me.lblGas.ForeColor = System.Drawing.Color.Navy
        Me.lblGas.Name = "lblGas"
        '
        'lblDetector
        '
        resources.ApplyResources(Me.lblDetector, "lblDetector")
        Me.lblDetector.ForeColor = System.Drawing.Color.Navy
        Me.lblDetector.Name = "lblDetector"
        '
        'ButtonResetChannel
        '
        resources.ApplyResources(Me.ButtonResetChannel, "ButtonResetChannel")
        Me.ButtonResetChannel.Name = "ButtonResetChannel"
        Me.ButtonResetChannel.UseVisualStyleBackColor = True
        '
        'ButtonCloneChannel
        '
        resources.ApplyResources(Me.ButtonCloneChannel, "ButtonCloneChannel")
        Me.ButtonCloneChannel.Name = "ButtonCloneChannel"
        Me.ButtonCloneChannel.UseVisualStyleBackColor = True
        '
        'LabelMantenaceInterval
        '
        resources.ApplyResources(Me.LabelMantenaceInterval, "LabelMantenaceInterval")
        Me.LabelMantenaceInterval.ForeColor = System.Drawing.Color.Navy
        Me.LabelMantenaceInterval.Name = "LabelMantenaceInterval"
        '
        'TabControlChannelManager
        '
        Me.TabControlChannelManager.Controls.Add(Me.TabPageDetector)
        Me.TabControlChannelManager.Controls.Add(Me.TabPageAllarmSettings)
        Me.TabControlChannelManager.Controls.Add(Me.TabPageAreaRedundancy)
        resources.ApplyResources(Me.TabControlChannelManager, "TabControlChannelManager")
        Me.TabControlChannelManager.Name = "TabControlChannelManager"
        Me.TabControlChannelManager.SelectedIndex = 0
        '
        'TabPageDetector
        '
        resources.ApplyResources(Me.TabPageDetector, "TabPageDetector")
        Me.TabPageDetector.Controls.Add(Me.gbInputType)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxZones)
        Me.TabPageDetector.Controls.Add(Me.btnNewDet)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxDetectorModel)
        Me.TabPageDetector.Controls.Add(Me.LabelDetectorModel)
        Me.TabPageDetector.Controls.Add(Me.chkDisableBuzzer)
        Me.TabPageDetector.Controls.Add(Me.LabelDetectorType)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxChannelDescription)
        Me.TabPageDetector.Controls.Add(Me.TextBoxGasValue)
        Me.TabPageDetector.Controls.Add(Me.TextBoxModuleDescr)
        Me.TabPageDetector.Controls.Add(Me.TextBoxModuleOtherInfo)
        Me.TabPageDetector.Controls.Add(Me.Label13)
        Me.TabPageDetector.Controls.Add(Me.LabelChannelZone)
        Me.TabPageDetector.Controls.Add(Me.Label11)
        Me.TabPageDetector.Controls.Add(Me.TextBoxRange)
        Me.TabPageDetector.Controls.Add(Me.LabelRange)
        Me.TabPageDetector.Controls.Add(Me.TextBoxFullScale)
        Me.TabPageDetector.Controls.Add(Me.TextBoxDescription)
        Me.TabPageDetector.Controls.Add(Me.TextBoxFormula)
        Me.TabPageDetector.Controls.Add(Me.LabelDescription)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxGasType)
        Me.TabPageDetector.Controls.Add(Me.LabelLEL)
        Me.TabPageDetector.Controls.Add(Me.LabelFormula)
        Me.TabPageDetector.Controls.Add(Me.LabelGasType)
        Me.TabPageDetector.Controls.Add(Me.LabelChannelDescription)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxLinearizationTable)
        Me.TabPageDetector.Controls.Add(Me.LabelLinearizationTable)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxFullscales)
        Me.TabPageDetector.Controls.Add(Me.LabelFullScale)
        Me.TabPageDetector.Controls.Add(Me.ComboBoxProfile)
        Me.TabPageDetector.Controls.Add(Me.LabelProfile)
        Me.TabPageDetector.Name = "TabPageDetector"
        Me.TabPageDetector.UseVisualStyleBackColor = True
        '
        'gbInputType
        '
        Me.gbInputType.Controls.Add(Me.FlowLayoutPanel2)
        resources.ApplyResources(Me.gbInputType, "gbInputType")
        Me.gbInputType.Name = "gbInputType"
        Me.gbInputType.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.rbDetector)
        Me.FlowLayoutPanel2.Controls.Add(Me.rbRemoteACK)
        resources.ApplyResources(Me.FlowLayoutPanel2, "FlowLayoutPanel2")
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        '
        'rbDetector
        '
        resources.ApplyResources(Me.rbDetector, "rbDetector")
        Me.rbDetector.Name = "rbDetector"
        Me.rbDetector.UseVisualStyleBackColor = True
        '
        'rbRemoteACK
        '
        resources.ApplyResources(Me.rbRemoteACK, "rbRemoteACK")
        Me.rbRemoteACK.Name = "rbRemoteACK"
        Me.rbRemoteACK.Tag = "5"
        Me.rbRemoteACK.UseVisualStyleBackColor = True
        '
        'ComboBoxZones
        '
        Me.ComboBoxZones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxZones, "ComboBoxZones")
        Me.ComboBoxZones.FormattingEnabled = True
        Me.ComboBoxZones.Name = "ComboBoxZones"
        '
        'btnNewDet
        '
        resources.ApplyResources(Me.btnNewDet, "btnNewDet")
        Me.btnNewDet.Name = "btnNewDet"
        Me.btnNewDet.UseVisualStyleBackColor = True
        '
        'ComboBoxDetectorModel
        '
        Me.ComboBoxDetectorModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxDetectorModel, "ComboBoxDetectorModel")
        Me.ComboBoxDetectorModel.FormattingEnabled = True
        Me.ComboBoxDetectorModel.Name = "ComboBoxDetectorModel"
        '
        'LabelDetectorModel
        '
        resources.ApplyResources(Me.LabelDetectorModel, "LabelDetectorModel")
        Me.LabelDetectorModel.Name = "LabelDetectorModel"
        '
        'chkDisableBuzzer
        '
        resources.ApplyResources(Me.chkDisableBuzzer, "chkDisableBuzzer")
        Me.chkDisableBuzzer.Name = "chkDisableBuzzer"
        Me.chkDisableBuzzer.UseVisualStyleBackColor = True
        '
        'LabelDetectorType
        '
        resources.ApplyResources(Me.LabelDetectorType, "LabelDetectorType")
        Me.LabelDetectorType.Name = "LabelDetectorType"
        '
        'ComboBoxChannelDescription
        '
        Me.ComboBoxChannelDescription.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxChannelDescription, "ComboBoxChannelDescription")
        Me.ComboBoxChannelDescription.Name = "ComboBoxChannelDescription"
        Me.ComboBoxChannelDescription.Sorted = True
        '
        'TextBoxGasValue
        '
        resources.ApplyResources(Me.TextBoxGasValue, "TextBoxGasValue")
        Me.TextBoxGasValue.Name = "TextBoxGasValue"
        '
        'TextBoxModuleDescr
        '
        resources.ApplyResources(Me.TextBoxModuleDescr, "TextBoxModuleDescr")
        Me.TextBoxModuleDescr.Name = "TextBoxModuleDescr"
        '
        'TextBoxModuleOtherInfo
        '
        resources.ApplyResources(Me.TextBoxModuleOtherInfo, "TextBoxModuleOtherInfo")
        Me.TextBoxModuleOtherInfo.Name = "TextBoxModuleOtherInfo"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'LabelChannelZone
        '
        resources.ApplyResources(Me.LabelChannelZone, "LabelChannelZone")
        Me.LabelChannelZone.Name = "LabelChannelZone"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'TextBoxRange
        '
        resources.ApplyResources(Me.TextBoxRange, "TextBoxRange")
        Me.TextBoxRange.Name = "TextBoxRange"
        '
        'LabelRange
        '
        resources.ApplyResources(Me.LabelRange, "LabelRange")
        Me.LabelRange.Name = "LabelRange"
        '
        'TextBoxFullScale
        '
        resources.ApplyResources(Me.TextBoxFullScale, "TextBoxFullScale")
        Me.TextBoxFullScale.Name = "TextBoxFullScale"
        '
        'TextBoxDescription
        '
        resources.ApplyResources(Me.TextBoxDescription, "TextBoxDescription")
        Me.TextBoxDescription.Name = "TextBoxDescription"
        '
        'TextBoxFormula
        '
        resources.ApplyResources(Me.TextBoxFormula, "TextBoxFormula")
        Me.TextBoxFormula.Name = "TextBoxFormula"
        '
        'LabelDescription
        '
        resources.ApplyResources(Me.LabelDescription, "LabelDescription")
        Me.LabelDescription.Name = "LabelDescription"
        '
        'ComboBoxGasType
        '
        Me.ComboBoxGasType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxGasType, "ComboBoxGasType")
        Me.ComboBoxGasType.FormattingEnabled = True
        Me.ComboBoxGasType.Name = "ComboBoxGasType"
        '
        'LabelLEL
        '
        resources.ApplyResources(Me.LabelLEL, "LabelLEL")
        Me.LabelLEL.Name = "LabelLEL"
        '
        'LabelFormula
        '
        resources.ApplyResources(Me.LabelFormula, "LabelFormula")
        Me.LabelFormula.Name = "LabelFormula"
        '
        'LabelGasType
        '
        resources.ApplyResources(Me.LabelGasType, "LabelGasType")
        Me.LabelGasType.Name = "LabelGasType"
        '
        'LabelChannelDescription
        '
        resources.ApplyResources(Me.LabelChannelDescription, "LabelChannelDescription")
        Me.LabelChannelDescription.Name = "LabelChannelDescription"
        '
        'ComboBoxLinearizationTable
        '
        Me.ComboBoxLinearizationTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLinearizationTable.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxLinearizationTable, "ComboBoxLinearizationTable")
        Me.ComboBoxLinearizationTable.Name = "ComboBoxLinearizationTable"
        '
        'LabelLinearizationTable
        '
        resources.ApplyResources(Me.LabelLinearizationTable, "LabelLinearizationTable")
        Me.LabelLinearizationTable.Name = "LabelLinearizationTable"
        '
        'ComboBoxFullscales
        '
        Me.ComboBoxFullscales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxFullscales, "ComboBoxFullscales")
        Me.ComboBoxFullscales.FormattingEnabled = True
        Me.ComboBoxFullscales.Name = "ComboBoxFullscales"
        '
        'LabelFullScale
        '
        resources.ApplyResources(Me.LabelFullScale, "LabelFullScale")
        Me.LabelFullScale.Name = "LabelFullScale"
        '
        'ComboBoxProfile
        '
        Me.ComboBoxProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProfile.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxProfile, "ComboBoxProfile")
        Me.ComboBoxProfile.Name = "ComboBoxProfile"
        '
        'LabelProfile
        '
        resources.ApplyResources(Me.LabelProfile, "LabelProfile")
        Me.LabelProfile.Name = "LabelProfile"
        '
        'TabPageAllarmSettings
        '
        resources.ApplyResources(Me.TabPageAllarmSettings, "TabPageAllarmSettings")
        Me.TabPageAllarmSettings.Controls.Add(Me.CtlAllarmi1)
        Me.TabPageAllarmSettings.Name = "TabPageAllarmSettings"
        Me.TabPageAllarmSettings.UseVisualStyleBackColor = True
        '
        'CtlAllarmi1
        '
        resources.ApplyResources(Me.CtlAllarmi1, "CtlAllarmi1")
        Me.CtlAllarmi1.Name = "CtlAllarmi1"
        '
        'TabPageAreaRedundancy
        '
        resources.ApplyResources(Me.TabPageAreaRedundancy, "TabPageAreaRedundancy")
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedChan)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedChannel)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedModType)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedModuletype)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedDet)
        Me.TabPageAreaRedundancy.Controls.Add(Me.ButtonRemoveRedundantChannel)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedGas)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedDetector)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedProf)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedGas)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedMod)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedProfile)
        Me.TabPageAreaRedundancy.Controls.Add(Me.lblRedBus)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedModule)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedBus)
        Me.TabPageAreaRedundancy.Controls.Add(Me.ButtonChangeRedundantChannel)
        Me.TabPageAreaRedundancy.Controls.Add(Me.LabelRedundantChannel)
        Me.TabPageAreaRedundancy.Name = "TabPageAreaRedundancy"
        Me.TabPageAreaRedundancy.UseVisualStyleBackColor = True
        '
        'lblRedChan
        '
        resources.ApplyResources(Me.lblRedChan, "lblRedChan")
        Me.lblRedChan.Name = "lblRedChan"
        '
        'LabelRedChannel
        '
        resources.ApplyResources(Me.LabelRedChannel, "LabelRedChannel")
        Me.LabelRedChannel.Name = "LabelRedChannel"
        '
        'lblRedModType
        '
        resources.ApplyResources(Me.lblRedModType, "lblRedModType")
        Me.lblRedModType.Name = "lblRedModType"
        '
        'LabelRedModuletype
        '
        resources.ApplyResources(Me.LabelRedModuletype, "LabelRedModuletype")
        Me.LabelRedModuletype.Name = "LabelRedModuletype"
        '
        'lblRedDet
        '
        resources.ApplyResources(Me.lblRedDet, "lblRedDet")
        Me.lblRedDet.Name = "lblRedDet"
        '
        'ButtonRemoveRedundantChannel
        '
        Me.ButtonRemoveRedundantChannel.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ButtonRemoveRedundantChannel, "ButtonRemoveRedundantChannel")
        Me.ButtonRemoveRedundantChannel.Name = "ButtonRemoveRedundantChannel"
        Me.ButtonRemoveRedundantChannel.UseVisualStyleBackColor = False
        '
        'lblRedGas
        '
        resources.ApplyResources(Me.lblRedGas, "lblRedGas")
        Me.lblRedGas.Name = "lblRedGas"
        '
        'LabelRedDetector
        '
        resources.ApplyResources(Me.LabelRedDetector, "LabelRedDetector")
        Me.LabelRedDetector.Name = "LabelRedDetector"
        '
        'lblRedProf
        '
        resources.ApplyResources(Me.lblRedProf, "lblRedProf")
        Me.lblRedProf.Name = "lblRedProf"
        '
        'LabelRedGas
        '
        resources.ApplyResources(Me.LabelRedGas, "LabelRedGas")
        Me.LabelRedGas.Name = "LabelRedGas"
        '
        'lblRedMod
        '
        resources.ApplyResources(Me.lblRedMod, "lblRedMod")
        Me.lblRedMod.Name = "lblRedMod"
        '
        'LabelRedProfile
        '
        resources.ApplyResources(Me.LabelRedProfile, "LabelRedProfile")
        Me.LabelRedProfile.Name = "LabelRedProfile"
        '
        'lblRedBus
        '
        resources.ApplyResources(Me.lblRedBus, "lblRedBus")
        Me.lblRedBus.Name = "lblRedBus"
        '
        'LabelRedModule
        '
        resources.ApplyResources(Me.LabelRedModule, "LabelRedModule")
        Me.LabelRedModule.Name = "LabelRedModule"
        '
        'LabelRedBus
        '
        resources.ApplyResources(Me.LabelRedBus, "LabelRedBus")
        Me.LabelRedBus.Name = "LabelRedBus"
        '
        'ButtonChangeRedundantChannel
        '
        Me.ButtonChangeRedundantChannel.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ButtonChangeRedundantChannel, "ButtonChangeRedundantChannel")
        Me.ButtonChangeRedundantChannel.Name = "ButtonChangeRedundantChannel"
        Me.ButtonChangeRedundantChannel.UseVisualStyleBackColor = False
        '
        'LabelRedundantChannel
        '
        resources.ApplyResources(Me.LabelRedundantChannel, "LabelRedundantChannel")
        Me.LabelRedundantChannel.Name = "LabelRedundantChannel"
        '
        'tmrPerAttivareCanale
        '
        Me.tmrPerAttivareCanale.Interval = 1000
        '
        'PageCanali
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel11)
        Me.Name = "PageCanali"
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBoxLegend6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvCanali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabControlChannelManager.ResumeLayout(False)
        Me.TabPageDetector.ResumeLayout(False)
        Me.TabPageDetector.PerformLayout()
        Me.gbInputType.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.TabPageAllarmSettings.ResumeLayout(False)
        Me.TabPageAreaRedundancy.ResumeLayout(False)
        Me.TabPageAreaRedundancy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBoxLegend6 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend6 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend8 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend8 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend10 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend14 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend14 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend9 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend9 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend11 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend11 As System.Windows.Forms.Label
    Friend WithEvents LabelChannels As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents uxChannelFlow As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TabControlChannelManager As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDetector As System.Windows.Forms.TabPage
    Friend WithEvents chkDisableBuzzer As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDetectorType As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChannelDescription As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxGasValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxModuleDescr As System.Windows.Forms.Label
    Friend WithEvents TextBoxModuleOtherInfo As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelChannelZone As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRange As System.Windows.Forms.Label
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents TextBoxFullScale As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.Label
    Friend WithEvents TextBoxFormula As System.Windows.Forms.Label
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGasType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLEL As System.Windows.Forms.Label
    Friend WithEvents LabelFormula As System.Windows.Forms.Label
    Friend WithEvents LabelGasType As System.Windows.Forms.Label
    Friend WithEvents LabelChannelDescription As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLinearizationTable As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLinearizationTable As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFullscales As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFullScale As System.Windows.Forms.Label
    Friend WithEvents ComboBoxProfile As System.Windows.Forms.ComboBox
    Friend WithEvents LabelProfile As System.Windows.Forms.Label
    Friend WithEvents TabPageAllarmSettings As System.Windows.Forms.TabPage
    Friend WithEvents CtlAllarmi1 As CtlAllarmi
    Friend WithEvents TabPageAreaRedundancy As System.Windows.Forms.TabPage
    Friend WithEvents LabelRedChannel As System.Windows.Forms.Label
    Friend WithEvents LabelRedModuletype As System.Windows.Forms.Label
    Friend WithEvents ButtonRemoveRedundantChannel As System.Windows.Forms.Button
    Friend WithEvents LabelRedDetector As System.Windows.Forms.Label
    Friend WithEvents LabelRedGas As System.Windows.Forms.Label
    Friend WithEvents LabelRedProfile As System.Windows.Forms.Label
    Friend WithEvents LabelRedModule As System.Windows.Forms.Label
    Friend WithEvents LabelRedBus As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeRedundantChannel As System.Windows.Forms.Button
    Friend WithEvents LabelRedundantChannel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CtlRedundantWarning1 As obdelia.CtlRedundantWarning
    Friend WithEvents CtlSoglie1 As CtlSoglie
    Friend WithEvents LabelChannelValue As System.Windows.Forms.Label
    Friend WithEvents LabelModule As System.Windows.Forms.Label
    Friend WithEvents LabelRedundantTitle As System.Windows.Forms.Label
    Friend WithEvents LabelProfileTitle As System.Windows.Forms.Label
    Friend WithEvents LabelGasTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetectorTitle As System.Windows.Forms.Label
    Friend WithEvents lblProfile As System.Windows.Forms.Label
    Friend WithEvents lblGas As System.Windows.Forms.Label
    Friend WithEvents lblDetector As System.Windows.Forms.Label
    Friend WithEvents ButtonResetChannel As System.Windows.Forms.Button
    Friend WithEvents ButtonCloneChannel As System.Windows.Forms.Button
    Friend WithEvents LabelMantenaceInterval As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgvCanali As System.Windows.Forms.DataGridView
    Friend WithEvents uxOverviewLoop As LOOPOverview
    Friend WithEvents uxOverviewAim As AIMOverview
    Friend WithEvents EventsOverview1 As EventsOverview
    Friend WithEvents lblMaintenance As System.Windows.Forms.Label
    Friend WithEvents lblRedundant As System.Windows.Forms.Label
    Friend WithEvents lblModule As System.Windows.Forms.Label
    Friend WithEvents lblRedChan As System.Windows.Forms.Label
    Friend WithEvents lblRedModType As System.Windows.Forms.Label
    Friend WithEvents lblRedDet As System.Windows.Forms.Label
    Friend WithEvents lblRedGas As System.Windows.Forms.Label
    Friend WithEvents lblRedProf As System.Windows.Forms.Label
    Friend WithEvents lblRedMod As System.Windows.Forms.Label
    Friend WithEvents lblRedBus As System.Windows.Forms.Label
    Friend WithEvents tmrPerAttivareCanale As System.Windows.Forms.Timer
    Friend WithEvents ComboBoxDetectorModel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDetectorModel As System.Windows.Forms.Label
    Friend WithEvents btnNewDet As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModAddr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RealModAddr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxZones As System.Windows.Forms.ComboBox
    Friend WithEvents gbInputType As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents rbDetector As System.Windows.Forms.RadioButton
    Friend WithEvents rbRemoteACK As System.Windows.Forms.RadioButton

End Class
