<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PageModuli
    Inherits System.Windows.Forms.UserControl

    'UserControl1 esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageModuli))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpAIM = New System.Windows.Forms.TabPage()
        Me.dgvAim = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonModifyModuleAIM = New System.Windows.Forms.Button()
        Me.ButtonDeleteModuleAIM = New System.Windows.Forms.Button()
        Me.ButtonAddModuleAim = New System.Windows.Forms.Button()
        Me.tpLoop = New System.Windows.Forms.TabPage()
        Me.dgvLoop = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonAddModuleLoop = New System.Windows.Forms.Button()
        Me.ButtonDeleteModuleLoop = New System.Windows.Forms.Button()
        Me.ButtonModuleLoop = New System.Windows.Forms.Button()
        Me.tpSensori = New System.Windows.Forms.TabPage()
        Me.dgvSensors = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ModifySensor = New System.Windows.Forms.Button()
        Me.DeleteSensor = New System.Windows.Forms.Button()
        Me.AddSensor = New System.Windows.Forms.Button()
        Me.tpRele = New System.Windows.Forms.TabPage()
        Me.dgvRelay = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ModifyRelay = New System.Windows.Forms.Button()
        Me.DeleteRelay = New System.Windows.Forms.Button()
        Me.AddRelay = New System.Windows.Forms.Button()
        Me.tpMonitor = New System.Windows.Forms.TabPage()
        Me.dgvMonitor = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ModifyMonitor = New System.Windows.Forms.Button()
        Me.DeleteMonitor = New System.Windows.Forms.Button()
        Me.AddMonitor = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblContinue = New System.Windows.Forms.Label()
        Me.lblModuleWithRelays = New System.Windows.Forms.Label()
        Me.lblMaxOut = New System.Windows.Forms.Label()
        Me.lblMaxIn = New System.Windows.Forms.Label()
        Me.uxOverviewModuli = New obdelia.ModuleOverview()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressModRelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RealAddressModRelay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RealAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.tpAIM.SuspendLayout()
        CType(Me.dgvAim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.tpLoop.SuspendLayout()
        CType(Me.dgvLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.tpSensori.SuspendLayout()
        CType(Me.dgvSensors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tpRele.SuspendLayout()
        CType(Me.dgvRelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.tpMonitor.SuspendLayout()
        CType(Me.dgvMonitor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpAIM)
        Me.TabControl1.Controls.Add(Me.tpLoop)
        Me.TabControl1.Controls.Add(Me.tpSensori)
        Me.TabControl1.Controls.Add(Me.tpRele)
        Me.TabControl1.Controls.Add(Me.tpMonitor)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tpAIM
        '
        Me.tpAIM.Controls.Add(Me.dgvAim)
        Me.tpAIM.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.tpAIM, "tpAIM")
        Me.tpAIM.Name = "tpAIM"
        Me.tpAIM.UseVisualStyleBackColor = True
        '
        'dgvAim
        '
        Me.dgvAim.AllowUserToAddRows = False
        Me.dgvAim.AllowUserToDeleteRows = False
        Me.dgvAim.AllowUserToOrderColumns = True
        Me.dgvAim.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvAim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAim.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column8, Me.Column6})
        resources.ApplyResources(Me.dgvAim, "dgvAim")
        Me.dgvAim.Name = "dgvAim"
        Me.dgvAim.ReadOnly = True
        Me.dgvAim.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "IDZona"
        Me.Column1.FillWeight = 20.0!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "DescZona"
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "DescMod"
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Address"
        Me.Column4.FillWeight = 20.0!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "OtherInfo"
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "Loop"
        Me.Column6.FillWeight = 50.0!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonModifyModuleAIM)
        Me.Panel1.Controls.Add(Me.ButtonDeleteModuleAIM)
        Me.Panel1.Controls.Add(Me.ButtonAddModuleAim)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'ButtonModifyModuleAIM
        '
        resources.ApplyResources(Me.ButtonModifyModuleAIM, "ButtonModifyModuleAIM")
        Me.ButtonModifyModuleAIM.Name = "ButtonModifyModuleAIM"
        Me.ButtonModifyModuleAIM.UseVisualStyleBackColor = True
        '
        'ButtonDeleteModuleAIM
        '
        resources.ApplyResources(Me.ButtonDeleteModuleAIM, "ButtonDeleteModuleAIM")
        Me.ButtonDeleteModuleAIM.Name = "ButtonDeleteModuleAIM"
        Me.ButtonDeleteModuleAIM.UseVisualStyleBackColor = True
        '
        'ButtonAddModuleAim
        '
        resources.ApplyResources(Me.ButtonAddModuleAim, "ButtonAddModuleAim")
        Me.ButtonAddModuleAim.Name = "ButtonAddModuleAim"
        Me.ButtonAddModuleAim.UseVisualStyleBackColor = True
        '
        'tpLoop
        '
        Me.tpLoop.Controls.Add(Me.dgvLoop)
        Me.tpLoop.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.tpLoop, "tpLoop")
        Me.tpLoop.Name = "tpLoop"
        Me.tpLoop.UseVisualStyleBackColor = True
        '
        'dgvLoop
        '
        Me.dgvLoop.AllowUserToAddRows = False
        Me.dgvLoop.AllowUserToDeleteRows = False
        Me.dgvLoop.AllowUserToOrderColumns = True
        Me.dgvLoop.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvLoop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLoop.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column7})
        resources.ApplyResources(Me.dgvLoop, "dgvLoop")
        Me.dgvLoop.Name = "dgvLoop"
        Me.dgvLoop.ReadOnly = True
        Me.dgvLoop.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDZona"
        Me.DataGridViewTextBoxColumn1.FillWeight = 20.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DescZona"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DescMod"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn4.FillWeight = 20.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OtherInfo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "Loop"
        Me.Column7.FillWeight = 50.0!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ButtonAddModuleLoop)
        Me.Panel4.Controls.Add(Me.ButtonDeleteModuleLoop)
        Me.Panel4.Controls.Add(Me.ButtonModuleLoop)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'ButtonAddModuleLoop
        '
        resources.ApplyResources(Me.ButtonAddModuleLoop, "ButtonAddModuleLoop")
        Me.ButtonAddModuleLoop.Name = "ButtonAddModuleLoop"
        Me.ButtonAddModuleLoop.UseVisualStyleBackColor = True
        '
        'ButtonDeleteModuleLoop
        '
        resources.ApplyResources(Me.ButtonDeleteModuleLoop, "ButtonDeleteModuleLoop")
        Me.ButtonDeleteModuleLoop.Name = "ButtonDeleteModuleLoop"
        Me.ButtonDeleteModuleLoop.UseVisualStyleBackColor = True
        '
        'ButtonModuleLoop
        '
        resources.ApplyResources(Me.ButtonModuleLoop, "ButtonModuleLoop")
        Me.ButtonModuleLoop.Name = "ButtonModuleLoop"
        Me.ButtonModuleLoop.UseVisualStyleBackColor = True
        '
        'tpSensori
        '
        Me.tpSensori.Controls.Add(Me.dgvSensors)
        Me.tpSensori.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.tpSensori, "tpSensori")
        Me.tpSensori.Name = "tpSensori"
        Me.tpSensori.UseVisualStyleBackColor = True
        '
        'dgvSensors
        '
        Me.dgvSensors.AllowUserToAddRows = False
        Me.dgvSensors.AllowUserToDeleteRows = False
        Me.dgvSensors.AllowUserToOrderColumns = True
        Me.dgvSensors.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSensors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSensors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column9})
        resources.ApplyResources(Me.dgvSensors, "dgvSensors")
        Me.dgvSensors.Name = "dgvSensors"
        Me.dgvSensors.ReadOnly = True
        Me.dgvSensors.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "IDZona"
        Me.DataGridViewTextBoxColumn6.FillWeight = 20.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DescZona"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DescMod"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn9.FillWeight = 20.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OtherInfo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "Loop"
        Me.Column9.FillWeight = 50.0!
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ModifySensor)
        Me.Panel2.Controls.Add(Me.DeleteSensor)
        Me.Panel2.Controls.Add(Me.AddSensor)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'ModifySensor
        '
        resources.ApplyResources(Me.ModifySensor, "ModifySensor")
        Me.ModifySensor.Name = "ModifySensor"
        Me.ModifySensor.UseVisualStyleBackColor = True
        '
        'DeleteSensor
        '
        resources.ApplyResources(Me.DeleteSensor, "DeleteSensor")
        Me.DeleteSensor.Name = "DeleteSensor"
        Me.DeleteSensor.UseVisualStyleBackColor = True
        '
        'AddSensor
        '
        resources.ApplyResources(Me.AddSensor, "AddSensor")
        Me.AddSensor.Name = "AddSensor"
        Me.AddSensor.UseVisualStyleBackColor = True
        '
        'tpRele
        '
        Me.tpRele.Controls.Add(Me.dgvRelay)
        Me.tpRele.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.tpRele, "tpRele")
        Me.tpRele.Name = "tpRele"
        Me.tpRele.UseVisualStyleBackColor = True
        '
        'dgvRelay
        '
        Me.dgvRelay.AllowUserToAddRows = False
        Me.dgvRelay.AllowUserToDeleteRows = False
        Me.dgvRelay.AllowUserToOrderColumns = True
        Me.dgvRelay.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRelay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRelay.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.AddressModRelay, Me.RealAddressModRelay, Me.Column5, Me.DataGridViewTextBoxColumn15, Me.Column10})
        resources.ApplyResources(Me.dgvRelay, "dgvRelay")
        Me.dgvRelay.Name = "dgvRelay"
        Me.dgvRelay.ReadOnly = True
        Me.dgvRelay.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ModifyRelay)
        Me.Panel3.Controls.Add(Me.DeleteRelay)
        Me.Panel3.Controls.Add(Me.AddRelay)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'ModifyRelay
        '
        resources.ApplyResources(Me.ModifyRelay, "ModifyRelay")
        Me.ModifyRelay.Name = "ModifyRelay"
        Me.ModifyRelay.UseVisualStyleBackColor = True
        '
        'DeleteRelay
        '
        resources.ApplyResources(Me.DeleteRelay, "DeleteRelay")
        Me.DeleteRelay.Name = "DeleteRelay"
        Me.DeleteRelay.UseVisualStyleBackColor = True
        '
        'AddRelay
        '
        resources.ApplyResources(Me.AddRelay, "AddRelay")
        Me.AddRelay.Name = "AddRelay"
        Me.AddRelay.UseVisualStyleBackColor = True
        '
        'tpMonitor
        '
        Me.tpMonitor.Controls.Add(Me.dgvMonitor)
        Me.tpMonitor.Controls.Add(Me.Panel6)
        resources.ApplyResources(Me.tpMonitor, "tpMonitor")
        Me.tpMonitor.Name = "tpMonitor"
        Me.tpMonitor.UseVisualStyleBackColor = True
        '
        'dgvMonitor
        '
        Me.dgvMonitor.AllowUserToAddRows = False
        Me.dgvMonitor.AllowUserToDeleteRows = False
        Me.dgvMonitor.AllowUserToOrderColumns = True
        Me.dgvMonitor.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMonitor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMonitor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.RealAddress, Me.Address, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        resources.ApplyResources(Me.dgvMonitor, "dgvMonitor")
        Me.dgvMonitor.Name = "dgvMonitor"
        Me.dgvMonitor.ReadOnly = True
        Me.dgvMonitor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ModifyMonitor)
        Me.Panel6.Controls.Add(Me.DeleteMonitor)
        Me.Panel6.Controls.Add(Me.AddMonitor)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'ModifyMonitor
        '
        resources.ApplyResources(Me.ModifyMonitor, "ModifyMonitor")
        Me.ModifyMonitor.Name = "ModifyMonitor"
        Me.ModifyMonitor.UseVisualStyleBackColor = True
        '
        'DeleteMonitor
        '
        resources.ApplyResources(Me.DeleteMonitor, "DeleteMonitor")
        Me.DeleteMonitor.Name = "DeleteMonitor"
        Me.DeleteMonitor.UseVisualStyleBackColor = True
        '
        'AddMonitor
        '
        resources.ApplyResources(Me.AddMonitor, "AddMonitor")
        Me.AddMonitor.Name = "AddMonitor"
        Me.AddMonitor.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblContinue)
        Me.Panel5.Controls.Add(Me.lblModuleWithRelays)
        Me.Panel5.Controls.Add(Me.lblMaxOut)
        Me.Panel5.Controls.Add(Me.lblMaxIn)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'lblContinue
        '
        resources.ApplyResources(Me.lblContinue, "lblContinue")
        Me.lblContinue.Name = "lblContinue"
        '
        'lblModuleWithRelays
        '
        resources.ApplyResources(Me.lblModuleWithRelays, "lblModuleWithRelays")
        Me.lblModuleWithRelays.Name = "lblModuleWithRelays"
        '
        'lblMaxOut
        '
        resources.ApplyResources(Me.lblMaxOut, "lblMaxOut")
        Me.lblMaxOut.Name = "lblMaxOut"
        '
        'lblMaxIn
        '
        resources.ApplyResources(Me.lblMaxIn, "lblMaxIn")
        Me.lblMaxIn.Name = "lblMaxIn"
        '
        'uxOverviewModuli
        '
        resources.ApplyResources(Me.uxOverviewModuli, "uxOverviewModuli")
        Me.uxOverviewModuli.BackColor = System.Drawing.Color.White
        Me.uxOverviewModuli.Name = "uxOverviewModuli"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "IDZona"
        Me.DataGridViewTextBoxColumn11.FillWeight = 11.38804!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DescZona"
        Me.DataGridViewTextBoxColumn12.FillWeight = 56.94021!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DescMod"
        Me.DataGridViewTextBoxColumn13.FillWeight = 56.94021!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'AddressModRelay
        '
        Me.AddressModRelay.DataPropertyName = "Address"
        Me.AddressModRelay.FillWeight = 20.0!
        resources.ApplyResources(Me.AddressModRelay, "AddressModRelay")
        Me.AddressModRelay.Name = "AddressModRelay"
        Me.AddressModRelay.ReadOnly = True
        '
        'RealAddressModRelay
        '
        Me.RealAddressModRelay.DataPropertyName = "RealAddress"
        Me.RealAddressModRelay.FillWeight = 20.0!
        resources.ApplyResources(Me.RealAddressModRelay, "RealAddressModRelay")
        Me.RealAddressModRelay.Name = "RealAddressModRelay"
        Me.RealAddressModRelay.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Extension"
        Me.Column5.FillWeight = 11.38804!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OtherInfo"
        Me.DataGridViewTextBoxColumn15.FillWeight = 56.94021!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "Loop"
        Me.Column10.FillWeight = 28.47011!
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "IDZona"
        Me.DataGridViewTextBoxColumn16.FillWeight = 16.00937!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DescZona"
        Me.DataGridViewTextBoxColumn17.FillWeight = 80.04686!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DescMod"
        Me.DataGridViewTextBoxColumn18.FillWeight = 80.04686!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'RealAddress
        '
        Me.RealAddress.DataPropertyName = "RealAddress"
        Me.RealAddress.FillWeight = 20.0!
        resources.ApplyResources(Me.RealAddress, "RealAddress")
        Me.RealAddress.Name = "RealAddress"
        Me.RealAddress.ReadOnly = True
        '
        'Address
        '
        Me.Address.DataPropertyName = "Address"
        Me.Address.FillWeight = 16.00937!
        resources.ApplyResources(Me.Address, "Address")
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OtherInfo"
        Me.DataGridViewTextBoxColumn20.FillWeight = 80.04686!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Loop"
        Me.DataGridViewTextBoxColumn21.FillWeight = 40.02343!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'PageModuli
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.uxOverviewModuli)
        Me.Name = "PageModuli"
        Me.TabControl1.ResumeLayout(False)
        Me.tpAIM.ResumeLayout(False)
        CType(Me.dgvAim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tpLoop.ResumeLayout(False)
        CType(Me.dgvLoop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.tpSensori.ResumeLayout(False)
        CType(Me.dgvSensors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tpRele.ResumeLayout(False)
        CType(Me.dgvRelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tpMonitor.ResumeLayout(False)
        CType(Me.dgvMonitor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uxOverviewModuli As obdelia.ModuleOverview
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpAIM As System.Windows.Forms.TabPage
    Friend WithEvents tpLoop As System.Windows.Forms.TabPage
    Friend WithEvents tpSensori As System.Windows.Forms.TabPage
    Friend WithEvents tpRele As System.Windows.Forms.TabPage
    Friend WithEvents ButtonDeleteModuleAIM As System.Windows.Forms.Button
    Friend WithEvents ButtonModifyModuleAIM As System.Windows.Forms.Button
    Friend WithEvents ButtonAddModuleAim As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonAddModuleLoop As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteModuleLoop As System.Windows.Forms.Button
    Friend WithEvents ButtonModuleLoop As System.Windows.Forms.Button
    Friend WithEvents dgvAim As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgvLoop As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSensors As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ModifySensor As System.Windows.Forms.Button
    Friend WithEvents DeleteSensor As System.Windows.Forms.Button
    Friend WithEvents AddSensor As System.Windows.Forms.Button
    Friend WithEvents dgvRelay As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ModifyRelay As System.Windows.Forms.Button
    Friend WithEvents DeleteRelay As System.Windows.Forms.Button
    Friend WithEvents AddRelay As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblContinue As System.Windows.Forms.Label
    Friend WithEvents lblModuleWithRelays As System.Windows.Forms.Label
    Friend WithEvents lblMaxOut As System.Windows.Forms.Label
    Friend WithEvents lblMaxIn As System.Windows.Forms.Label
    Friend WithEvents tpMonitor As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ModifyMonitor As System.Windows.Forms.Button
    Friend WithEvents DeleteMonitor As System.Windows.Forms.Button
    Friend WithEvents AddMonitor As System.Windows.Forms.Button
    Friend WithEvents dgvMonitor As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressModRelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RealAddressModRelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RealAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
