<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class selectConfigTypeWnd
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(selectConfigTypeWnd))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.RadioButtonGalileo = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGalileo8 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGalileo32 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxDescription = New System.Windows.Forms.GroupBox()
        Me.PictureBoxGalileo32 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxGalileo = New System.Windows.Forms.PictureBox()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.PictureBoxGalileo8 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBoxDescription.SuspendLayout()
        CType(Me.PictureBoxGalileo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGalileo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGalileo8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'RadioButtonGalileo
        '
        resources.ApplyResources(Me.RadioButtonGalileo, "RadioButtonGalileo")
        Me.RadioButtonGalileo.Checked = True
        Me.RadioButtonGalileo.Name = "RadioButtonGalileo"
        Me.RadioButtonGalileo.TabStop = True
        Me.RadioButtonGalileo.UseVisualStyleBackColor = True
        '
        'RadioButtonGalileo8
        '
        resources.ApplyResources(Me.RadioButtonGalileo8, "RadioButtonGalileo8")
        Me.RadioButtonGalileo8.Name = "RadioButtonGalileo8"
        Me.RadioButtonGalileo8.UseVisualStyleBackColor = True
        '
        'RadioButtonGalileo32
        '
        resources.ApplyResources(Me.RadioButtonGalileo32, "RadioButtonGalileo32")
        Me.RadioButtonGalileo32.Name = "RadioButtonGalileo32"
        Me.RadioButtonGalileo32.UseVisualStyleBackColor = True
        '
        'GroupBoxDescription
        '
        Me.GroupBoxDescription.Controls.Add(Me.PictureBoxGalileo32)
        Me.GroupBoxDescription.Controls.Add(Me.PictureBoxGalileo)
        Me.GroupBoxDescription.Controls.Add(Me.LabelDescription)
        Me.GroupBoxDescription.Controls.Add(Me.PictureBoxGalileo8)
        resources.ApplyResources(Me.GroupBoxDescription, "GroupBoxDescription")
        Me.GroupBoxDescription.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBoxDescription.Name = "GroupBoxDescription"
        Me.GroupBoxDescription.TabStop = False
        '
        'PictureBoxGalileo32
        '
        Me.PictureBoxGalileo32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGalileo32.Image = Global.My.Resources.Resources.Galileo32
        resources.ApplyResources(Me.PictureBoxGalileo32, "PictureBoxGalileo32")
        Me.PictureBoxGalileo32.Name = "PictureBoxGalileo32"
        Me.PictureBoxGalileo32.TabStop = False
        '
        'PictureBoxGalileo
        '
        Me.PictureBoxGalileo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGalileo.Image = Global.My.Resources.Resources.Galileo
        resources.ApplyResources(Me.PictureBoxGalileo, "PictureBoxGalileo")
        Me.PictureBoxGalileo.Name = "PictureBoxGalileo"
        Me.PictureBoxGalileo.TabStop = False
        '
        'LabelDescription
        '
        resources.ApplyResources(Me.LabelDescription, "LabelDescription")
        Me.LabelDescription.Name = "LabelDescription"
        '
        'PictureBoxGalileo8
        '
        Me.PictureBoxGalileo8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGalileo8.Image = Global.My.Resources.Resources.Galileo8
        resources.ApplyResources(Me.PictureBoxGalileo8, "PictureBoxGalileo8")
        Me.PictureBoxGalileo8.Name = "PictureBoxGalileo8"
        Me.PictureBoxGalileo8.TabStop = False
        '
        'selectConfigTypeWnd
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.GroupBoxDescription)
        Me.Controls.Add(Me.RadioButtonGalileo32)
        Me.Controls.Add(Me.RadioButtonGalileo8)
        Me.Controls.Add(Me.RadioButtonGalileo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "selectConfigTypeWnd"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBoxDescription.ResumeLayout(False)
        Me.GroupBoxDescription.PerformLayout()
        CType(Me.PictureBoxGalileo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGalileo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGalileo8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents RadioButtonGalileo As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGalileo8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGalileo32 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGalileo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxGalileo8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxGalileo32 As PictureBox
End Class
