<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RedundantChannelAssignment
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
        Me.LabelChannelA = New System.Windows.Forms.Label()
        Me.LabelChannelB = New System.Windows.Forms.Label()
        Me.LabelWarning = New System.Windows.Forms.Label()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelChannelA
        '
        Me.LabelChannelA.Location = New System.Drawing.Point(12, 12)
        Me.LabelChannelA.Size = New System.Drawing.Size(416, 22)
        Me.LabelChannelA.Name = "LabelChannelA"
        Me.Controls.Add(Me.LabelChannelA)
        '
        'LabelChannelB
        '
        Me.LabelChannelB.Location = New System.Drawing.Point(12, 38)
        Me.LabelChannelB.Size = New System.Drawing.Size(416, 22)
        Me.LabelChannelB.Name = "LabelChannelB"
        Me.Controls.Add(Me.LabelChannelB)
        '
        'LabelWarning
        '
        Me.LabelWarning.Location = New System.Drawing.Point(12, 64)
        Me.LabelWarning.Size = New System.Drawing.Size(416, 36)
        Me.LabelWarning.Text = "The second channel is already configured. Its settings will be replaced by those of the first channel. Continue?"
        Me.LabelWarning.Name = "LabelWarning"
        Me.Controls.Add(Me.LabelWarning)
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(238, 108)
        Me.ButtonOk.Size = New System.Drawing.Size(90, 26)
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Name = "ButtonOk"
        Me.Controls.Add(Me.ButtonOk)
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(338, 108)
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 26)
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.Controls.Add(Me.ButtonCancel)
        '
        'RedundantChannelAssignment
        '
        Me.AcceptButton = Me.ButtonOk
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(440, 146)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RedundantChannelAssignment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Redundant channel assignment"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelChannelA As System.Windows.Forms.Label
    Friend WithEvents LabelChannelB As System.Windows.Forms.Label
    Friend WithEvents LabelWarning As System.Windows.Forms.Label
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

End Class
