<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageGeneralSettings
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageGeneralSettings))
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelHeatUpTime = New System.Windows.Forms.Label()
        Me.SlaveAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WarmupTime = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelMaintenanceInterval = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MaintenanceTime = New System.Windows.Forms.TextBox()
        Me.IDTipoBus = New System.Windows.Forms.ComboBox()
        Me.LabelNumBus = New System.Windows.Forms.Label()
        Me.BuzzerReactTime = New System.Windows.Forms.TextBox()
        Me.LabelReactivationTime = New System.Windows.Forms.Label()
        Me.uxImgCentrale2 = New System.Windows.Forms.PictureBox()
        Me.LabelGeneralSettings = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.bsConfig = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCannotChangeBus = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.SlaveAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxImgCentrale2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.LabelHeatUpTime, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.SlaveAddr, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.WarmupTime, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelMaintenanceInterval, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.MaintenanceTime, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.IDTipoBus, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelNumBus, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.BuzzerReactTime, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelReactivationTime, 2, 2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'LabelHeatUpTime
        '
        resources.ApplyResources(Me.LabelHeatUpTime, "LabelHeatUpTime")
        Me.LabelHeatUpTime.Name = "LabelHeatUpTime"
        '
        'SlaveAddr
        '
        resources.ApplyResources(Me.SlaveAddr, "SlaveAddr")
        Me.SlaveAddr.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SlaveAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SlaveAddr.Name = "SlaveAddr"
        Me.SlaveAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'WarmupTime
        '
        resources.ApplyResources(Me.WarmupTime, "WarmupTime")
        Me.WarmupTime.Name = "WarmupTime"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Name = "Label2"
        '
        'LabelMaintenanceInterval
        '
        resources.ApplyResources(Me.LabelMaintenanceInterval, "LabelMaintenanceInterval")
        Me.LabelMaintenanceInterval.Name = "LabelMaintenanceInterval"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Name = "Label4"
        '
        'MaintenanceTime
        '
        resources.ApplyResources(Me.MaintenanceTime, "MaintenanceTime")
        Me.MaintenanceTime.Name = "MaintenanceTime"
        '
        'IDTipoBus
        '
        Me.IDTipoBus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IDTipoBus.FormattingEnabled = True
        Me.IDTipoBus.Items.AddRange(New Object() {resources.GetString("IDTipoBus.Items"), resources.GetString("IDTipoBus.Items1"), resources.GetString("IDTipoBus.Items2"), resources.GetString("IDTipoBus.Items3")})
        resources.ApplyResources(Me.IDTipoBus, "IDTipoBus")
        Me.IDTipoBus.Name = "IDTipoBus"
        '
        'LabelNumBus
        '
        resources.ApplyResources(Me.LabelNumBus, "LabelNumBus")
        Me.LabelNumBus.Name = "LabelNumBus"
        '
        'BuzzerReactTime
        '
        resources.ApplyResources(Me.BuzzerReactTime, "BuzzerReactTime")
        Me.BuzzerReactTime.Name = "BuzzerReactTime"
        '
        'LabelReactivationTime
        '
        resources.ApplyResources(Me.LabelReactivationTime, "LabelReactivationTime")
        Me.LabelReactivationTime.Name = "LabelReactivationTime"
        '
        'uxImgCentrale2
        '
        Me.uxImgCentrale2.BackColor = System.Drawing.Color.White
        Me.uxImgCentrale2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.uxImgCentrale2, "uxImgCentrale2")
        Me.uxImgCentrale2.Name = "uxImgCentrale2"
        Me.uxImgCentrale2.TabStop = False
        '
        'LabelGeneralSettings
        '
        resources.ApplyResources(Me.LabelGeneralSettings, "LabelGeneralSettings")
        Me.LabelGeneralSettings.Name = "LabelGeneralSettings"
        '
        'RichTextBox1
        '
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblCannotChangeBus)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblCannotChangeBus
        '
        resources.ApplyResources(Me.lblCannotChangeBus, "lblCannotChangeBus")
        Me.lblCannotChangeBus.Name = "lblCannotChangeBus"
        '
        'PageGeneralSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.uxImgCentrale2)
        Me.Controls.Add(Me.LabelGeneralSettings)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "PageGeneralSettings"
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.SlaveAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxImgCentrale2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelHeatUpTime As System.Windows.Forms.Label
    Friend WithEvents SlaveAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WarmupTime As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelMaintenanceInterval As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MaintenanceTime As System.Windows.Forms.TextBox
    Friend WithEvents IDTipoBus As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNumBus As System.Windows.Forms.Label
    Friend WithEvents BuzzerReactTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelReactivationTime As System.Windows.Forms.Label
    Friend WithEvents uxImgCentrale2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelGeneralSettings As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents bsConfig As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCannotChangeBus As System.Windows.Forms.Label

End Class
