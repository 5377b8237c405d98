<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlAllarmiPark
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CtlAllarmiPark))
        Me.uxAveA3Label1 = New System.Windows.Forms.Label()
        Me.uxAveA2Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.uxAveA1Label1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblA3Title = New System.Windows.Forms.Label()
        Me.lblA2Title = New System.Windows.Forms.Label()
        Me.lblA3Persistency = New System.Windows.Forms.Label()
        Me.uxAveA3Label2 = New System.Windows.Forms.Label()
        Me.uxAveA2Label2 = New System.Windows.Forms.Label()
        Me.uxAveA1Label2 = New System.Windows.Forms.Label()
        Me.lblA1Title = New System.Windows.Forms.Label()
        Me.lblA3Bottom = New System.Windows.Forms.Label()
        Me.uxAveA3Gauge = New obdelia.VGauge()
        Me.lblA2Bottom = New System.Windows.Forms.Label()
        Me.uxAveA2Gauge = New obdelia.VGauge()
        Me.lblA1Bottom = New System.Windows.Forms.Label()
        Me.uxAveA1Gauge = New obdelia.VGauge()
        Me.uxAveBmp = New System.Windows.Forms.PictureBox()
        Me.uxPnlHyst = New System.Windows.Forms.Panel()
        Me.uxLblHyst = New System.Windows.Forms.Label()
        Me.uxHystUm = New System.Windows.Forms.Label()
        Me.uxHystSoglia = New CtlSogliaEditor()
        Me.uxPnlOvr = New System.Windows.Forms.Panel()
        Me.uxLblOvr = New System.Windows.Forms.Label()
        Me.uxOvrUm = New System.Windows.Forms.Label()
        Me.uxOvrSoglia = New CtlSogliaEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlPark = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.uxPersistenceHyst = New CtlSogliaEditor()
        Me.uxAveSensorTime = New CtlSogliaEditor()
        Me.uxAveAlarmTime = New CtlSogliaEditor()
        Me.tcAllarmi = New System.Windows.Forms.TabControl()
        Me.tpSoglieAve = New System.Windows.Forms.TabPage()
        Me.pnlAve = New System.Windows.Forms.Panel()
        Me.uxAveA1Soglia = New CtlSogliaEditor()
        Me.uxAlarm3PersistenceTime = New CtlSogliaEditor()
        Me.uxAveA3Soglia = New CtlSogliaEditor()
        Me.uxAveA2Soglia = New CtlSogliaEditor()
        Me.tpInst = New System.Windows.Forms.TabPage()
        Me.pnlInst = New System.Windows.Forms.Panel()
        Me.uxInstA3Soglia = New CtlSogliaEditor()
        Me.uxInstA1Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uxInstA1Soglia = New CtlSogliaEditor()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.uxInstA2Soglia = New CtlSogliaEditor()
        Me.uxInstA3Label2 = New System.Windows.Forms.Label()
        Me.uxInstBmp = New System.Windows.Forms.PictureBox()
        Me.uxInstA2Label2 = New System.Windows.Forms.Label()
        Me.uxInstA1Gauge = New obdelia.VGauge()
        Me.uxInstA1Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.uxInstA2Gauge = New obdelia.VGauge()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.uxInstA2Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.uxInstA3Label1 = New System.Windows.Forms.Label()
        Me.uxInstA3Gauge = New obdelia.VGauge()
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxPnlHyst.SuspendLayout()
        Me.uxPnlOvr.SuspendLayout()
        Me.pnlPark.SuspendLayout()
        Me.tcAllarmi.SuspendLayout()
        Me.tpSoglieAve.SuspendLayout()
        Me.pnlAve.SuspendLayout()
        Me.tpInst.SuspendLayout()
        Me.pnlInst.SuspendLayout()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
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
        'lblA3Title
        '
        resources.ApplyResources(Me.lblA3Title, "lblA3Title")
        Me.lblA3Title.Name = "lblA3Title"
        '
        'lblA2Title
        '
        resources.ApplyResources(Me.lblA2Title, "lblA2Title")
        Me.lblA2Title.Name = "lblA2Title"
        '
        'lblA3Persistency
        '
        resources.ApplyResources(Me.lblA3Persistency, "lblA3Persistency")
        Me.lblA3Persistency.Name = "lblA3Persistency"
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
        'lblA1Title
        '
        resources.ApplyResources(Me.lblA1Title, "lblA1Title")
        Me.lblA1Title.Name = "lblA1Title"
        '
        'lblA3Bottom
        '
        resources.ApplyResources(Me.lblA3Bottom, "lblA3Bottom")
        Me.lblA3Bottom.Name = "lblA3Bottom"
        '
        'uxAveA3Gauge
        '
        Me.uxAveA3Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA3Gauge, "uxAveA3Gauge")
        Me.uxAveA3Gauge.Name = "uxAveA3Gauge"
        Me.uxAveA3Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblA2Bottom
        '
        resources.ApplyResources(Me.lblA2Bottom, "lblA2Bottom")
        Me.lblA2Bottom.Name = "lblA2Bottom"
        '
        'uxAveA2Gauge
        '
        Me.uxAveA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxAveA2Gauge, "uxAveA2Gauge")
        Me.uxAveA2Gauge.Name = "uxAveA2Gauge"
        Me.uxAveA2Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblA1Bottom
        '
        resources.ApplyResources(Me.lblA1Bottom, "lblA1Bottom")
        Me.lblA1Bottom.Name = "lblA1Bottom"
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
        'uxPnlHyst
        '
        Me.uxPnlHyst.Controls.Add(Me.uxLblHyst)
        Me.uxPnlHyst.Controls.Add(Me.uxHystUm)
        Me.uxPnlHyst.Controls.Add(Me.uxHystSoglia)
        resources.ApplyResources(Me.uxPnlHyst, "uxPnlHyst")
        Me.uxPnlHyst.Name = "uxPnlHyst"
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
        'uxPnlOvr
        '
        Me.uxPnlOvr.Controls.Add(Me.uxLblOvr)
        Me.uxPnlOvr.Controls.Add(Me.uxOvrUm)
        Me.uxPnlOvr.Controls.Add(Me.uxOvrSoglia)
        resources.ApplyResources(Me.uxPnlOvr, "uxPnlOvr")
        Me.uxPnlOvr.Name = "uxPnlOvr"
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'pnlPark
        '
        Me.pnlPark.Controls.Add(Me.Label7)
        Me.pnlPark.Controls.Add(Me.Label6)
        Me.pnlPark.Controls.Add(Me.Label5)
        Me.pnlPark.Controls.Add(Me.Label2)
        Me.pnlPark.Controls.Add(Me.uxPersistenceHyst)
        Me.pnlPark.Controls.Add(Me.uxAveSensorTime)
        Me.pnlPark.Controls.Add(Me.Label3)
        Me.pnlPark.Controls.Add(Me.Label4)
        Me.pnlPark.Controls.Add(Me.uxAveAlarmTime)
        resources.ApplyResources(Me.pnlPark, "pnlPark")
        Me.pnlPark.Name = "pnlPark"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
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
        'uxAveSensorTime
        '
        Me.uxAveSensorTime.EnableLatch = False
        resources.ApplyResources(Me.uxAveSensorTime, "uxAveSensorTime")
        Me.uxAveSensorTime.LatchOn = False
        Me.uxAveSensorTime.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveSensorTime.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveSensorTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveSensorTime.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveSensorTime.Name = "uxAveSensorTime"
        Me.uxAveSensorTime.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveSensorTime.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAveAlarmTime
        '
        Me.uxAveAlarmTime.EnableLatch = False
        resources.ApplyResources(Me.uxAveAlarmTime, "uxAveAlarmTime")
        Me.uxAveAlarmTime.LatchOn = True
        Me.uxAveAlarmTime.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveAlarmTime.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveAlarmTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveAlarmTime.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveAlarmTime.Name = "uxAveAlarmTime"
        Me.uxAveAlarmTime.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveAlarmTime.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'tcAllarmi
        '
        Me.tcAllarmi.Controls.Add(Me.tpSoglieAve)
        Me.tcAllarmi.Controls.Add(Me.tpInst)
        resources.ApplyResources(Me.tcAllarmi, "tcAllarmi")
        Me.tcAllarmi.Name = "tcAllarmi"
        Me.tcAllarmi.SelectedIndex = 0
        '
        'tpSoglieAve
        '
        Me.tpSoglieAve.Controls.Add(Me.pnlAve)
        resources.ApplyResources(Me.tpSoglieAve, "tpSoglieAve")
        Me.tpSoglieAve.Name = "tpSoglieAve"
        Me.tpSoglieAve.UseVisualStyleBackColor = True
        '
        'pnlAve
        '
        Me.pnlAve.Controls.Add(Me.uxAveA3Label1)
        Me.pnlAve.Controls.Add(Me.uxAveA1Label1)
        Me.pnlAve.Controls.Add(Me.uxAveA3Label2)
        Me.pnlAve.Controls.Add(Me.uxAveA2Label1)
        Me.pnlAve.Controls.Add(Me.uxAveA1Soglia)
        Me.pnlAve.Controls.Add(Me.uxAveBmp)
        Me.pnlAve.Controls.Add(Me.uxAveA2Label2)
        Me.pnlAve.Controls.Add(Me.Label8)
        Me.pnlAve.Controls.Add(Me.lblA3Persistency)
        Me.pnlAve.Controls.Add(Me.uxAveA1Gauge)
        Me.pnlAve.Controls.Add(Me.uxAveA1Label2)
        Me.pnlAve.Controls.Add(Me.lblA1Bottom)
        Me.pnlAve.Controls.Add(Me.uxAlarm3PersistenceTime)
        Me.pnlAve.Controls.Add(Me.Label1)
        Me.pnlAve.Controls.Add(Me.lblA1Title)
        Me.pnlAve.Controls.Add(Me.uxAveA2Gauge)
        Me.pnlAve.Controls.Add(Me.lblA2Title)
        Me.pnlAve.Controls.Add(Me.uxAveA3Soglia)
        Me.pnlAve.Controls.Add(Me.lblA3Bottom)
        Me.pnlAve.Controls.Add(Me.lblA2Bottom)
        Me.pnlAve.Controls.Add(Me.uxAveA2Soglia)
        Me.pnlAve.Controls.Add(Me.lblA3Title)
        Me.pnlAve.Controls.Add(Me.uxAveA3Gauge)
        resources.ApplyResources(Me.pnlAve, "pnlAve")
        Me.pnlAve.Name = "pnlAve"
        '
        'uxAveA1Soglia
        '
        Me.uxAveA1Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxAveA1Soglia, "uxAveA1Soglia")
        Me.uxAveA1Soglia.LatchOn = True
        Me.uxAveA1Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA1Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA1Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA1Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA1Soglia.Name = "uxAveA1Soglia"
        Me.uxAveA1Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA1Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAlarm3PersistenceTime
        '
        Me.uxAlarm3PersistenceTime.EnableLatch = False
        resources.ApplyResources(Me.uxAlarm3PersistenceTime, "uxAlarm3PersistenceTime")
        Me.uxAlarm3PersistenceTime.LatchOn = False
        Me.uxAlarm3PersistenceTime.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAlarm3PersistenceTime.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAlarm3PersistenceTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAlarm3PersistenceTime.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAlarm3PersistenceTime.Name = "uxAlarm3PersistenceTime"
        Me.uxAlarm3PersistenceTime.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAlarm3PersistenceTime.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAveA3Soglia
        '
        Me.uxAveA3Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxAveA3Soglia, "uxAveA3Soglia")
        Me.uxAveA3Soglia.LatchOn = True
        Me.uxAveA3Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA3Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA3Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA3Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA3Soglia.Name = "uxAveA3Soglia"
        Me.uxAveA3Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA3Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'uxAveA2Soglia
        '
        Me.uxAveA2Soglia.EnableLatch = False
        resources.ApplyResources(Me.uxAveA2Soglia, "uxAveA2Soglia")
        Me.uxAveA2Soglia.LatchOn = True
        Me.uxAveA2Soglia.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA2Soglia.MaximumScale = New Decimal(New Integer() {100, 0, 0, 0})
        Me.uxAveA2Soglia.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA2Soglia.MinimumScale = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uxAveA2Soglia.Name = "uxAveA2Soglia"
        Me.uxAveA2Soglia.Step = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.uxAveA2Soglia.Value = New Decimal(New Integer() {67, 0, 0, 0})
        '
        'tpInst
        '
        Me.tpInst.Controls.Add(Me.pnlInst)
        resources.ApplyResources(Me.tpInst, "tpInst")
        Me.tpInst.Name = "tpInst"
        Me.tpInst.UseVisualStyleBackColor = True
        '
        'pnlInst
        '
        Me.pnlInst.Controls.Add(Me.uxInstA3Soglia)
        Me.pnlInst.Controls.Add(Me.uxInstA1Label1)
        Me.pnlInst.Controls.Add(Me.Label11)
        Me.pnlInst.Controls.Add(Me.uxInstA1Soglia)
        Me.pnlInst.Controls.Add(Me.Label10)
        Me.pnlInst.Controls.Add(Me.uxInstA2Soglia)
        Me.pnlInst.Controls.Add(Me.uxInstA3Label2)
        Me.pnlInst.Controls.Add(Me.uxInstBmp)
        Me.pnlInst.Controls.Add(Me.uxInstA2Label2)
        Me.pnlInst.Controls.Add(Me.uxInstA1Gauge)
        Me.pnlInst.Controls.Add(Me.uxInstA1Label2)
        Me.pnlInst.Controls.Add(Me.Label14)
        Me.pnlInst.Controls.Add(Me.Label30)
        Me.pnlInst.Controls.Add(Me.uxInstA2Gauge)
        Me.pnlInst.Controls.Add(Me.Label9)
        Me.pnlInst.Controls.Add(Me.uxInstA2Label1)
        Me.pnlInst.Controls.Add(Me.Label12)
        Me.pnlInst.Controls.Add(Me.Label13)
        Me.pnlInst.Controls.Add(Me.uxInstA3Label1)
        Me.pnlInst.Controls.Add(Me.uxInstA3Gauge)
        resources.ApplyResources(Me.pnlInst, "pnlInst")
        Me.pnlInst.Name = "pnlInst"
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
        'uxInstA1Label1
        '
        resources.ApplyResources(Me.uxInstA1Label1, "uxInstA1Label1")
        Me.uxInstA1Label1.Name = "uxInstA1Label1"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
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
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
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
        'uxInstA3Label2
        '
        resources.ApplyResources(Me.uxInstA3Label2, "uxInstA3Label2")
        Me.uxInstA3Label2.Name = "uxInstA3Label2"
        '
        'uxInstBmp
        '
        Me.uxInstBmp.Image = Global.My.Resources.Resources.soglie_down
        resources.ApplyResources(Me.uxInstBmp, "uxInstBmp")
        Me.uxInstBmp.Name = "uxInstBmp"
        Me.uxInstBmp.TabStop = False
        '
        'uxInstA2Label2
        '
        resources.ApplyResources(Me.uxInstA2Label2, "uxInstA2Label2")
        Me.uxInstA2Label2.Name = "uxInstA2Label2"
        '
        'uxInstA1Gauge
        '
        Me.uxInstA1Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA1Gauge, "uxInstA1Gauge")
        Me.uxInstA1Gauge.Name = "uxInstA1Gauge"
        Me.uxInstA1Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uxInstA1Label2
        '
        resources.ApplyResources(Me.uxInstA1Label2, "uxInstA1Label2")
        Me.uxInstA1Label2.Name = "uxInstA1Label2"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'uxInstA2Gauge
        '
        Me.uxInstA2Gauge.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.uxInstA2Gauge, "uxInstA2Gauge")
        Me.uxInstA2Gauge.Name = "uxInstA2Gauge"
        Me.uxInstA2Gauge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'uxInstA2Label1
        '
        resources.ApplyResources(Me.uxInstA2Label1, "uxInstA2Label1")
        Me.uxInstA2Label1.Name = "uxInstA2Label1"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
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
        'CtlAllarmiPark
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tcAllarmi)
        Me.Controls.Add(Me.pnlPark)
        Me.Controls.Add(Me.uxPnlHyst)
        Me.Controls.Add(Me.uxPnlOvr)
        Me.Name = "CtlAllarmiPark"
        CType(Me.uxAveBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxPnlHyst.ResumeLayout(False)
        Me.uxPnlHyst.PerformLayout()
        Me.uxPnlOvr.ResumeLayout(False)
        Me.uxPnlOvr.PerformLayout()
        Me.pnlPark.ResumeLayout(False)
        Me.pnlPark.PerformLayout()
        Me.tcAllarmi.ResumeLayout(False)
        Me.tpSoglieAve.ResumeLayout(False)
        Me.pnlAve.ResumeLayout(False)
        Me.pnlAve.PerformLayout()
        Me.tpInst.ResumeLayout(False)
        Me.pnlInst.ResumeLayout(False)
        Me.pnlInst.PerformLayout()
        CType(Me.uxInstBmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxAveA3Label1 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Label1 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxAveA3Soglia As CtlSogliaEditor
    Friend WithEvents lblA3Title As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Soglia As CtlSogliaEditor
    Friend WithEvents lblA2Title As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Soglia As CtlSogliaEditor
    Friend WithEvents uxAveA3Label2 As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Label2 As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Label2 As System.Windows.Forms.Label
    Friend WithEvents lblA1Title As System.Windows.Forms.Label
    Friend WithEvents lblA3Bottom As System.Windows.Forms.Label
    Friend WithEvents uxAveA3Gauge As obdelia.VGauge
    Friend WithEvents lblA2Bottom As System.Windows.Forms.Label
    Friend WithEvents uxAveA2Gauge As obdelia.VGauge
    Friend WithEvents lblA1Bottom As System.Windows.Forms.Label
    Friend WithEvents uxAveA1Gauge As obdelia.VGauge
    Friend WithEvents uxAveBmp As System.Windows.Forms.PictureBox
    Friend WithEvents uxPersistenceHyst As CtlSogliaEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents uxAveAlarmTime As CtlSogliaEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxAveSensorTime As CtlSogliaEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents uxPnlHyst As System.Windows.Forms.Panel
    Friend WithEvents uxLblHyst As System.Windows.Forms.Label
    Friend WithEvents uxHystUm As System.Windows.Forms.Label
    Friend WithEvents uxHystSoglia As CtlSogliaEditor
    Friend WithEvents uxPnlOvr As System.Windows.Forms.Panel
    Friend WithEvents uxLblOvr As System.Windows.Forms.Label
    Friend WithEvents uxOvrUm As System.Windows.Forms.Label
    Friend WithEvents uxOvrSoglia As CtlSogliaEditor
    Friend WithEvents uxAlarm3PersistenceTime As CtlSogliaEditor
    Friend WithEvents lblA3Persistency As System.Windows.Forms.Label
    Friend WithEvents pnlPark As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tcAllarmi As System.Windows.Forms.TabControl
    Friend WithEvents tpSoglieAve As System.Windows.Forms.TabPage
    Friend WithEvents tpInst As System.Windows.Forms.TabPage
    Friend WithEvents uxInstA3Soglia As CtlSogliaEditor
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Soglia As CtlSogliaEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Soglia As CtlSogliaEditor
    Friend WithEvents uxInstA3Label2 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Label2 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Label2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents uxInstA3Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA3Gauge As obdelia.VGauge
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA2Gauge As obdelia.VGauge
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Label1 As System.Windows.Forms.Label
    Friend WithEvents uxInstA1Gauge As obdelia.VGauge
    Friend WithEvents uxInstBmp As System.Windows.Forms.PictureBox
    Friend WithEvents pnlAve As System.Windows.Forms.Panel
    Friend WithEvents pnlInst As System.Windows.Forms.Panel

End Class
