<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PageSystemInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageSystemInfo))
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelDistributor = New System.Windows.Forms.Label()
        Me.Distributor = New System.Windows.Forms.TextBox()
        Me.LabelContactResponsableDetails = New System.Windows.Forms.Label()
        Me.Plant = New System.Windows.Forms.TextBox()
        Me.LabelPlantName = New System.Windows.Forms.Label()
        Me.LabelEndUserInformation = New System.Windows.Forms.Label()
        Me.LabelResponsablePerson = New System.Windows.Forms.Label()
        Me.RespContactDetails = New System.Windows.Forms.TextBox()
        Me.LabelContactDetails = New System.Windows.Forms.Label()
        Me.ContactDetails = New System.Windows.Forms.TextBox()
        Me.Resp = New System.Windows.Forms.TextBox()
        Me.LabelContactCompanyDetails = New System.Windows.Forms.Label()
        Me.LabelPaneltype = New System.Windows.Forms.Label()
        Me.PlantContactDetails = New System.Windows.Forms.TextBox()
        Me.PanelType = New System.Windows.Forms.TextBox()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.Company = New System.Windows.Forms.TextBox()
        Me.LabelSerialNum = New System.Windows.Forms.Label()
        Me.SN = New System.Windows.Forms.TextBox()
        Me.uxImgCentrale = New System.Windows.Forms.PictureBox()
        Me.LabelSystemInformation = New System.Windows.Forms.Label()
        Me.RichTextBoxMirozaDetail = New System.Windows.Forms.RichTextBox()
        Me.bsConfig = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.uxImgCentrale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.LabelDistributor, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Distributor, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelContactResponsableDetails, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Plant, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelPlantName, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelEndUserInformation, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelResponsablePerson, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.RespContactDetails, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelContactDetails, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ContactDetails, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Resp, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelContactCompanyDetails, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelPaneltype, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.PlantContactDetails, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelType, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelCompanyName, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Company, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelSerialNum, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.SN, 1, 5)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'LabelDistributor
        '
        resources.ApplyResources(Me.LabelDistributor, "LabelDistributor")
        Me.LabelDistributor.Name = "LabelDistributor"
        Me.LabelDistributor.Tag = ""
        '
        'Distributor
        '
        resources.ApplyResources(Me.Distributor, "Distributor")
        Me.Distributor.Name = "Distributor"
        '
        'LabelContactResponsableDetails
        '
        resources.ApplyResources(Me.LabelContactResponsableDetails, "LabelContactResponsableDetails")
        Me.LabelContactResponsableDetails.Name = "LabelContactResponsableDetails"
        '
        'Plant
        '
        resources.ApplyResources(Me.Plant, "Plant")
        Me.Plant.Name = "Plant"
        '
        'LabelPlantName
        '
        resources.ApplyResources(Me.LabelPlantName, "LabelPlantName")
        Me.LabelPlantName.Name = "LabelPlantName"
        '
        'LabelEndUserInformation
        '
        resources.ApplyResources(Me.LabelEndUserInformation, "LabelEndUserInformation")
        Me.TableLayoutPanel3.SetColumnSpan(Me.LabelEndUserInformation, 2)
        Me.LabelEndUserInformation.Name = "LabelEndUserInformation"
        '
        'LabelResponsablePerson
        '
        resources.ApplyResources(Me.LabelResponsablePerson, "LabelResponsablePerson")
        Me.LabelResponsablePerson.Name = "LabelResponsablePerson"
        '
        'RespContactDetails
        '
        resources.ApplyResources(Me.RespContactDetails, "RespContactDetails")
        Me.RespContactDetails.Name = "RespContactDetails"
        '
        'LabelContactDetails
        '
        resources.ApplyResources(Me.LabelContactDetails, "LabelContactDetails")
        Me.LabelContactDetails.Name = "LabelContactDetails"
        '
        'ContactDetails
        '
        resources.ApplyResources(Me.ContactDetails, "ContactDetails")
        Me.ContactDetails.Name = "ContactDetails"
        '
        'Resp
        '
        resources.ApplyResources(Me.Resp, "Resp")
        Me.Resp.Name = "Resp"
        '
        'LabelContactCompanyDetails
        '
        resources.ApplyResources(Me.LabelContactCompanyDetails, "LabelContactCompanyDetails")
        Me.LabelContactCompanyDetails.Name = "LabelContactCompanyDetails"
        '
        'LabelPaneltype
        '
        resources.ApplyResources(Me.LabelPaneltype, "LabelPaneltype")
        Me.LabelPaneltype.Name = "LabelPaneltype"
        '
        'PlantContactDetails
        '
        resources.ApplyResources(Me.PlantContactDetails, "PlantContactDetails")
        Me.PlantContactDetails.Name = "PlantContactDetails"
        '
        'PanelType
        '
        resources.ApplyResources(Me.PanelType, "PanelType")
        Me.PanelType.Name = "PanelType"
        Me.TableLayoutPanel3.SetRowSpan(Me.PanelType, 2)
        '
        'LabelCompanyName
        '
        resources.ApplyResources(Me.LabelCompanyName, "LabelCompanyName")
        Me.LabelCompanyName.Name = "LabelCompanyName"
        '
        'Company
        '
        resources.ApplyResources(Me.Company, "Company")
        Me.Company.Name = "Company"
        '
        'LabelSerialNum
        '
        resources.ApplyResources(Me.LabelSerialNum, "LabelSerialNum")
        Me.LabelSerialNum.Name = "LabelSerialNum"
        '
        'SN
        '
        resources.ApplyResources(Me.SN, "SN")
        Me.SN.Name = "SN"
        Me.SN.ReadOnly = True
        '
        'uxImgCentrale
        '
        Me.uxImgCentrale.BackColor = System.Drawing.Color.White
        Me.uxImgCentrale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.uxImgCentrale, "uxImgCentrale")
        Me.uxImgCentrale.Name = "uxImgCentrale"
        Me.uxImgCentrale.TabStop = False
        '
        'LabelSystemInformation
        '
        resources.ApplyResources(Me.LabelSystemInformation, "LabelSystemInformation")
        Me.LabelSystemInformation.Name = "LabelSystemInformation"
        '
        'RichTextBoxMirozaDetail
        '
        resources.ApplyResources(Me.RichTextBoxMirozaDetail, "RichTextBoxMirozaDetail")
        Me.RichTextBoxMirozaDetail.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RichTextBoxMirozaDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxMirozaDetail.Name = "RichTextBoxMirozaDetail"
        Me.RichTextBoxMirozaDetail.ReadOnly = True
        '
        'PageSystemInfo
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.uxImgCentrale)
        Me.Controls.Add(Me.LabelSystemInformation)
        Me.Controls.Add(Me.RichTextBoxMirozaDetail)
        Me.Name = "PageSystemInfo"
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.uxImgCentrale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelDistributor As System.Windows.Forms.Label
    Friend WithEvents Distributor As System.Windows.Forms.TextBox
    Friend WithEvents LabelContactResponsableDetails As System.Windows.Forms.Label
    Friend WithEvents Plant As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlantName As System.Windows.Forms.Label
    Friend WithEvents LabelEndUserInformation As System.Windows.Forms.Label
    Friend WithEvents LabelResponsablePerson As System.Windows.Forms.Label
    Friend WithEvents RespContactDetails As System.Windows.Forms.TextBox
    Friend WithEvents LabelContactDetails As System.Windows.Forms.Label
    Friend WithEvents ContactDetails As System.Windows.Forms.TextBox
    Friend WithEvents Resp As System.Windows.Forms.TextBox
    Friend WithEvents LabelContactCompanyDetails As System.Windows.Forms.Label
    Friend WithEvents LabelPaneltype As System.Windows.Forms.Label
    Friend WithEvents PlantContactDetails As System.Windows.Forms.TextBox
    Friend WithEvents PanelType As System.Windows.Forms.TextBox
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents Company As System.Windows.Forms.TextBox
    Friend WithEvents LabelSerialNum As System.Windows.Forms.Label
    Friend WithEvents SN As System.Windows.Forms.TextBox
    Friend WithEvents uxImgCentrale As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSystemInformation As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxMirozaDetail As System.Windows.Forms.RichTextBox
    Friend WithEvents bsConfig As BindingSource
End Class
