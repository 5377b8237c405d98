<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordManagement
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
        Me.uxGrid = New System.Windows.Forms.DataGridView()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'uxGrid
        '
        Me.uxGrid.AllowUserToAddRows = True
        Me.uxGrid.Location = New System.Drawing.Point(12, 12)
        Me.uxGrid.Size = New System.Drawing.Size(456, 220)
        Me.uxGrid.Name = "uxGrid"
        Me.Controls.Add(Me.uxGrid)
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(278, 242)
        Me.ButtonOk.Size = New System.Drawing.Size(90, 26)
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Name = "ButtonOk"
        Me.Controls.Add(Me.ButtonOk)
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(378, 242)
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 26)
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.Controls.Add(Me.ButtonCancel)
        '
        'PasswordManagement
        '
        Me.AcceptButton = Me.ButtonOk
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(480, 280)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PasswordManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Control panel users"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button

End Class
