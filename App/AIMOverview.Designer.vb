<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AIMOverview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AIMOverview))
        Me.uxChan1 = New System.Windows.Forms.Label()
        Me.uxChan2 = New System.Windows.Forms.Label()
        Me.uxChan3 = New System.Windows.Forms.Label()
        Me.uxChan4 = New System.Windows.Forms.Label()
        Me.uxChan5 = New System.Windows.Forms.Label()
        Me.uxChan6 = New System.Windows.Forms.Label()
        Me.uxChan7 = New System.Windows.Forms.Label()
        Me.uxChan8 = New System.Windows.Forms.Label()
        Me.uxAddress = New System.Windows.Forms.Label()
        Me.uxHover = New System.Windows.Forms.PictureBox()
        Me.uxSelected = New System.Windows.Forms.PictureBox()
        CType(Me.uxHover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxChan1
        '
        Me.uxChan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan1.Location = New System.Drawing.Point(191, 9)
        Me.uxChan1.Name = "uxChan1"
        Me.uxChan1.Size = New System.Drawing.Size(34, 34)
        Me.uxChan1.TabIndex = 0
        Me.uxChan1.Text = " "
        Me.uxChan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan2
        '
        Me.uxChan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan2.Location = New System.Drawing.Point(241, 9)
        Me.uxChan2.Name = "uxChan2"
        Me.uxChan2.Size = New System.Drawing.Size(34, 34)
        Me.uxChan2.TabIndex = 0
        Me.uxChan2.Text = " "
        Me.uxChan2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan3
        '
        Me.uxChan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan3.Location = New System.Drawing.Point(290, 9)
        Me.uxChan3.Name = "uxChan3"
        Me.uxChan3.Size = New System.Drawing.Size(34, 34)
        Me.uxChan3.TabIndex = 0
        Me.uxChan3.Text = " "
        Me.uxChan3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan4
        '
        Me.uxChan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan4.Location = New System.Drawing.Point(340, 9)
        Me.uxChan4.Name = "uxChan4"
        Me.uxChan4.Size = New System.Drawing.Size(34, 34)
        Me.uxChan4.TabIndex = 0
        Me.uxChan4.Text = " "
        Me.uxChan4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan5
        '
        Me.uxChan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan5.Location = New System.Drawing.Point(191, 128)
        Me.uxChan5.Name = "uxChan5"
        Me.uxChan5.Size = New System.Drawing.Size(34, 34)
        Me.uxChan5.TabIndex = 0
        Me.uxChan5.Text = " "
        Me.uxChan5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan6
        '
        Me.uxChan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan6.Location = New System.Drawing.Point(240, 128)
        Me.uxChan6.Name = "uxChan6"
        Me.uxChan6.Size = New System.Drawing.Size(34, 34)
        Me.uxChan6.TabIndex = 0
        Me.uxChan6.Text = " "
        Me.uxChan6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan7
        '
        Me.uxChan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan7.Location = New System.Drawing.Point(290, 128)
        Me.uxChan7.Name = "uxChan7"
        Me.uxChan7.Size = New System.Drawing.Size(34, 34)
        Me.uxChan7.TabIndex = 0
        Me.uxChan7.Text = " "
        Me.uxChan7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan8
        '
        Me.uxChan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan8.Location = New System.Drawing.Point(339, 128)
        Me.uxChan8.Name = "uxChan8"
        Me.uxChan8.Size = New System.Drawing.Size(34, 34)
        Me.uxChan8.TabIndex = 0
        Me.uxChan8.Text = " "
        Me.uxChan8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxAddress
        '
        Me.uxAddress.BackColor = System.Drawing.Color.Transparent
        Me.uxAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxAddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uxAddress.Location = New System.Drawing.Point(112, 89)
        Me.uxAddress.Name = "uxAddress"
        Me.uxAddress.Size = New System.Drawing.Size(37, 22)
        Me.uxAddress.TabIndex = 3
        Me.uxAddress.Text = "1"
        Me.uxAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxHover
        '
        Me.uxHover.BackColor = System.Drawing.Color.Transparent
        Me.uxHover.Image = CType(resources.GetObject("uxHover.Image"), System.Drawing.Image)
        Me.uxHover.Location = New System.Drawing.Point(68, 17)
        Me.uxHover.Name = "uxHover"
        Me.uxHover.Size = New System.Drawing.Size(46, 46)
        Me.uxHover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxHover.TabIndex = 4
        Me.uxHover.TabStop = False
        Me.uxHover.Visible = False
        '
        'uxSelected
        '
        Me.uxSelected.BackColor = System.Drawing.Color.Transparent
        Me.uxSelected.Image = CType(resources.GetObject("uxSelected.Image"), System.Drawing.Image)
        Me.uxSelected.Location = New System.Drawing.Point(78, 65)
        Me.uxSelected.Name = "uxSelected"
        Me.uxSelected.Size = New System.Drawing.Size(46, 46)
        Me.uxSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxSelected.TabIndex = 5
        Me.uxSelected.TabStop = False
        Me.uxSelected.Visible = False
        '
        'AIMOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.My.Resources.Resources.aim_overview
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.uxAddress)
        Me.Controls.Add(Me.uxChan8)
        Me.Controls.Add(Me.uxChan4)
        Me.Controls.Add(Me.uxChan7)
        Me.Controls.Add(Me.uxChan3)
        Me.Controls.Add(Me.uxChan6)
        Me.Controls.Add(Me.uxChan2)
        Me.Controls.Add(Me.uxChan5)
        Me.Controls.Add(Me.uxChan1)
        Me.Controls.Add(Me.uxHover)
        Me.Controls.Add(Me.uxSelected)
        Me.Name = "AIMOverview"
        Me.Size = New System.Drawing.Size(384, 169)
        CType(Me.uxHover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxChan1 As Label
    Friend WithEvents uxChan2 As Label
    Friend WithEvents uxChan3 As Label
    Friend WithEvents uxChan4 As Label
    Friend WithEvents uxChan5 As Label
    Friend WithEvents uxChan6 As Label
    Friend WithEvents uxChan7 As Label
    Friend WithEvents uxChan8 As Label
    Friend WithEvents uxAddress As Label
    Friend WithEvents uxHover As PictureBox
    Friend WithEvents uxSelected As PictureBox
End Class
