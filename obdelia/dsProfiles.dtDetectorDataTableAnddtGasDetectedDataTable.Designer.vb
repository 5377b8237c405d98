Option Strict Off
Option Explicit On

Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDetectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDetectorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDetectorID = New Global.System.Data.DataColumn("detectorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDetectorID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DetectorID")
            Me.columnDetectorID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DetectorIDColumn")
            Me.columnDetectorID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDetectorID")
            Me.columnDetectorID.ExtendedProperties.Add("Generator_UserColumnName", "detectorID")
            Me.Columns.Add(Me.columnDetectorID)
            Me.columngasDetectedID = New Global.System.Data.DataColumn("gasDetectedID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngasDetectedID)
            Me.columnDetectorName = New Global.System.Data.DataColumn("detectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDetectorName.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DetectorName")
            Me.columnDetectorName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DetectorNameColumn")
            Me.columnDetectorName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDetectorName")
            Me.columnDetectorName.ExtendedProperties.Add("Generator_UserColumnName", "detectorName")
            Me.Columns.Add(Me.columnDetectorName)
            Me.columnMiuFullScale = New Global.System.Data.DataColumn("MiuFullScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMiuFullScale)
            Me.columndetectorType = New Global.System.Data.DataColumn("detectorType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndetectorType)
            Me.columndetectorDescription = New Global.System.Data.DataColumn("detectorDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndetectorDescription)
            Me.columnAverageThreshold3 = New Global.System.Data.DataColumn("AverageThreshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageThreshold3)
            Me.columnAverageThreshold2 = New Global.System.Data.DataColumn("AverageThreshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageThreshold2)
            Me.columnAverageThreshold1 = New Global.System.Data.DataColumn("AverageThreshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageThreshold1)
            Me.columnThreshold3 = New Global.System.Data.DataColumn("Threshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnThreshold3)
            Me.columnThreshold2 = New Global.System.Data.DataColumn("Threshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnThreshold2)
            Me.columnAllarmAverageThresholdExeededGoingDown = New Global.System.Data.DataColumn("AllarmAverageThresholdExeededGoingDown", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAllarmAverageThresholdExeededGoingDown)
            Me.columnAllarmThresholdExeededGoingDown = New Global.System.Data.DataColumn("AllarmThresholdExeededGoingDown", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAllarmThresholdExeededGoingDown)
            Me.columnMaxAverageAllarmThreshold = New Global.System.Data.DataColumn("MaxAverageAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxAverageAllarmThreshold)
            Me.columnMaxInstantAllarmThreshold = New Global.System.Data.DataColumn("MaxInstantAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxInstantAllarmThreshold)
            Me.columnMinAverageAllarmThreshold = New Global.System.Data.DataColumn("MinAverageAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMinAverageAllarmThreshold)
            Me.columnMinInstantAllarmThreshold = New Global.System.Data.DataColumn("MinInstantAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMinInstantAllarmThreshold)
            Me.columnThreshold1 = New Global.System.Data.DataColumn("Threshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnThreshold1)
            Me.columnMinAverageTime = New Global.System.Data.DataColumn("MinAverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMinAverageTime)
            Me.columnMaxAverageTime = New Global.System.Data.DataColumn("MaxAverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxAverageTime)
            Me.columnStepTime = New Global.System.Data.DataColumn("StepTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStepTime)
            Me.columnLifeTime = New Global.System.Data.DataColumn("LifeTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLifeTime)
            Me.columnConversionFactor = New Global.System.Data.DataColumn("ConversionFactor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnConversionFactor)
            Me.columnMaintennanceInterval = New Global.System.Data.DataColumn("MaintennanceInterval", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaintennanceInterval)
            Me.columnAverageTime = New Global.System.Data.DataColumn("AverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTime)
            Me.columnLatchingInOverRange = New Global.System.Data.DataColumn("LatchingInOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLatchingInOverRange)
            Me.columnLtch1 = New Global.System.Data.DataColumn("Ltch1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch1)
            Me.columnLtch2 = New Global.System.Data.DataColumn("Ltch2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch2)
            Me.columnLtch3 = New Global.System.Data.DataColumn("Ltch3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch3)
            Me.columnLtch1A = New Global.System.Data.DataColumn("Ltch1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch1A)
            Me.columnLtch2A = New Global.System.Data.DataColumn("Ltch2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch2A)
            Me.columnLtch3A = New Global.System.Data.DataColumn("Ltch3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLtch3A)
            Me.columnMaxHysteresis = New Global.System.Data.DataColumn("MaxHysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMaxHysteresis)
            Me.columnMinHysteresis = New Global.System.Data.DataColumn("MinHysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMinHysteresis)
            Me.columnHysteresis = New Global.System.Data.DataColumn("Hysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHysteresis)
            Me.columnFullScale = New Global.System.Data.DataColumn("FullScale", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFullScale)
            Me.columnOverRange = New Global.System.Data.DataColumn("OverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOverRange)
            Me.columnUnderScale = New Global.System.Data.DataColumn("UnderScale", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUnderScale)
            Me.columnStepValue = New Global.System.Data.DataColumn("stepValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStepValue.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "StepValue")
            Me.columnStepValue.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "StepValueColumn")
            Me.columnStepValue.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStepValue")
            Me.columnStepValue.ExtendedProperties.Add("Generator_UserColumnName", "stepValue")
            Me.Columns.Add(Me.columnStepValue)
            Me.columnBlkT1 = New Global.System.Data.DataColumn("BlkT1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT1)
            Me.columnBlkT2 = New Global.System.Data.DataColumn("BlkT2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT2)
            Me.columnBlkT3 = New Global.System.Data.DataColumn("BlkT3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT3)
            Me.columnBlkOverRange = New Global.System.Data.DataColumn("BlkOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkOverRange)
            Me.columnBlkHysteresys = New Global.System.Data.DataColumn("BlkHysteresys", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkHysteresys)
            Me.columnBlkL1 = New Global.System.Data.DataColumn("BlkL1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT1")
            Me.columnBlkL1.ExtendedProperties.Add("Generator_UserColumnName", "BlkL1")
            Me.Columns.Add(Me.columnBlkL1)
            Me.columnBlkL2 = New Global.System.Data.DataColumn("BlkL2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT2")
            Me.columnBlkL2.ExtendedProperties.Add("Generator_UserColumnName", "BlkL2")
            Me.Columns.Add(Me.columnBlkL2)
            Me.columnBlkL3 = New Global.System.Data.DataColumn("BlkL3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL3.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT3")
            Me.columnBlkL3.ExtendedProperties.Add("Generator_UserColumnName", "BlkL3")
            Me.Columns.Add(Me.columnBlkL3)
            Me.columnBlkLOverRange = New Global.System.Data.DataColumn("BlkLOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkLOverRange.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkOverRange")
            Me.columnBlkLOverRange.ExtendedProperties.Add("Generator_UserColumnName", "BlkLOverRange")
            Me.Columns.Add(Me.columnBlkLOverRange)
            Me.columnuseIstant = New Global.System.Data.DataColumn("useIstant", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuseIstant)
            Me.columnuseAverage = New Global.System.Data.DataColumn("useAverage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuseAverage)
            Me.columnBlkT1A = New Global.System.Data.DataColumn("BlkT1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT1A)
            Me.columnBlkT2A = New Global.System.Data.DataColumn("BlkT2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT2A)
            Me.columnBlkT3A = New Global.System.Data.DataColumn("BlkT3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBlkT3A)
            Me.columnBlkL1A = New Global.System.Data.DataColumn("BlkL1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL1A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT1A")
            Me.columnBlkL1A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL1A")
            Me.Columns.Add(Me.columnBlkL1A)
            Me.columnBlkL2A = New Global.System.Data.DataColumn("BlkL2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL2A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT2A")
            Me.columnBlkL2A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL2A")
            Me.Columns.Add(Me.columnBlkL2A)
            Me.columnBlkL3A = New Global.System.Data.DataColumn("BlkL3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL3A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT3A")
            Me.columnBlkL3A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL3A")
            Me.Columns.Add(Me.columnBlkL3A)
            Me.columnAverageTimeA1 = New Global.System.Data.DataColumn("AverageTimeA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeA1)
            Me.columnAverageTimeA2 = New Global.System.Data.DataColumn("AverageTimeA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeA2)
            Me.columnAverageTimeA3 = New Global.System.Data.DataColumn("AverageTimeA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeA3)
            Me.columnLowerScale = New Global.System.Data.DataColumn("LowerScale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLowerScale)
            Me.columnAverageTimeBlk = New Global.System.Data.DataColumn("AverageTimeBlk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeBlk)
            Me.columnAverageTimeBlk1 = New Global.System.Data.DataColumn("AverageTimeBlk1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeBlk1)
            Me.columnAverageTimeBlk2 = New Global.System.Data.DataColumn("AverageTimeBlk2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeBlk2)
            Me.columnAverageTimeBlk3 = New Global.System.Data.DataColumn("AverageTimeBlk3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAverageTimeBlk3)
            Me.columnhideAvgTime = New Global.System.Data.DataColumn("hideAvgTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhideAvgTime)
            Me.columnhideAvgThreshold1 = New Global.System.Data.DataColumn("hideAvgThreshold1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhideAvgThreshold1)
            Me.columnTypeCombo = New Global.System.Data.DataColumn("TypeCombo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTypeCombo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("dtDetectorKey1", New Global.System.Data.DataColumn() {Me.columnDetectorID}, true))
            Me.columnDetectorID.AllowDBNull = false
            Me.columnDetectorID.Unique = true
            Me.columngasDetectedID.AllowDBNull = false
            Me.columnDetectorName.AllowDBNull = false
            Me.columnMiuFullScale.Caption = "detectorDescription"
            Me.columndetectorType.Caption = "detectorDescription"
            Me.columnAverageThreshold3.AllowDBNull = false
            Me.columnAverageThreshold3.Caption = "UnderScale"
            Me.columnAverageThreshold2.AllowDBNull = false
            Me.columnAverageThreshold2.Caption = "UnderScale"
            Me.columnAverageThreshold1.AllowDBNull = false
            Me.columnAverageThreshold1.Caption = "UnderScale"
            Me.columnThreshold3.AllowDBNull = false
            Me.columnThreshold3.Caption = "UnderScale"
            Me.columnThreshold2.AllowDBNull = false
            Me.columnThreshold2.Caption = "UnderScale"
            Me.columnAllarmAverageThresholdExeededGoingDown.AllowDBNull = false
            Me.columnAllarmAverageThresholdExeededGoingDown.Caption = "UnderScale"
            Me.columnAllarmThresholdExeededGoingDown.AllowDBNull = false
            Me.columnAllarmThresholdExeededGoingDown.Caption = "UnderScale"
            Me.columnMaxAverageAllarmThreshold.AllowDBNull = false
            Me.columnMaxAverageAllarmThreshold.Caption = "UnderScale"
            Me.columnMaxInstantAllarmThreshold.AllowDBNull = false
            Me.columnMaxInstantAllarmThreshold.Caption = "UnderScale"
            Me.columnMinAverageAllarmThreshold.AllowDBNull = false
            Me.columnMinAverageAllarmThreshold.Caption = "UnderScale"
            Me.columnMinInstantAllarmThreshold.AllowDBNull = false
            Me.columnMinInstantAllarmThreshold.Caption = "UnderScale"
            Me.columnThreshold1.AllowDBNull = false
            Me.columnThreshold1.Caption = "UnderScale"
            Me.columnMinAverageTime.AllowDBNull = false
            Me.columnMinAverageTime.Caption = "UnderScale"
            Me.columnMaxAverageTime.AllowDBNull = false
            Me.columnMaxAverageTime.Caption = "UnderScale"
            Me.columnStepTime.AllowDBNull = false
            Me.columnStepTime.Caption = "UnderScale"
            Me.columnLifeTime.AllowDBNull = false
            Me.columnLifeTime.Caption = "UnderScale"
            Me.columnConversionFactor.AllowDBNull = false
            Me.columnConversionFactor.Caption = "UnderScale"
            Me.columnMaintennanceInterval.AllowDBNull = false
            Me.columnMaintennanceInterval.Caption = "UnderScale"
            Me.columnAverageTime.AllowDBNull = false
            Me.columnAverageTime.Caption = "UnderScale"
            Me.columnLatchingInOverRange.AllowDBNull = false
            Me.columnLatchingInOverRange.Caption = "UnderScale"
            Me.columnLtch1.Caption = "UnderScale"
            Me.columnLtch2.Caption = "UnderScale"
            Me.columnLtch3.Caption = "UnderScale"
            Me.columnLtch1A.Caption = "UnderScale"
            Me.columnLtch2A.Caption = "UnderScale"
            Me.columnLtch3A.Caption = "UnderScale"
            Me.columnMaxHysteresis.AllowDBNull = false
            Me.columnMaxHysteresis.Caption = "UnderScale"
            Me.columnMinHysteresis.AllowDBNull = false
            Me.columnMinHysteresis.Caption = "UnderScale"
            Me.columnHysteresis.AllowDBNull = false
            Me.columnHysteresis.Caption = "UnderScale"
            Me.columnFullScale.AllowDBNull = false
            Me.columnFullScale.Caption = "UnderScale"
            Me.columnOverRange.AllowDBNull = false
            Me.columnOverRange.Caption = "UnderScale"
            Me.columnUnderScale.AllowDBNull = false
            Me.columnStepValue.DefaultValue = New Decimal(New Integer() {5, 0, 0, 65536})
            Me.columnuseIstant.DefaultValue = CType(1,Short)
            Me.columnuseAverage.DefaultValue = CType(0,Short)
            Me.columnTypeCombo.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtDetectorRow() As dtDetectorRow
            Return CType(Me.NewRow,dtDetectorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDetectorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDetectorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDetectorRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDetectorRowChanged(Me, New dtDetectorRowChangeEvent(CType(e.Row,dtDetectorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDetectorRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDetectorRowChanging(Me, New dtDetectorRowChangeEvent(CType(e.Row,dtDetectorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDetectorRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDetectorRowDeleted(Me, New dtDetectorRowChangeEvent(CType(e.Row,dtDetectorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDetectorRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDetectorRowDeleting(Me, New dtDetectorRowChangeEvent(CType(e.Row,dtDetectorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtDetectorRow(ByVal row As dtDetectorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsProfiles = New dsProfiles()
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
            attribute2.FixedValue = "dtDetectorDataTable"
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
    Partial Public Class dtGasDetectedDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtGasDetectedRow)
        
        Private columnGasDetectedID As Global.System.Data.DataColumn
        
        Private columnprofileID As Global.System.Data.DataColumn
        
        Private columngasDetectedName As Global.System.Data.DataColumn
        
        Private columngasDetectedDescription As Global.System.Data.DataColumn
        
        Private columngasFormula As Global.System.Data.DataColumn
        
        Private columngasType As Global.System.Data.DataColumn
        
        Private columnglobalGasID As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnValue2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtGasDetected"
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
        Public ReadOnly Property GasDetectedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasDetectedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property profileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gasDetectedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngasDetectedName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtGasDetectedRowChanging As dtGasDetectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtGasDetectedRowChanged As dtGasDetectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtGasDetectedRowDeleting As dtGasDetectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtGasDetectedRowDeleted As dtGasDetectedRowChangeEventHandler
        
    End Class
    
End Class
