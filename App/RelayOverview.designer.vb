<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelayOverview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelayOverview))
        Me.uxChan1 = New System.Windows.Forms.Label()
        Me.uxChan2 = New System.Windows.Forms.Label()
        Me.uxChan3 = New System.Windows.Forms.Label()
        Me.uxChan4 = New System.Windows.Forms.Label()
        Me.uxChan5 = New System.Windows.Forms.Label()
        Me.uxChan7 = New System.Windows.Forms.Label()
        Me.uxChan6 = New System.Windows.Forms.Label()
        Me.uxChan8 = New System.Windows.Forms.Label()
        Me.uxChan9 = New System.Windows.Forms.Label()
        Me.uxChan13 = New System.Windows.Forms.Label()
        Me.uxChan11 = New System.Windows.Forms.Label()
        Me.uxChan15 = New System.Windows.Forms.Label()
        Me.uxChan10 = New System.Windows.Forms.Label()
        Me.uxChan14 = New System.Windows.Forms.Label()
        Me.uxChan12 = New System.Windows.Forms.Label()
        Me.uxChan16 = New System.Windows.Forms.Label()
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
        Me.uxChan1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan1.Location = New System.Drawing.Point(189, 9)
        Me.uxChan1.Name = "uxChan1"
        Me.uxChan1.Size = New System.Drawing.Size(36, 36)
        Me.uxChan1.TabIndex = 1
        Me.uxChan1.Text = " "
        Me.uxChan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan2
        '
        Me.uxChan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan2.Location = New System.Drawing.Point(239, 9)
        Me.uxChan2.Name = "uxChan2"
        Me.uxChan2.Size = New System.Drawing.Size(36, 36)
        Me.uxChan2.TabIndex = 1
        Me.uxChan2.Text = " "
        Me.uxChan2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan3
        '
        Me.uxChan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan3.Location = New System.Drawing.Point(288, 9)
        Me.uxChan3.Name = "uxChan3"
        Me.uxChan3.Size = New System.Drawing.Size(36, 36)
        Me.uxChan3.TabIndex = 1
        Me.uxChan3.Text = " "
        Me.uxChan3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan4
        '
        Me.uxChan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan4.Location = New System.Drawing.Point(338, 9)
        Me.uxChan4.Name = "uxChan4"
        Me.uxChan4.Size = New System.Drawing.Size(36, 36)
        Me.uxChan4.TabIndex = 1
        Me.uxChan4.Text = " "
        Me.uxChan4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan5
        '
        Me.uxChan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan5.Location = New System.Drawing.Point(388, 9)
        Me.uxChan5.Name = "uxChan5"
        Me.uxChan5.Size = New System.Drawing.Size(36, 36)
        Me.uxChan5.TabIndex = 1
        Me.uxChan5.Text = " "
        Me.uxChan5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan7
        '
        Me.uxChan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan7.Location = New System.Drawing.Point(487, 9)
        Me.uxChan7.Name = "uxChan7"
        Me.uxChan7.Size = New System.Drawing.Size(36, 36)
        Me.uxChan7.TabIndex = 1
        Me.uxChan7.Text = " "
        Me.uxChan7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan6
        '
        Me.uxChan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan6.Location = New System.Drawing.Point(438, 9)
        Me.uxChan6.Name = "uxChan6"
        Me.uxChan6.Size = New System.Drawing.Size(36, 36)
        Me.uxChan6.TabIndex = 1
        Me.uxChan6.Text = " "
        Me.uxChan6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan8
        '
        Me.uxChan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan8.Location = New System.Drawing.Point(537, 9)
        Me.uxChan8.Name = "uxChan8"
        Me.uxChan8.Size = New System.Drawing.Size(36, 36)
        Me.uxChan8.TabIndex = 1
        Me.uxChan8.Text = " "
        Me.uxChan8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan9
        '
        Me.uxChan9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan9.Location = New System.Drawing.Point(189, 119)
        Me.uxChan9.Name = "uxChan9"
        Me.uxChan9.Size = New System.Drawing.Size(36, 36)
        Me.uxChan9.TabIndex = 1
        Me.uxChan9.Text = " "
        Me.uxChan9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan13
        '
        Me.uxChan13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan13.Location = New System.Drawing.Point(388, 119)
        Me.uxChan13.Name = "uxChan13"
        Me.uxChan13.Size = New System.Drawing.Size(36, 36)
        Me.uxChan13.TabIndex = 1
        Me.uxChan13.Text = " "
        Me.uxChan13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan11
        '
        Me.uxChan11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan11.Location = New System.Drawing.Point(288, 119)
        Me.uxChan11.Name = "uxChan11"
        Me.uxChan11.Size = New System.Drawing.Size(36, 36)
        Me.uxChan11.TabIndex = 1
        Me.uxChan11.Text = " "
        Me.uxChan11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan15
        '
        Me.uxChan15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan15.Location = New System.Drawing.Point(487, 119)
        Me.uxChan15.Name = "uxChan15"
        Me.uxChan15.Size = New System.Drawing.Size(36, 36)
        Me.uxChan15.TabIndex = 1
        Me.uxChan15.Text = " "
        Me.uxChan15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan10
        '
        Me.uxChan10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan10.Location = New System.Drawing.Point(239, 119)
        Me.uxChan10.Name = "uxChan10"
        Me.uxChan10.Size = New System.Drawing.Size(36, 36)
        Me.uxChan10.TabIndex = 1
        Me.uxChan10.Text = " "
        Me.uxChan10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan14
        '
        Me.uxChan14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan14.Location = New System.Drawing.Point(438, 119)
        Me.uxChan14.Name = "uxChan14"
        Me.uxChan14.Size = New System.Drawing.Size(36, 36)
        Me.uxChan14.TabIndex = 1
        Me.uxChan14.Text = " "
        Me.uxChan14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan12
        '
        Me.uxChan12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan12.Location = New System.Drawing.Point(338, 119)
        Me.uxChan12.Name = "uxChan12"
        Me.uxChan12.Size = New System.Drawing.Size(36, 36)
        Me.uxChan12.TabIndex = 1
        Me.uxChan12.Text = " "
        Me.uxChan12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxChan16
        '
        Me.uxChan16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.uxChan16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxChan16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uxChan16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxChan16.Location = New System.Drawing.Point(537, 119)
        Me.uxChan16.Name = "uxChan16"
        Me.uxChan16.Size = New System.Drawing.Size(36, 36)
        Me.uxChan16.TabIndex = 1
        Me.uxChan16.Text = " "
        Me.uxChan16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxAddress
        '
        Me.uxAddress.BackColor = System.Drawing.Color.Transparent
        Me.uxAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uxAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxAddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uxAddress.Location = New System.Drawing.Point(111, 87)
        Me.uxAddress.Name = "uxAddress"
        Me.uxAddress.Size = New System.Drawing.Size(37, 22)
        Me.uxAddress.TabIndex = 2
        Me.uxAddress.Text = "1"
        Me.uxAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uxHover
        '
        Me.uxHover.BackColor = System.Drawing.Color.Transparent
        Me.uxHover.Image = CType(resources.GetObject("uxHover.Image"), System.Drawing.Image)
        Me.uxHover.Location = New System.Drawing.Point(69, 44)
        Me.uxHover.Name = "uxHover"
        Me.uxHover.Size = New System.Drawing.Size(46, 46)
        Me.uxHover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxHover.TabIndex = 6
        Me.uxHover.TabStop = False
        Me.uxHover.Visible = False
        '
        'uxSelected
        '
        Me.uxSelected.BackColor = System.Drawing.Color.Transparent
        Me.uxSelected.Image = CType(resources.GetObject("uxSelected.Image"), System.Drawing.Image)
        Me.uxSelected.Location = New System.Drawing.Point(79, 92)
        Me.uxSelected.Name = "uxSelected"
        Me.uxSelected.Size = New System.Drawing.Size(46, 46)
        Me.uxSelected.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.uxSelected.TabIndex = 7
        Me.uxSelected.TabStop = False
        Me.uxSelected.Visible = False
        '
        'RelayOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.My.Resources.Resources.rio_out_overview_6
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.uxAddress)
        Me.Controls.Add(Me.uxChan16)
        Me.Controls.Add(Me.uxChan8)
        Me.Controls.Add(Me.uxChan12)
        Me.Controls.Add(Me.uxChan4)
        Me.Controls.Add(Me.uxChan14)
        Me.Controls.Add(Me.uxChan6)
        Me.Controls.Add(Me.uxChan10)
        Me.Controls.Add(Me.uxChan2)
        Me.Controls.Add(Me.uxChan15)
        Me.Controls.Add(Me.uxChan7)
        Me.Controls.Add(Me.uxChan11)
        Me.Controls.Add(Me.uxChan3)
        Me.Controls.Add(Me.uxChan13)
        Me.Controls.Add(Me.uxChan5)
        Me.Controls.Add(Me.uxChan9)
        Me.Controls.Add(Me.uxChan1)
        Me.Controls.Add(Me.uxHover)
        Me.Controls.Add(Me.uxSelected)
        Me.Name = "RelayOverview"
        Me.Size = New System.Drawing.Size(606, 174)
        CType(Me.uxHover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxChan1 As System.Windows.Forms.Label
    Friend WithEvents uxChan2 As System.Windows.Forms.Label
    Friend WithEvents uxChan3 As System.Windows.Forms.Label
    Friend WithEvents uxChan4 As System.Windows.Forms.Label
    Friend WithEvents uxChan5 As System.Windows.Forms.Label
    Friend WithEvents uxChan7 As System.Windows.Forms.Label
    Friend WithEvents uxChan6 As System.Windows.Forms.Label
    Friend WithEvents uxChan8 As System.Windows.Forms.Label
    Friend WithEvents uxChan9 As System.Windows.Forms.Label
    Friend WithEvents uxChan13 As System.Windows.Forms.Label
    Friend WithEvents uxChan11 As System.Windows.Forms.Label
    Friend WithEvents uxChan15 As System.Windows.Forms.Label
    Friend WithEvents uxChan10 As System.Windows.Forms.Label
    Friend WithEvents uxChan14 As System.Windows.Forms.Label
    Friend WithEvents uxChan12 As System.Windows.Forms.Label
    Friend WithEvents uxChan16 As System.Windows.Forms.Label
    Friend WithEvents uxAddress As System.Windows.Forms.Label
    Friend WithEvents uxHover As System.Windows.Forms.PictureBox
    Friend WithEvents uxSelected As System.Windows.Forms.PictureBox

End Class
