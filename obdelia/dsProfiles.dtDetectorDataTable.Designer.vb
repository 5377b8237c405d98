Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDetectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDetectorRow)
        
        Private columnDetectorID As Global.System.Data.DataColumn
        
        Private columngasDetectedID As Global.System.Data.DataColumn
        
        Private columnDetectorName As Global.System.Data.DataColumn
        
        Private columnMiuFullScale As Global.System.Data.DataColumn
        
        Private columndetectorType As Global.System.Data.DataColumn
        
        Private columndetectorDescription As Global.System.Data.DataColumn
        
        Private columnAverageThreshold3 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold2 As Global.System.Data.DataColumn
        
        Private columnAverageThreshold1 As Global.System.Data.DataColumn
        
        Private columnThreshold3 As Global.System.Data.DataColumn
        
        Private columnThreshold2 As Global.System.Data.DataColumn
        
        Private columnAllarmAverageThresholdExeededGoingDown As Global.System.Data.DataColumn
        
        Private columnAllarmThresholdExeededGoingDown As Global.System.Data.DataColumn
        
        Private columnMaxAverageAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMaxInstantAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMinAverageAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnMinInstantAllarmThreshold As Global.System.Data.DataColumn
        
        Private columnThreshold1 As Global.System.Data.DataColumn
        
        Private columnMinAverageTime As Global.System.Data.DataColumn
        
        Private columnMaxAverageTime As Global.System.Data.DataColumn
        
        Private columnStepTime As Global.System.Data.DataColumn
        
        Private columnLifeTime As Global.System.Data.DataColumn
        
        Private columnConversionFactor As Global.System.Data.DataColumn
        
        Private columnMaintennanceInterval As Global.System.Data.DataColumn
        
        Private columnAverageTime As Global.System.Data.DataColumn
        
        Private columnLatchingInOverRange As Global.System.Data.DataColumn
        
        Private columnLtch1 As Global.System.Data.DataColumn
        
        Private columnLtch2 As Global.System.Data.DataColumn
        
        Private columnLtch3 As Global.System.Data.DataColumn
        
        Private columnLtch1A As Global.System.Data.DataColumn
        
        Private columnLtch2A As Global.System.Data.DataColumn
        
        Private columnLtch3A As Global.System.Data.DataColumn
        
        Private columnMaxHysteresis As Global.System.Data.DataColumn
        
        Private columnMinHysteresis As Global.System.Data.DataColumn
        
        Private columnHysteresis As Global.System.Data.DataColumn
        
        Private columnFullScale As Global.System.Data.DataColumn
        
        Private columnOverRange As Global.System.Data.DataColumn
        
        Private columnUnderScale As Global.System.Data.DataColumn
        
        Private columnStepValue As Global.System.Data.DataColumn
        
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
        
        Private columnhideAvgTime As Global.System.Data.DataColumn
        
        Private columnhideAvgThreshold1 As Global.System.Data.DataColumn
        
        Private columnTypeCombo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtDetectorRowDeleting As dtDetectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtDetectorRowDeleted As dtDetectorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtDetectorRow(ByVal row As dtDetectorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtDetectorRow( _
                    ByVal DetectorID As Integer,  _
                    ByVal gasDetectedID As Integer,  _
                    ByVal DetectorName As String,  _
                    ByVal MiuFullScale As String,  _
                    ByVal detectorType As String,  _
                    ByVal detectorDescription As String,  _
                    ByVal AverageThreshold3 As Decimal,  _
                    ByVal AverageThreshold2 As Decimal,  _
                    ByVal AverageThreshold1 As Decimal,  _
                    ByVal Threshold3 As Decimal,  _
                    ByVal Threshold2 As Decimal,  _
                    ByVal AllarmAverageThresholdExeededGoingDown As Short,  _
                    ByVal AllarmThresholdExeededGoingDown As Short,  _
                    ByVal MaxAverageAllarmThreshold As Decimal,  _
                    ByVal MaxInstantAllarmThreshold As Decimal,  _
                    ByVal MinAverageAllarmThreshold As Decimal,  _
                    ByVal MinInstantAllarmThreshold As Decimal,  _
                    ByVal Threshold1 As Decimal,  _
                    ByVal MinAverageTime As Short,  _
                    ByVal MaxAverageTime As Short,  _
                    ByVal StepTime As Short,  _
                    ByVal LifeTime As Short,  _
                    ByVal ConversionFactor As Short,  _
                    ByVal MaintennanceInterval As Short,  _
                    ByVal AverageTime As Short,  _
                    ByVal LatchingInOverRange As Short,  _
                    ByVal Ltch1 As Short,  _
                    ByVal Ltch2 As Short,  _
                    ByVal Ltch3 As Short,  _
                    ByVal Ltch1A As Short,  _
                    ByVal Ltch2A As Short,  _
                    ByVal Ltch3A As Short,  _
                    ByVal MaxHysteresis As Short,  _
                    ByVal MinHysteresis As Short,  _
                    ByVal Hysteresis As Short,  _
                    ByVal FullScale As Short,  _
                    ByVal OverRange As Short,  _
                    ByVal UnderScale As Short,  _
                    ByVal StepValue As Decimal,  _
                    ByVal BlkT1 As Short,  _
                    ByVal BlkT2 As Short,  _
                    ByVal BlkT3 As Short,  _
                    ByVal BlkOverRange As Short,  _
                    ByVal BlkHysteresys As Short,  _
                    ByVal _BlkT1 As Short,  _
                    ByVal _BlkT2 As Short,  _
                    ByVal _BlkT3 As Short,  _
                    ByVal _BlkOverRange As Short,  _
                    ByVal useIstant As Short,  _
                    ByVal useAverage As Short,  _
                    ByVal BlkT1A As Short,  _
                    ByVal BlkT2A As Short,  _
                    ByVal BlkT3A As Short,  _
                    ByVal _BlkT1A As Short,  _
                    ByVal _BlkT2A As Short,  _
                    ByVal _BlkT3A As Short,  _
                    ByVal AverageTimeA1 As Integer,  _
                    ByVal AverageTimeA2 As Integer,  _
                    ByVal AverageTimeA3 As Integer,  _
                    ByVal LowerScale As Integer,  _
                    ByVal AverageTimeBlk As String,  _
                    ByVal AverageTimeBlk1 As String,  _
                    ByVal AverageTimeBlk2 As String,  _
                    ByVal AverageTimeBlk3 As String,  _
                    ByVal hideAvgTime As Short,  _
                    ByVal hideAvgThreshold1 As String,  _
                    ByVal TypeCombo As Short) As dtDetectorRow
            Dim row As dtDetectorRow = CType(Me.NewRow,dtDetectorRow)
            Dim columnValuesArray() As Object = New Object() {DetectorID, gasDetectedID, DetectorName, MiuFullScale, detectorType, detectorDescription, AverageThreshold3, AverageThreshold2, AverageThreshold1, Threshold3, Threshold2, AllarmAverageThresholdExeededGoingDown, AllarmThresholdExeededGoingDown, MaxAverageAllarmThreshold, MaxInstantAllarmThreshold, MinAverageAllarmThreshold, MinInstantAllarmThreshold, Threshold1, MinAverageTime, MaxAverageTime, StepTime, LifeTime, ConversionFactor, MaintennanceInterval, AverageTime, LatchingInOverRange, Ltch1, Ltch2, Ltch3, Ltch1A, Ltch2A, Ltch3A, MaxHysteresis, MinHysteresis, Hysteresis, FullScale, OverRange, UnderScale, StepValue, BlkT1, BlkT2, BlkT3, BlkOverRange, BlkHysteresys, _BlkT1, _BlkT2, _BlkT3, _BlkOverRange, useIstant, useAverage, BlkT1A, BlkT2A, BlkT3A, _BlkT1A, _BlkT2A, _BlkT3A, AverageTimeA1, AverageTimeA2, AverageTimeA3, LowerScale, AverageTimeBlk, AverageTimeBlk1, AverageTimeBlk2, AverageTimeBlk3, hideAvgTime, hideAvgThreshold1, TypeCombo}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDetectorID(ByVal DetectorID As Integer) As dtDetectorRow
            Return CType(Me.Rows.Find(New Object() {DetectorID}),dtDetectorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDetectorDataTable = CType(MyBase.Clone,dtDetectorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDetectorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDetectorID = MyBase.Columns("detectorID")
            Me.columngasDetectedID = MyBase.Columns("gasDetectedID")
            Me.columnDetectorName = MyBase.Columns("detectorName")
            Me.columnMiuFullScale = MyBase.Columns("MiuFullScale")
            Me.columndetectorType = MyBase.Columns("detectorType")
            Me.columndetectorDescription = MyBase.Columns("detectorDescription")
            Me.columnAverageThreshold3 = MyBase.Columns("AverageThreshold3")
            Me.columnAverageThreshold2 = MyBase.Columns("AverageThreshold2")
            Me.columnAverageThreshold1 = MyBase.Columns("AverageThreshold1")
            Me.columnThreshold3 = MyBase.Columns("Threshold3")
            Me.columnThreshold2 = MyBase.Columns("Threshold2")
            Me.columnAllarmAverageThresholdExeededGoingDown = MyBase.Columns("AllarmAverageThresholdExeededGoingDown")
            Me.columnAllarmThresholdExeededGoingDown = MyBase.Columns("AllarmThresholdExeededGoingDown")
            Me.columnMaxAverageAllarmThreshold = MyBase.Columns("MaxAverageAllarmThreshold")
            Me.columnMaxInstantAllarmThreshold = MyBase.Columns("MaxInstantAllarmThreshold")
            Me.columnMinAverageAllarmThreshold = MyBase.Columns("MinAverageAllarmThreshold")
            Me.columnMinInstantAllarmThreshold = MyBase.Columns("MinInstantAllarmThreshold")
            Me.columnThreshold1 = MyBase.Columns("Threshold1")
            Me.columnMinAverageTime = MyBase.Columns("MinAverageTime")
            Me.columnMaxAverageTime = MyBase.Columns("MaxAverageTime")
            Me.columnStepTime = MyBase.Columns("StepTime")
            Me.columnLifeTime = MyBase.Columns("LifeTime")
            Me.columnConversionFactor = MyBase.Columns("ConversionFactor")
            Me.columnMaintennanceInterval = MyBase.Columns("MaintennanceInterval")
            Me.columnAverageTime = MyBase.Columns("AverageTime")
            Me.columnLatchingInOverRange = MyBase.Columns("LatchingInOverRange")
            Me.columnLtch1 = MyBase.Columns("Ltch1")
            Me.columnLtch2 = MyBase.Columns("Ltch2")
            Me.columnLtch3 = MyBase.Columns("Ltch3")
            Me.columnLtch1A = MyBase.Columns("Ltch1A")
            Me.columnLtch2A = MyBase.Columns("Ltch2A")
            Me.columnLtch3A = MyBase.Columns("Ltch3A")
            Me.columnMaxHysteresis = MyBase.Columns("MaxHysteresis")
            Me.columnMinHysteresis = MyBase.Columns("MinHysteresis")
            Me.columnHysteresis = MyBase.Columns("Hysteresis")
            Me.columnFullScale = MyBase.Columns("FullScale")
            Me.columnOverRange = MyBase.Columns("OverRange")
            Me.columnUnderScale = MyBase.Columns("UnderScale")
            Me.columnStepValue = MyBase.Columns("stepValue")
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
            Me.columnhideAvgTime = MyBase.Columns("hideAvgTime")
            Me.columnhideAvgThreshold1 = MyBase.Columns("hideAvgThreshold1")
            Me.columnTypeCombo = MyBase.Columns("TypeCombo")
        End Sub
        
    End Class
    
End Class
