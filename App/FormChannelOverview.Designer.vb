<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChannelOverview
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormChannelOverview))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblEventsEvaluatedIn = New System.Windows.Forms.Label()
        Me.lblGeneric = New System.Windows.Forms.Label()
        Me.lblModule = New System.Windows.Forms.Label()
        Me.lblSensor = New System.Windows.Forms.Label()
        Me.uxDetectorName = New System.Windows.Forms.Label()
        Me.uxDetectorNameLbl = New System.Windows.Forms.Label()
        Me.uxEvents = New System.Windows.Forms.Label()
        Me.lblRelayType = New System.Windows.Forms.Label()
        Me.uxRedundant = New System.Windows.Forms.Label()
        Me.uxDetectorDescr = New System.Windows.Forms.Label()
        Me.uxDescr = New System.Windows.Forms.Label()
        Me.uxProfile = New System.Windows.Forms.Label()
        Me.uxChannel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.uxDetectorDescrLbl = New System.Windows.Forms.Label()
        Me.uxProfileLbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.uxDetectorName)
        Me.Panel1.Controls.Add(Me.uxDetectorNameLbl)
        Me.Panel1.Controls.Add(Me.uxEvents)
        Me.Panel1.Controls.Add(Me.lblRelayType)
        Me.Panel1.Controls.Add(Me.uxRedundant)
        Me.Panel1.Controls.Add(Me.uxDetectorDescr)
        Me.Panel1.Controls.Add(Me.uxDescr)
        Me.Panel1.Controls.Add(Me.uxProfile)
        Me.Panel1.Controls.Add(Me.uxChannel)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.uxDetectorDescrLbl)
        Me.Panel1.Controls.Add(Me.uxProfileLbl)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblEventsEvaluatedIn)
        Me.GroupBox1.Controls.Add(Me.lblGeneric)
        Me.GroupBox1.Controls.Add(Me.lblModule)
        Me.GroupBox1.Controls.Add(Me.lblSensor)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lblEventsEvaluatedIn
        '
        resources.ApplyResources(Me.lblEventsEvaluatedIn, "lblEventsEvaluatedIn")
        Me.lblEventsEvaluatedIn.Name = "lblEventsEvaluatedIn"
        '
        'lblGeneric
        '
        resources.ApplyResources(Me.lblGeneric, "lblGeneric")
        Me.lblGeneric.Name = "lblGeneric"
        '
        'lblModule
        '
        resources.ApplyResources(Me.lblModule, "lblModule")
        Me.lblModule.Name = "lblModule"
        '
        'lblSensor
        '
        resources.ApplyResources(Me.lblSensor, "lblSensor")
        Me.lblSensor.Name = "lblSensor"
        '
        'uxDetectorName
        '
        resources.ApplyResources(Me.uxDetectorName, "uxDetectorName")
        Me.uxDetectorName.Name = "uxDetectorName"
        '
        'uxDetectorNameLbl
        '
        resources.ApplyResources(Me.uxDetectorNameLbl, "uxDetectorNameLbl")
        Me.uxDetectorNameLbl.Name = "uxDetectorNameLbl"
        '
        'uxEvents
        '
        resources.ApplyResources(Me.uxEvents, "uxEvents")
        Me.uxEvents.Name = "uxEvents"
        '
        'lblRelayType
        '
        resources.ApplyResources(Me.lblRelayType, "lblRelayType")
        Me.lblRelayType.Name = "lblRelayType"
        '
        'uxRedundant
        '
        resources.ApplyResources(Me.uxRedundant, "uxRedundant")
        Me.uxRedundant.Name = "uxRedundant"
        '
        'uxDetectorDescr
        '
        resources.ApplyResources(Me.uxDetectorDescr, "uxDetectorDescr")
        Me.uxDetectorDescr.Name = "uxDetectorDescr"
        '
        'uxDescr
        '
        resources.ApplyResources(Me.uxDescr, "uxDescr")
        Me.uxDescr.Name = "uxDescr"
        '
        'uxProfile
        '
        resources.ApplyResources(Me.uxProfile, "uxProfile")
        Me.uxProfile.Name = "uxProfile"
        '
        'uxChannel
        '
        resources.ApplyResources(Me.uxChannel, "uxChannel")
        Me.uxChannel.Name = "uxChannel"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'uxDetectorDescrLbl
        '
        resources.ApplyResources(Me.uxDetectorDescrLbl, "uxDetectorDescrLbl")
        Me.uxDetectorDescrLbl.Name = "uxDetectorDescrLbl"
        '
        'uxProfileLbl
        '
        resources.ApplyResources(Me.uxProfileLbl, "uxProfileLbl")
        Me.uxProfileLbl.Name = "uxProfileLbl"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'FormChannelOverview
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormChannelOverview"
        Me.ShowInTaskbar = False
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents uxDescr As System.Windows.Forms.Label
    Friend WithEvents uxChannel As System.Windows.Forms.Label
    Friend WithEvents uxDetectorDescrLbl As System.Windows.Forms.Label
    Friend WithEvents uxProfileLbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxEvents As System.Windows.Forms.Label
    Friend WithEvents uxRedundant As System.Windows.Forms.Label
    Friend WithEvents uxDetectorDescr As System.Windows.Forms.Label
    Friend WithEvents uxProfile As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents uxDetectorName As System.Windows.Forms.Label
    Friend WithEvents uxDetectorNameLbl As System.Windows.Forms.Label
    Friend WithEvents lblRelayType As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblGeneric As Label
    Friend WithEvents lblModule As Label
    Friend WithEvents lblSensor As Label
    Friend WithEvents lblEventsEvaluatedIn As Label
End Class
