#Region " Imports "

Imports GALDALOR.Communication

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCommunication
    Inherits System.Windows.Forms.Form

#Region " Members "

    ''' <summary>
    ''' VB Booleans start False, so _communicating, _abort and _userAborted begin False just like
    ''' _systemAborted, which sets it explicitly.
    ''' </summary>
    Private _communicating As Boolean
    ''' <summary>
    ''' Until assigned, this holds the zero value of CommunicationTypeEnum.
    ''' </summary>
    Private _commType As CommunicationTypeEnum
    ''' <summary>
    ''' Starts True, so big-endian order applies unless something clears this flag.
    ''' </summary>
    Private _isBigEndian As Boolean = True
    Private _abort As Boolean
    Private _userAborted As Boolean
    Private _systemAborted As Boolean = False
    ''' <summary>
    ''' Both integers start at 0 until assigned.
    ''' </summary>
    Private _curDeviceType As Integer
    Private _hwRev As Integer
    ''' <summary>
    ''' Being a Byte, any value stored here must fit 0 to 255; it starts at &amp;H1D.
    ''' </summary>
    Private _protocol As Byte = &H1D

    ' Variabili usate per memorizzare la configurazione nel DB dopo il download
    Public MultisystemDataSet As obdelia.MultiSystemDataSet
    ''' <summary>
    ''' VB names are case-insensitive, so this public field and its type dsProfiles share one name;
    ''' callers set it directly.
    ''' </summary>
    Public DsProfiles As dsProfiles
    ''' <summary>
    ''' Nothing until assigned, so code reading it must check it first.
    ''' </summary>
    Private _currentConfig As DataSet


    ' Nome del file di configurazione scaricato
    Public DownloadedConfigFileName As String
    ' Nome del file di log scaricato
    Public DownloadedLogFileName As String

#End Region

#Region " Dialog "

    ''' <summary>
    ''' Globali.Logger and Globali.CPU_TYPE are read once, when the form is built, so they must be
    ''' set before the form is created. Later changes to them do not reach this field. Being
    ''' WithEvents, handlers declared with Handles _serialComm bind to whatever object is assigned
    ''' here.
    ''' </summary>
    Private WithEvents _serialComm As SerialCommunicator = SerialCommunicator.GetInstance(Globali.Logger, Globali.CPU_TYPE)

    ''' <summary>
    ''' Nothing until assigned; indexing it before then throws a NullReferenceException.
    ''' </summary>
    Private errorCodes As String()

    ''' <summary>
    ''' Pipe-separated serial settings: 115200 baud, no parity, 8 data bits, 1 stop bit.
    ''' </summary>
    Private serial_settings As String = Globali.DEFAULTSERIALSETTINGS ' default settings

    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private rs485_devices As Boolean = False

#End Region

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing a component throws.
        Try
            ' Components are released only on an explicit Dispose, not on the finalizer path,
            ' where other managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                ' Only components placed in this container are released here; the labels, buttons
                ' and group boxes are children of the form and are disposed through its Controls
                ' collection by the base call.
                components.Dispose()
            End If
        Finally
            ' Passing disposing on lets the base class tell an explicit Dispose from finalization.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCommunication))
        Me.uxStatus = New System.Windows.Forms.Label()
        Me.uxProgress = New System.Windows.Forms.ProgressBar()
        Me.uxStart = New System.Windows.Forms.Button()
        Me.uxAbort = New System.Windows.Forms.Button()
        Me.uxClose = New System.Windows.Forms.Button()
        Me.uxAmbito = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.uxPbDownload = New System.Windows.Forms.ProgressBar()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblConfSize = New System.Windows.Forms.Label()
        Me.lblMaxSizeConfig = New System.Windows.Forms.Label()
        Me.lblIncorrectSign = New System.Windows.Forms.Label()
        Me.lblInvconf = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxStatus
        '
        resources.ApplyResources(Me.uxStatus, "uxStatus")
        Me.uxStatus.Name = "uxStatus"
        '
        'uxProgress
        '
        resources.ApplyResources(Me.uxProgress, "uxProgress")
        Me.uxProgress.Name = "uxProgress"
        '
        'uxStart
        '
        resources.ApplyResources(Me.uxStart, "uxStart")
        Me.uxStart.Name = "uxStart"
        Me.uxStart.UseVisualStyleBackColor = True
        '
        'uxAbort
        '
        resources.ApplyResources(Me.uxAbort, "uxAbort")
        Me.uxAbort.Name = "uxAbort"
        Me.uxAbort.UseVisualStyleBackColor = True
        '
        'uxClose
        '
        Me.uxClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.uxClose, "uxClose")
        Me.uxClose.Name = "uxClose"
        Me.uxClose.UseVisualStyleBackColor = True
        '
        'uxAmbito
        '
        resources.ApplyResources(Me.uxAmbito, "uxAmbito")
        Me.uxAmbito.ForeColor = System.Drawing.Color.Blue
        Me.uxAmbito.Name = "uxAmbito"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'uxPbDownload
        '
        resources.ApplyResources(Me.uxPbDownload, "uxPbDownload")
        Me.uxPbDownload.Name = "uxPbDownload"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblConfSize)
        Me.GroupBox2.Controls.Add(Me.lblMaxSizeConfig)
        Me.GroupBox2.Controls.Add(Me.lblIncorrectSign)
        Me.GroupBox2.Controls.Add(Me.lblInvconf)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'lblConfSize
        '
        resources.ApplyResources(Me.lblConfSize, "lblConfSize")
        Me.lblConfSize.Name = "lblConfSize"
        '
        'lblMaxSizeConfig
        '
        resources.ApplyResources(Me.lblMaxSizeConfig, "lblMaxSizeConfig")
        Me.lblMaxSizeConfig.Name = "lblMaxSizeConfig"
        '
        'lblIncorrectSign
        '
        resources.ApplyResources(Me.lblIncorrectSign, "lblIncorrectSign")
        Me.lblIncorrectSign.Name = "lblIncorrectSign"
        '
        'lblInvconf
        '
        resources.ApplyResources(Me.lblInvconf, "lblInvconf")
        Me.lblInvconf.Name = "lblInvconf"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'FormCommunication
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.uxClose
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.uxPbDownload)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.uxAmbito)
        Me.Controls.Add(Me.uxClose)
        Me.Controls.Add(Me.uxAbort)
        Me.Controls.Add(Me.uxStart)
        Me.Controls.Add(Me.uxProgress)
        Me.Controls.Add(Me.uxStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormCommunication"
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Each designer control is WithEvents so Handles clauses can bind to it. InitializeComponent
    ''' creates them and ApplyResources loads their text, size and position from the form's
    ''' resources, which can differ per culture.
    ''' </summary>
    Friend WithEvents uxStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' uxProgress and uxPbDownload are two separate progress bars, both placed from resources.
    ''' </summary>
    Friend WithEvents uxProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents uxStart As System.Windows.Forms.Button
    ''' <summary>
    ''' ControlBox is False, so the dialog has no title-bar close box and is left through its
    ''' buttons or Esc.
    ''' </summary>
    Friend WithEvents uxAbort As System.Windows.Forms.Button
    ''' <summary>
    ''' This button is the form's CancelButton and has DialogResult Cancel, so Esc presses it and
    ''' ShowDialog returns Cancel.
    ''' </summary>
    Friend WithEvents uxClose As System.Windows.Forms.Button
    ''' <summary>
    ''' ForeColor is set to Blue after ApplyResources runs, so this color wins over any color in the
    ''' resources.
    ''' </summary>
    Friend WithEvents uxAmbito As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uxPbDownload As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' This port is created inside the components container, so the form's Dispose also disposes
    ''' it, which closes the port.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' This group box holds 42 labels: the four lbl labels and Label1 through Label38. They are
    ''' added to it before its own resources are applied, and the controls are added between
    ''' SuspendLayout and ResumeLayout so layout runs once at the end.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four named labels sit in GroupBox2 next to the numbered labels; their text, like the
    ''' rest, comes only from the resource file.
    ''' </summary>
    Friend WithEvents lblInvconf As System.Windows.Forms.Label
    Friend WithEvents lblIncorrectSign As System.Windows.Forms.Label
    Friend WithEvents lblConfSize As System.Windows.Forms.Label
    Friend WithEvents lblMaxSizeConfig As System.Windows.Forms.Label
End Class
