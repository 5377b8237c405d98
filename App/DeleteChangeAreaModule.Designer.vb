<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteChangeAreaModule
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteChangeAreaModule))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LabelWarning = New System.Windows.Forms.Label()
        Me.LabelLoop = New System.Windows.Forms.Label()
        Me.ComboBoxZone = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelRedundantChannelWarning = New System.Windows.Forms.Label()
        Me.RadioButtonDelete = New System.Windows.Forms.RadioButton()
        Me.RadioButtonChange = New System.Windows.Forms.RadioButton()
        Me.lblInvalidZone = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'LabelWarning
        '
        Me.LabelWarning.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.LabelWarning, "LabelWarning")
        Me.LabelWarning.Name = "LabelWarning"
        '
        'LabelLoop
        '
        resources.ApplyResources(Me.LabelLoop, "LabelLoop")
        Me.LabelLoop.Name = "LabelLoop"
        '
        'ComboBoxZone
        '
        Me.ComboBoxZone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZone.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxZone, "ComboBoxZone")
        Me.ComboBoxZone.Name = "ComboBoxZone"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.My.Resources.Resources.WarningHS
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'LabelRedundantChannelWarning
        '
        resources.ApplyResources(Me.LabelRedundantChannelWarning, "LabelRedundantChannelWarning")
        Me.LabelRedundantChannelWarning.ForeColor = System.Drawing.Color.Red
        Me.LabelRedundantChannelWarning.Name = "LabelRedundantChannelWarning"
        '
        'RadioButtonDelete
        '
        resources.ApplyResources(Me.RadioButtonDelete, "RadioButtonDelete")
        Me.RadioButtonDelete.Name = "RadioButtonDelete"
        Me.RadioButtonDelete.TabStop = True
        Me.RadioButtonDelete.UseVisualStyleBackColor = True
        '
        'RadioButtonChange
        '
        resources.ApplyResources(Me.RadioButtonChange, "RadioButtonChange")
        Me.RadioButtonChange.Checked = True
        Me.RadioButtonChange.Name = "RadioButtonChange"
        Me.RadioButtonChange.TabStop = True
        Me.RadioButtonChange.UseVisualStyleBackColor = True
        '
        'lblInvalidZone
        '
        resources.ApplyResources(Me.lblInvalidZone, "lblInvalidZone")
        Me.lblInvalidZone.Name = "lblInvalidZone"
        '
        'DeleteChangeAreaModule
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.lblInvalidZone)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.RadioButtonChange)
        Me.Controls.Add(Me.RadioButtonDelete)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelRedundantChannelWarning)
        Me.Controls.Add(Me.LabelWarning)
        Me.Controls.Add(Me.LabelLoop)
        Me.Controls.Add(Me.ComboBoxZone)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DeleteChangeAreaModule"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LabelWarning As System.Windows.Forms.Label
    Friend WithEvents LabelLoop As System.Windows.Forms.Label
    Friend WithEvents ComboBoxZone As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelRedundantChannelWarning As System.Windows.Forms.Label
    Friend WithEvents RadioButtonDelete As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonChange As System.Windows.Forms.RadioButton
    Friend WithEvents lblInvalidZone As System.Windows.Forms.Label

End Class
