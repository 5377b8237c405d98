<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlPulsanteCanale
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCanale = New System.Windows.Forms.Label()
        Me.lblSensore = New System.Windows.Forms.Label()
        Me.lblRidondanza = New System.Windows.Forms.Label()
        Me.PbFreccia = New System.Windows.Forms.PictureBox()
        Me.canale = New System.Windows.Forms.Label()
        CType(Me.PbFreccia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCanale
        '
        Me.lblCanale.AutoSize = True
        Me.lblCanale.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanale.Location = New System.Drawing.Point(1, 1)
        Me.lblCanale.Name = "lblCanale"
        Me.lblCanale.Size = New System.Drawing.Size(31, 11)
        Me.lblCanale.TabIndex = 0
        Me.lblCanale.Text = "Label1"
        '
        'lblSensore
        '
        Me.lblSensore.AutoSize = True
        Me.lblSensore.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensore.Location = New System.Drawing.Point(0, 14)
        Me.lblSensore.Name = "lblSensore"
        Me.lblSensore.Size = New System.Drawing.Size(32, 12)
        Me.lblSensore.TabIndex = 1
        Me.lblSensore.Text = "Label1"
        '
        'lblRidondanza
        '
        Me.lblRidondanza.AutoSize = True
        Me.lblRidondanza.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRidondanza.Location = New System.Drawing.Point(1, 29)
        Me.lblRidondanza.Name = "lblRidondanza"
        Me.lblRidondanza.Size = New System.Drawing.Size(31, 11)
        Me.lblRidondanza.TabIndex = 2
        Me.lblRidondanza.Text = "Label1"
        '
        'PbFreccia
        '
        Me.PbFreccia.Location = New System.Drawing.Point(3, 42)
        Me.PbFreccia.Name = "PbFreccia"
        Me.PbFreccia.Size = New System.Drawing.Size(32, 38)
        Me.PbFreccia.TabIndex = 3
        Me.PbFreccia.TabStop = False
        '
        'canale
        '
        Me.canale.AutoSize = True
        Me.canale.Location = New System.Drawing.Point(55, 6)
        Me.canale.Name = "canale"
        Me.canale.Size = New System.Drawing.Size(39, 13)
        Me.canale.TabIndex = 4
        Me.canale.Text = "Label1"
        '
        'CtlPulsanteCanale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.canale)
        Me.Controls.Add(Me.PbFreccia)
        Me.Controls.Add(Me.lblRidondanza)
        Me.Controls.Add(Me.lblSensore)
        Me.Controls.Add(Me.lblCanale)
        Me.Name = "CtlPulsanteCanale"
        Me.Size = New System.Drawing.Size(81, 81)
        CType(Me.PbFreccia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCanale As System.Windows.Forms.Label
    Friend WithEvents lblSensore As System.Windows.Forms.Label
    Friend WithEvents lblRidondanza As System.Windows.Forms.Label
    Friend WithEvents PbFreccia As PictureBox
    Friend WithEvents canale As Label
End Class
