Option Strict Off
Option Explicit On

Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtProfileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property profileDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofileDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MiuFullScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiuFullScale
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
        Public ReadOnly Property UnderScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderScale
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
        Public ReadOnly Property FullScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullScale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HysteresisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHysteresis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinHysteresisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinHysteresis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxHysteresisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxHysteresis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingInOverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingInOverRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ltch3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLtch3A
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
        Public ReadOnly Property MaintennanceIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaintennanceInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConversionFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversionFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LifeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StepTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStepTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAverageTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAverageTime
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
        Public ReadOnly Property MinInstantAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinInstantAllarmThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAverageAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAverageAllarmThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxInstantAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxInstantAllarmThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAverageAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAverageAllarmThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllarmThresholdExeededGoingDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmThresholdExeededGoingDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllarmAverageThresholdExeededGoingDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmAverageThresholdExeededGoingDown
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
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stepValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstepValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkOverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkOverRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkHysteresysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkHysteresys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkLOverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkLOverRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property useIstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseIstant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property useAverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseAverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkT3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkT3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkL3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkL3A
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeBlkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeBlk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeBlk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeBlk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeBlk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeBlk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeBlk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTimeBlk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GasTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property hideAvgTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhideAvgTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property hideAvgThreshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhideAvgThreshold1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtProfileRow
            Get
                Return CType(Me.Rows(index),dtProfileRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtProfileRow(ByVal row As dtProfileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtProfileRow( _
                    ByVal profileID As Integer,  _
                    ByVal profileName As String,  _
                    ByVal profileDescription As String,  _
                    ByVal MiuFullScale As String,  _
                    ByVal AverageThreshold3 As Decimal,  _
                    ByVal UnderScale As Short,  _
                    ByVal OverRange As Short,  _
                    ByVal FullScale As Short,  _
                    ByVal Hysteresis As Short,  _
                    ByVal MinHysteresis As Short,  _
                    ByVal MaxHysteresis As Short,  _
                    ByVal LatchingInOverRange As Short,  _
                    ByVal Ltch1 As Short,  _
                    ByVal Ltch2 As Short,  _
                    ByVal Ltch3 As Short,  _
                    ByVal Ltch1A As Short,  _
                    ByVal Ltch2A As Short,  _
                    ByVal Ltch3A As Short,  _
                    ByVal AverageTime As Short,  _
                    ByVal MaintennanceInterval As Short,  _
                    ByVal ConversionFactor As Short,  _
                    ByVal LifeTime As Short,  _
                    ByVal StepTime As Short,  _
                    ByVal MaxAverageTime As Short,  _
                    ByVal MinAverageTime As Short,  _
                    ByVal Threshold1 As Decimal,  _
                    ByVal MinInstantAllarmThreshold As Decimal,  _
                    ByVal MinAverageAllarmThreshold As Decimal,  _
                    ByVal MaxInstantAllarmThreshold As Decimal,  _
                    ByVal MaxAverageAllarmThreshold As Decimal,  _
                    ByVal AllarmThresholdExeededGoingDown As Short,  _
                    ByVal AllarmAverageThresholdExeededGoingDown As Short,  _
                    ByVal Threshold2 As Decimal,  _
                    ByVal Threshold3 As Decimal,  _
                    ByVal AverageThreshold1 As Decimal,  _
                    ByVal AverageThreshold2 As Decimal,  _
                    ByVal Version As String,  _
                    ByVal stepValue As Decimal,  _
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
                    ByVal GasType As String,  _
                    ByVal hideAvgTime As Short,  _
                    ByVal hideAvgThreshold1 As String) As dtProfileRow
            Dim rowdtProfileRow As dtProfileRow = CType(Me.NewRow,dtProfileRow)
            Dim columnValuesArray() As Object = New Object() {profileID, profileName, profileDescription, MiuFullScale, AverageThreshold3, UnderScale, OverRange, FullScale, Hysteresis, MinHysteresis, MaxHysteresis, LatchingInOverRange, Ltch1, Ltch2, Ltch3, Ltch1A, Ltch2A, Ltch3A, AverageTime, MaintennanceInterval, ConversionFactor, LifeTime, StepTime, MaxAverageTime, MinAverageTime, Threshold1, MinInstantAllarmThreshold, MinAverageAllarmThreshold, MaxInstantAllarmThreshold, MaxAverageAllarmThreshold, AllarmThresholdExeededGoingDown, AllarmAverageThresholdExeededGoingDown, Threshold2, Threshold3, AverageThreshold1, AverageThreshold2, Version, stepValue, BlkT1, BlkT2, BlkT3, BlkOverRange, BlkHysteresys, _BlkT1, _BlkT2, _BlkT3, _BlkOverRange, useIstant, useAverage, BlkT1A, BlkT2A, BlkT3A, _BlkT1A, _BlkT2A, _BlkT3A, AverageTimeA1, AverageTimeA2, AverageTimeA3, LowerScale, AverageTimeBlk, AverageTimeBlk1, AverageTimeBlk2, AverageTimeBlk3, GasType, hideAvgTime, hideAvgThreshold1}
            rowdtProfileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtProfileRow)
            Return rowdtProfileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByprofileID(ByVal profileID As Integer) As dtProfileRow
            Return CType(Me.Rows.Find(New Object() {profileID}),dtProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtProfileDataTable = CType(MyBase.Clone,dtProfileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtProfileDataTable()
        End Function
        
    End Class
    
End Class
