<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddModule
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

    'NOTA: la procedura che viene descritta di seguito è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(AddModule))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LabelAddModuleTitle = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.uxLoop = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxZona = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblSelLoop = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.uxSensorGroup = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DetectorModel = New System.Windows.Forms.ComboBox()
        Me.lblSensorTypeWarning = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZoneID = New System.Windows.Forms.ComboBox()
        Me.LabelAddress = New System.Windows.Forms.Label()
        Me.ComboBoxAddress = New System.Windows.Forms.ComboBox()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.LabelOtherInfo = New System.Windows.Forms.Label()
        Me.ComboBoxDescription = New System.Windows.Forms.ComboBox()
        Me.TextBoxOtherInfo = New System.Windows.Forms.TextBox()
        Me.LabelExtension = New System.Windows.Forms.Label()
        Me.CheckBoxExtension = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxNSensors = New System.Windows.Forms.ComboBox()
        Me.ModuleModel = New System.Windows.Forms.ComboBox()
        Me.lblNSensors = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.uxSensorGroup.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        'LabelAddModuleTitle
        '
        resources.ApplyResources(Me.LabelAddModuleTitle, "LabelAddModuleTitle")
        Me.LabelAddModuleTitle.Name = "LabelAddModuleTitle"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.uxLoop, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.uxZona, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'uxLoop
        '
        Me.uxLoop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxLoop.FormattingEnabled = True
        resources.ApplyResources(Me.uxLoop, "uxLoop")
        Me.uxLoop.Name = "uxLoop"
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
        'uxZona
        '
        Me.uxZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uxZona.FormattingEnabled = True
        resources.ApplyResources(Me.uxZona, "uxZona")
        Me.uxZona.Name = "uxZona"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.lblSelLoop)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'lblSelLoop
        '
        resources.ApplyResources(Me.lblSelLoop, "lblSelLoop")
        Me.lblSelLoop.Name = "lblSelLoop"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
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
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'uxSensorGroup
        '
        resources.ApplyResources(Me.uxSensorGroup, "uxSensorGroup")
        Me.uxSensorGroup.Controls.Add(Me.TableLayoutPanel4)
        Me.uxSensorGroup.Name = "uxSensorGroup"
        Me.uxSensorGroup.TabStop = False
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DetectorModel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblSensorTypeWarning, 2, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'DetectorModel
        '
        Me.DetectorModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetectorModel.FormattingEnabled = True
        resources.ApplyResources(Me.DetectorModel, "DetectorModel")
        Me.DetectorModel.Name = "DetectorModel"
        '
        'lblSensorTypeWarning
        '
        resources.ApplyResources(Me.lblSensorTypeWarning, "lblSensorTypeWarning")
        Me.lblSensorTypeWarning.Name = "lblSensorTypeWarning"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBoxZoneID
        '
        Me.ComboBoxZoneID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZoneID.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxZoneID, "ComboBoxZoneID")
        Me.ComboBoxZoneID.Name = "ComboBoxZoneID"
        '
        'LabelAddress
        '
        resources.ApplyResources(Me.LabelAddress, "LabelAddress")
        Me.LabelAddress.Name = "LabelAddress"
        '
        'ComboBoxAddress
        '
        Me.ComboBoxAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAddress.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxAddress, "ComboBoxAddress")
        Me.ComboBoxAddress.Name = "ComboBoxAddress"
        '
        'LabelDescription
        '
        resources.ApplyResources(Me.LabelDescription, "LabelDescription")
        Me.LabelDescription.Name = "LabelDescription"
        '
        'lblWarning
        '
        resources.ApplyResources(Me.lblWarning, "lblWarning")
        Me.lblWarning.Name = "lblWarning"
        '
        'LabelOtherInfo
        '
        resources.ApplyResources(Me.LabelOtherInfo, "LabelOtherInfo")
        Me.LabelOtherInfo.Name = "LabelOtherInfo"
        '
        'ComboBoxDescription
        '
        resources.ApplyResources(Me.ComboBoxDescription, "ComboBoxDescription")
        Me.ComboBoxDescription.Name = "ComboBoxDescription"
        '
        'TextBoxOtherInfo
        '
        resources.ApplyResources(Me.TextBoxOtherInfo, "TextBoxOtherInfo")
        Me.TextBoxOtherInfo.Name = "TextBoxOtherInfo"
        '
        'LabelExtension
        '
        resources.ApplyResources(Me.LabelExtension, "LabelExtension")
        Me.LabelExtension.Name = "LabelExtension"
        '
        'CheckBoxExtension
        '
        resources.ApplyResources(Me.CheckBoxExtension, "CheckBoxExtension")
        Me.CheckBoxExtension.Name = "CheckBoxExtension"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.ComboBoxNSensors)
        Me.GroupBox2.Controls.Add(Me.ModuleModel)
        Me.GroupBox2.Controls.Add(Me.lblNSensors)
        Me.GroupBox2.Controls.Add(Me.CheckBoxExtension)
        Me.GroupBox2.Controls.Add(Me.LabelDescription)
        Me.GroupBox2.Controls.Add(Me.ComboBoxDescription)
        Me.GroupBox2.Controls.Add(Me.LabelExtension)
        Me.GroupBox2.Controls.Add(Me.LabelAddress)
        Me.GroupBox2.Controls.Add(Me.ComboBoxAddress)
        Me.GroupBox2.Controls.Add(Me.TextBoxOtherInfo)
        Me.GroupBox2.Controls.Add(Me.lblWarning)
        Me.GroupBox2.Controls.Add(Me.LabelOtherInfo)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'ComboBoxNSensors
        '
        Me.ComboBoxNSensors.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNSensors.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxNSensors, "ComboBoxNSensors")
        Me.ComboBoxNSensors.Name = "ComboBoxNSensors"
        '
        'ModuleModel
        '
        Me.ModuleModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModuleModel.FormattingEnabled = True
        resources.ApplyResources(Me.ModuleModel, "ModuleModel")
        Me.ModuleModel.Name = "ModuleModel"
        '
        'lblNSensors
        '
        resources.ApplyResources(Me.lblNSensors, "lblNSensors")
        Me.lblNSensors.Name = "lblNSensors"
        '
        'AddModule
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.uxSensorGroup)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LabelAddModuleTitle)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddModule"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.uxSensorGroup.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents LabelAddModuleTitle As Label
    Friend WithEvents uxZona As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents uxSensorGroup As GroupBox
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents uxLoop As ComboBox
    Friend WithEvents ComboBoxZoneID As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents DetectorModel As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents lblSensorTypeWarning As Label
    Friend WithEvents lblSelLoop As Label
    Friend WithEvents LabelAddress As Label
    Friend WithEvents ComboBoxAddress As ComboBox
    Friend WithEvents LabelDescription As Label
    Friend WithEvents lblWarning As Label
    Friend WithEvents LabelOtherInfo As Label
    Friend WithEvents ComboBoxDescription As ComboBox
    Friend WithEvents TextBoxOtherInfo As TextBox
    Friend WithEvents LabelExtension As Label
    Friend WithEvents CheckBoxExtension As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ComboBoxNSensors As ComboBox
    Friend WithEvents lblNSensors As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents ModuleModel As ComboBox
End Class
