<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlManageEvents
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtlManageEvents))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbSensore = New System.Windows.Forms.RadioButton()
        Me.rbModulo = New System.Windows.Forms.RadioButton()
        Me.rbGenerico = New System.Windows.Forms.RadioButton()
        Me.lblLatchDescription = New System.Windows.Forms.Label()
        Me.pnlRelaySensor = New System.Windows.Forms.Panel()
        Me.btnModifySensor = New System.Windows.Forms.Button()
        Me.lblVotingSensor = New System.Windows.Forms.Label()
        Me.btnAddSensor = New System.Windows.Forms.Button()
        Me.dgvEventsSensors = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SensEvent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rbVotingSensor = New System.Windows.Forms.RadioButton()
        Me.rbOrSensor = New System.Windows.Forms.RadioButton()
        Me.cmbEventTypeSensor = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlRelayModule = New System.Windows.Forms.Panel()
        Me.btnModifyModule = New System.Windows.Forms.Button()
        Me.lblVotingModulo = New System.Windows.Forms.Label()
        Me.btnAddModule = New System.Windows.Forms.Button()
        Me.rbVotingModule = New System.Windows.Forms.RadioButton()
        Me.rbOrModule = New System.Windows.Forms.RadioButton()
        Me.cmbEventTypeModule = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgvEventsModules = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModEvent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlRelayGeneric = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblLatchOn = New System.Windows.Forms.Label()
        Me.lblLatchingOff = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkE5 = New System.Windows.Forms.CheckBox()
        Me.chkE4 = New System.Windows.Forms.CheckBox()
        Me.chkE16 = New System.Windows.Forms.CheckBox()
        Me.chkE12 = New System.Windows.Forms.CheckBox()
        Me.chkE3 = New System.Windows.Forms.CheckBox()
        Me.chkE15 = New System.Windows.Forms.CheckBox()
        Me.chkE2 = New System.Windows.Forms.CheckBox()
        Me.chkE11 = New System.Windows.Forms.CheckBox()
        Me.chkE14 = New System.Windows.Forms.CheckBox()
        Me.chkE1 = New System.Windows.Forms.CheckBox()
        Me.chkE10 = New System.Windows.Forms.CheckBox()
        Me.chkE13 = New System.Windows.Forms.CheckBox()
        Me.chkE9 = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LatchButton1 = New LatchButton()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.pnlRelaySensor.SuspendLayout()
        CType(Me.dgvEventsSensors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRelayModule.SuspendLayout()
        CType(Me.dgvEventsModules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRelayGeneric.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.rbSensore)
        Me.FlowLayoutPanel2.Controls.Add(Me.rbModulo)
        Me.FlowLayoutPanel2.Controls.Add(Me.rbGenerico)
        Me.FlowLayoutPanel2.Controls.Add(Me.LatchButton1)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblLatchDescription)
        resources.ApplyResources(Me.FlowLayoutPanel2, "FlowLayoutPanel2")
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        '
        'rbSensore
        '
        resources.ApplyResources(Me.rbSensore, "rbSensore")
        Me.rbSensore.Name = "rbSensore"
        Me.rbSensore.UseVisualStyleBackColor = True
        '
        'rbModulo
        '
        resources.ApplyResources(Me.rbModulo, "rbModulo")
        Me.rbModulo.Name = "rbModulo"
        Me.rbModulo.UseVisualStyleBackColor = True
        '
        'rbGenerico
        '
        resources.ApplyResources(Me.rbGenerico, "rbGenerico")
        Me.rbGenerico.Name = "rbGenerico"
        Me.rbGenerico.UseVisualStyleBackColor = True
        '
        'lblLatchDescription
        '
        resources.ApplyResources(Me.lblLatchDescription, "lblLatchDescription")
        Me.lblLatchDescription.Name = "lblLatchDescription"
        '
        'pnlRelaySensor
        '
        Me.pnlRelaySensor.Controls.Add(Me.btnModifySensor)
        Me.pnlRelaySensor.Controls.Add(Me.lblVotingSensor)
        Me.pnlRelaySensor.Controls.Add(Me.btnAddSensor)
        Me.pnlRelaySensor.Controls.Add(Me.dgvEventsSensors)
        Me.pnlRelaySensor.Controls.Add(Me.rbVotingSensor)
        Me.pnlRelaySensor.Controls.Add(Me.rbOrSensor)
        Me.pnlRelaySensor.Controls.Add(Me.cmbEventTypeSensor)
        Me.pnlRelaySensor.Controls.Add(Me.Label3)
        Me.pnlRelaySensor.Controls.Add(Me.Label2)
        Me.pnlRelaySensor.Controls.Add(Me.Label8)
        Me.pnlRelaySensor.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.pnlRelaySensor, "pnlRelaySensor")
        Me.pnlRelaySensor.Name = "pnlRelaySensor"
        '
        'btnModifySensor
        '
        resources.ApplyResources(Me.btnModifySensor, "btnModifySensor")
        Me.btnModifySensor.Name = "btnModifySensor"
        Me.btnModifySensor.UseVisualStyleBackColor = True
        '
        'lblVotingSensor
        '
        resources.ApplyResources(Me.lblVotingSensor, "lblVotingSensor")
        Me.lblVotingSensor.Name = "lblVotingSensor"
        '
        'btnAddSensor
        '
        resources.ApplyResources(Me.btnAddSensor, "btnAddSensor")
        Me.btnAddSensor.Name = "btnAddSensor"
        Me.btnAddSensor.UseVisualStyleBackColor = True
        '
        'dgvEventsSensors
        '
        Me.dgvEventsSensors.AllowUserToAddRows = False
        Me.dgvEventsSensors.AllowUserToDeleteRows = False
        Me.dgvEventsSensors.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvEventsSensors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEventsSensors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.SensEvent})
        resources.ApplyResources(Me.dgvEventsSensors, "dgvEventsSensors")
        Me.dgvEventsSensors.Name = "dgvEventsSensors"
        Me.dgvEventsSensors.ReadOnly = True
        Me.dgvEventsSensors.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Channel"
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Descr"
        Me.Column2.FillWeight = 200.0!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Detector"
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'SensEvent
        '
        Me.SensEvent.DataPropertyName = "Event"
        resources.ApplyResources(Me.SensEvent, "SensEvent")
        Me.SensEvent.Name = "SensEvent"
        Me.SensEvent.ReadOnly = True
        '
        'rbVotingSensor
        '
        resources.ApplyResources(Me.rbVotingSensor, "rbVotingSensor")
        Me.rbVotingSensor.Name = "rbVotingSensor"
        Me.rbVotingSensor.UseVisualStyleBackColor = True
        '
        'rbOrSensor
        '
        resources.ApplyResources(Me.rbOrSensor, "rbOrSensor")
        Me.rbOrSensor.Checked = True
        Me.rbOrSensor.Name = "rbOrSensor"
        Me.rbOrSensor.TabStop = True
        Me.rbOrSensor.UseVisualStyleBackColor = True
        '
        'cmbEventTypeSensor
        '
        Me.cmbEventTypeSensor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEventTypeSensor.FormattingEnabled = True
        resources.ApplyResources(Me.cmbEventTypeSensor, "cmbEventTypeSensor")
        Me.cmbEventTypeSensor.Name = "cmbEventTypeSensor"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'pnlRelayModule
        '
        Me.pnlRelayModule.Controls.Add(Me.btnModifyModule)
        Me.pnlRelayModule.Controls.Add(Me.lblVotingModulo)
        Me.pnlRelayModule.Controls.Add(Me.btnAddModule)
        Me.pnlRelayModule.Controls.Add(Me.rbVotingModule)
        Me.pnlRelayModule.Controls.Add(Me.rbOrModule)
        Me.pnlRelayModule.Controls.Add(Me.cmbEventTypeModule)
        Me.pnlRelayModule.Controls.Add(Me.Label5)
        Me.pnlRelayModule.Controls.Add(Me.Label6)
        Me.pnlRelayModule.Controls.Add(Me.Label9)
        Me.pnlRelayModule.Controls.Add(Me.dgvEventsModules)
        Me.pnlRelayModule.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.pnlRelayModule, "pnlRelayModule")
        Me.pnlRelayModule.Name = "pnlRelayModule"
        '
        'btnModifyModule
        '
        resources.ApplyResources(Me.btnModifyModule, "btnModifyModule")
        Me.btnModifyModule.Name = "btnModifyModule"
        Me.btnModifyModule.UseVisualStyleBackColor = True
        '
        'lblVotingModulo
        '
        resources.ApplyResources(Me.lblVotingModulo, "lblVotingModulo")
        Me.lblVotingModulo.Name = "lblVotingModulo"
        '
        'btnAddModule
        '
        resources.ApplyResources(Me.btnAddModule, "btnAddModule")
        Me.btnAddModule.Name = "btnAddModule"
        Me.btnAddModule.UseVisualStyleBackColor = True
        '
        'rbVotingModule
        '
        resources.ApplyResources(Me.rbVotingModule, "rbVotingModule")
        Me.rbVotingModule.Name = "rbVotingModule"
        Me.rbVotingModule.UseVisualStyleBackColor = True
        '
        'rbOrModule
        '
        resources.ApplyResources(Me.rbOrModule, "rbOrModule")
        Me.rbOrModule.Checked = True
        Me.rbOrModule.Name = "rbOrModule"
        Me.rbOrModule.TabStop = True
        Me.rbOrModule.UseVisualStyleBackColor = True
        '
        'cmbEventTypeModule
        '
        Me.cmbEventTypeModule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEventTypeModule.FormattingEnabled = True
        resources.ApplyResources(Me.cmbEventTypeModule, "cmbEventTypeModule")
        Me.cmbEventTypeModule.Name = "cmbEventTypeModule"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDark
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'dgvEventsModules
        '
        Me.dgvEventsModules.AllowUserToAddRows = False
        Me.dgvEventsModules.AllowUserToDeleteRows = False
        Me.dgvEventsModules.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvEventsModules.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEventsModules.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.ModEvent})
        resources.ApplyResources(Me.dgvEventsModules, "dgvEventsModules")
        Me.dgvEventsModules.Name = "dgvEventsModules"
        Me.dgvEventsModules.ReadOnly = True
        Me.dgvEventsModules.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Address"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Descr"
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ModuleType"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'ModEvent
        '
        Me.ModEvent.DataPropertyName = "Event"
        resources.ApplyResources(Me.ModEvent, "ModEvent")
        Me.ModEvent.Name = "ModEvent"
        Me.ModEvent.ReadOnly = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'pnlRelayGeneric
        '
        Me.pnlRelayGeneric.Controls.Add(Me.GroupBox2)
        Me.pnlRelayGeneric.Controls.Add(Me.Label7)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE5)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE4)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE16)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE12)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE3)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE15)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE2)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE11)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE14)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE1)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE10)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE13)
        Me.pnlRelayGeneric.Controls.Add(Me.chkE9)
        resources.ApplyResources(Me.pnlRelayGeneric, "pnlRelayGeneric")
        Me.pnlRelayGeneric.Name = "pnlRelayGeneric"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLatchOn)
        Me.GroupBox2.Controls.Add(Me.lblLatchingOff)
        Me.GroupBox2.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'lblLatchOn
        '
        resources.ApplyResources(Me.lblLatchOn, "lblLatchOn")
        Me.lblLatchOn.Name = "lblLatchOn"
        '
        'lblLatchingOff
        '
        resources.ApplyResources(Me.lblLatchingOff, "lblLatchingOff")
        Me.lblLatchingOff.Name = "lblLatchingOff"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'chkE5
        '
        resources.ApplyResources(Me.chkE5, "chkE5")
        Me.chkE5.Name = "chkE5"
        Me.chkE5.UseVisualStyleBackColor = True
        '
        'chkE4
        '
        resources.ApplyResources(Me.chkE4, "chkE4")
        Me.chkE4.Name = "chkE4"
        Me.chkE4.UseVisualStyleBackColor = True
        '
        'chkE16
        '
        resources.ApplyResources(Me.chkE16, "chkE16")
        Me.chkE16.Name = "chkE16"
        Me.chkE16.UseVisualStyleBackColor = True
        '
        'chkE12
        '
        resources.ApplyResources(Me.chkE12, "chkE12")
        Me.chkE12.Name = "chkE12"
        Me.chkE12.UseVisualStyleBackColor = True
        '
        'chkE3
        '
        resources.ApplyResources(Me.chkE3, "chkE3")
        Me.chkE3.Name = "chkE3"
        Me.chkE3.UseVisualStyleBackColor = True
        '
        'chkE15
        '
        resources.ApplyResources(Me.chkE15, "chkE15")
        Me.chkE15.Name = "chkE15"
        Me.chkE15.UseVisualStyleBackColor = True
        '
        'chkE2
        '
        resources.ApplyResources(Me.chkE2, "chkE2")
        Me.chkE2.Name = "chkE2"
        Me.chkE2.UseVisualStyleBackColor = True
        '
        'chkE11
        '
        resources.ApplyResources(Me.chkE11, "chkE11")
        Me.chkE11.Name = "chkE11"
        Me.chkE11.UseVisualStyleBackColor = True
        '
        'chkE14
        '
        resources.ApplyResources(Me.chkE14, "chkE14")
        Me.chkE14.Name = "chkE14"
        Me.chkE14.UseVisualStyleBackColor = True
        '
        'chkE1
        '
        resources.ApplyResources(Me.chkE1, "chkE1")
        Me.chkE1.Name = "chkE1"
        Me.chkE1.UseVisualStyleBackColor = True
        '
        'chkE10
        '
        resources.ApplyResources(Me.chkE10, "chkE10")
        Me.chkE10.Name = "chkE10"
        Me.chkE10.UseVisualStyleBackColor = True
        '
        'chkE13
        '
        resources.ApplyResources(Me.chkE13, "chkE13")
        Me.chkE13.Name = "chkE13"
        Me.chkE13.UseVisualStyleBackColor = True
        '
        'chkE9
        '
        resources.ApplyResources(Me.chkE9, "chkE9")
        Me.chkE9.Name = "chkE9"
        Me.chkE9.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRelayModule)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRelayGeneric)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRelaySensor)
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'LatchButton1
        '
        Me.LatchButton1.Latch = LatchState.LatchOn
        resources.ApplyResources(Me.LatchButton1, "LatchButton1")
        Me.LatchButton1.Name = "LatchButton1"
        '
        'CtlManageEvents
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "CtlManageEvents"
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.pnlRelaySensor.ResumeLayout(False)
        Me.pnlRelaySensor.PerformLayout()
        CType(Me.dgvEventsSensors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRelayModule.ResumeLayout(False)
        Me.pnlRelayModule.PerformLayout()
        CType(Me.dgvEventsModules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRelayGeneric.ResumeLayout(False)
        Me.pnlRelayGeneric.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents rbGenerico As RadioButton
    Friend WithEvents rbModulo As RadioButton
    Friend WithEvents rbSensore As RadioButton
    Friend WithEvents pnlRelaySensor As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents btnAddSensor As Button
    Friend WithEvents dgvEventsSensors As DataGridView
    Friend WithEvents rbVotingSensor As RadioButton
    Friend WithEvents rbOrSensor As RadioButton
    Friend WithEvents cmbEventTypeSensor As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlRelayModule As Panel
    Friend WithEvents dgvEventsModules As DataGridView
    Friend WithEvents Label4 As Label
    Friend WithEvents pnlRelayGeneric As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents chkE5 As CheckBox
    Friend WithEvents chkE4 As CheckBox
    Friend WithEvents chkE16 As CheckBox
    Friend WithEvents chkE12 As CheckBox
    Friend WithEvents chkE3 As CheckBox
    Friend WithEvents chkE15 As CheckBox
    Friend WithEvents chkE2 As CheckBox
    Friend WithEvents chkE11 As CheckBox
    Friend WithEvents chkE14 As CheckBox
    Friend WithEvents chkE1 As CheckBox
    Friend WithEvents chkE10 As CheckBox
    Friend WithEvents chkE13 As CheckBox
    Friend WithEvents chkE9 As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents rbVotingModule As RadioButton
    Friend WithEvents rbOrModule As RadioButton
    Friend WithEvents cmbEventTypeModule As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents lblVotingSensor As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents lblVotingModulo As Label
    Friend WithEvents btnAddModule As Button
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents LatchButton1 As LatchButton
    Friend WithEvents lblLatchDescription As Label
    Friend WithEvents lblLatchOn As Label
    Friend WithEvents lblLatchingOff As Label
    Friend WithEvents btnModifySensor As Button
    Friend WithEvents btnModifyModule As Button
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents SensEvent As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ModEvent As DataGridViewTextBoxColumn
End Class
