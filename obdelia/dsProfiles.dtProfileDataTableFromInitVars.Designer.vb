Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtProfileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnprofileID = MyBase.Columns("profileID")
            Me.columnprofileName = MyBase.Columns("profileName")
            Me.columnprofileDescription = MyBase.Columns("profileDescription")
            Me.columnMiuFullScale = MyBase.Columns("MiuFullScale")
            Me.columnAverageThreshold3 = MyBase.Columns("AverageThreshold3")
            Me.columnUnderScale = MyBase.Columns("UnderScale")
            Me.columnOverRange = MyBase.Columns("OverRange")
            Me.columnFullScale = MyBase.Columns("FullScale")
            Me.columnHysteresis = MyBase.Columns("Hysteresis")
            Me.columnMinHysteresis = MyBase.Columns("MinHysteresis")
            Me.columnMaxHysteresis = MyBase.Columns("MaxHysteresis")
            Me.columnLatchingInOverRange = MyBase.Columns("LatchingInOverRange")
            Me.columnLtch1 = MyBase.Columns("Ltch1")
            Me.columnLtch2 = MyBase.Columns("Ltch2")
            Me.columnLtch3 = MyBase.Columns("Ltch3")
            Me.columnLtch1A = MyBase.Columns("Ltch1A")
            Me.columnLtch2A = MyBase.Columns("Ltch2A")
            Me.columnLtch3A = MyBase.Columns("Ltch3A")
            Me.columnAverageTime = MyBase.Columns("AverageTime")
            Me.columnMaintennanceInterval = MyBase.Columns("MaintennanceInterval")
            Me.columnConversionFactor = MyBase.Columns("ConversionFactor")
            Me.columnLifeTime = MyBase.Columns("LifeTime")
            Me.columnStepTime = MyBase.Columns("StepTime")
            Me.columnMaxAverageTime = MyBase.Columns("MaxAverageTime")
            Me.columnMinAverageTime = MyBase.Columns("MinAverageTime")
            Me.columnThreshold1 = MyBase.Columns("Threshold1")
            Me.columnMinInstantAllarmThreshold = MyBase.Columns("MinInstantAllarmThreshold")
            Me.columnMinAverageAllarmThreshold = MyBase.Columns("MinAverageAllarmThreshold")
            Me.columnMaxInstantAllarmThreshold = MyBase.Columns("MaxInstantAllarmThreshold")
            Me.columnMaxAverageAllarmThreshold = MyBase.Columns("MaxAverageAllarmThreshold")
            Me.columnAllarmThresholdExeededGoingDown = MyBase.Columns("AllarmThresholdExeededGoingDown")
            Me.columnAllarmAverageThresholdExeededGoingDown = MyBase.Columns("AllarmAverageThresholdExeededGoingDown")
            Me.columnThreshold2 = MyBase.Columns("Threshold2")
            Me.columnThreshold3 = MyBase.Columns("Threshold3")
            Me.columnAverageThreshold1 = MyBase.Columns("AverageThreshold1")
            Me.columnAverageThreshold2 = MyBase.Columns("AverageThreshold2")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnstepValue = MyBase.Columns("stepValue")
            Me.columnBlkT1 = MyBase.Columns("BlkT1")
            Me.columnBlkT2 = MyBase.Columns("BlkT2")
            Me.columnBlkT3 = MyBase.Columns("BlkT3")
            Me.columnBlkOverRange = MyBase.Columns("BlkOverRange")
            Me.columnBlkHysteresys = MyBase.Columns("BlkHysteresys")
            Me.columnBlkL1 = MyBase.Columns("BlkL1")
            Me.columnBlkL2 = MyBase.Columns("BlkL2")
            Me.columnBlkL3 = MyBase.Columns("BlkL3")
            Me.columnBlkLOverRange = MyBase.Columns("BlkLOverRange")
            Me.columnuseIstant = MyBase.Columns("useIstant")
            Me.columnuseAverage = MyBase.Columns("useAverage")
            Me.columnBlkT1A = MyBase.Columns("BlkT1A")
            Me.columnBlkT2A = MyBase.Columns("BlkT2A")
            Me.columnBlkT3A = MyBase.Columns("BlkT3A")
            Me.columnBlkL1A = MyBase.Columns("BlkL1A")
            Me.columnBlkL2A = MyBase.Columns("BlkL2A")
            Me.columnBlkL3A = MyBase.Columns("BlkL3A")
            Me.columnAverageTimeA1 = MyBase.Columns("AverageTimeA1")
            Me.columnAverageTimeA2 = MyBase.Columns("AverageTimeA2")
            Me.columnAverageTimeA3 = MyBase.Columns("AverageTimeA3")
            Me.columnLowerScale = MyBase.Columns("LowerScale")
            Me.columnAverageTimeBlk = MyBase.Columns("AverageTimeBlk")
            Me.columnAverageTimeBlk1 = MyBase.Columns("AverageTimeBlk1")
            Me.columnAverageTimeBlk2 = MyBase.Columns("AverageTimeBlk2")
            Me.columnAverageTimeBlk3 = MyBase.Columns("AverageTimeBlk3")
            Me.columnGasType = MyBase.Columns("GasType")
            Me.columnhideAvgTime = MyBase.Columns("hideAvgTime")
            Me.columnhideAvgThreshold1 = MyBase.Columns("hideAvgThreshold1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnprofileID = New Global.System.Data.DataColumn("profileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofileID)
            Me.columnprofileName = New Global.System.Data.DataColumn("profileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofileName)
            Me.columnprofileDescription = New Global.System.Data.DataColumn("profileDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofileDescription)
            Me.columnMiuFullScale = New Global.System.Data.DataColumn("MiuFullScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiuFullScale)
            Me.columnAverageThreshold3 = New Global.System.Data.DataColumn("AverageThreshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold3)
            Me.columnUnderScale = New Global.System.Data.DataColumn("UnderScale", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderScale)
            Me.columnOverRange = New Global.System.Data.DataColumn("OverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverRange)
            Me.columnFullScale = New Global.System.Data.DataColumn("FullScale", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullScale)
            Me.columnHysteresis = New Global.System.Data.DataColumn("Hysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHysteresis)
            Me.columnMinHysteresis = New Global.System.Data.DataColumn("MinHysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinHysteresis)
            Me.columnMaxHysteresis = New Global.System.Data.DataColumn("MaxHysteresis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxHysteresis)
            Me.columnLatchingInOverRange = New Global.System.Data.DataColumn("LatchingInOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatchingInOverRange)
            Me.columnLtch1 = New Global.System.Data.DataColumn("Ltch1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch1)
            Me.columnLtch2 = New Global.System.Data.DataColumn("Ltch2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch2)
            Me.columnLtch3 = New Global.System.Data.DataColumn("Ltch3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch3)
            Me.columnLtch1A = New Global.System.Data.DataColumn("Ltch1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch1A)
            Me.columnLtch2A = New Global.System.Data.DataColumn("Ltch2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch2A)
            Me.columnLtch3A = New Global.System.Data.DataColumn("Ltch3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLtch3A)
            Me.columnAverageTime = New Global.System.Data.DataColumn("AverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTime)
            Me.columnMaintennanceInterval = New Global.System.Data.DataColumn("MaintennanceInterval", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaintennanceInterval)
            Me.columnConversionFactor = New Global.System.Data.DataColumn("ConversionFactor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversionFactor)
            Me.columnLifeTime = New Global.System.Data.DataColumn("LifeTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeTime)
            Me.columnStepTime = New Global.System.Data.DataColumn("StepTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStepTime)
            Me.columnMaxAverageTime = New Global.System.Data.DataColumn("MaxAverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAverageTime)
            Me.columnMinAverageTime = New Global.System.Data.DataColumn("MinAverageTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAverageTime)
            Me.columnThreshold1 = New Global.System.Data.DataColumn("Threshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold1)
            Me.columnMinInstantAllarmThreshold = New Global.System.Data.DataColumn("MinInstantAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinInstantAllarmThreshold)
            Me.columnMinAverageAllarmThreshold = New Global.System.Data.DataColumn("MinAverageAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAverageAllarmThreshold)
            Me.columnMaxInstantAllarmThreshold = New Global.System.Data.DataColumn("MaxInstantAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxInstantAllarmThreshold)
            Me.columnMaxAverageAllarmThreshold = New Global.System.Data.DataColumn("MaxAverageAllarmThreshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAverageAllarmThreshold)
            Me.columnAllarmThresholdExeededGoingDown = New Global.System.Data.DataColumn("AllarmThresholdExeededGoingDown", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmThresholdExeededGoingDown)
            Me.columnAllarmAverageThresholdExeededGoingDown = New Global.System.Data.DataColumn("AllarmAverageThresholdExeededGoingDown", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllarmAverageThresholdExeededGoingDown)
            Me.columnThreshold2 = New Global.System.Data.DataColumn("Threshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold2)
            Me.columnThreshold3 = New Global.System.Data.DataColumn("Threshold3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold3)
            Me.columnAverageThreshold1 = New Global.System.Data.DataColumn("AverageThreshold1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold1)
            Me.columnAverageThreshold2 = New Global.System.Data.DataColumn("AverageThreshold2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageThreshold2)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnstepValue = New Global.System.Data.DataColumn("stepValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstepValue)
            Me.columnBlkT1 = New Global.System.Data.DataColumn("BlkT1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT1)
            Me.columnBlkT2 = New Global.System.Data.DataColumn("BlkT2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT2)
            Me.columnBlkT3 = New Global.System.Data.DataColumn("BlkT3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT3)
            Me.columnBlkOverRange = New Global.System.Data.DataColumn("BlkOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkOverRange)
            Me.columnBlkHysteresys = New Global.System.Data.DataColumn("BlkHysteresys", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkHysteresys)
            Me.columnBlkL1 = New Global.System.Data.DataColumn("BlkL1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT1")
            Me.columnBlkL1.ExtendedProperties.Add("Generator_UserColumnName", "BlkL1")
            MyBase.Columns.Add(Me.columnBlkL1)
            Me.columnBlkL2 = New Global.System.Data.DataColumn("BlkL2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT2")
            Me.columnBlkL2.ExtendedProperties.Add("Generator_UserColumnName", "BlkL2")
            MyBase.Columns.Add(Me.columnBlkL2)
            Me.columnBlkL3 = New Global.System.Data.DataColumn("BlkL3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL3.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT3")
            Me.columnBlkL3.ExtendedProperties.Add("Generator_UserColumnName", "BlkL3")
            MyBase.Columns.Add(Me.columnBlkL3)
            Me.columnBlkLOverRange = New Global.System.Data.DataColumn("BlkLOverRange", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkLOverRange.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkOverRange")
            Me.columnBlkLOverRange.ExtendedProperties.Add("Generator_UserColumnName", "BlkLOverRange")
            MyBase.Columns.Add(Me.columnBlkLOverRange)
            Me.columnuseIstant = New Global.System.Data.DataColumn("useIstant", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuseIstant)
            Me.columnuseAverage = New Global.System.Data.DataColumn("useAverage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuseAverage)
            Me.columnBlkT1A = New Global.System.Data.DataColumn("BlkT1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT1A)
            Me.columnBlkT2A = New Global.System.Data.DataColumn("BlkT2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT2A)
            Me.columnBlkT3A = New Global.System.Data.DataColumn("BlkT3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlkT3A)
            Me.columnBlkL1A = New Global.System.Data.DataColumn("BlkL1A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL1A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT1A")
            Me.columnBlkL1A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL1A")
            MyBase.Columns.Add(Me.columnBlkL1A)
            Me.columnBlkL2A = New Global.System.Data.DataColumn("BlkL2A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL2A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT2A")
            Me.columnBlkL2A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL2A")
            MyBase.Columns.Add(Me.columnBlkL2A)
            Me.columnBlkL3A = New Global.System.Data.DataColumn("BlkL3A", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBlkL3A.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_BlkT3A")
            Me.columnBlkL3A.ExtendedProperties.Add("Generator_UserColumnName", "BlkL3A")
            MyBase.Columns.Add(Me.columnBlkL3A)
            Me.columnAverageTimeA1 = New Global.System.Data.DataColumn("AverageTimeA1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA1)
            Me.columnAverageTimeA2 = New Global.System.Data.DataColumn("AverageTimeA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA2)
            Me.columnAverageTimeA3 = New Global.System.Data.DataColumn("AverageTimeA3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeA3)
            Me.columnLowerScale = New Global.System.Data.DataColumn("LowerScale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowerScale)
            Me.columnAverageTimeBlk = New Global.System.Data.DataColumn("AverageTimeBlk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeBlk)
            Me.columnAverageTimeBlk1 = New Global.System.Data.DataColumn("AverageTimeBlk1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeBlk1)
            Me.columnAverageTimeBlk2 = New Global.System.Data.DataColumn("AverageTimeBlk2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeBlk2)
            Me.columnAverageTimeBlk3 = New Global.System.Data.DataColumn("AverageTimeBlk3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAverageTimeBlk3)
            Me.columnGasType = New Global.System.Data.DataColumn("GasType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasType)
            Me.columnhideAvgTime = New Global.System.Data.DataColumn("hideAvgTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhideAvgTime)
            Me.columnhideAvgThreshold1 = New Global.System.Data.DataColumn("hideAvgThreshold1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhideAvgThreshold1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("dtProfileKey1", New Global.System.Data.DataColumn() {Me.columnprofileID}, true))
            Me.columnprofileID.AllowDBNull = false
            Me.columnprofileID.Unique = true
            Me.columnprofileName.AllowDBNull = false
            Me.columnMiuFullScale.Caption = "detectorDescription"
            Me.columnAverageThreshold3.Caption = "UnderScale"
            Me.columnOverRange.Caption = "UnderScale"
            Me.columnFullScale.Caption = "UnderScale"
            Me.columnHysteresis.Caption = "UnderScale"
            Me.columnMinHysteresis.Caption = "UnderScale"
            Me.columnMaxHysteresis.Caption = "UnderScale"
            Me.columnLatchingInOverRange.Caption = "UnderScale"
            Me.columnLtch1.Caption = "UnderScale"
            Me.columnLtch2.Caption = "UnderScale"
            Me.columnLtch3.Caption = "UnderScale"
            Me.columnLtch1A.Caption = "UnderScale"
            Me.columnLtch2A.Caption = "UnderScale"
            Me.columnLtch3A.Caption = "UnderScale"
            Me.columnAverageTime.Caption = "UnderScale"
            Me.columnMaintennanceInterval.Caption = "UnderScale"
            Me.columnConversionFactor.Caption = "UnderScale"
            Me.columnLifeTime.Caption = "UnderScale"
            Me.columnStepTime.Caption = "UnderScale"
            Me.columnMaxAverageTime.Caption = "UnderScale"
            Me.columnMinAverageTime.Caption = "UnderScale"
            Me.columnThreshold1.Caption = "UnderScale"
            Me.columnMinInstantAllarmThreshold.Caption = "UnderScale"
            Me.columnMinAverageAllarmThreshold.Caption = "UnderScale"
            Me.columnMaxInstantAllarmThreshold.Caption = "UnderScale"
            Me.columnMaxAverageAllarmThreshold.Caption = "UnderScale"
            Me.columnAllarmThresholdExeededGoingDown.Caption = "UnderScale"
            Me.columnAllarmAverageThresholdExeededGoingDown.Caption = "UnderScale"
            Me.columnThreshold2.Caption = "UnderScale"
            Me.columnThreshold3.Caption = "UnderScale"
            Me.columnAverageThreshold1.Caption = "UnderScale"
            Me.columnAverageThreshold2.Caption = "UnderScale"
            Me.columnstepValue.DefaultValue = CType(0.5D,Decimal)
            Me.columnuseIstant.DefaultValue = CType(1,Short)
            Me.columnuseAverage.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtProfileRow() As dtProfileRow
            Return CType(Me.NewRow,dtProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtProfileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtProfileRowChanged(Me, New dtProfileRowChangeEvent(CType(e.Row,dtProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtProfileRowChanging(Me, New dtProfileRowChangeEvent(CType(e.Row,dtProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtProfileRowDeleted(Me, New dtProfileRowChangeEvent(CType(e.Row,dtProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtProfileRowDeleting(Me, New dtProfileRowChangeEvent(CType(e.Row,dtProfileRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtProfileRow(ByVal row As dtProfileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsProfiles = New dsProfiles
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtProfileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
End Class
