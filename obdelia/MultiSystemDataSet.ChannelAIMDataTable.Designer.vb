Option Strict Off
Option Explicit On

Partial Public Class MultiSystemDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ChannelAIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChannelAIMRow)
        
        Private columnChannelAddress As Global.System.Data.DataColumn
        
        Private columnModuleAddress As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnProfileID As Global.System.Data.DataColumn
        
        Private columnDetectorID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnGasID As Global.System.Data.DataColumn
        
        Private columnHysteresys As Global.System.Data.DataColumn
        
        Private columnThreshold1 As Global.System.Data.DataColumn
        
        Private columnThreshold2 As Global.System.Data.DataColumn
        
        Private columnThreshold3 As Global.System.Data.DataColumn
        
        Private columnOverRange As Global.System.Data.DataColumn
        
        Private columnAverageThreshold1 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold2 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold3 As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnRedundantChannel As Global.System.Data.DataColumn
        
        Private columnLatchingOverrange As Global.System.Data.DataColumn
        
        Private columnDisableBuzzer As Global.System.Data.DataColumn
        
        Private columndeviceID As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm2 As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm3 As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm1 As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm1A As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm2A As Global.System.Data.DataColumn
        
        Private columnLatchingAlarm3A As Global.System.Data.DataColumn
        
        Private columnAverageTime As Global.System.Data.DataColumn
        
        Private columnAverageTimeA1 As Global.System.Data.DataColumn
        
        Private columnAverageTimeA2 As Global.System.Data.DataColumn
        
        Private columnAverageTimeA3 As Global.System.Data.DataColumn
        
        Private columnLowerScale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ChannelAIM"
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
        Public ReadOnly Property ProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetectorID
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
        Public ReadOnly Property GasIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HysteresysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHysteresys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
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
        Public ReadOnly Property LatchingOverrangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingOverrange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisableBuzzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisableBuzzer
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
        Public ReadOnly Property LatchingAlarm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingAlarm3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingAlarm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingAlarm1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingAlarm2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingAlarm3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingAlarm3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowerScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowerScale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChannelAIMRow
            Get
                Return CType(Me.Rows(index),ChannelAIMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelAIMRowChanging As ChannelAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelAIMRowChanged As ChannelAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelAIMRowDeleting As ChannelAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ChannelAIMRowDeleted As ChannelAIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddChannelAIMRow(ByVal row As ChannelAIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddChannelAIMRow( _
                    ByVal ChannelAddress As Integer,  _
                    ByVal ModuleAddress As Integer,  _
                    ByVal Status As Integer,  _
                    ByVal ProfileID As Integer,  _
                    ByVal DetectorID As Integer,  _
                    ByVal Description As String,  _
                    ByVal GasID As Integer,  _
                    ByVal Hysteresys As Decimal,  _
                    ByVal Threshold1 As Decimal,  _
                    ByVal Threshold2 As Decimal,  _
                    ByVal Threshold3 As Decimal,  _
                    ByVal OverRange As Decimal,  _
                    ByVal AverageThreshold1 As Decimal,  _
                    ByVal AverageThreshold2 As Decimal,  _
                    ByVal AverageThreshold3 As Decimal,  _
                    ByVal Area As Integer,  _
                    ByVal RedundantChannel As String,  _
                    ByVal LatchingOverrange As Short,  _
                    ByVal DisableBuzzer As Short,  _
                    ByVal deviceID As Integer,  _
                    ByVal LatchingAlarm2 As Short,  _
                    ByVal LatchingAlarm3 As Short,  _
                    ByVal LatchingAlarm1 As Integer,  _
                    ByVal LatchingAlarm1A As Short,  _
                    ByVal LatchingAlarm2A As Short,  _
                    ByVal LatchingAlarm3A As Short,  _
                    ByVal AverageTime As Integer,  _
                    ByVal AverageTimeA1 As Integer,  _
                    ByVal AverageTimeA2 As Integer,  _
                    ByVal AverageTimeA3 As Integer,  _
                    ByVal LowerScale As String) As ChannelAIMRow
            Dim rowChannelAIMRow As ChannelAIMRow = CType(Me.NewRow,ChannelAIMRow)
            Dim columnValuesArray() As Object = New Object() {ChannelAddress, ModuleAddress, Status, ProfileID, DetectorID, Description, GasID, Hysteresys, Threshold1, Threshold2, Threshold3, OverRange, AverageThreshold1, AverageThreshold2, AverageThreshold3, Area, RedundantChannel, LatchingOverrange, DisableBuzzer, deviceID, LatchingAlarm2, LatchingAlarm3, LatchingAlarm1, LatchingAlarm1A, LatchingAlarm2A, LatchingAlarm3A, AverageTime, AverageTimeA1, AverageTimeA2, AverageTimeA3, LowerScale}
            rowChannelAIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChannelAIMRow)
            Return rowChannelAIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByChannelAddressModuleAddress(ByVal ChannelAddress As Integer, ByVal ModuleAddress As Integer) As ChannelAIMRow
            Return CType(Me.Rows.Find(New Object() {ChannelAddress, ModuleAddress}),ChannelAIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChannelAIMDataTable = CType(MyBase.Clone,ChannelAIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChannelAIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChannelAddress = MyBase.Columns("ChannelAddress")
            Me.columnModuleAddress = MyBase.Columns("ModuleAddress")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnProfileID = MyBase.Columns("ProfileID")
            Me.columnDetectorID = MyBase.Columns("DetectorID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnGasID = MyBase.Columns("GasID")
            Me.columnHysteresys = MyBase.Columns("Hysteresys")
            Me.columnThreshold1 = MyBase.Columns("Threshold1")
            Me.columnThreshold2 = MyBase.Columns("Threshold2")
            Me.columnThreshold3 = MyBase.Columns("Threshold3")
            Me.columnOverRange = MyBase.Columns("OverRange")
            Me.columnAverageThreshold1 = MyBase.Columns("AverageThreshold1")
            Me.columnAverageThreshold2 = MyBase.Columns("AverageThreshold2")
            Me.columnAverageThreshold3 = MyBase.Columns("AverageThreshold3")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnRedundantChannel = MyBase.Columns("RedundantChannel")
            Me.columnLatchingOverrange = MyBase.Columns("LatchingOverrange")
            Me.columnDisableBuzzer = MyBase.Columns("DisableBuzzer")
            Me.columndeviceID = MyBase.Columns("deviceID")
            Me.columnLatchingAlarm2 = MyBase.Columns("LatchingAlarm2")
            Me.columnLatchingAlarm3 = MyBase.Columns("LatchingAlarm3")
            Me.columnLatchingAlarm1 = MyBase.Columns("LatchingAlarm1")
            Me.columnLatchingAlarm1A = MyBase.Columns("LatchingAlarm1A")
            Me.columnLatchingAlarm2A = MyBase.Columns("LatchingAlarm2A")
            Me.columnLatchingAlarm3A = MyBase.Columns("LatchingAlarm3A")
            Me.columnAverageTime = MyBase.Columns("AverageTime")
            Me.columnAverageTimeA1 = MyBase.Columns("AverageTimeA1")
            Me.columnAverageTimeA2 = MyBase.Columns("AverageTimeA2")
            Me.columnAverageTimeA3 = MyBase.Columns("AverageTimeA3")
            Me.columnLowerScale = MyBase.Columns("LowerScale")
        End Sub
        
    End Class
    
End Class
