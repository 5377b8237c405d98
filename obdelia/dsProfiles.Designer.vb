Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsProfiles"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Private tabledtProfile As dtProfileDataTable
    
    Private tabledtDetector As dtDetectorDataTable
    
    Private tabledtGasDetected As dtGasDetectedDataTable
    
    Private tabledtGlobalGasList As dtGlobalGasListDataTable
    
    Private tableCentrali As CentraliDataTable
    
    Private tableModelliDetector As ModelliDetectorDataTable
    
    Private tableCentraliModelli As CentraliModelliDataTable
    
    Private tableGlobalDetectorList As GlobalDetectorListDataTable
    
    Private relationCentrali_CentraliModelli As Global.System.Data.DataRelation
    
    Private relationModelliDetector_CentraliModelli As Global.System.Data.DataRelation
    
    Private relationModelliDetector_GlobalDetectorList As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    
    Public Sub SaveData(ByVal fileName As String)

        Dim xmlStringOut As New System.IO.StringWriter
        Dim Wf As System.IO.StreamWriter
        Dim tmp As String
        Dim useEncrypt As Boolean
        tmp = ""
        useEncrypt = False
        Me.WriteXml(fileName)

    End Sub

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
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtProfile")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfileDataTable(ds.Tables("dtProfile")))
            End If
            If (Not (ds.Tables("dtDetector")) Is Nothing) Then
                MyBase.Tables.Add(New dtDetectorDataTable(ds.Tables("dtDetector")))
            End If
            If (Not (ds.Tables("dtGasDetected")) Is Nothing) Then
                MyBase.Tables.Add(New dtGasDetectedDataTable(ds.Tables("dtGasDetected")))
            End If
            If (Not (ds.Tables("dtGlobalGasList")) Is Nothing) Then
                MyBase.Tables.Add(New dtGlobalGasListDataTable(ds.Tables("dtGlobalGasList")))
            End If
            If (Not (ds.Tables("Centrali")) Is Nothing) Then
                MyBase.Tables.Add(New CentraliDataTable(ds.Tables("Centrali")))
            End If
            If (Not (ds.Tables("ModelliDetector")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDetectorDataTable(ds.Tables("ModelliDetector")))
            End If
            If (Not (ds.Tables("CentraliModelli")) Is Nothing) Then
                MyBase.Tables.Add(New CentraliModelliDataTable(ds.Tables("CentraliModelli")))
            End If
            If (Not (ds.Tables("GlobalDetectorList")) Is Nothing) Then
                MyBase.Tables.Add(New GlobalDetectorListDataTable(ds.Tables("GlobalDetectorList")))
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
    Public ReadOnly Property dtProfile() As dtProfileDataTable
        Get
            Return Me.tabledtProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDetector() As dtDetectorDataTable
        Get
            Return Me.tabledtDetector
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGasDetected() As dtGasDetectedDataTable
        Get
            Return Me.tabledtGasDetected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGlobalGasList() As dtGlobalGasListDataTable
        Get
            Return Me.tabledtGlobalGasList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Centrali() As CentraliDataTable
        Get
            Return Me.tableCentrali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelliDetector() As ModelliDetectorDataTable
        Get
            Return Me.tableModelliDetector
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CentraliModelli() As CentraliModelliDataTable
        Get
            Return Me.tableCentraliModelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GlobalDetectorList() As GlobalDetectorListDataTable
        Get
            Return Me.tableGlobalDetectorList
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
        Dim cln As dsProfiles = CType(MyBase.Clone,dsProfiles)
        cln.InitVars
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
            If (Not (ds.Tables("dtProfile")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfileDataTable(ds.Tables("dtProfile")))
            End If
            If (Not (ds.Tables("dtDetector")) Is Nothing) Then
                MyBase.Tables.Add(New dtDetectorDataTable(ds.Tables("dtDetector")))
            End If
            If (Not (ds.Tables("dtGasDetected")) Is Nothing) Then
                MyBase.Tables.Add(New dtGasDetectedDataTable(ds.Tables("dtGasDetected")))
            End If
            If (Not (ds.Tables("dtGlobalGasList")) Is Nothing) Then
                MyBase.Tables.Add(New dtGlobalGasListDataTable(ds.Tables("dtGlobalGasList")))
            End If
            If (Not (ds.Tables("Centrali")) Is Nothing) Then
                MyBase.Tables.Add(New CentraliDataTable(ds.Tables("Centrali")))
            End If
            If (Not (ds.Tables("ModelliDetector")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDetectorDataTable(ds.Tables("ModelliDetector")))
            End If
            If (Not (ds.Tables("CentraliModelli")) Is Nothing) Then
                MyBase.Tables.Add(New CentraliModelliDataTable(ds.Tables("CentraliModelli")))
            End If
            If (Not (ds.Tables("GlobalDetectorList")) Is Nothing) Then
                MyBase.Tables.Add(New GlobalDetectorListDataTable(ds.Tables("GlobalDetectorList")))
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
        Me.tabledtProfile = CType(MyBase.Tables("dtProfile"),dtProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfile) Is Nothing) Then
                Me.tabledtProfile.InitVars
            End If
        End If
        Me.tabledtDetector = CType(MyBase.Tables("dtDetector"),dtDetectorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDetector) Is Nothing) Then
                Me.tabledtDetector.InitVars
            End If
        End If
        Me.tabledtGasDetected = CType(MyBase.Tables("dtGasDetected"),dtGasDetectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGasDetected) Is Nothing) Then
                Me.tabledtGasDetected.InitVars
            End If
        End If
        Me.tabledtGlobalGasList = CType(MyBase.Tables("dtGlobalGasList"),dtGlobalGasListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGlobalGasList) Is Nothing) Then
                Me.tabledtGlobalGasList.InitVars
            End If
        End If
        Me.tableCentrali = CType(MyBase.Tables("Centrali"),CentraliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCentrali) Is Nothing) Then
                Me.tableCentrali.InitVars
            End If
        End If
        Me.tableModelliDetector = CType(MyBase.Tables("ModelliDetector"),ModelliDetectorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelliDetector) Is Nothing) Then
                Me.tableModelliDetector.InitVars
            End If
        End If
        Me.tableCentraliModelli = CType(MyBase.Tables("CentraliModelli"),CentraliModelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCentraliModelli) Is Nothing) Then
                Me.tableCentraliModelli.InitVars
            End If
        End If
        Me.tableGlobalDetectorList = CType(MyBase.Tables("GlobalDetectorList"),GlobalDetectorListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGlobalDetectorList) Is Nothing) Then
                Me.tableGlobalDetectorList.InitVars
            End If
        End If
        Me.relationCentrali_CentraliModelli = Me.Relations("Centrali_CentraliModelli")
        Me.relationModelliDetector_CentraliModelli = Me.Relations("ModelliDetector_CentraliModelli")
        Me.relationModelliDetector_GlobalDetectorList = Me.Relations("ModelliDetector_GlobalDetectorList")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsProfiles"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsProfiles.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtProfile = New dtProfileDataTable()
        MyBase.Tables.Add(Me.tabledtProfile)
        Me.tabledtDetector = New dtDetectorDataTable()
        MyBase.Tables.Add(Me.tabledtDetector)
        Me.tabledtGasDetected = New dtGasDetectedDataTable()
        MyBase.Tables.Add(Me.tabledtGasDetected)
        Me.tabledtGlobalGasList = New dtGlobalGasListDataTable()
        MyBase.Tables.Add(Me.tabledtGlobalGasList)
        Me.tableCentrali = New CentraliDataTable()
        MyBase.Tables.Add(Me.tableCentrali)
        Me.tableModelliDetector = New ModelliDetectorDataTable()
        MyBase.Tables.Add(Me.tableModelliDetector)
        Me.tableCentraliModelli = New CentraliModelliDataTable()
        MyBase.Tables.Add(Me.tableCentraliModelli)
        Me.tableGlobalDetectorList = New GlobalDetectorListDataTable()
        MyBase.Tables.Add(Me.tableGlobalDetectorList)
        Me.relationCentrali_CentraliModelli = New Global.System.Data.DataRelation("Centrali_CentraliModelli", New Global.System.Data.DataColumn() {Me.tableCentrali.CodiceColumn}, New Global.System.Data.DataColumn() {Me.tableCentraliModelli.CodCentraleColumn}, false)
        Me.Relations.Add(Me.relationCentrali_CentraliModelli)
        Me.relationModelliDetector_CentraliModelli = New Global.System.Data.DataRelation("ModelliDetector_CentraliModelli", New Global.System.Data.DataColumn() {Me.tableModelliDetector.IDModelloColumn}, New Global.System.Data.DataColumn() {Me.tableCentraliModelli.IDModelloColumn}, false)
        Me.Relations.Add(Me.relationModelliDetector_CentraliModelli)
        Me.relationModelliDetector_GlobalDetectorList = New Global.System.Data.DataRelation("ModelliDetector_GlobalDetectorList", New Global.System.Data.DataColumn() {Me.tableModelliDetector.IDModelloColumn}, New Global.System.Data.DataColumn() {Me.tableGlobalDetectorList.IDModelloColumn}, false)
        Me.Relations.Add(Me.relationModelliDetector_GlobalDetectorList)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDetector() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtGasDetected() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtGlobalGasList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCentrali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeModelliDetector() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCentraliModelli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGlobalDetectorList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsProfiles = New dsProfiles()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtProfileRow)
        
        Private columnprofileID As Global.System.Data.DataColumn
        
        Private columnprofileName As Global.System.Data.DataColumn
        
        Private columnprofileDescription As Global.System.Data.DataColumn
        
        Private columnMiuFullScale As Global.System.Data.DataColumn
        
        Private columnAverageThreshold3 As Global.System.Data.DataColumn
        
        Private columnUnderScale As Global.System.Data.DataColumn
        
        Private columnOverRange As Global.System.Data.DataColumn
        
        Private columnFullScale As Global.System.Data.DataColumn
        
        Private columnHysteresis As Global.System.Data.DataColumn
        
        Private columnMinHysteresis As Global.System.Data.DataColumn
        
        Private columnMaxHysteresis As Global.System.Data.DataColumn
        
        Private columnLatchingInOverRange As Global.System.Data.DataColumn
        
        Private columnLtch1 As Global.System.Data.DataColumn
        
        Private columnLtch2 As Global.System.Data.DataColumn
        
        Private columnLtch3 As Global.System.Data.DataColumn
        
        Private columnLtch1A As Global.System.Data.DataColumn
        
        Private columnLtch2A As Global.System.Data.DataColumn
        
        Private columnLtch3A As Global.System.Data.DataColumn
        
        Private columnAverageTime As Global.System.Data.DataColumn
        
        Private columnMaintennanceInterval As Global.System.Data.DataColumn
        
        Private columnConversionFactor As Global.System.Data.DataColumn
        
        Private columnLifeTime As Global.System.Data.DataColumn
        
        Private columnStepTime As Global.System.Data.DataColumn
        
        Private columnMaxAverageTime As Global.System.Data.DataColumn
        
        Private columnMinAverageTime As Global.System.Data.DataColumn
        
        Private columnThreshold1 As Global.System.Data.DataColumn
        
        Private columnMinInstantAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMinAverageAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMaxInstantAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMaxAverageAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnAllarmThresholdExeededGoingDown As Global.System.Data.DataColumn
        
        Private columnAllarmAverageThresholdExeededGoingDown As Global.System.Data.DataColumn
        
        Private columnThreshold2 As Global.System.Data.DataColumn
        
        Private columnThreshold3 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold1 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold2 As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnstepValue As Global.System.Data.DataColumn
        
        Private columnBlkT1 As Global.System.Data.DataColumn
        
        Private columnBlkT2 As Global.System.Data.DataColumn
        
        Private columnBlkT3 As Global.System.Data.DataColumn
        
        Private columnBlkOverRange As Global.System.Data.DataColumn
        
        Private columnBlkHysteresys As Global.System.Data.DataColumn
        
        Private columnBlkL1 As Global.System.Data.DataColumn
        
        Private columnBlkL2 As Global.System.Data.DataColumn
        
        Private columnBlkL3 As Global.System.Data.DataColumn
        
        Private columnBlkLOverRange As Global.System.Data.DataColumn
        
        Private columnuseIstant As Global.System.Data.DataColumn
        
        Private columnuseAverage As Global.System.Data.DataColumn
        
        Private columnBlkT1A As Global.System.Data.DataColumn
        
        Private columnBlkT2A As Global.System.Data.DataColumn
        
        Private columnBlkT3A As Global.System.Data.DataColumn
        
        Private columnBlkL1A As Global.System.Data.DataColumn
        
        Private columnBlkL2A As Global.System.Data.DataColumn
        
        Private columnBlkL3A As Global.System.Data.DataColumn
        
        Private columnAverageTimeA1 As Global.System.Data.DataColumn
        
        Private columnAverageTimeA2 As Global.System.Data.DataColumn
        
        Private columnAverageTimeA3 As Global.System.Data.DataColumn
        
        Private columnLowerScale As Global.System.Data.DataColumn
        
        Private columnAverageTimeBlk As Global.System.Data.DataColumn
        
        Private columnAverageTimeBlk1 As Global.System.Data.DataColumn
        
        Private columnAverageTimeBlk2 As Global.System.Data.DataColumn
        
        Private columnAverageTimeBlk3 As Global.System.Data.DataColumn
        
        Private columnGasType As Global.System.Data.DataColumn
        
        Private columnhideAvgTime As Global.System.Data.DataColumn
        
        Private columnhideAvgThreshold1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtProfile"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property profileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property profileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofileName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtProfileRowChanging As dtProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtProfileRowChanged As dtProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtProfileRowDeleting As dtProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtProfileRowDeleted As dtProfileRowChangeEventHandler
        
    End Class
    
End Class
