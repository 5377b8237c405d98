' Declares the main form's designer-managed controls and private state: menu items, labels,
' selection combo boxes, check boxes, buttons and picture boxes, along with device-type,
' hardware-revision and protocol values and a serial communicator. The WithEvents fields let
' methods in other parts of this partial class handle control and communicator events through
' Handles clauses.
Imports System.IO
Imports System.IO.Ports
Imports GALDALOR.Communication

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to a field detaches its Handles methods from the
    ''' old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblUserPlease As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents lblDefMod As System.Windows.Forms.Label
    Friend WithEvents lblNoProceed As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCUSel As System.Windows.Forms.Label
    Friend WithEvents lblCUNotRec As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbSILCU As System.Windows.Forms.ComboBox
    Friend WithEvents chkRackCU As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pbCancel As System.Windows.Forms.PictureBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents pbOk As System.Windows.Forms.PictureBox
    Friend WithEvents cmbCU As System.Windows.Forms.ComboBox
    Friend WithEvents btnAutoDetection As System.Windows.Forms.Button
    Friend WithEvents chkParkCU As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents PanelCUDetection As System.Windows.Forms.Panel
    Friend WithEvents CentralUnitFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackMagicFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnConfigDetect As Button
    Friend WithEvents uxFirmwareUpgrade As ToolStripMenuItem
    Friend WithEvents ConvertConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConvertConfigToolStripComboBox As ToolStripComboBox

    ''' <summary>
    ''' These numeric fields hold zero until code assigns them.
    ''' </summary>
    Private _curDeviceType As Integer
    Private _hwRev As Integer
    Private _protocol As Byte
    ''' <summary>
    ''' Events from the communicator reach Handles methods only while this field refers to that
    ''' instance; it is Nothing until assigned.
    ''' </summary>
    Private WithEvents _serialComm As SerialCommunicator


    ''' <summary>
    ''' This writer starts as Nothing, and a StreamWriter cannot join the components container, so
    ''' the form's disposal does not close it.
    ''' </summary>
    Private sw As System.IO.StreamWriter

    'A flag to check whether to continue with the current "Current"
    '-> language after the event of language selection change

    Public Event CurrentChannelChanged As CurrentChannelChangedEventHandler
    ''' <summary>
    ''' This path starts as Nothing rather than an empty string.
    ''' </summary>
    Private LastFileSavedFile As String
End Class
