Option Strict Off
Option Explicit On

Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDetectorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxInstantAllarmThreshold() As Decimal
            Get
                Return CType(Me(Me.tabledtDetector.MaxInstantAllarmThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDetector.MaxInstantAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAverageAllarmThreshold() As Decimal
            Get
                Return CType(Me(Me.tabledtDetector.MinAverageAllarmThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDetector.MinAverageAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinInstantAllarmThreshold() As Decimal
            Get
                Return CType(Me(Me.tabledtDetector.MinInstantAllarmThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDetector.MinInstantAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold1() As Decimal
            Get
                Return CType(Me(Me.tabledtDetector.Threshold1Column),Decimal)
            End Get
            Set
                Me(Me.tabledtDetector.Threshold1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAverageTime() As Short
            Get
                Return CType(Me(Me.tabledtDetector.MinAverageTimeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.MinAverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAverageTime() As Short
            Get
                Return CType(Me(Me.tabledtDetector.MaxAverageTimeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.MaxAverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StepTime() As Short
            Get
                Return CType(Me(Me.tabledtDetector.StepTimeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.StepTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeTime() As Short
            Get
                Return CType(Me(Me.tabledtDetector.LifeTimeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.LifeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConversionFactor() As Short
            Get
                Return CType(Me(Me.tabledtDetector.ConversionFactorColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.ConversionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaintennanceInterval() As Short
            Get
                Return CType(Me(Me.tabledtDetector.MaintennanceIntervalColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.MaintennanceIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTime() As Short
            Get
                Return CType(Me(Me.tabledtDetector.AverageTimeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.AverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingInOverRange() As Short
            Get
                Return CType(Me(Me.tabledtDetector.LatchingInOverRangeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.LatchingInOverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch1' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch2' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch3' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch1A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch2A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ltch3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.Ltch3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ltch3A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.Ltch3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxHysteresis() As Short
            Get
                Return CType(Me(Me.tabledtDetector.MaxHysteresisColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.MaxHysteresisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinHysteresis() As Short
            Get
                Return CType(Me(Me.tabledtDetector.MinHysteresisColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.MinHysteresisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hysteresis() As Short
            Get
                Return CType(Me(Me.tabledtDetector.HysteresisColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.HysteresisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullScale() As Short
            Get
                Return CType(Me(Me.tabledtDetector.FullScaleColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.FullScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverRange() As Short
            Get
                Return CType(Me(Me.tabledtDetector.OverRangeColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.OverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderScale() As Short
            Get
                Return CType(Me(Me.tabledtDetector.UnderScaleColumn),Short)
            End Get
            Set
                Me(Me.tabledtDetector.UnderScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StepValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.StepValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stepValue' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.StepValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT1' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT2' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT3' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkOverRange() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkOverRangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkOverRange' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkOverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkHysteresys() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkHysteresysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkHysteresys' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkHysteresysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL1' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL2' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL3' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkOverRange() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkLOverRangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkLOverRange' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkLOverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property useIstant() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.useIstantColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'useIstant' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.useIstantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property useAverage() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.useAverageColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'useAverage' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.useAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT1A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT2A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkT3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT3A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkT3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL1A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL2A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.BlkL3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL3A' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.BlkL3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.AverageTimeA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA1' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.AverageTimeA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.AverageTimeA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA2' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.AverageTimeA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtDetector.AverageTimeA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA3' nella tabella 'dtDetector' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDetector.AverageTimeA3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
