<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChannelButton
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
    'Può essere modificata solo tramite Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.uxChannel = New System.Windows.Forms.Label()
        Me.CntxMenuButtonChanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemEnable = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDisable = New System.Windows.Forms.ToolStripMenuItem()
        Me.uxRedundant = New System.Windows.Forms.Label()
        Me.uxDescr = New System.Windows.Forms.Label()
        Me.uxProfileImg = New System.Windows.Forms.PictureBox()
        Me.uxSoglia = New System.Windows.Forms.PictureBox()
        Me.CntxMenuButtonChanel.SuspendLayout()
        CType(Me.uxProfileImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxSoglia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxChannel
        '
        Me.uxChannel.BackColor = System.Drawing.Color.White
        Me.uxChannel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChannel.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.uxChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChannel.Location = New System.Drawing.Point(1, 1)
        Me.uxChannel.Name = "uxChannel"
        Me.uxChannel.Size = New System.Drawing.Size(23, 16)
        Me.uxChannel.TabIndex = 0
        Me.uxChannel.Text = "99"
        Me.uxChannel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CntxMenuButtonChanel
        '
        Me.CntxMenuButtonChanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemEnable, Me.ToolStripMenuItemDisable})
        Me.CntxMenuButtonChanel.Name = "CntxMenuButtonChanel"
        Me.CntxMenuButtonChanel.Size = New System.Drawing.Size(113, 48)
        '
        'ToolStripMenuItemEnable
        '
        Me.ToolStripMenuItemEnable.Name = "ToolStripMenuItemEnable"
        Me.ToolStripMenuItemEnable.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenuItemEnable.Text = "Enable"
        '
        'ToolStripMenuItemDisable
        '
        Me.ToolStripMenuItemDisable.Name = "ToolStripMenuItemDisable"
        Me.ToolStripMenuItemDisable.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenuItemDisable.Text = "Disable"
        '
        'uxRedundant
        '
        Me.uxRedundant.AutoSize = True
        Me.uxRedundant.BackColor = System.Drawing.Color.Transparent
        Me.uxRedundant.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.uxRedundant.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxRedundant.Location = New System.Drawing.Point(-1, 26)
        Me.uxRedundant.Margin = New System.Windows.Forms.Padding(0)
        Me.uxRedundant.Name = "uxRedundant"
        Me.uxRedundant.Size = New System.Drawing.Size(63, 12)
        Me.uxRedundant.TabIndex = 2
        Me.uxRedundant.Text = "R M:11 Ch:16"
        '
        'uxDescr
        '
        Me.uxDescr.AutoSize = True
        Me.uxDescr.BackColor = System.Drawing.Color.Transparent
        Me.uxDescr.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.uxDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxDescr.Location = New System.Drawing.Point(-1, 17)
        Me.uxDescr.Margin = New System.Windows.Forms.Padding(0)
        Me.uxDescr.Name = "uxDescr"
        Me.uxDescr.Size = New System.Drawing.Size(63, 12)
        Me.uxDescr.TabIndex = 4
        Me.uxDescr.Text = "R M:11 Ch:16"
        '
        'uxProfileImg
        '
        Me.uxProfileImg.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.uxProfileImg.Location = New System.Drawing.Point(25, 1)
        Me.uxProfileImg.Name = "uxProfileImg"
        Me.uxProfileImg.Size = New System.Drawing.Size(16, 16)
        Me.uxProfileImg.TabIndex = 3
        Me.uxProfileImg.TabStop = False
        '
        'uxSoglia
        '
        Me.uxSoglia.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.uxSoglia.Location = New System.Drawing.Point(41, 1)
        Me.uxSoglia.Name = "uxSoglia"
        Me.uxSoglia.Size = New System.Drawing.Size(16, 16)
        Me.uxSoglia.TabIndex = 1
        Me.uxSoglia.TabStop = False
        '
        'ChannelButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContextMenuStrip = Me.CntxMenuButtonChanel
        Me.Controls.Add(Me.uxDescr)
        Me.Controls.Add(Me.uxProfileImg)
        Me.Controls.Add(Me.uxRedundant)
        Me.Controls.Add(Me.uxSoglia)
        Me.Controls.Add(Me.uxChannel)
        Me.Name = "ChannelButton"
        Me.Size = New System.Drawing.Size(58, 38)
        Me.CntxMenuButtonChanel.ResumeLayout(False)
        CType(Me.uxProfileImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxSoglia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents uxChannel As System.Windows.Forms.Label
    Friend WithEvents uxSoglia As System.Windows.Forms.PictureBox
    Friend WithEvents uxRedundant As System.Windows.Forms.Label
    Friend WithEvents uxProfileImg As System.Windows.Forms.PictureBox
    Friend WithEvents uxDescr As System.Windows.Forms.Label
    Friend WithEvents CntxMenuButtonChanel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemEnable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDisable As System.Windows.Forms.ToolStripMenuItem

End Class
