<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChannelReset
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelChannelReset = New System.Windows.Forms.Label()
        Me.RadioButtonChannelResetThis = New System.Windows.Forms.RadioButton()
        Me.RadioButtonChannelResetAll = New System.Windows.Forms.RadioButton()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelChannelReset
        '
        Me.LabelChannelReset.Location = New System.Drawing.Point(12, 12)
        Me.LabelChannelReset.Size = New System.Drawing.Size(376, 34)
        Me.LabelChannelReset.Text = "This channel has a redundant channel. Choose what to reset."
        Me.LabelChannelReset.Name = "LabelChannelReset"
        Me.Controls.Add(Me.LabelChannelReset)
        '
        'RadioButtonChannelResetThis
        '
        Me.RadioButtonChannelResetThis.Checked = True
        Me.RadioButtonChannelResetThis.Location = New System.Drawing.Point(15, 52)
        Me.RadioButtonChannelResetThis.Size = New System.Drawing.Size(370, 22)
        Me.RadioButtonChannelResetThis.Text = "Reset this channel only"
        Me.RadioButtonChannelResetThis.Name = "RadioButtonChannelResetThis"
        Me.Controls.Add(Me.RadioButtonChannelResetThis)
        '
        'RadioButtonChannelResetAll
        '
        Me.RadioButtonChannelResetAll.Location = New System.Drawing.Point(15, 78)
        Me.RadioButtonChannelResetAll.Size = New System.Drawing.Size(370, 22)
        Me.RadioButtonChannelResetAll.Text = "Reset this channel and its redundant channel"
        Me.RadioButtonChannelResetAll.Name = "RadioButtonChannelResetAll"
        Me.Controls.Add(Me.RadioButtonChannelResetAll)
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(198, 112)
        Me.ButtonOk.Size = New System.Drawing.Size(90, 26)
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Name = "ButtonOk"
        Me.Controls.Add(Me.ButtonOk)
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(298, 112)
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 26)
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.Controls.Add(Me.ButtonCancel)
        '
        'ChannelReset
        '
        Me.AcceptButton = Me.ButtonOk
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChannelReset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Channel reset"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelChannelReset As System.Windows.Forms.Label
    Friend WithEvents RadioButtonChannelResetThis As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonChannelResetAll As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

End Class
