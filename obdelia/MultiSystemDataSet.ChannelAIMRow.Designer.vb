Partial Public Class MultiSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChannelAIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProfileID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.ProfileIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProfileID' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.ProfileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetectorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.DetectorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetectorID' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.DetectorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Description' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GasID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.GasIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GasID' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.GasIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hysteresys() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.HysteresysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Hysteresys' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.HysteresysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.Threshold1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold1' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.Threshold1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.Threshold2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold2' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.Threshold2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.Threshold3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Threshold3' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.Threshold3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverRange() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.OverRangeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OverRange' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.OverRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageThreshold1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageThreshold1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageThreshold1' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageThreshold1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageThreshold2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageThreshold2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageThreshold2' nella tabella 'ChannelAIM' è DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageThreshold2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageThreshold3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageThreshold3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageThreshold3' nella tabella 'ChannelAIM' è DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageThreshold3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Area() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AreaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Area' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedundantChannel() As String
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.RedundantChannelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RedundantChannel' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.RedundantChannelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingOverrange() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingOverrangeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingOverrange' nella tabella 'ChannelAIM' è DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingOverrangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DisableBuzzer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.DisableBuzzerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DisableBuzzer' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.DisableBuzzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deviceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.deviceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'deviceID' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.deviceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm2' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm3' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm1' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm1A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm1AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm1A' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm2A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm2AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm2A' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LatchingAlarm3A() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LatchingAlarm3AColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LatchingAlarm3A' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LatchingAlarm3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTime' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageTimeA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA1' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageTimeA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageTimeA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA2' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageTimeA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AverageTimeA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.AverageTimeA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AverageTimeA3' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.AverageTimeA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowerScale() As String
            Get
                Try 
                    Return CType(Me(Me.tableChannelAIM.LowerScaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LowerScale' nella tabella 'ChannelAIM' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChannelAIM.LowerScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableChannelAIM.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProfileIDNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.ProfileIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProfileIDNull()
            Me(Me.tableChannelAIM.ProfileIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDetectorIDNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.DetectorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDetectorIDNull()
            Me(Me.tableChannelAIM.DetectorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableChannelAIM.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGasIDNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.GasIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGasIDNull()
            Me(Me.tableChannelAIM.GasIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHysteresysNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.HysteresysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHysteresysNull()
            Me(Me.tableChannelAIM.HysteresysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsThreshold1Null() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.Threshold1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetThreshold1Null()
            Me(Me.tableChannelAIM.Threshold1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsThreshold2Null() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.Threshold2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetThreshold2Null()
            Me(Me.tableChannelAIM.Threshold2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsThreshold3Null() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.Threshold3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetThreshold3Null()
            Me(Me.tableChannelAIM.Threshold3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOverRangeNull() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.OverRangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOverRangeNull()
            Me(Me.tableChannelAIM.OverRangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAverageThreshold1Null() As Boolean
            Return Me.IsNull(Me.tableChannelAIM.AverageThreshold1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAverageThreshold1Null()
            Me(Me.tableChannelAIM.AverageThreshold1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
