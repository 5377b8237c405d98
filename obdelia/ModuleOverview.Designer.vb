<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModuleOverview
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.uxIconContainer = New System.Windows.Forms.Panel()
        Me.uxClosingPanel = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblCUName = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxIconContainer
        '
        Me.uxIconContainer.BackgroundImage = Global.obdelia.My.Resources.Resources.module_background
        Me.uxIconContainer.Dock = System.Windows.Forms.DockStyle.Left
        Me.uxIconContainer.Location = New System.Drawing.Point(2, 0)
        Me.uxIconContainer.Name = "uxIconContainer"
        Me.uxIconContainer.Size = New System.Drawing.Size(196, 165)
        Me.uxIconContainer.TabIndex = 1
        '
        'uxClosingPanel
        '
        Me.uxClosingPanel.BackgroundImage = Global.obdelia.My.Resources.Resources.close_loop
        Me.uxClosingPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.uxClosingPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.uxClosingPanel.Location = New System.Drawing.Point(198, 0)
        Me.uxClosingPanel.Name = "uxClosingPanel"
        Me.uxClosingPanel.Size = New System.Drawing.Size(196, 165)
        Me.uxClosingPanel.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.obdelia.My.Resources.Resources.MB_MS_1A
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(2, 165)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblCUName
        '
        Me.lblCUName.BackColor = System.Drawing.Color.Transparent
        Me.lblCUName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCUName.Location = New System.Drawing.Point(7, 49)
        Me.lblCUName.Name = "lblCUName"
        Me.lblCUName.Size = New System.Drawing.Size(115, 100)
        Me.lblCUName.TabIndex = 0
        Me.lblCUName.Text = "Multiscan++"
        Me.lblCUName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ModuleOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblCUName)
        Me.Controls.Add(Me.uxClosingPanel)
        Me.Controls.Add(Me.uxIconContainer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "ModuleOverview"
        Me.Size = New System.Drawing.Size(626, 165)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents uxIconContainer As System.Windows.Forms.Panel
    Friend WithEvents uxClosingPanel As System.Windows.Forms.Panel
    Friend WithEvents lblCUName As System.Windows.Forms.Label

End Class
