<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlOperationMode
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtlOperationMode))
        Me.chkDisableCpu2 = New System.Windows.Forms.CheckBox()
        Me.chkDisableCpu1 = New System.Windows.Forms.CheckBox()
        Me.rbSteady = New System.Windows.Forms.RadioButton()
        Me.grpTimed = New System.Windows.Forms.GroupBox()
        Me.lblRangeTimedAct = New System.Windows.Forms.Label()
        Me.txtTimedActDelay = New System.Windows.Forms.TextBox()
        Me.LabelActivationDelayTimed = New System.Windows.Forms.Label()
        Me.lblRangeTimedDeact = New System.Windows.Forms.Label()
        Me.txtTimedDeactDelay = New System.Windows.Forms.TextBox()
        Me.LabelDeactivationDelayTimed = New System.Windows.Forms.Label()
        Me.grpPulsed = New System.Windows.Forms.GroupBox()
        Me.lblRangePulsedOn = New System.Windows.Forms.Label()
        Me.txtPulsedOn = New System.Windows.Forms.TextBox()
        Me.LabelActivationDelayPulsed = New System.Windows.Forms.Label()
        Me.lblRangePulsedOff = New System.Windows.Forms.Label()
        Me.txtPulsedOff = New System.Windows.Forms.TextBox()
        Me.LabelDeactivationDelayPulsed = New System.Windows.Forms.Label()
        Me.grpSteady = New System.Windows.Forms.GroupBox()
        Me.lblRangeSteadyAct = New System.Windows.Forms.Label()
        Me.txtSteadyActDelay = New System.Windows.Forms.TextBox()
        Me.LabelActivationDelay = New System.Windows.Forms.Label()
        Me.lblRangeSteadyDeact = New System.Windows.Forms.Label()
        Me.txtSteadyDeactDelay = New System.Windows.Forms.TextBox()
        Me.LabelDeactivationDelay = New System.Windows.Forms.Label()
        Me.chkNormallyEnergized = New System.Windows.Forms.CheckBox()
        Me.rbPulsed = New System.Windows.Forms.RadioButton()
        Me.rbTimed = New System.Windows.Forms.RadioButton()
        Me.pnlDisableCpu = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpTimed.SuspendLayout()
        Me.grpPulsed.SuspendLayout()
        Me.grpSteady.SuspendLayout()
        Me.pnlDisableCpu.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkDisableCpu2
        '
        resources.ApplyResources(Me.chkDisableCpu2, "chkDisableCpu2")
        Me.chkDisableCpu2.Name = "chkDisableCpu2"
        Me.chkDisableCpu2.UseVisualStyleBackColor = True
        '
        'chkDisableCpu1
        '
        resources.ApplyResources(Me.chkDisableCpu1, "chkDisableCpu1")
        Me.chkDisableCpu1.Name = "chkDisableCpu1"
        Me.chkDisableCpu1.UseVisualStyleBackColor = True
        '
        'rbSteady
        '
        resources.ApplyResources(Me.rbSteady, "rbSteady")
        Me.rbSteady.Checked = True
        Me.rbSteady.Name = "rbSteady"
        Me.rbSteady.TabStop = True
        Me.rbSteady.UseVisualStyleBackColor = True
        '
        'grpTimed
        '
        Me.grpTimed.Controls.Add(Me.lblRangeTimedAct)
        Me.grpTimed.Controls.Add(Me.txtTimedActDelay)
        Me.grpTimed.Controls.Add(Me.LabelActivationDelayTimed)
        Me.grpTimed.Controls.Add(Me.lblRangeTimedDeact)
        Me.grpTimed.Controls.Add(Me.txtTimedDeactDelay)
        Me.grpTimed.Controls.Add(Me.LabelDeactivationDelayTimed)
        resources.ApplyResources(Me.grpTimed, "grpTimed")
        Me.grpTimed.Name = "grpTimed"
        Me.grpTimed.TabStop = False
        '
        'lblRangeTimedAct
        '
        resources.ApplyResources(Me.lblRangeTimedAct, "lblRangeTimedAct")
        Me.lblRangeTimedAct.Name = "lblRangeTimedAct"
        '
        'txtTimedActDelay
        '
        resources.ApplyResources(Me.txtTimedActDelay, "txtTimedActDelay")
        Me.txtTimedActDelay.Name = "txtTimedActDelay"
        '
        'LabelActivationDelayTimed
        '
        resources.ApplyResources(Me.LabelActivationDelayTimed, "LabelActivationDelayTimed")
        Me.LabelActivationDelayTimed.Name = "LabelActivationDelayTimed"
        '
        'lblRangeTimedDeact
        '
        resources.ApplyResources(Me.lblRangeTimedDeact, "lblRangeTimedDeact")
        Me.lblRangeTimedDeact.Name = "lblRangeTimedDeact"
        '
        'txtTimedDeactDelay
        '
        resources.ApplyResources(Me.txtTimedDeactDelay, "txtTimedDeactDelay")
        Me.txtTimedDeactDelay.Name = "txtTimedDeactDelay"
        '
        'LabelDeactivationDelayTimed
        '
        resources.ApplyResources(Me.LabelDeactivationDelayTimed, "LabelDeactivationDelayTimed")
        Me.LabelDeactivationDelayTimed.Name = "LabelDeactivationDelayTimed"
        '
        'grpPulsed
        '
        Me.grpPulsed.Controls.Add(Me.lblRangePulsedOn)
        Me.grpPulsed.Controls.Add(Me.txtPulsedOn)
        Me.grpPulsed.Controls.Add(Me.LabelActivationDelayPulsed)
        Me.grpPulsed.Controls.Add(Me.lblRangePulsedOff)
        Me.grpPulsed.Controls.Add(Me.txtPulsedOff)
        Me.grpPulsed.Controls.Add(Me.LabelDeactivationDelayPulsed)
        resources.ApplyResources(Me.grpPulsed, "grpPulsed")
        Me.grpPulsed.Name = "grpPulsed"
        Me.grpPulsed.TabStop = False
        '
        'lblRangePulsedOn
        '
        resources.ApplyResources(Me.lblRangePulsedOn, "lblRangePulsedOn")
        Me.lblRangePulsedOn.Name = "lblRangePulsedOn"
        '
        'txtPulsedOn
        '
        resources.ApplyResources(Me.txtPulsedOn, "txtPulsedOn")
        Me.txtPulsedOn.Name = "txtPulsedOn"
        '
        'LabelActivationDelayPulsed
        '
        resources.ApplyResources(Me.LabelActivationDelayPulsed, "LabelActivationDelayPulsed")
        Me.LabelActivationDelayPulsed.Name = "LabelActivationDelayPulsed"
        '
        'lblRangePulsedOff
        '
        resources.ApplyResources(Me.lblRangePulsedOff, "lblRangePulsedOff")
        Me.lblRangePulsedOff.Name = "lblRangePulsedOff"
        '
        'txtPulsedOff
        '
        resources.ApplyResources(Me.txtPulsedOff, "txtPulsedOff")
        Me.txtPulsedOff.Name = "txtPulsedOff"
        '
        'LabelDeactivationDelayPulsed
        '
        resources.ApplyResources(Me.LabelDeactivationDelayPulsed, "LabelDeactivationDelayPulsed")
        Me.LabelDeactivationDelayPulsed.Name = "LabelDeactivationDelayPulsed"
        '
        'grpSteady
        '
        Me.grpSteady.Controls.Add(Me.lblRangeSteadyAct)
        Me.grpSteady.Controls.Add(Me.txtSteadyActDelay)
        Me.grpSteady.Controls.Add(Me.LabelActivationDelay)
        Me.grpSteady.Controls.Add(Me.lblRangeSteadyDeact)
        Me.grpSteady.Controls.Add(Me.txtSteadyDeactDelay)
        Me.grpSteady.Controls.Add(Me.LabelDeactivationDelay)
        resources.ApplyResources(Me.grpSteady, "grpSteady")
        Me.grpSteady.Name = "grpSteady"
        Me.grpSteady.TabStop = False
        '
        'lblRangeSteadyAct
        '
        resources.ApplyResources(Me.lblRangeSteadyAct, "lblRangeSteadyAct")
        Me.lblRangeSteadyAct.Name = "lblRangeSteadyAct"
        '
        'txtSteadyActDelay
        '
        resources.ApplyResources(Me.txtSteadyActDelay, "txtSteadyActDelay")
        Me.txtSteadyActDelay.Name = "txtSteadyActDelay"
        '
        'LabelActivationDelay
        '
        resources.ApplyResources(Me.LabelActivationDelay, "LabelActivationDelay")
        Me.LabelActivationDelay.Name = "LabelActivationDelay"
        '
        'lblRangeSteadyDeact
        '
        resources.ApplyResources(Me.lblRangeSteadyDeact, "lblRangeSteadyDeact")
        Me.lblRangeSteadyDeact.Name = "lblRangeSteadyDeact"
        '
        'txtSteadyDeactDelay
        '
        resources.ApplyResources(Me.txtSteadyDeactDelay, "txtSteadyDeactDelay")
        Me.txtSteadyDeactDelay.Name = "txtSteadyDeactDelay"
        '
        'LabelDeactivationDelay
        '
        resources.ApplyResources(Me.LabelDeactivationDelay, "LabelDeactivationDelay")
        Me.LabelDeactivationDelay.Name = "LabelDeactivationDelay"
        '
        'chkNormallyEnergized
        '
        resources.ApplyResources(Me.chkNormallyEnergized, "chkNormallyEnergized")
        Me.chkNormallyEnergized.Checked = True
        Me.chkNormallyEnergized.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNormallyEnergized.Name = "chkNormallyEnergized"
        Me.chkNormallyEnergized.UseVisualStyleBackColor = True
        '
        'rbPulsed
        '
        resources.ApplyResources(Me.rbPulsed, "rbPulsed")
        Me.rbPulsed.Name = "rbPulsed"
        Me.rbPulsed.UseVisualStyleBackColor = True
        '
        'rbTimed
        '
        resources.ApplyResources(Me.rbTimed, "rbTimed")
        Me.rbTimed.Name = "rbTimed"
        Me.rbTimed.UseVisualStyleBackColor = True
        '
        'pnlDisableCpu
        '
        Me.pnlDisableCpu.Controls.Add(Me.chkDisableCpu1)
        Me.pnlDisableCpu.Controls.Add(Me.chkDisableCpu2)
        resources.ApplyResources(Me.pnlDisableCpu, "pnlDisableCpu")
        Me.pnlDisableCpu.Name = "pnlDisableCpu"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        '
        'CtlOperationMode
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlDisableCpu)
        Me.Controls.Add(Me.rbSteady)
        Me.Controls.Add(Me.grpTimed)
        Me.Controls.Add(Me.grpPulsed)
        Me.Controls.Add(Me.grpSteady)
        Me.Controls.Add(Me.chkNormallyEnergized)
        Me.Controls.Add(Me.rbPulsed)
        Me.Controls.Add(Me.rbTimed)
        Me.Name = "CtlOperationMode"
        Me.grpTimed.ResumeLayout(False)
        Me.grpTimed.PerformLayout()
        Me.grpPulsed.ResumeLayout(False)
        Me.grpPulsed.PerformLayout()
        Me.grpSteady.ResumeLayout(False)
        Me.grpSteady.PerformLayout()
        Me.pnlDisableCpu.ResumeLayout(False)
        Me.pnlDisableCpu.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkDisableCpu2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableCpu1 As System.Windows.Forms.CheckBox
    Friend WithEvents rbSteady As System.Windows.Forms.RadioButton
    Friend WithEvents grpTimed As System.Windows.Forms.GroupBox
    Friend WithEvents lblRangeTimedAct As System.Windows.Forms.Label
    Friend WithEvents txtTimedActDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelActivationDelayTimed As System.Windows.Forms.Label
    Friend WithEvents lblRangeTimedDeact As System.Windows.Forms.Label
    Friend WithEvents txtTimedDeactDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeactivationDelayTimed As System.Windows.Forms.Label
    Friend WithEvents grpPulsed As System.Windows.Forms.GroupBox
    Friend WithEvents lblRangePulsedOn As System.Windows.Forms.Label
    Friend WithEvents txtPulsedOn As System.Windows.Forms.TextBox
    Friend WithEvents LabelActivationDelayPulsed As System.Windows.Forms.Label
    Friend WithEvents lblRangePulsedOff As System.Windows.Forms.Label
    Friend WithEvents txtPulsedOff As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeactivationDelayPulsed As System.Windows.Forms.Label
    Friend WithEvents grpSteady As System.Windows.Forms.GroupBox
    Friend WithEvents lblRangeSteadyAct As System.Windows.Forms.Label
    Friend WithEvents txtSteadyActDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelActivationDelay As System.Windows.Forms.Label
    Friend WithEvents lblRangeSteadyDeact As System.Windows.Forms.Label
    Friend WithEvents txtSteadyDeactDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeactivationDelay As System.Windows.Forms.Label
    Friend WithEvents chkNormallyEnergized As System.Windows.Forms.CheckBox
    Friend WithEvents rbPulsed As System.Windows.Forms.RadioButton
    Friend WithEvents rbTimed As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDisableCpu As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
