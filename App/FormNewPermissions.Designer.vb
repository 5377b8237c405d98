<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNewPermissions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNewPermissions))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxUser = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxUserLevel = New System.Windows.Forms.Label()
        Me.uxConfirm = New System.Windows.Forms.Button()
        Me.uxCancel = New System.Windows.Forms.Button()
        Me.uxSetDef = New System.Windows.Forms.Button()
        Me.uxPermissions = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'uxUser
        '
        resources.ApplyResources(Me.uxUser, "uxUser")
        Me.uxUser.Name = "uxUser"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'uxUserLevel
        '
        resources.ApplyResources(Me.uxUserLevel, "uxUserLevel")
        Me.uxUserLevel.Name = "uxUserLevel"
        '
        'uxConfirm
        '
        Me.uxConfirm.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.uxConfirm, "uxConfirm")
        Me.uxConfirm.Name = "uxConfirm"
        Me.uxConfirm.UseVisualStyleBackColor = True
        '
        'uxCancel
        '
        Me.uxCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.uxCancel, "uxCancel")
        Me.uxCancel.Name = "uxCancel"
        Me.uxCancel.UseVisualStyleBackColor = True
        '
        'uxSetDef
        '
        resources.ApplyResources(Me.uxSetDef, "uxSetDef")
        Me.uxSetDef.Name = "uxSetDef"
        Me.uxSetDef.UseVisualStyleBackColor = True
        '
        'uxPermissions
        '
        Me.uxPermissions.CheckOnClick = True
        Me.uxPermissions.FormattingEnabled = True
        resources.ApplyResources(Me.uxPermissions, "uxPermissions")
        Me.uxPermissions.Name = "uxPermissions"
        '
        'FormNewPermissions
        '
        Me.AcceptButton = Me.uxConfirm
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.uxCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.uxPermissions)
        Me.Controls.Add(Me.uxSetDef)
        Me.Controls.Add(Me.uxCancel)
        Me.Controls.Add(Me.uxConfirm)
        Me.Controls.Add(Me.uxUserLevel)
        Me.Controls.Add(Me.uxUser)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormNewPermissions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxUser As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxUserLevel As System.Windows.Forms.Label
    Friend WithEvents uxConfirm As System.Windows.Forms.Button
    Friend WithEvents uxCancel As System.Windows.Forms.Button
    Friend WithEvents uxSetDef As System.Windows.Forms.Button
    Friend WithEvents uxPermissions As System.Windows.Forms.CheckedListBox
End Class
