<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChannelMap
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxAddress = New System.Windows.Forms.Label()
        Me.uxChannels = New System.Windows.Forms.TableLayoutPanel()
        Me.SuspendLayout()
        '
        'uxAddress
        '
        Me.uxAddress.Dock = System.Windows.Forms.DockStyle.Left
        Me.uxAddress.Location = New System.Drawing.Point(0, 0)
        Me.uxAddress.Name = "uxAddress"
        Me.uxAddress.Size = New System.Drawing.Size(89, 40)
        Me.uxAddress.TabIndex = 0
        Me.uxAddress.Text = "1"
        Me.uxAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'uxChannels
        '
        Me.uxChannels.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxChannels.ColumnCount = 9
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.uxChannels.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.uxChannels.Location = New System.Drawing.Point(89, 0)
        Me.uxChannels.Name = "uxChannels"
        Me.uxChannels.RowCount = 1
        Me.uxChannels.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.uxChannels.Size = New System.Drawing.Size(651, 40)
        Me.uxChannels.TabIndex = 1
        '
        'ChannelMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxChannels)
        Me.Controls.Add(Me.uxAddress)
        Me.Name = "ChannelMap"
        Me.Size = New System.Drawing.Size(740, 40)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxAddress As System.Windows.Forms.Label
    Friend WithEvents uxChannels As System.Windows.Forms.TableLayoutPanel

End Class
