<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlSoglie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtlSoglie))
        Me.uxPnlIst = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.uxPanel1 = New System.Windows.Forms.Panel()
        Me.uxInstA1Gauge = New obdelia.HGauge()
        Me.uxIstA1Latch = New System.Windows.Forms.PictureBox()
        Me.uxInstA1Label1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxPanel2 = New System.Windows.Forms.Panel()
        Me.uxInstA2Gauge = New obdelia.HGauge()
        Me.uxIstA2Latch = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.uxInstA2Label1 = New System.Windows.Forms.Label()
        Me.uxPanel3 = New System.Windows.Forms.Panel()
        Me.uxInstA3Gauge = New obdelia.HGauge()
        Me.uxIstA3Latch = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxInstA3Label1 = New System.Windows.Forms.Label()
        Me.uxInstBmp = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxPnlAve = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.uxAveA1Gauge = New obdelia.HGauge()
        Me.uxAveA1Latch = New System.Windows.Forms.PictureBox()
        Me.uxAveA1Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.uxAveA2Gauge = New obdelia.HGauge()
        Me.uxAveA2Latch = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uxAveA2Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.uxAveA3Gauge = New obdelia.HGauge()
        Me.uxAveA3Latch = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.uxAveA3Label1 = New System.Windows.Forms.Label()
        Me.uxAveBmp = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.uxPnlIst.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.uxPanel1.SuspendLayout()
        CType(Me.uxIstA1Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxPanel2.SuspendLayout()
        CType(Me.uxIstA2Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxPanel3.SuspendLayout()
        CType(Me.uxIstA3Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxPnlAve.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.uxAveA1Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.uxAveA2Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.uxAveA3Latch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uxPnlIst
        '
        Me.uxPnlIst.Controls.Add(Me.Panel2)
        Me.uxPnlIst.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.uxPnlIst, "uxPnlIst")
        Me.uxPnlIst.Name = "uxPnlIst"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Controls.Add(Me.uxInstBmp)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.uxPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.uxPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.uxPanel3, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'uxPanel1
        '
        Me.uxPanel1.Controls.Add(Me.uxInstA1Gauge)
        Me.uxPanel1.Controls.Add(Me.uxIstA1Latch)
        Me.uxPanel1.Controls.Add(Me.uxInstA1Label1)
        Me.uxPanel1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.uxPanel1, "uxPanel1")
        Me.uxPanel1.Name = "uxPanel1"
        '
        'uxInstA1Gauge
        '
        Me.uxInstA1Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA1Gauge, "uxInstA1Gauge")
        Me.uxInstA1Gauge.Name = "uxInstA1Gauge"
        Me.uxInstA1Gauge.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'uxIstA1Latch
        '
        Me.uxIstA1Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxIstA1Latch, "uxIstA1Latch")
        Me.uxIstA1Latch.Name = "uxIstA1Latch"
        Me.uxIstA1Latch.TabStop = False
        '
        'uxInstA1Label1
        '
        resources.ApplyResources(Me.uxInstA1Label1, "uxInstA1Label1")
        Me.uxInstA1Label1.Name = "uxInstA1Label1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'uxPanel2
        '
        Me.uxPanel2.Controls.Add(Me.uxInstA2Gauge)
        Me.uxPanel2.Controls.Add(Me.uxIstA2Latch)
        Me.uxPanel2.Controls.Add(Me.Label2)
        Me.uxPanel2.Controls.Add(Me.uxInstA2Label1)
        resources.ApplyResources(Me.uxPanel2, "uxPanel2")
        Me.uxPanel2.Name = "uxPanel2"
        '
        'uxInstA2Gauge
        '
        Me.uxInstA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA2Gauge, "uxInstA2Gauge")
        Me.uxInstA2Gauge.Name = "uxInstA2Gauge"
        Me.uxInstA2Gauge.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'uxIstA2Latch
        '
        Me.uxIstA2Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxIstA2Latch, "uxIstA2Latch")
        Me.uxIstA2Latch.Name = "uxIstA2Latch"
        Me.uxIstA2Latch.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'uxInstA2Label1
        '
        resources.ApplyResources(Me.uxInstA2Label1, "uxInstA2Label1")
        Me.uxInstA2Label1.Name = "uxInstA2Label1"
        '
        'uxPanel3
        '
        Me.uxPanel3.Controls.Add(Me.uxInstA3Gauge)
        Me.uxPanel3.Controls.Add(Me.uxIstA3Latch)
        Me.uxPanel3.Controls.Add(Me.Label3)
        Me.uxPanel3.Controls.Add(Me.uxInstA3Label1)
        resources.ApplyResources(Me.uxPanel3, "uxPanel3")
        Me.uxPanel3.Name = "uxPanel3"
        '
        'uxInstA3Gauge
        '
        Me.uxInstA3Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA3Gauge, "uxInstA3Gauge")
        Me.uxInstA3Gauge.Name = "uxInstA3Gauge"
        Me.uxInstA3Gauge.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'uxIstA3Latch
        '
        Me.uxIstA3Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxIstA3Latch, "uxIstA3Latch")
        Me.uxIstA3Latch.Name = "uxIstA3Latch"
        Me.uxIstA3Latch.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'uxInstA3Label1
        '
        resources.ApplyResources(Me.uxInstA3Label1, "uxInstA3Label1")
        Me.uxInstA3Label1.Name = "uxInstA3Label1"
        '
        'uxInstBmp
        '
        resources.ApplyResources(Me.uxInstBmp, "uxInstBmp")
        Me.uxInstBmp.Name = "uxInstBmp"
        Me.uxInstBmp.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'uxPnlAve
        '
        Me.uxPnlAve.Controls.Add(Me.Panel3)
        Me.uxPnlAve.Controls.Add(Me.Label17)
        resources.ApplyResources(Me.uxPnlAve, "uxPnlAve")
        Me.uxPnlAve.Name = "uxPnlAve"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel3.Controls.Add(Me.uxAveBmp)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.uxAveA1Gauge)
        Me.Panel4.Controls.Add(Me.uxAveA1Latch)
        Me.Panel4.Controls.Add(Me.uxAveA1Label1)
        Me.Panel4.Controls.Add(Me.Label8)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'uxAveA1Gauge
        '
        Me.uxAveA1Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA1Gauge, "uxAveA1Gauge")
        Me.uxAveA1Gauge.Name = "uxAveA1Gauge"
        Me.uxAveA1Gauge.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'uxAveA1Latch
        '
        Me.uxAveA1Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxAveA1Latch, "uxAveA1Latch")
        Me.uxAveA1Latch.Name = "uxAveA1Latch"
        Me.uxAveA1Latch.TabStop = False
        '
        'uxAveA1Label1
        '
        resources.ApplyResources(Me.uxAveA1Label1, "uxAveA1Label1")
        Me.uxAveA1Label1.Name = "uxAveA1Label1"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.uxAveA2Gauge)
        Me.Panel5.Controls.Add(Me.uxAveA2Latch)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.uxAveA2Label1)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'uxAveA2Gauge
        '
        Me.uxAveA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA2Gauge, "uxAveA2Gauge")
        Me.uxAveA2Gauge.Name = "uxAveA2Gauge"
        Me.uxAveA2Gauge.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'uxAveA2Latch
        '
        Me.uxAveA2Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxAveA2Latch, "uxAveA2Latch")
        Me.uxAveA2Latch.Name = "uxAveA2Latch"
        Me.uxAveA2Latch.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'uxAveA2Label1
        '
        resources.ApplyResources(Me.uxAveA2Label1, "uxAveA2Label1")
        Me.uxAveA2Label1.Name = "uxAveA2Label1"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.uxAveA3Gauge)
        Me.Panel6.Controls.Add(Me.uxAveA3Latch)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.uxAveA3Label1)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'uxAveA3Gauge
        '
        Me.uxAveA3Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA3Gauge, "uxAveA3Gauge")
        Me.uxAveA3Gauge.Name = "uxAveA3Gauge"
        Me.uxAveA3Gauge.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'uxAveA3Latch
        '
        Me.uxAveA3Latch.Image = Global.My.Resources.Resources.Latch
        resources.ApplyResources(Me.uxAveA3Latch, "uxAveA3Latch")
        Me.uxAveA3Latch.Name = "uxAveA3Latch"
        Me.uxAveA3Latch.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'uxAveA3Label1
        '
        resources.ApplyResources(Me.uxAveA3Label1, "uxAveA3Label1")
        Me.uxAveA3Label1.Name = "uxAveA3Label1"
        '
        'uxAveBmp
        '
        resources.ApplyResources(Me.uxAveBmp, "uxAveBmp")
        Me.uxAveBmp.Name = "uxAveBmp"
        Me.uxAveBmp.TabStop = False
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'CtlSoglie
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxPnlAve)
        Me.Controls.Add(Me.uxPnlIst)
        Me.Name = "CtlSoglie"
        Me.uxPnlIst.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.uxPanel1.ResumeLayout(False)
        Me.uxPanel1.PerformLayout()
        CType(Me.uxIstA1Latch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxPanel2.ResumeLayout(False)
        Me.uxPanel2.PerformLayout()
        CType(Me.uxIstA2Latch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxPanel3.ResumeLayout(False)
        Me.uxPanel3.PerformLayout()
        CType(Me.uxIstA3Latch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxPnlAve.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.uxAveA1Latch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.uxAveA2Latch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.uxAveA3Latch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uxPnlIst As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents uxPanel1 As Panel
    Friend WithEvents uxIstA1Latch As PictureBox
    Friend WithEvents uxInstA1Label1 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents uxPanel2 As Panel
    Friend WithEvents uxIstA2Latch As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents uxInstA2Label1 As Label
    Friend WithEvents uxPanel3 As Panel
    Friend WithEvents uxIstA3Latch As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents uxInstA3Label1 As Label
    Friend WithEvents uxInstBmp As PictureBox
    Friend WithEvents uxPnlAve As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents uxAveA1Latch As PictureBox
    Friend WithEvents uxAveA1Label1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents uxAveA2Latch As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents uxAveA2Label1 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents uxAveA3Latch As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents uxAveA3Label1 As Label
    Friend WithEvents uxAveBmp As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents uxInstA1Gauge As obdelia.HGauge
    Friend WithEvents uxInstA2Gauge As obdelia.HGauge
    Friend WithEvents uxInstA3Gauge As obdelia.HGauge
    Friend WithEvents uxAveA1Gauge As obdelia.HGauge
    Friend WithEvents uxAveA2Gauge As obdelia.HGauge
    Friend WithEvents uxAveA3Gauge As obdelia.HGauge
End Class
