Option Strict Off
Option Explicit On

Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.AverageTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTime' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.AverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaintennanceInterval() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MaintennanceIntervalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaintennanceInterval' nella tabella 'dtProfile' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MaintennanceIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConversionFactor() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.ConversionFactorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConversionFactor' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.ConversionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LifeTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.LifeTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LifeTime' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.LifeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StepTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.StepTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StepTime' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.StepTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAverageTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MaxAverageTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaxAverageTime' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MaxAverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAverageTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MinAverageTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MinAverageTime' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MinAverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.Threshold1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold1' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.Threshold1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinInstantAllarmThreshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MinInstantAllarmThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MinInstantAllarmThreshold' nella tabella 'dtProfile' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MinInstantAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAverageAllarmThreshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MinAverageAllarmThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MinAverageAllarmThreshold' nella tabella 'dtProfile' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MinAverageAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxInstantAllarmThreshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MaxInstantAllarmThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaxInstantAllarmThreshold' nella tabella 'dtProfile' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MaxInstantAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAverageAllarmThreshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.MaxAverageAllarmThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaxAverageAllarmThreshold' nella tabella 'dtProfile' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.MaxAverageAllarmThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllarmThresholdExeededGoingDown() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.AllarmThresholdExeededGoingDownColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AllarmThresholdExeededGoingDown' nella tabella 'dtProfile'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.AllarmThresholdExeededGoingDownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllarmAverageThresholdExeededGoingDown() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.AllarmAverageThresholdExeededGoingDownColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AllarmAverageThresholdExeededGoingDown' nella tabella 'dtP"& _ 
                            "rofile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.AllarmAverageThresholdExeededGoingDownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.Threshold2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold2' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.Threshold2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.Threshold3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold3' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.Threshold3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageThreshold1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.AverageThreshold1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageThreshold1' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.AverageThreshold1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageThreshold2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.AverageThreshold2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageThreshold2' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.AverageThreshold2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Version' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stepValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.stepValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stepValue' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.stepValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT1' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT2' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT3' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkOverRange() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkOverRangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkOverRange' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkOverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkHysteresys() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkHysteresysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkHysteresys' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkHysteresysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL1' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL2' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT3() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL3' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkOverRange() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkLOverRangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkLOverRange' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkLOverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property useIstant() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.useIstantColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'useIstant' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.useIstantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property useAverage() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.useAverageColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'useAverage' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.useAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT1A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT2A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BlkT3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkT3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkT3A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkT3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL1A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL2A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _BlkT3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtProfile.BlkL3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BlkL3A' nella tabella 'dtProfile' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProfile.BlkL3AColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
