<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CloneChannel
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CloneChannel))
        Me.ButtonCloneChannelAccept = New System.Windows.Forms.Button()
        Me.ButtonRedundantCancel = New System.Windows.Forms.Button()
        Me.Labelclone = New System.Windows.Forms.Label()
        Me.PictureBoxNote = New System.Windows.Forms.PictureBox()
        Me.LabelChannelResetWarning = New System.Windows.Forms.Label()
        Me.uxCloneDescription = New System.Windows.Forms.CheckBox()
        Me.dgv1 = New System.Windows.Forms.DataGridView()
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBoxNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonCloneChannelAccept
        '
        resources.ApplyResources(Me.ButtonCloneChannelAccept, "ButtonCloneChannelAccept")
        Me.ButtonCloneChannelAccept.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonCloneChannelAccept.Name = "ButtonCloneChannelAccept"
        Me.ButtonCloneChannelAccept.UseVisualStyleBackColor = True
        '
        'ButtonRedundantCancel
        '
        resources.ApplyResources(Me.ButtonRedundantCancel, "ButtonRedundantCancel")
        Me.ButtonRedundantCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonRedundantCancel.Name = "ButtonRedundantCancel"
        Me.ButtonRedundantCancel.UseVisualStyleBackColor = True
        '
        'Labelclone
        '
        resources.ApplyResources(Me.Labelclone, "Labelclone")
        Me.Labelclone.Name = "Labelclone"
        '
        'PictureBoxNote
        '
        Me.PictureBoxNote.Image = Global.My.Resources.Resources.BreakpointHS
        resources.ApplyResources(Me.PictureBoxNote, "PictureBoxNote")
        Me.PictureBoxNote.Name = "PictureBoxNote"
        Me.PictureBoxNote.TabStop = False
        '
        'LabelChannelResetWarning
        '
        resources.ApplyResources(Me.LabelChannelResetWarning, "LabelChannelResetWarning")
        Me.LabelChannelResetWarning.ForeColor = System.Drawing.Color.Navy
        Me.LabelChannelResetWarning.Name = "LabelChannelResetWarning"
        '
        'uxCloneDescription
        '
        resources.ApplyResources(Me.uxCloneDescription, "uxCloneDescription")
        Me.uxCloneDescription.Name = "uxCloneDescription"
        Me.uxCloneDescription.UseVisualStyleBackColor = True
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.AllowUserToDeleteRows = False
        Me.dgv1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        resources.ApplyResources(Me.dgv1, "dgv1")
        Me.dgv1.MultiSelect = False
        Me.dgv1.Name = "dgv1"
        Me.dgv1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Check
        '
        Me.Check.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Check.DataPropertyName = "Check"
        Me.Check.Frozen = True
        resources.ApplyResources(Me.Check, "Check")
        Me.Check.Name = "Check"
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "DescTipoMod"
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "ModAddr"
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Address"
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "DescProf"
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "DescGas"
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "DescRiv"
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "DescZona"
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "DescChan"
        Me.Column8.FillWeight = 200
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'chkSelectAll
        '
        resources.ApplyResources(Me.chkSelectAll, "chkSelectAll")
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'CloneChannel
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.dgv1)
        Me.Controls.Add(Me.uxCloneDescription)
        Me.Controls.Add(Me.PictureBoxNote)
        Me.Controls.Add(Me.LabelChannelResetWarning)
        Me.Controls.Add(Me.Labelclone)
        Me.Controls.Add(Me.ButtonRedundantCancel)
        Me.Controls.Add(Me.ButtonCloneChannelAccept)
        Me.Name = "CloneChannel"
        CType(Me.PictureBoxNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCloneChannelAccept As System.Windows.Forms.Button
    Friend WithEvents ButtonRedundantCancel As System.Windows.Forms.Button
    Friend WithEvents Labelclone As System.Windows.Forms.Label
    Friend WithEvents PictureBoxNote As System.Windows.Forms.PictureBox
    Friend WithEvents LabelChannelResetWarning As System.Windows.Forms.Label
    Friend WithEvents uxCloneDescription As System.Windows.Forms.CheckBox
    Friend WithEvents dgv1 As DataGridView
    Friend WithEvents Check As DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents chkSelectAll As CheckBox
End Class
