<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormNewDetector
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNewDetector))
        Me.cmbProfile = New System.Windows.Forms.ComboBox()
        Me.uxModel = New System.Windows.Forms.TextBox()
        Me.cmbUM = New System.Windows.Forms.ComboBox()
        Me.lblProfile = New System.Windows.Forms.Label()
        Me.lblUM = New System.Windows.Forms.Label()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.rbUp = New System.Windows.Forms.RadioButton()
        Me.rbDown = New System.Windows.Forms.RadioButton()
        Me.rbMixed = New System.Windows.Forms.RadioButton()
        Me.lblGas = New System.Windows.Forms.Label()
        Me.cmbGas = New System.Windows.Forms.ComboBox()
        Me.lblTh3 = New System.Windows.Forms.Label()
        Me.lblTh2 = New System.Windows.Forms.Label()
        Me.lblTh1 = New System.Windows.Forms.Label()
        Me.lblFS = New System.Windows.Forms.Label()
        Me.CtlSoglia3 = New CtlSogliaEditor()
        Me.CtlSoglia2 = New CtlSogliaEditor()
        Me.CtlSoglia1 = New CtlSogliaEditor()
        Me.CtlFS = New CtlSogliaEditor()
        Me.SuspendLayout()
        '
        'cmbProfile
        '
        Me.cmbProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfile.FormattingEnabled = True
        resources.ApplyResources(Me.cmbProfile, "cmbProfile")
        Me.cmbProfile.Name = "cmbProfile"
        '
        'uxModel
        '
        resources.ApplyResources(Me.uxModel, "uxModel")
        Me.uxModel.Name = "uxModel"
        '
        'cmbUM
        '
        resources.ApplyResources(Me.cmbUM, "cmbUM")
        Me.cmbUM.FormattingEnabled = True
        Me.cmbUM.Name = "cmbUM"
        '
        'lblProfile
        '
        resources.ApplyResources(Me.lblProfile, "lblProfile")
        Me.lblProfile.Name = "lblProfile"
        '
        'lblUM
        '
        resources.ApplyResources(Me.lblUM, "lblUM")
        Me.lblUM.Name = "lblUM"
        '
        'lblModel
        '
        resources.ApplyResources(Me.lblModel, "lblModel")
        Me.lblModel.Name = "lblModel"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'rbUp
        '
        resources.ApplyResources(Me.rbUp, "rbUp")
        Me.rbUp.Checked = True
        Me.rbUp.Name = "rbUp"
        Me.rbUp.TabStop = True
        Me.rbUp.Tag = "1"
        Me.rbUp.UseVisualStyleBackColor = True
        '
        'rbDown
        '
        resources.ApplyResources(Me.rbDown, "rbDown")
        Me.rbDown.Name = "rbDown"
        Me.rbDown.Tag = "2"
        Me.rbDown.UseVisualStyleBackColor = True
        '
        'rbMixed
        '
        resources.ApplyResources(Me.rbMixed, "rbMixed")
        Me.rbMixed.Name = "rbMixed"
        Me.rbMixed.Tag = "3"
        Me.rbMixed.UseVisualStyleBackColor = True
        '
        'lblGas
        '
        resources.ApplyResources(Me.lblGas, "lblGas")
        Me.lblGas.Name = "lblGas"
        '
        'cmbGas
        '
        Me.cmbGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbGas, "cmbGas")
        Me.cmbGas.FormattingEnabled = True
        Me.cmbGas.Name = "cmbGas"
        '
        'lblTh3
        '
        resources.ApplyResources(Me.lblTh3, "lblTh3")
        Me.lblTh3.Name = "lblTh3"
        '
        'lblTh2
        '
        resources.ApplyResources(Me.lblTh2, "lblTh2")
        Me.lblTh2.Name = "lblTh2"
        '
        'lblTh1
        '
        resources.ApplyResources(Me.lblTh1, "lblTh1")
        Me.lblTh1.Name = "lblTh1"
        '
        'lblFS
        '
        resources.ApplyResources(Me.lblFS, "lblFS")
        Me.lblFS.Name = "lblFS"
        '
        'CtlSoglia3
        '
        resources.ApplyResources(Me.CtlSoglia3, "CtlSoglia3")
        Me.CtlSoglia3.EnableLatch = False
        Me.CtlSoglia3.LatchOn = False
        Me.CtlSoglia3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia3.MaximumScale = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia3.MinimumScale = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia3.Name = "CtlSoglia3"
        Me.CtlSoglia3.Step = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CtlSoglia2
        '
        resources.ApplyResources(Me.CtlSoglia2, "CtlSoglia2")
        Me.CtlSoglia2.EnableLatch = False
        Me.CtlSoglia2.LatchOn = False
        Me.CtlSoglia2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia2.MaximumScale = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia2.MinimumScale = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia2.Name = "CtlSoglia2"
        Me.CtlSoglia2.Step = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CtlSoglia1
        '
        resources.ApplyResources(Me.CtlSoglia1, "CtlSoglia1")
        Me.CtlSoglia1.EnableLatch = False
        Me.CtlSoglia1.LatchOn = False
        Me.CtlSoglia1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia1.MaximumScale = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlSoglia1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia1.MinimumScale = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia1.Name = "CtlSoglia1"
        Me.CtlSoglia1.Step = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlSoglia1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CtlFS
        '
        resources.ApplyResources(Me.CtlFS, "CtlFS")
        Me.CtlFS.EnableLatch = False
        Me.CtlFS.LatchOn = False
        Me.CtlFS.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlFS.MaximumScale = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CtlFS.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlFS.MinimumScale = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlFS.Name = "CtlFS"
        Me.CtlFS.Step = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CtlFS.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'FormNewDetector
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFS)
        Me.Controls.Add(Me.lblTh3)
        Me.Controls.Add(Me.lblTh2)
        Me.Controls.Add(Me.lblTh1)
        Me.Controls.Add(Me.lblGas)
        Me.Controls.Add(Me.cmbGas)
        Me.Controls.Add(Me.rbMixed)
        Me.Controls.Add(Me.rbDown)
        Me.Controls.Add(Me.rbUp)
        Me.Controls.Add(Me.CtlSoglia3)
        Me.Controls.Add(Me.CtlSoglia2)
        Me.Controls.Add(Me.CtlSoglia1)
        Me.Controls.Add(Me.CtlFS)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblModel)
        Me.Controls.Add(Me.lblUM)
        Me.Controls.Add(Me.lblProfile)
        Me.Controls.Add(Me.cmbUM)
        Me.Controls.Add(Me.uxModel)
        Me.Controls.Add(Me.cmbProfile)
        Me.Name = "FormNewDetector"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbProfile As System.Windows.Forms.ComboBox
    Friend WithEvents uxModel As System.Windows.Forms.TextBox
    Friend WithEvents cmbUM As System.Windows.Forms.ComboBox
    Friend WithEvents lblProfile As System.Windows.Forms.Label
    Friend WithEvents lblUM As System.Windows.Forms.Label
    Friend WithEvents lblModel As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents CtlFS As CtlSogliaEditor
    Friend WithEvents CtlSoglia1 As CtlSogliaEditor
    Friend WithEvents CtlSoglia2 As CtlSogliaEditor
    Friend WithEvents CtlSoglia3 As CtlSogliaEditor
    Friend WithEvents rbUp As System.Windows.Forms.RadioButton
    Friend WithEvents rbDown As System.Windows.Forms.RadioButton
    Friend WithEvents rbMixed As System.Windows.Forms.RadioButton
    Friend WithEvents lblGas As Label
    Friend WithEvents cmbGas As ComboBox
    Friend WithEvents lblTh3 As Label
    Friend WithEvents lblTh2 As Label
    Friend WithEvents lblTh1 As Label
    Friend WithEvents lblFS As Label
End Class
