Partial Class CtlAllarmi
    Inherits System.Windows.Forms.UserControl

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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtlAllarmi))
        Me.uxGroupInstantaneous = New System.Windows.Forms.GroupBox
        Me.chkAverageTh = New System.Windows.Forms.CheckBox
        Me.uxInstA3Soglia = New CtlSogliaEditor
        Me.Label11 = New System.Windows.Forms.Label
        Me.uxInstA2Soglia = New CtlSogliaEditor
        Me.Label10 = New System.Windows.Forms.Label
        Me.uxInstA1Soglia = New CtlSogliaEditor
        Me.uxInstA3Label2 = New System.Windows.Forms.Label
        Me.uxInstA2Label2 = New System.Windows.Forms.Label
        Me.uxInstA1Label2 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.uxInstA3Label1 = New System.Windows.Forms.Label
        Me.uxInstA3Gauge = New obdelia.VGauge
        Me.Label3 = New System.Windows.Forms.Label
        Me.uxInstA2Label1 = New System.Windows.Forms.Label
        Me.uxInstA2Gauge = New obdelia.VGauge
        Me.Label2 = New System.Windows.Forms.Label
        Me.uxInstA1Label1 = New System.Windows.Forms.Label
        Me.uxInstA1Gauge = New obdelia.VGauge
        Me.uxInstBmp = New System.Windows.Forms.PictureBox
        Me.uxGroupAverage = New System.Windows.Forms.GroupBox
        Me.pnlPark = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.uxPersistenceHyst = New CtlSogliaEditor
        Me.Label14 = New System.Windows.Forms.Label
        Me.uxAverageTime = New CtlSogliaEditor
        Me.uxAveA3Label1 = New System.Windows.Forms.Label
        Me.uxAveA2Label1 = New System.Windows.Forms.Label
        Me.uxAveA1Label1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.uxAveA3Soglia = New CtlSogliaEditor
        Me.Label7 = New System.Windows.Forms.Label
        Me.uxAveA2Soglia = New CtlSogliaEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.uxAveA1Soglia = New CtlSogliaEditor
        Me.uxAveA3Label2 = New System.Windows.Forms.Label
        Me.uxAveA2Label2 = New System.Windows.Forms.Label
        Me.uxAveA1Label2 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.uxAveA3Gauge = New obdelia.VGauge
        Me.Label21 = New System.Windows.Forms.Label
        Me.uxAveA2Gauge = New obdelia.VGauge
        Me.Label23 = New System.Windows.Forms.Label
        Me.uxAveA1Gauge = New obdelia.VGauge
        Me.uxAveBmp = New System.Windows.Forms.PictureBox
        Me.uxLblOvr = New System.Windows.Forms.Label
        Me.uxOvrUm = New System.Windows.Forms.Label
        Me.uxLblHyst = New System.Windows.Forms.Label
        Me.uxHystUm = New System.Windows.Forms.Label
        Me.uxPnlOvr = New System.Windows.Forms.Panel
        Me.uxOvrSoglia = New CtlSogliaEditor
        Me.uxPnlHyst = New System.Windows.Forms.Panel
        Me.uxHystSoglia = New CtlSogliaEditor
        Me.uxGroupInstantaneous.SuspendLayout()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxGroupAverage.SuspendLayout()
        Me.pnlPark.SuspendLayout()
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxPnlOvr.SuspendLayout()
        Me.uxPnlHyst.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxGroupInstantaneous
        '
        Me.uxGroupInstantaneous.Controls.Add(Me.chkAverageTh)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA3Soglia)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label11)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA2Soglia)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label10)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA1Soglia)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA3Label2)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA2Label2)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA1Label2)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label30)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label9)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label5)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA3Label1)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA3Gauge)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label3)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA2Label1)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA2Gauge)
        Me.uxGroupInstantaneous.Controls.Add(Me.Label2)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA1Label1)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstA1Gauge)
        Me.uxGroupInstantaneous.Controls.Add(Me.uxInstBmp)
        resources.ApplyResources(Me.uxGroupInstantaneous, "uxGroupInstantaneous")
        Me.uxGroupInstantaneous.Name = "uxGroupInstantaneous"
        Me.uxGroupInstantaneous.TabStop = False
        '
        'chkAverageTh
        '
        resources.ApplyResources(Me.chkAverageTh, "chkAverageTh")
        Me.chkAverageTh.Name = "chkAverageTh"
        Me.chkAverageTh.UseVisualStyleBackColor = True
        '
        'uxInstA3Soglia
        '
        Me.uxInstA3Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxInstA3Soglia, "uxInstA3Soglia")
        Me.uxInstA3Soglia.LatchOn = True
        Me.uxInstA3Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA3Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA3Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA3Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA3Soglia.Name = "uxInstA3Soglia"
        Me.uxInstA3Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxInstA3Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'uxInstA2Soglia
        '
        Me.uxInstA2Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxInstA2Soglia, "uxInstA2Soglia")
        Me.uxInstA2Soglia.LatchOn = True
        Me.uxInstA2Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA2Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA2Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA2Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA2Soglia.Name = "uxInstA2Soglia"
        Me.uxInstA2Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxInstA2Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'uxInstA1Soglia
        '
        Me.uxInstA1Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxInstA1Soglia, "uxInstA1Soglia")
        Me.uxInstA1Soglia.LatchOn = True
        Me.uxInstA1Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA1Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxInstA1Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA1Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxInstA1Soglia.Name = "uxInstA1Soglia"
        Me.uxInstA1Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxInstA1Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxInstA3Label2
        '
        resources.ApplyResources(Me.uxInstA3Label2, "uxInstA3Label2")
        Me.uxInstA3Label2.Name = "uxInstA3Label2"
        '
        'uxInstA2Label2
        '
        resources.ApplyResources(Me.uxInstA2Label2, "uxInstA2Label2")
        Me.uxInstA2Label2.Name = "uxInstA2Label2"
        '
        'uxInstA1Label2
        '
        resources.ApplyResources(Me.uxInstA1Label2, "uxInstA1Label2")
        Me.uxInstA1Label2.Name = "uxInstA1Label2"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'uxInstA3Label1
        '
        resources.ApplyResources(Me.uxInstA3Label1, "uxInstA3Label1")
        Me.uxInstA3Label1.Name = "uxInstA3Label1"
        '
        'uxInstA3Gauge
        '
        Me.uxInstA3Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA3Gauge, "uxInstA3Gauge")
        Me.uxInstA3Gauge.Name = "uxInstA3Gauge"
        Me.uxInstA3Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'uxInstA2Label1
        '
        resources.ApplyResources(Me.uxInstA2Label1, "uxInstA2Label1")
        Me.uxInstA2Label1.Name = "uxInstA2Label1"
        '
        'uxInstA2Gauge
        '
        Me.uxInstA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA2Gauge, "uxInstA2Gauge")
        Me.uxInstA2Gauge.Name = "uxInstA2Gauge"
        Me.uxInstA2Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'uxInstA1Label1
        '
        resources.ApplyResources(Me.uxInstA1Label1, "uxInstA1Label1")
        Me.uxInstA1Label1.Name = "uxInstA1Label1"
        '
        'uxInstA1Gauge
        '
        Me.uxInstA1Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA1Gauge, "uxInstA1Gauge")
        Me.uxInstA1Gauge.Name = "uxInstA1Gauge"
        Me.uxInstA1Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uxInstBmp
        '
        Me.uxInstBmp.Image = Global.My.Resources.Resources.soglie_down
        resources.ApplyResources(Me.uxInstBmp, "uxInstBmp")
        Me.uxInstBmp.Name = "uxInstBmp"
        Me.uxInstBmp.TabStop = False
        '
        'uxGroupAverage
        '
        Me.uxGroupAverage.Controls.Add(Me.pnlPark)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA3Label1)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA2Label1)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA1Label1)
        Me.uxGroupAverage.Controls.Add(Me.Label1)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA3Soglia)
        Me.uxGroupAverage.Controls.Add(Me.Label7)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA2Soglia)
        Me.uxGroupAverage.Controls.Add(Me.Label8)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA1Soglia)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA3Label2)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA2Label2)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA1Label2)
        Me.uxGroupAverage.Controls.Add(Me.Label18)
        Me.uxGroupAverage.Controls.Add(Me.Label19)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA3Gauge)
        Me.uxGroupAverage.Controls.Add(Me.Label21)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA2Gauge)
        Me.uxGroupAverage.Controls.Add(Me.Label23)
        Me.uxGroupAverage.Controls.Add(Me.uxAveA1Gauge)
        Me.uxGroupAverage.Controls.Add(Me.uxAveBmp)
        resources.ApplyResources(Me.uxGroupAverage, "uxGroupAverage")
        Me.uxGroupAverage.Name = "uxGroupAverage"
        Me.uxGroupAverage.TabStop = False
        '
        'pnlPark
        '
        Me.pnlPark.Controls.Add(Me.Label6)
        Me.pnlPark.Controls.Add(Me.uxPersistenceHyst)
        Me.pnlPark.Controls.Add(Me.Label14)
        Me.pnlPark.Controls.Add(Me.uxAverageTime)
        resources.ApplyResources(Me.pnlPark, "pnlPark")
        Me.pnlPark.Name = "pnlPark"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'uxPersistenceHyst
        '
        Me.uxPersistenceHyst.EnableLatch = False
        resources.ApplyResources(Me.uxPersistenceHyst, "uxPersistenceHyst")
        Me.uxPersistenceHyst.LatchOn = True
        Me.uxPersistenceHyst.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxPersistenceHyst.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxPersistenceHyst.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxPersistenceHyst.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxPersistenceHyst.Name = "uxPersistenceHyst"
        Me.uxPersistenceHyst.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxPersistenceHyst.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'uxAverageTime
        '
        Me.uxAverageTime.EnableLatch = False
        resources.ApplyResources(Me.uxAverageTime, "uxAverageTime")
        Me.uxAverageTime.LatchOn = False
        Me.uxAverageTime.Maximum = New Decimal(New Integer() {28800, 0, 0, 0})
        Me.uxAverageTime.MaximumScale = New Decimal(New Integer() {28800, 0, 0, 0})
        Me.uxAverageTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxAverageTime.MinimumScale = New Decimal(New Integer() {1, 0, 0, 0})
        Me.uxAverageTime.Name = "uxAverageTime"
        Me.uxAverageTime.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAverageTime.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAveA3Label1
        '
        resources.ApplyResources(Me.uxAveA3Label1, "uxAveA3Label1")
        Me.uxAveA3Label1.Name = "uxAveA3Label1"
        '
        'uxAveA2Label1
        '
        resources.ApplyResources(Me.uxAveA2Label1, "uxAveA2Label1")
        Me.uxAveA2Label1.Name = "uxAveA2Label1"
        '
        'uxAveA1Label1
        '
        resources.ApplyResources(Me.uxAveA1Label1, "uxAveA1Label1")
        Me.uxAveA1Label1.Name = "uxAveA1Label1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'uxAveA3Soglia
        '
        Me.uxAveA3Soglia.EnableLatch = True
        resources.ApplyResources(Me.uxAveA3Soglia, "uxAveA3Soglia")
        Me.uxAveA3Soglia.LatchOn = False
        Me.uxAveA3Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA3Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA3Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA3Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA3Soglia.Name = "uxAveA3Soglia"
        Me.uxAveA3Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA3Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'uxAveA2Soglia
        '
        Me.uxAveA2Soglia.EnableLatch = True
        resources.ApplyResources(Me.uxAveA2Soglia, "uxAveA2Soglia")
        Me.uxAveA2Soglia.LatchOn = False
        Me.uxAveA2Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA2Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA2Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA2Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA2Soglia.Name = "uxAveA2Soglia"
        Me.uxAveA2Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA2Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'uxAveA1Soglia
        '
        Me.uxAveA1Soglia.EnableLatch = True
        resources.ApplyResources(Me.uxAveA1Soglia, "uxAveA1Soglia")
        Me.uxAveA1Soglia.LatchOn = False
        Me.uxAveA1Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA1Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA1Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA1Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA1Soglia.Name = "uxAveA1Soglia"
        Me.uxAveA1Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA1Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAveA3Label2
        '
        resources.ApplyResources(Me.uxAveA3Label2, "uxAveA3Label2")
        Me.uxAveA3Label2.Name = "uxAveA3Label2"
        '
        'uxAveA2Label2
        '
        resources.ApplyResources(Me.uxAveA2Label2, "uxAveA2Label2")
        Me.uxAveA2Label2.Name = "uxAveA2Label2"
        '
        'uxAveA1Label2
        '
        resources.ApplyResources(Me.uxAveA1Label2, "uxAveA1Label2")
        Me.uxAveA1Label2.Name = "uxAveA1Label2"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'uxAveA3Gauge
        '
        Me.uxAveA3Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA3Gauge, "uxAveA3Gauge")
        Me.uxAveA3Gauge.Name = "uxAveA3Gauge"
        Me.uxAveA3Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'uxAveA2Gauge
        '
        Me.uxAveA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA2Gauge, "uxAveA2Gauge")
        Me.uxAveA2Gauge.Name = "uxAveA2Gauge"
        Me.uxAveA2Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'uxAveA1Gauge
        '
        Me.uxAveA1Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA1Gauge, "uxAveA1Gauge")
        Me.uxAveA1Gauge.Name = "uxAveA1Gauge"
        Me.uxAveA1Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uxAveBmp
        '
        Me.uxAveBmp.Image = Global.My.Resources.Resources.soglie_down
        resources.ApplyResources(Me.uxAveBmp, "uxAveBmp")
        Me.uxAveBmp.Name = "uxAveBmp"
        Me.uxAveBmp.TabStop = False
        '
        'uxLblOvr
        '
        resources.ApplyResources(Me.uxLblOvr, "uxLblOvr")
        Me.uxLblOvr.Name = "uxLblOvr"
        '
        'uxOvrUm
        '
        resources.ApplyResources(Me.uxOvrUm, "uxOvrUm")
        Me.uxOvrUm.Name = "uxOvrUm"
        '
        'uxLblHyst
        '
        resources.ApplyResources(Me.uxLblHyst, "uxLblHyst")
        Me.uxLblHyst.Name = "uxLblHyst"
        '
        'uxHystUm
        '
        resources.ApplyResources(Me.uxHystUm, "uxHystUm")
        Me.uxHystUm.Name = "uxHystUm"
        '
        'uxPnlOvr
        '
        Me.uxPnlOvr.Controls.Add(Me.uxLblOvr)
        Me.uxPnlOvr.Controls.Add(Me.uxOvrUm)
        Me.uxPnlOvr.Controls.Add(Me.uxOvrSoglia)
        resources.ApplyResources(Me.uxPnlOvr, "uxPnlOvr")
        Me.uxPnlOvr.Name = "uxPnlOvr"
        '
        'uxOvrSoglia
        '
        Me.uxOvrSoglia.EnableLatch = True
        resources.ApplyResources(Me.uxOvrSoglia, "uxOvrSoglia")
        Me.uxOvrSoglia.LatchOn = True
        Me.uxOvrSoglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxOvrSoglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxOvrSoglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxOvrSoglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxOvrSoglia.Name = "uxOvrSoglia"
        Me.uxOvrSoglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxOvrSoglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxPnlHyst
        '
        Me.uxPnlHyst.Controls.Add(Me.uxLblHyst)
        Me.uxPnlHyst.Controls.Add(Me.uxHystUm)
        Me.uxPnlHyst.Controls.Add(Me.uxHystSoglia)
        resources.ApplyResources(Me.uxPnlHyst, "uxPnlHyst")
        Me.uxPnlHyst.Name = "uxPnlHyst"
        '
        'uxHystSoglia
        '
        Me.uxHystSoglia.EnableLatch = False
        resources.ApplyResources(Me.uxHystSoglia, "uxHystSoglia")
        Me.uxHystSoglia.LatchOn = True
        Me.uxHystSoglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxHystSoglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxHystSoglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxHystSoglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxHystSoglia.Name = "uxHystSoglia"
        Me.uxHystSoglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxHystSoglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'CtlAllarmi
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.uxPnlHyst)
        Me.Controls.Add(Me.uxPnlOvr)
        Me.Controls.Add(Me.uxGroupAverage)
        Me.Controls.Add(Me.uxGroupInstantaneous)
        Me.Name = "CtlAllarmi"
        Me.uxGroupInstantaneous.ResumeLayout(False)
        Me.uxGroupInstantaneous.PerformLayout()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxGroupAverage.ResumeLayout(False)
        Me.uxGroupAverage.PerformLayout()
        Me.pnlPark.ResumeLayout(False)
        Me.pnlPark.PerformLayout()
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxPnlOvr.ResumeLayout(False)
        Me.uxPnlOvr.PerformLayout()
        Me.uxPnlHyst.ResumeLayout(False)
        Me.uxPnlHyst.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxGroupInstantaneous As System.Windows.Forms.GroupBox
    Friend WithEvents uxInstBmp As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents uxInstA3Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA3Gauge As obdelia.VGauge
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Gauge As obdelia.VGauge
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Gauge As obdelia.VGauge
    Friend WithEvents uxInstA3Soglia As CtlSogliaEditor
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Soglia As CtlSogliaEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Soglia As CtlSogliaEditor
    Friend WithEvents uxInstA3Label2 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Label2 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents uxGroupAverage As System.Windows.Forms.GroupBox
    Friend WithEvents uxAveA3Soglia As CtlSogliaEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Soglia As CtlSogliaEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Soglia As CtlSogliaEditor
    Friend WithEvents uxAveA3Label2 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Label2 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Label2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents uxAveA3Gauge As obdelia.VGauge
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Gauge As obdelia.VGauge
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Gauge As obdelia.VGauge
    Friend WithEvents uxAveBmp As System.Windows.Forms.PictureBox
    Friend WithEvents uxOvrSoglia As CtlSogliaEditor
    Friend WithEvents uxLblOvr As System.Windows.Forms.Label
    Friend WithEvents uxOvrUm As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents uxLblHyst As System.Windows.Forms.Label
    Friend WithEvents uxHystUm As System.Windows.Forms.Label
    Friend WithEvents uxPnlOvr As System.Windows.Forms.Panel
    Friend WithEvents uxPnlHyst As System.Windows.Forms.Panel
    Friend WithEvents uxAveA3Label1 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Label1 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxHystSoglia As CtlSogliaEditor
    Friend WithEvents pnlPark As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uxPersistenceHyst As CtlSogliaEditor
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents uxAverageTime As CtlSogliaEditor
    Friend WithEvents chkAverageTh As System.Windows.Forms.CheckBox

End Class
