<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageZone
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageZone))
        Me.ButtonDeleteZone = New System.Windows.Forms.Button()
        Me.ButtonModifyZone = New System.Windows.Forms.Button()
        Me.ButtonAddZone = New System.Windows.Forms.Button()
        Me.uxGrid1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblAddressOccupied = New System.Windows.Forms.Label()
        CType(Me.uxGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonDeleteZone
        '
        resources.ApplyResources(Me.ButtonDeleteZone, "ButtonDeleteZone")
        Me.ButtonDeleteZone.Name = "ButtonDeleteZone"
        Me.ButtonDeleteZone.UseVisualStyleBackColor = True
        '
        'ButtonModifyZone
        '
        resources.ApplyResources(Me.ButtonModifyZone, "ButtonModifyZone")
        Me.ButtonModifyZone.Name = "ButtonModifyZone"
        Me.ButtonModifyZone.UseVisualStyleBackColor = True
        '
        'ButtonAddZone
        '
        resources.ApplyResources(Me.ButtonAddZone, "ButtonAddZone")
        Me.ButtonAddZone.Name = "ButtonAddZone"
        Me.ButtonAddZone.UseVisualStyleBackColor = True
        '
        'uxGrid1
        '
        Me.uxGrid1.AllowUserToAddRows = False
        Me.uxGrid1.AllowUserToDeleteRows = False
        Me.uxGrid1.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.uxGrid1, "uxGrid1")
        Me.uxGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.uxGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uxGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.uxGrid1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.uxGrid1.MultiSelect = False
        Me.uxGrid1.Name = "uxGrid1"
        Me.uxGrid1.ReadOnly = True
        Me.uxGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column1.DataPropertyName = "IDZona"
        Me.Column1.FillWeight = 22.84264!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "DescZona"
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'lblAddressOccupied
        '
        resources.ApplyResources(Me.lblAddressOccupied, "lblAddressOccupied")
        Me.lblAddressOccupied.Name = "lblAddressOccupied"
        '
        'PageZone
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblAddressOccupied)
        Me.Controls.Add(Me.ButtonDeleteZone)
        Me.Controls.Add(Me.ButtonModifyZone)
        Me.Controls.Add(Me.ButtonAddZone)
        Me.Controls.Add(Me.uxGrid1)
        Me.Name = "PageZone"
        CType(Me.uxGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonDeleteZone As System.Windows.Forms.Button
    Friend WithEvents ButtonModifyZone As System.Windows.Forms.Button
    Friend WithEvents ButtonAddZone As System.Windows.Forms.Button
    Friend WithEvents uxGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblAddressOccupied As System.Windows.Forms.Label

End Class
