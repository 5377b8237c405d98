Imports obdelia

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageRelay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageRelay))
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblChIgnored = New System.Windows.Forms.Label()
        Me.lblChangeNotPossibile = New System.Windows.Forms.Label()
        Me.lblSysFault = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBoxLegend1 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend1 = New System.Windows.Forms.Label()
        Me.LabelLegend17 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend17 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend4 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend3 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend5 = New System.Windows.Forms.Label()
        Me.LabelLegend16 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend4 = New System.Windows.Forms.PictureBox()
        Me.LabelLegend3 = New System.Windows.Forms.Label()
        Me.LabelLegend2 = New System.Windows.Forms.Label()
        Me.PictureBoxLegend2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLegend5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLegend16 = New System.Windows.Forms.PictureBox()
        Me.LabelRelays = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.uxRelayFlow = New System.Windows.Forms.FlowLayoutPanel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.uxOverviewRelay = New RelayOverview()
        Me.dgvCanali = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModAddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RealModAddr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.CtlRedundantWarning1 = New obdelia.CtlRedundantWarning()
        Me.lblRedundant = New System.Windows.Forms.Label()
        Me.lblModule = New System.Windows.Forms.Label()
        Me.btnResetChannelRelay = New System.Windows.Forms.Button()
        Me.btnCloneRelay = New System.Windows.Forms.Button()
        Me.LabelRelayChannelValue = New System.Windows.Forms.Label()
        Me.LabelOperationMode = New System.Windows.Forms.Label()
        Me.LabelRelayModule = New System.Windows.Forms.Label()
        Me.ComboBoxRelayDescription = New System.Windows.Forms.ComboBox()
        Me.GroupBoxrelaysettings = New System.Windows.Forms.GroupBox()
        Me.CheckBoxHasSettingsG8 = New System.Windows.Forms.CheckBox()
        Me.LabelRelayRedundant = New System.Windows.Forms.Label()
        Me.LabelZoneRelay = New System.Windows.Forms.Label()
        Me.ComboBoxRelayZone = New System.Windows.Forms.ComboBox()
        Me.LabelRelayDescription = New System.Windows.Forms.Label()
        Me.TabControlEventsManager = New System.Windows.Forms.TabControl()
        Me.TabPageEvents = New System.Windows.Forms.TabPage()
        Me.CtlManageEvents1 = New CtlManageEvents()
        Me.TabPageRedundancy = New System.Windows.Forms.TabPage()
        Me.lblRedChan = New System.Windows.Forms.Label()
        Me.LabelRedChannel = New System.Windows.Forms.Label()
        Me.lblRedModType = New System.Windows.Forms.Label()
        Me.lblRedMod = New System.Windows.Forms.Label()
        Me.lblRedBus = New System.Windows.Forms.Label()
        Me.LabelRedundantRelayAddress = New System.Windows.Forms.Label()
        Me.ButtonRemoveRedundantRelay = New System.Windows.Forms.Button()
        Me.LabelRedundantRelayModule = New System.Windows.Forms.Label()
        Me.LabelRedundantRelayBus = New System.Windows.Forms.Label()
        Me.ButtonChangeRedundantRelay = New System.Windows.Forms.Button()
        Me.LabelRedundantRelay = New System.Windows.Forms.Label()
        Me.TabPageRelayMiscelaneous = New System.Windows.Forms.TabPage()
        Me.CtlOperationMode1 = New CtlOperationMode()
        Me.tmrPerAttivareRele = New System.Windows.Forms.Timer(Me.components)
        Me.Panel12.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBoxLegend1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLegend16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvCanali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.GroupBoxrelaysettings.SuspendLayout()
        Me.TabControlEventsManager.SuspendLayout()
        Me.TabPageEvents.SuspendLayout()
        Me.TabPageRedundancy.SuspendLayout()
        Me.TabPageRelayMiscelaneous.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Panel2)
        Me.Panel12.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel12.Controls.Add(Me.LabelRelays)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblChIgnored)
        Me.Panel2.Controls.Add(Me.lblChangeNotPossibile)
        Me.Panel2.Controls.Add(Me.lblSysFault)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'lblChIgnored
        '
        resources.ApplyResources(Me.lblChIgnored, "lblChIgnored")
        Me.lblChIgnored.Name = "lblChIgnored"
        '
        'lblChangeNotPossibile
        '
        resources.ApplyResources(Me.lblChangeNotPossibile, "lblChangeNotPossibile")
        Me.lblChangeNotPossibile.Name = "lblChangeNotPossibile"
        '
        'lblSysFault
        '
        resources.ApplyResources(Me.lblSysFault, "lblSysFault")
        Me.lblSysFault.Name = "lblSysFault"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend17, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend17, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend5, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend16, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend4, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelLegend2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend5, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxLegend16, 4, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'PictureBoxLegend1
        '
        Me.PictureBoxLegend1.BackColor = System.Drawing.Color.LightCoral
        Me.PictureBoxLegend1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend1, "PictureBoxLegend1")
        Me.PictureBoxLegend1.Name = "PictureBoxLegend1"
        Me.PictureBoxLegend1.TabStop = False
        '
        'LabelLegend1
        '
        resources.ApplyResources(Me.LabelLegend1, "LabelLegend1")
        Me.LabelLegend1.Name = "LabelLegend1"
        '
        'LabelLegend17
        '
        resources.ApplyResources(Me.LabelLegend17, "LabelLegend17")
        Me.LabelLegend17.Name = "LabelLegend17"
        '
        'PictureBoxLegend17
        '
        Me.PictureBoxLegend17.BackColor = System.Drawing.Color.DarkCyan
        Me.PictureBoxLegend17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend17, "PictureBoxLegend17")
        Me.PictureBoxLegend17.Name = "PictureBoxLegend17"
        Me.PictureBoxLegend17.TabStop = False
        '
        'LabelLegend4
        '
        resources.ApplyResources(Me.LabelLegend4, "LabelLegend4")
        Me.LabelLegend4.Name = "LabelLegend4"
        '
        'PictureBoxLegend3
        '
        Me.PictureBoxLegend3.BackColor = System.Drawing.Color.Gold
        Me.PictureBoxLegend3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend3, "PictureBoxLegend3")
        Me.PictureBoxLegend3.Name = "PictureBoxLegend3"
        Me.PictureBoxLegend3.TabStop = False
        '
        'LabelLegend5
        '
        resources.ApplyResources(Me.LabelLegend5, "LabelLegend5")
        Me.LabelLegend5.Name = "LabelLegend5"
        '
        'LabelLegend16
        '
        resources.ApplyResources(Me.LabelLegend16, "LabelLegend16")
        Me.LabelLegend16.Name = "LabelLegend16"
        '
        'PictureBoxLegend4
        '
        Me.PictureBoxLegend4.BackColor = System.Drawing.Color.Orange
        Me.PictureBoxLegend4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend4, "PictureBoxLegend4")
        Me.PictureBoxLegend4.Name = "PictureBoxLegend4"
        Me.PictureBoxLegend4.TabStop = False
        '
        'LabelLegend3
        '
        resources.ApplyResources(Me.LabelLegend3, "LabelLegend3")
        Me.LabelLegend3.Name = "LabelLegend3"
        '
        'LabelLegend2
        '
        resources.ApplyResources(Me.LabelLegend2, "LabelLegend2")
        Me.LabelLegend2.Name = "LabelLegend2"
        '
        'PictureBoxLegend2
        '
        Me.PictureBoxLegend2.BackColor = System.Drawing.Color.Red
        Me.PictureBoxLegend2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend2, "PictureBoxLegend2")
        Me.PictureBoxLegend2.Name = "PictureBoxLegend2"
        Me.PictureBoxLegend2.TabStop = False
        '
        'PictureBoxLegend5
        '
        Me.PictureBoxLegend5.BackColor = System.Drawing.Color.Gray
        Me.PictureBoxLegend5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend5, "PictureBoxLegend5")
        Me.PictureBoxLegend5.Name = "PictureBoxLegend5"
        Me.PictureBoxLegend5.TabStop = False
        '
        'PictureBoxLegend16
        '
        Me.PictureBoxLegend16.BackColor = System.Drawing.Color.Cyan
        Me.PictureBoxLegend16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBoxLegend16, "PictureBoxLegend16")
        Me.PictureBoxLegend16.Name = "PictureBoxLegend16"
        Me.PictureBoxLegend16.TabStop = False
        '
        'LabelRelays
        '
        resources.ApplyResources(Me.LabelRelays, "LabelRelays")
        Me.LabelRelays.Name = "LabelRelays"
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
        Me.TabPage1.Controls.Add(Me.uxRelayFlow)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'uxRelayFlow
        '
        resources.ApplyResources(Me.uxRelayFlow, "uxRelayFlow")
        Me.uxRelayFlow.Name = "uxRelayFlow"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.TabControlEventsManager)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.uxOverviewRelay)
        Me.Panel1.Controls.Add(Me.dgvCanali)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'uxOverviewRelay
        '
        Me.uxOverviewRelay.Address = 0
        resources.ApplyResources(Me.uxOverviewRelay, "uxOverviewRelay")
        Me.uxOverviewRelay.Name = "uxOverviewRelay"
        Me.uxOverviewRelay.SelectedChannel = -1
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
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "IDZona"
        Me.Column2.FillWeight = 50.0!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "DescZona"
        Me.Column3.FillWeight = 200.0!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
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
        resources.ApplyResources(Me.RealModAddr, "RealModAddr")
        Me.RealModAddr.Name = "RealModAddr"
        Me.RealModAddr.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Address"
        Me.Column5.FillWeight = 50.0!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "Ridondante"
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "DescChan"
        Me.Column7.FillWeight = 300.0!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.CtlRedundantWarning1)
        Me.Panel15.Controls.Add(Me.lblRedundant)
        Me.Panel15.Controls.Add(Me.lblModule)
        Me.Panel15.Controls.Add(Me.btnResetChannelRelay)
        Me.Panel15.Controls.Add(Me.btnCloneRelay)
        Me.Panel15.Controls.Add(Me.LabelRelayChannelValue)
        Me.Panel15.Controls.Add(Me.LabelOperationMode)
        Me.Panel15.Controls.Add(Me.LabelRelayModule)
        Me.Panel15.Controls.Add(Me.ComboBoxRelayDescription)
        Me.Panel15.Controls.Add(Me.GroupBoxrelaysettings)
        Me.Panel15.Controls.Add(Me.LabelRelayRedundant)
        Me.Panel15.Controls.Add(Me.LabelZoneRelay)
        Me.Panel15.Controls.Add(Me.ComboBoxRelayZone)
        Me.Panel15.Controls.Add(Me.LabelRelayDescription)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        '
        'CtlRedundantWarning1
        '
        resources.ApplyResources(Me.CtlRedundantWarning1, "CtlRedundantWarning1")
        Me.CtlRedundantWarning1.Name = "CtlRedundantWarning1"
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
        'btnResetChannelRelay
        '
        resources.ApplyResources(Me.btnResetChannelRelay, "btnResetChannelRelay")
        Me.btnResetChannelRelay.Name = "btnResetChannelRelay"
        Me.btnResetChannelRelay.UseVisualStyleBackColor = True
        '
        'btnCloneRelay
        '
        resources.ApplyResources(Me.btnCloneRelay, "btnCloneRelay")
        Me.btnCloneRelay.Name = "btnCloneRelay"
        Me.btnCloneRelay.UseVisualStyleBackColor = True
        '
        'LabelRelayChannelValue
        '
        resources.ApplyResources(Me.LabelRelayChannelValue, "LabelRelayChannelValue")
        Me.LabelRelayChannelValue.ForeColor = System.Drawing.Color.Navy
        Me.LabelRelayChannelValue.Name = "LabelRelayChannelValue"
        '
        'LabelOperationMode
        '
        resources.ApplyResources(Me.LabelOperationMode, "LabelOperationMode")
        Me.LabelOperationMode.ForeColor = System.Drawing.Color.Navy
        Me.LabelOperationMode.Name = "LabelOperationMode"
        '
        'LabelRelayModule
        '
        resources.ApplyResources(Me.LabelRelayModule, "LabelRelayModule")
        Me.LabelRelayModule.ForeColor = System.Drawing.Color.Navy
        Me.LabelRelayModule.Name = "LabelRelayModule"
        '
        'ComboBoxRelayDescription
        '
        Me.ComboBoxRelayDescription.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxRelayDescription, "ComboBoxRelayDescription")
        Me.ComboBoxRelayDescription.Name = "ComboBoxRelayDescription"
        Me.ComboBoxRelayDescription.Sorted = True
        '
        'GroupBoxrelaysettings
        '
        Me.GroupBoxrelaysettings.Controls.Add(Me.CheckBoxHasSettingsG8)
        resources.ApplyResources(Me.GroupBoxrelaysettings, "GroupBoxrelaysettings")
        Me.GroupBoxrelaysettings.ForeColor = System.Drawing.Color.Navy
        Me.GroupBoxrelaysettings.Name = "GroupBoxrelaysettings"
        Me.GroupBoxrelaysettings.TabStop = False
        '
        'CheckBoxHasSettingsG8
        '
        resources.ApplyResources(Me.CheckBoxHasSettingsG8, "CheckBoxHasSettingsG8")
        Me.CheckBoxHasSettingsG8.Name = "CheckBoxHasSettingsG8"
        Me.CheckBoxHasSettingsG8.UseVisualStyleBackColor = True
        '
        'LabelRelayRedundant
        '
        resources.ApplyResources(Me.LabelRelayRedundant, "LabelRelayRedundant")
        Me.LabelRelayRedundant.ForeColor = System.Drawing.Color.Navy
        Me.LabelRelayRedundant.Name = "LabelRelayRedundant"
        '
        'LabelZoneRelay
        '
        resources.ApplyResources(Me.LabelZoneRelay, "LabelZoneRelay")
        Me.LabelZoneRelay.ForeColor = System.Drawing.Color.Navy
        Me.LabelZoneRelay.Name = "LabelZoneRelay"
        '
        'ComboBoxRelayZone
        '
        Me.ComboBoxRelayZone.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxRelayZone, "ComboBoxRelayZone")
        Me.ComboBoxRelayZone.Name = "ComboBoxRelayZone"
        Me.ComboBoxRelayZone.Sorted = True
        '
        'LabelRelayDescription
        '
        resources.ApplyResources(Me.LabelRelayDescription, "LabelRelayDescription")
        Me.LabelRelayDescription.ForeColor = System.Drawing.Color.Navy
        Me.LabelRelayDescription.Name = "LabelRelayDescription"
        '
        'TabControlEventsManager
        '
        Me.TabControlEventsManager.Controls.Add(Me.TabPageEvents)
        Me.TabControlEventsManager.Controls.Add(Me.TabPageRedundancy)
        Me.TabControlEventsManager.Controls.Add(Me.TabPageRelayMiscelaneous)
        resources.ApplyResources(Me.TabControlEventsManager, "TabControlEventsManager")
        Me.TabControlEventsManager.Name = "TabControlEventsManager"
        Me.TabControlEventsManager.SelectedIndex = 0
        '
        'TabPageEvents
        '
        resources.ApplyResources(Me.TabPageEvents, "TabPageEvents")
        Me.TabPageEvents.Controls.Add(Me.CtlManageEvents1)
        Me.TabPageEvents.Name = "TabPageEvents"
        Me.TabPageEvents.UseVisualStyleBackColor = True
        '
        'CtlManageEvents1
        '
        resources.ApplyResources(Me.CtlManageEvents1, "CtlManageEvents1")
        Me.CtlManageEvents1.Name = "CtlManageEvents1"
        '
        'TabPageRedundancy
        '
        resources.ApplyResources(Me.TabPageRedundancy, "TabPageRedundancy")
        Me.TabPageRedundancy.Controls.Add(Me.lblRedChan)
        Me.TabPageRedundancy.Controls.Add(Me.LabelRedChannel)
        Me.TabPageRedundancy.Controls.Add(Me.lblRedModType)
        Me.TabPageRedundancy.Controls.Add(Me.lblRedMod)
        Me.TabPageRedundancy.Controls.Add(Me.lblRedBus)
        Me.TabPageRedundancy.Controls.Add(Me.LabelRedundantRelayAddress)
        Me.TabPageRedundancy.Controls.Add(Me.ButtonRemoveRedundantRelay)
        Me.TabPageRedundancy.Controls.Add(Me.LabelRedundantRelayModule)
        Me.TabPageRedundancy.Controls.Add(Me.LabelRedundantRelayBus)
        Me.TabPageRedundancy.Controls.Add(Me.ButtonChangeRedundantRelay)
        Me.TabPageRedundancy.Controls.Add(Me.LabelRedundantRelay)
        Me.TabPageRedundancy.Name = "TabPageRedundancy"
        Me.TabPageRedundancy.UseVisualStyleBackColor = True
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
        'lblRedMod
        '
        resources.ApplyResources(Me.lblRedMod, "lblRedMod")
        Me.lblRedMod.Name = "lblRedMod"
        '
        'lblRedBus
        '
        resources.ApplyResources(Me.lblRedBus, "lblRedBus")
        Me.lblRedBus.Name = "lblRedBus"
        '
        'LabelRedundantRelayAddress
        '
        resources.ApplyResources(Me.LabelRedundantRelayAddress, "LabelRedundantRelayAddress")
        Me.LabelRedundantRelayAddress.Name = "LabelRedundantRelayAddress"
        '
        'ButtonRemoveRedundantRelay
        '
        Me.ButtonRemoveRedundantRelay.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ButtonRemoveRedundantRelay, "ButtonRemoveRedundantRelay")
        Me.ButtonRemoveRedundantRelay.Name = "ButtonRemoveRedundantRelay"
        Me.ButtonRemoveRedundantRelay.UseVisualStyleBackColor = False
        '
        'LabelRedundantRelayModule
        '
        resources.ApplyResources(Me.LabelRedundantRelayModule, "LabelRedundantRelayModule")
        Me.LabelRedundantRelayModule.Name = "LabelRedundantRelayModule"
        '
        'LabelRedundantRelayBus
        '
        resources.ApplyResources(Me.LabelRedundantRelayBus, "LabelRedundantRelayBus")
        Me.LabelRedundantRelayBus.Name = "LabelRedundantRelayBus"
        '
        'ButtonChangeRedundantRelay
        '
        Me.ButtonChangeRedundantRelay.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ButtonChangeRedundantRelay, "ButtonChangeRedundantRelay")
        Me.ButtonChangeRedundantRelay.Name = "ButtonChangeRedundantRelay"
        Me.ButtonChangeRedundantRelay.UseVisualStyleBackColor = False
        '
        'LabelRedundantRelay
        '
        resources.ApplyResources(Me.LabelRedundantRelay, "LabelRedundantRelay")
        Me.LabelRedundantRelay.Name = "LabelRedundantRelay"
        '
        'TabPageRelayMiscelaneous
        '
        resources.ApplyResources(Me.TabPageRelayMiscelaneous, "TabPageRelayMiscelaneous")
        Me.TabPageRelayMiscelaneous.Controls.Add(Me.CtlOperationMode1)
        Me.TabPageRelayMiscelaneous.Name = "TabPageRelayMiscelaneous"
        Me.TabPageRelayMiscelaneous.UseVisualStyleBackColor = True
        '
        'CtlOperationMode1
        '
        resources.ApplyResources(Me.CtlOperationMode1, "CtlOperationMode1")
        Me.CtlOperationMode1.Name = "CtlOperationMode1"
        '
        'tmrPerAttivareRele
        '
        Me.tmrPerAttivareRele.Interval = 1000
        '
        'PageRelay
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel12)
        Me.Name = "PageRelay"
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBoxLegend1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLegend16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvCanali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.GroupBoxrelaysettings.ResumeLayout(False)
        Me.GroupBoxrelaysettings.PerformLayout()
        Me.TabControlEventsManager.ResumeLayout(False)
        Me.TabPageEvents.ResumeLayout(False)
        Me.TabPageRedundancy.ResumeLayout(False)
        Me.TabPageRedundancy.PerformLayout()
        Me.TabPageRelayMiscelaneous.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBoxLegend1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend1 As System.Windows.Forms.Label
    Friend WithEvents LabelLegend17 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend17 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend4 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend3 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend5 As System.Windows.Forms.Label
    Friend WithEvents LabelLegend16 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend4 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLegend3 As System.Windows.Forms.Label
    Friend WithEvents LabelLegend2 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLegend2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLegend5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLegend16 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelRelays As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents uxRelayFlow As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgvCanali As System.Windows.Forms.DataGridView
    Friend WithEvents uxOverviewRelay As RelayOverview
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents btnResetChannelRelay As System.Windows.Forms.Button
    Friend WithEvents btnCloneRelay As System.Windows.Forms.Button
    Friend WithEvents LabelRelayChannelValue As System.Windows.Forms.Label
    Friend WithEvents LabelOperationMode As System.Windows.Forms.Label
    Friend WithEvents LabelRelayModule As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRelayDescription As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxrelaysettings As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxHasSettingsG8 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRelayRedundant As System.Windows.Forms.Label
    Friend WithEvents LabelZoneRelay As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRelayZone As System.Windows.Forms.ComboBox
    Friend WithEvents LabelRelayDescription As System.Windows.Forms.Label
    Friend WithEvents TabControlEventsManager As System.Windows.Forms.TabControl
    Friend WithEvents TabPageEvents As System.Windows.Forms.TabPage
    Friend WithEvents CtlManageEvents1 As CtlManageEvents
    Friend WithEvents TabPageRedundancy As System.Windows.Forms.TabPage
    Friend WithEvents LabelRedundantRelayAddress As System.Windows.Forms.Label
    Friend WithEvents ButtonRemoveRedundantRelay As System.Windows.Forms.Button
    Friend WithEvents LabelRedundantRelayModule As System.Windows.Forms.Label
    Friend WithEvents LabelRedundantRelayBus As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeRedundantRelay As System.Windows.Forms.Button
    Friend WithEvents LabelRedundantRelay As System.Windows.Forms.Label
    Friend WithEvents TabPageRelayMiscelaneous As System.Windows.Forms.TabPage
    Friend WithEvents CtlOperationMode1 As CtlOperationMode
    Friend WithEvents lblModule As System.Windows.Forms.Label
    Friend WithEvents lblRedundant As System.Windows.Forms.Label
    Friend WithEvents CtlRedundantWarning1 As obdelia.CtlRedundantWarning
    Friend WithEvents lblRedModType As Label
    Friend WithEvents lblRedMod As Label
    Friend WithEvents lblRedBus As Label
    Friend WithEvents lblRedChan As Label
    Friend WithEvents LabelRedChannel As System.Windows.Forms.Label
    Friend WithEvents tmrPerAttivareRele As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblSysFault As Label
    Friend WithEvents lblChangeNotPossibile As Label
    Friend WithEvents lblChIgnored As Label
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents ModAddr As DataGridViewTextBoxColumn
    Friend WithEvents RealModAddr As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
End Class
