Option Strict Off
Option Explicit On

Partial Public Class MultiSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChannelLoopDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChannelLoopRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelLoopRowChanged As ChannelLoopRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelLoopRowDeleting As ChannelLoopRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelLoopRowDeleted As ChannelLoopRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddChannelLoopRow(ByVal row As ChannelLoopRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddChannelLoopRow( _
                    ByVal ChannelAddress As Integer,  _
                    ByVal ModuleAddress As Integer,  _
                    ByVal ProfileID As Integer,  _
                    ByVal DetectorID As Integer,  _
                    ByVal Status As Integer,  _
                    ByVal Description As String,  _
                    ByVal Hysteresys As Decimal,  _
                    ByVal Threshold1 As Decimal,  _
                    ByVal Threshold2 As Decimal,  _
                    ByVal Threshold3 As Decimal,  _
                    ByVal OverRange As Decimal,  _
                    ByVal AverageThreshold1 As Decimal,  _
                    ByVal AverageThreshold2 As Decimal,  _
                    ByVal AverageThreshold3 As Decimal,  _
                    ByVal GasID As Integer,  _
                    ByVal Area As Integer,  _
                    ByVal RedundantChannel As String,  _
                    ByVal LatchingOverrange As Short,  _
                    ByVal DisableBuzzer As Short,  _
                    ByVal deviceID As Integer,  _
                    ByVal LatchingAlarm2 As Short,  _
                    ByVal LatchingAlarm3 As Short,  _
                    ByVal LatchingAlarm1 As Integer,  _
                    ByVal LatchingAlarm2A As Short,  _
                    ByVal LatchingAlarm3A As Short,  _
                    ByVal LatchingAlarm1A As Integer,  _
                    ByVal AverageTime As Integer,  _
                    ByVal AverageTimeA1 As Integer,  _
                    ByVal AverageTimeA2 As Integer,  _
                    ByVal AverageTimeA3 As Integer,  _
                    ByVal LowerScale As Integer) As ChannelLoopRow
            Dim rowChannelLoopRow As ChannelLoopRow = CType(Me.NewRow,ChannelLoopRow)
            Dim columnValuesArray() As Object = New Object() {ChannelAddress, ModuleAddress, ProfileID, DetectorID, Status, Description, Hysteresys, Threshold1, Threshold2, Threshold3, OverRange, AverageThreshold1, AverageThreshold2, AverageThreshold3, GasID, Area, RedundantChannel, LatchingOverrange, DisableBuzzer, deviceID, LatchingAlarm2, LatchingAlarm3, LatchingAlarm1, LatchingAlarm2A, LatchingAlarm3A, LatchingAlarm1A, AverageTime, AverageTimeA1, AverageTimeA2, AverageTimeA3, LowerScale}
            rowChannelLoopRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChannelLoopRow)
            Return rowChannelLoopRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByChannelAddressModuleAddress(ByVal ChannelAddress As Integer, ByVal ModuleAddress As Integer) As ChannelLoopRow
            Return CType(Me.Rows.Find(New Object() {ChannelAddress, ModuleAddress}),ChannelLoopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChannelLoopDataTable = CType(MyBase.Clone,ChannelLoopDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChannelLoopDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChannelAddress = MyBase.Columns("ChannelAddress")
            Me.columnModuleAddress = MyBase.Columns("ModuleAddress")
            Me.columnProfileID = MyBase.Columns("ProfileID")
            Me.columnDetectorID = MyBase.Columns("DetectorID")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnHysteresys = MyBase.Columns("Hysteresys")
            Me.columnThreshold1 = MyBase.Columns("Threshold1")
            Me.columnThreshold2 = MyBase.Columns("Threshold2")
            Me.columnThreshold3 = MyBase.Columns("Threshold3")
            Me.columnOverRange = MyBase.Columns("OverRange")
            Me.columnAverageThreshold1 = MyBase.Columns("AverageThreshold1")
            Me.columnAverageThreshold2 = MyBase.Columns("AverageThreshold2")
            Me.columnAverageThreshold3 = MyBase.Columns("AverageThreshold3")
            Me.columnGasID = MyBase.Columns("GasID")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnRedundantChannel = MyBase.Columns("RedundantChannel")
            Me.columnLatchingOverrange = MyBase.Columns("LatchingOverrange")
            Me.columnDisableBuzzer = MyBase.Columns("DisableBuzzer")
            Me.columndeviceID = MyBase.Columns("deviceID")
            Me.columnLatchingAlarm2 = MyBase.Columns("LatchingAlarm2")
            Me.columnLatchingAlarm3 = MyBase.Columns("LatchingAlarm3")
            Me.columnLatchingAlarm1 = MyBase.Columns("LatchingAlarm1")
            Me.columnLatchingAlarm2A = MyBase.Columns("LatchingAlarm2A")
            Me.columnLatchingAlarm3A = MyBase.Columns("LatchingAlarm3A")
            Me.columnLatchingAlarm1A = MyBase.Columns("LatchingAlarm1A")
            Me.columnAverageTime = MyBase.Columns("AverageTime")
            Me.columnAverageTimeA1 = MyBase.Columns("AverageTimeA1")
            Me.columnAverageTimeA2 = MyBase.Columns("AverageTimeA2")
            Me.columnAverageTimeA3 = MyBase.Columns("AverageTimeA3")
            Me.columnLowerScale = MyBase.Columns("LowerScale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnChannelAddress = New Global.System.Data.DataColumn("ChannelAddress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChannelAddress)
            Me.columnModuleAddress = New Global.System.Data.DataColumn("ModuleAddress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleAddress)
            Me.columnProfileID = New Global.System.Data.DataColumn("ProfileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileID)
            Me.columnDetectorID = New Global.System.Data.DataColumn("DetectorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnHysteresys = New Global.System.Data.DataColumn("Hysteresys", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHysteresys)
            Me.columnThreshold1 = New Global.System.Data.DataColumn("Threshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold1)
            Me.columnThreshold2 = New Global.System.Data.DataColumn("Threshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold2)
            Me.columnThreshold3 = New Global.System.Data.DataColumn("Threshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold3)
            Me.columnOverRange = New Global.System.Data.DataColumn("OverRange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverRange)
            Me.columnAverageThreshold1 = New Global.System.Data.DataColumn("AverageThreshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold1)
            Me.columnAverageThreshold2 = New Global.System.Data.DataColumn("AverageThreshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold2)
            Me.columnAverageThreshold3 = New Global.System.Data.DataColumn("AverageThreshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold3)
            Me.columnGasID = New Global.System.Data.DataColumn("GasID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasID)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnRedundantChannel = New Global.System.Data.DataColumn("RedundantChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedundantChannel)
            Me.columnLatchingOverrange = New Global.System.Data.DataColumn("LatchingOverrange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingOverrange)
            Me.columnDisableBuzzer = New Global.System.Data.DataColumn("DisableBuzzer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisableBuzzer)
            Me.columndeviceID = New Global.System.Data.DataColumn("deviceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeviceID)
            Me.columnLatchingAlarm2 = New Global.System.Data.DataColumn("LatchingAlarm2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm2)
            Me.columnLatchingAlarm3 = New Global.System.Data.DataColumn("LatchingAlarm3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm3)
            Me.columnLatchingAlarm1 = New Global.System.Data.DataColumn("LatchingAlarm1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm1)
            Me.columnLatchingAlarm2A = New Global.System.Data.DataColumn("LatchingAlarm2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm2A)
            Me.columnLatchingAlarm3A = New Global.System.Data.DataColumn("LatchingAlarm3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm3A)
            Me.columnLatchingAlarm1A = New Global.System.Data.DataColumn("LatchingAlarm1A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingAlarm1A)
            Me.columnAverageTime = New Global.System.Data.DataColumn("AverageTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTime)
            Me.columnAverageTimeA1 = New Global.System.Data.DataColumn("AverageTimeA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA1)
            Me.columnAverageTimeA2 = New Global.System.Data.DataColumn("AverageTimeA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA2)
            Me.columnAverageTimeA3 = New Global.System.Data.DataColumn("AverageTimeA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA3)
            Me.columnLowerScale = New Global.System.Data.DataColumn("LowerScale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowerScale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ChannelAIMKey1", New Global.System.Data.DataColumn() {Me.columnChannelAddress, Me.columnModuleAddress}, true))
            Me.columnChannelAddress.AllowDBNull = false
            Me.columnModuleAddress.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewChannelLoopRow() As ChannelLoopRow
            Return CType(Me.NewRow,ChannelLoopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChannelLoopRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChannelLoopRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChannelLoopRowChangedEvent) Is Nothing) Then
                RaiseEvent ChannelLoopRowChanged(Me, New ChannelLoopRowChangeEvent(CType(e.Row,ChannelLoopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChannelLoopRowChangingEvent) Is Nothing) Then
                RaiseEvent ChannelLoopRowChanging(Me, New ChannelLoopRowChangeEvent(CType(e.Row,ChannelLoopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChannelLoopRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChannelLoopRowDeleted(Me, New ChannelLoopRowChangeEvent(CType(e.Row,ChannelLoopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChannelLoopRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChannelLoopRowDeleting(Me, New ChannelLoopRowChangeEvent(CType(e.Row,ChannelLoopRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveChannelLoopRow(ByVal row As ChannelLoopRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MultiSystemDataSet = New MultiSystemDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ChannelLoopDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ChannelRelayDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChannelRelayRow)
        
        Private columnChannelAddress As Global.System.Data.DataColumn
        
        Private columnModuleAddress As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnRedundantChannel As Global.System.Data.DataColumn
        
        Private columnNormalResettable As Global.System.Data.DataColumn
        
        Private columnEventCombination As Global.System.Data.DataColumn
        
        Private columnFaultAsAlarm As Global.System.Data.DataColumn
        
        Private columndeviceID As Global.System.Data.DataColumn
        
        Private columnoperationMode As Global.System.Data.DataColumn
        
        Private columnactivationTime As Global.System.Data.DataColumn
        
        Private columndeactivationTime As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnNormalEnerg As Global.System.Data.DataColumn
        
        Private columnDisableCPU As Global.System.Data.DataColumn
        
        Private columnRelayType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ChannelRelay"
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
        Public ReadOnly Property ChannelAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChannelAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModuleAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedundantChannelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedundantChannel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NormalResettableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalResettable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventCombinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventCombination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaultAsAlarmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaultAsAlarm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deviceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeviceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property operationModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoperationMode
            End Get
        End Property
        
    End Class
    
End Class
