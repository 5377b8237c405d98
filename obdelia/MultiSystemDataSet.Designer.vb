Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MultiSystemDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MultiSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Public parentForm As Object
    
    Private tableSystemInformation As SystemInformationDataTable
    
    Private tableGeneralSettings As GeneralSettingsDataTable
    
    Private tableModulesAIM As ModulesAIMDataTable
    
    Private tableModulesLoop As ModulesLoopDataTable
    
    Private tableModulesRelay As ModulesRelayDataTable
    
    Private tableModulesAOM As ModulesAOMDataTable
    
    Private tableNumBus As NumBusDataTable
    
    Private tableChannelAIM As ChannelAIMDataTable
    
    Private tableChannelLoop As ChannelLoopDataTable
    
    Private tableChannelRelay As ChannelRelayDataTable
    
    Private tableAreas As AreasDataTable
    
    Private tableEventSelected As EventSelectedDataTable
    
    Private tableEventCombinationTable As EventCombinationTableDataTable
    
    Private tabledtCPUPassword As dtCPUPasswordDataTable
    
    Private tableEventcombinedSelected As EventcombinedSelectedDataTable
    
    Private tableVersion As VersionDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    Public Sub SaveData(ByVal fileName As String)
        Dim tmpFile As String = IO.Path.GetDirectoryName(fileName) & "\~" & IO.Path.GetFileName(fileName)
        Try
            Me.WriteXml(tmpFile)
            Encryption.Encryption.EncryptFile(tmpFile, fileName, "ENCRYPTION_PASSWORD")
        Finally
            System.IO.File.Delete(tmpFile)
        End Try
    End Sub

    Public Function LoadData(ByVal fileName As String) As Integer
        Try
            Dim strFileContent = System.IO.File.ReadAllText(fileName)
            If strFileContent.Contains("<?xml version=""1.0"" standalone=""yes""?>") Then
                Me.ReadXml(fileName, System.Data.XmlReadMode.ReadSchema)
            Else
                Dim tmpFile As String = IO.Path.GetDirectoryName(fileName) & "\~" & IO.Path.GetFileName(fileName)
                Try
                    Encryption.Encryption.DecryptFile(fileName, tmpFile, "ENCRYPTION_PASSWORD")
                    Me.ReadXml(tmpFile, System.Data.XmlReadMode.ReadSchema)
                Finally
                    System.IO.File.Delete(tmpFile)
                End Try
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(My.Resources.strTheFile + " " + fileName + " " + My.Resources.strIsNotValid, My.Resources.strLoadingDS, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
            Return -1
        End Try
        If (CPU_TYPE = 1) Then
            If (Me.SystemInformation.Rows.Count > 0) AndAlso (Me.SystemInformation.Rows(0)("ConfigType").ToString = "100") Then
                Return 0
            Else
                System.Windows.Forms.MessageBox.Show(My.Resources.strTheFile + " " + fileName + " " + My.Resources.strIsNotValid, My.Resources.strLoadingDS, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                Return -1
            End If
        ElseIf (CPU_TYPE = 2) Then
            If (Me.SystemInformation.Rows.Count > 0) AndAlso ((Me.SystemInformation.Rows(0)("ConfigType").ToString = "50") OrElse (Me.SystemInformation.Rows(0)("ConfigType").ToString = "60")) Then
                Return 0
            Else
                System.Windows.Forms.MessageBox.Show(My.Resources.strTheFile + " " + fileName + " " + My.Resources.strIsNotValid, My.Resources.strLoadingDS, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                Return -1
            End If
        ElseIf (CPU_TYPE = 3) Then
            If (Me.SystemInformation.Rows.Count > 0) AndAlso ((Not ((Me.SystemInformation.Rows(0)("ConfigType").ToString <> "110") AndAlso (Me.SystemInformation.Rows(0)("ConfigType").ToString <> "111") AndAlso (Me.SystemInformation.Rows(0)("ConfigType").ToString <> "112"))) OrElse (Me.SystemInformation.Rows(0)("ConfigType").ToString = "113")) Then
                Return 0
            Else
                System.Windows.Forms.MessageBox.Show(My.Resources.strTheFile + " " + fileName + " " + My.Resources.strIsNotValid, My.Resources.strLoadingDS, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                Return -1
            End If
        End If
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SystemInformation")) Is Nothing) Then
                MyBase.Tables.Add(New SystemInformationDataTable(ds.Tables("SystemInformation")))
            End If
            If (Not (ds.Tables("GeneralSettings")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralSettingsDataTable(ds.Tables("GeneralSettings")))
            End If
            If (Not (ds.Tables("ModulesAIM")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesAIMDataTable(ds.Tables("ModulesAIM")))
            End If
            If (Not (ds.Tables("ModulesLoop")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesLoopDataTable(ds.Tables("ModulesLoop")))
            End If
            If (Not (ds.Tables("ModulesRelay")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesRelayDataTable(ds.Tables("ModulesRelay")))
            End If
            If (Not (ds.Tables("ModulesAOM")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesAOMDataTable(ds.Tables("ModulesAOM")))
            End If
            If (Not (ds.Tables("NumBus")) Is Nothing) Then
                MyBase.Tables.Add(New NumBusDataTable(ds.Tables("NumBus")))
            End If
            If (Not (ds.Tables("ChannelAIM")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelAIMDataTable(ds.Tables("ChannelAIM")))
            End If
            If (Not (ds.Tables("ChannelLoop")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelLoopDataTable(ds.Tables("ChannelLoop")))
            End If
            If (Not (ds.Tables("ChannelRelay")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelRelayDataTable(ds.Tables("ChannelRelay")))
            End If
            If (Not (ds.Tables("Areas")) Is Nothing) Then
                MyBase.Tables.Add(New AreasDataTable(ds.Tables("Areas")))
            End If
            If (Not (ds.Tables("EventSelected")) Is Nothing) Then
                MyBase.Tables.Add(New EventSelectedDataTable(ds.Tables("EventSelected")))
            End If
            If (Not (ds.Tables("EventCombinationTable")) Is Nothing) Then
                MyBase.Tables.Add(New EventCombinationTableDataTable(ds.Tables("EventCombinationTable")))
            End If
            If (Not (ds.Tables("dtCPUPassword")) Is Nothing) Then
                MyBase.Tables.Add(New dtCPUPasswordDataTable(ds.Tables("dtCPUPassword")))
            End If
            If (Not (ds.Tables("EventcombinedSelected")) Is Nothing) Then
                MyBase.Tables.Add(New EventcombinedSelectedDataTable(ds.Tables("EventcombinedSelected")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemInformation() As SystemInformationDataTable
        Get
            Return Me.tableSystemInformation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GeneralSettings() As GeneralSettingsDataTable
        Get
            Return Me.tableGeneralSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModulesAIM() As ModulesAIMDataTable
        Get
            Return Me.tableModulesAIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModulesLoop() As ModulesLoopDataTable
        Get
            Return Me.tableModulesLoop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModulesRelay() As ModulesRelayDataTable
        Get
            Return Me.tableModulesRelay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModulesAOM() As ModulesAOMDataTable
        Get
            Return Me.tableModulesAOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NumBus() As NumBusDataTable
        Get
            Return Me.tableNumBus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChannelAIM() As ChannelAIMDataTable
        Get
            Return Me.tableChannelAIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChannelLoop() As ChannelLoopDataTable
        Get
            Return Me.tableChannelLoop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChannelRelay() As ChannelRelayDataTable
        Get
            Return Me.tableChannelRelay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Areas() As AreasDataTable
        Get
            Return Me.tableAreas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventSelected() As EventSelectedDataTable
        Get
            Return Me.tableEventSelected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventCombinationTable() As EventCombinationTableDataTable
        Get
            Return Me.tableEventCombinationTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCPUPassword() As dtCPUPasswordDataTable
        Get
            Return Me.tabledtCPUPassword
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventcombinedSelected() As EventcombinedSelectedDataTable
        Get
            Return Me.tableEventcombinedSelected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Version() As VersionDataTable
        Get
            Return Me.tableVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MultiSystemDataSet = CType(MyBase.Clone,MultiSystemDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SystemInformation")) Is Nothing) Then
                MyBase.Tables.Add(New SystemInformationDataTable(ds.Tables("SystemInformation")))
            End If
            If (Not (ds.Tables("GeneralSettings")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralSettingsDataTable(ds.Tables("GeneralSettings")))
            End If
            If (Not (ds.Tables("ModulesAIM")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesAIMDataTable(ds.Tables("ModulesAIM")))
            End If
            If (Not (ds.Tables("ModulesLoop")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesLoopDataTable(ds.Tables("ModulesLoop")))
            End If
            If (Not (ds.Tables("ModulesRelay")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesRelayDataTable(ds.Tables("ModulesRelay")))
            End If
            If (Not (ds.Tables("ModulesAOM")) Is Nothing) Then
                MyBase.Tables.Add(New ModulesAOMDataTable(ds.Tables("ModulesAOM")))
            End If
            If (Not (ds.Tables("NumBus")) Is Nothing) Then
                MyBase.Tables.Add(New NumBusDataTable(ds.Tables("NumBus")))
            End If
            If (Not (ds.Tables("ChannelAIM")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelAIMDataTable(ds.Tables("ChannelAIM")))
            End If
            If (Not (ds.Tables("ChannelLoop")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelLoopDataTable(ds.Tables("ChannelLoop")))
            End If
            If (Not (ds.Tables("ChannelRelay")) Is Nothing) Then
                MyBase.Tables.Add(New ChannelRelayDataTable(ds.Tables("ChannelRelay")))
            End If
            If (Not (ds.Tables("Areas")) Is Nothing) Then
                MyBase.Tables.Add(New AreasDataTable(ds.Tables("Areas")))
            End If
            If (Not (ds.Tables("EventSelected")) Is Nothing) Then
                MyBase.Tables.Add(New EventSelectedDataTable(ds.Tables("EventSelected")))
            End If
            If (Not (ds.Tables("EventCombinationTable")) Is Nothing) Then
                MyBase.Tables.Add(New EventCombinationTableDataTable(ds.Tables("EventCombinationTable")))
            End If
            If (Not (ds.Tables("dtCPUPassword")) Is Nothing) Then
                MyBase.Tables.Add(New dtCPUPasswordDataTable(ds.Tables("dtCPUPassword")))
            End If
            If (Not (ds.Tables("EventcombinedSelected")) Is Nothing) Then
                MyBase.Tables.Add(New EventcombinedSelectedDataTable(ds.Tables("EventcombinedSelected")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSystemInformation = CType(MyBase.Tables("SystemInformation"),SystemInformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemInformation) Is Nothing) Then
                Me.tableSystemInformation.InitVars
            End If
        End If
        Me.tableGeneralSettings = CType(MyBase.Tables("GeneralSettings"),GeneralSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneralSettings) Is Nothing) Then
                Me.tableGeneralSettings.InitVars
            End If
        End If
        Me.tableModulesAIM = CType(MyBase.Tables("ModulesAIM"),ModulesAIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModulesAIM) Is Nothing) Then
                Me.tableModulesAIM.InitVars
            End If
        End If
        Me.tableModulesLoop = CType(MyBase.Tables("ModulesLoop"),ModulesLoopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModulesLoop) Is Nothing) Then
                Me.tableModulesLoop.InitVars
            End If
        End If
        Me.tableModulesRelay = CType(MyBase.Tables("ModulesRelay"),ModulesRelayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModulesRelay) Is Nothing) Then
                Me.tableModulesRelay.InitVars
            End If
        End If
        Me.tableModulesAOM = CType(MyBase.Tables("ModulesAOM"),ModulesAOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModulesAOM) Is Nothing) Then
                Me.tableModulesAOM.InitVars
            End If
        End If
        Me.tableNumBus = CType(MyBase.Tables("NumBus"),NumBusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNumBus) Is Nothing) Then
                Me.tableNumBus.InitVars
            End If
        End If
        Me.tableChannelAIM = CType(MyBase.Tables("ChannelAIM"),ChannelAIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChannelAIM) Is Nothing) Then
                Me.tableChannelAIM.InitVars
            End If
        End If
        Me.tableChannelLoop = CType(MyBase.Tables("ChannelLoop"),ChannelLoopDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChannelLoop) Is Nothing) Then
                Me.tableChannelLoop.InitVars
            End If
        End If
        Me.tableChannelRelay = CType(MyBase.Tables("ChannelRelay"),ChannelRelayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChannelRelay) Is Nothing) Then
                Me.tableChannelRelay.InitVars
            End If
        End If
        Me.tableAreas = CType(MyBase.Tables("Areas"),AreasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreas) Is Nothing) Then
                Me.tableAreas.InitVars
            End If
        End If
        Me.tableEventSelected = CType(MyBase.Tables("EventSelected"),EventSelectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventSelected) Is Nothing) Then
                Me.tableEventSelected.InitVars
            End If
        End If
        Me.tableEventCombinationTable = CType(MyBase.Tables("EventCombinationTable"),EventCombinationTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventCombinationTable) Is Nothing) Then
                Me.tableEventCombinationTable.InitVars
            End If
        End If
        Me.tabledtCPUPassword = CType(MyBase.Tables("dtCPUPassword"),dtCPUPasswordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCPUPassword) Is Nothing) Then
                Me.tabledtCPUPassword.InitVars
            End If
        End If
        Me.tableEventcombinedSelected = CType(MyBase.Tables("EventcombinedSelected"),EventcombinedSelectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventcombinedSelected) Is Nothing) Then
                Me.tableEventcombinedSelected.InitVars
            End If
        End If
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
    End Sub
    
End Class
