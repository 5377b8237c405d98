Partial Public Class dsProfiles
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtDetectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDetectorRow)
        
        ''' <summary>
        ''' Use this constructor to create a stand-alone dtDetector table. It names the table before
        ''' building the columns, so the name is already set when InitClass runs.
        ''' DebuggerNonUserCode makes the debugger step over this code while Just My Code is on.
        ''' GeneratedCode marks the code as produced by the typed DataSet generator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor leaves an empty, unnamed table with no columns and no rows.
            ' Everything else this constructor sets is applied on top of that.
            MyBase.New
            ' XML written from this table uses this name for its elements, and the table is found
            ' by this name inside its DataSet. Renaming it stops XML saved under the old name from
            ' loading back into this table.
            Me.TableName = "dtDetector"
            ' BeginInit and EndInit bracket InitClass so the column setup is finished as one
            ' initialization. Keep InitClass between them, and never leave EndInit out, or the
            ' table stays in its initializing state.
            Me.BeginInit
            ' On this path, InitClass fills the private column fields that the ...Column
            ' properties return. The deserializing constructor fills them through InitVars
            ' instead, so a new constructor that skips both leaves those properties returning
            ' Nothing.
            Me.InitClass
            ' The table reaches the caller only after EndInit returns, so code that creates a
            ' table through New never sees it half-initialized.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty table that takes over the settings of an existing table, but none of its
        ''' columns or rows. Both table and table.DataSet are dereferenced straight away, so a table
        ''' that is Nothing, or one that has not been added to a DataSet, throws
        ''' NullReferenceException here. It is Friend, so it can only be called from inside this
        ''' assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The source table is only read, never stored. Nothing from its columns, its rows or
            ' its later changes reaches the new table, and the source is left as it was.
            MyBase.New
            ' The name comes from the source, not the fixed "dtDetector" of the public
            ' constructor, so XML from this table uses the source's name. This is also the first
            ' use of table, so a Nothing argument throws here.
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value. A setting
            ' equal to the DataSet's is left unset, so the new table keeps taking that value from
            ' whatever DataSet it is later added to instead of pinning it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: with a case-insensitive DataSet and a case-sensitive source, the new
                ' table becomes case-sensitive. String comparisons in it, such as Select filters,
                ' then treat "CO" and "co" as different values.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names through ToString, for example "en-US" against
            ' "it-IT". Two different CultureInfo instances with the same name count as equal and
            ' nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: a source table using "it-IT" inside a DataSet using "en-US" gives this
                ' table "it-IT". That culture then governs how the table's strings are compared
                ' and sorted. A source whose locale matches its DataSet's passes on none.
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule. An explicitly different namespace is carried over,
            ' and a matching one is left to be inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Example: a source table in its own XML namespace, distinct from its DataSet's,
                ' passes that namespace on. The new table then writes its elements in that
                ' namespace rather than taking one from the DataSet it joins.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above. MinimumCapacity only reserves room: if the source has a capacity of 50, the
            ' new table is sized for 50 rows but still holds none, so Count is 0.
            Me.Prefix = table.Prefix
            ' Prefix is copied even when Namespace above was not, so the source's XML prefix
            ' carries over in every case.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is read back. Its signature must stay exactly like this for
        ''' the Serializable attribute to work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table's schema and rows from info. The private
            ' column fields are not part of that, so they still point at nothing at this step.
            MyBase.New(info, context)
            ' This must run after the base constructor, once the restored columns exist, so that
            ' the column fields point at them. Calling it earlier, or dropping it, would make
            ' every column property return Nothing on a deserialized table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the same DataColumn instance on every call. Using these
        ''' properties instead of looking columns up by name string means a renamed column shows up
        ''' as a build error rather than a failure at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetectorIDColumn() As Global.System.Data.DataColumn
            Get
                ' The value is whatever InitClass or InitVars last assigned. It can be Nothing
                ' only if neither has run.
                Return Me.columnDetectorID
            End Get
        End Property
        
        ''' <summary>
        ''' The lower-case start of gasDetectedID is kept as it stands. Visual Basic matches names
        ''' without regard to case, but callers in case-sensitive .NET languages must spell it
        ''' exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gasDetectedIDColumn() As Global.System.Data.DataColumn
            Get
                ' The getter only reads a field, with no lookup or check, so it cannot throw and
                ' costs almost nothing to call inside a loop over rows.
                Return Me.columngasDetectedID
            End Get
        End Property
        
        ''' <summary>
        ''' Pass the returned column to a row's indexer, as in row(table.DetectorNameColumn), to
        ''' read or set that row's value without a name lookup on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetectorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetectorName
            End Get
        End Property
        
        ''' <summary>
        ''' The column object belongs to this table instance. Using it to index a row of a different
        ''' table, even another dtDetector table, throws instead of reading that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MiuFullScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiuFullScale
            End Get
        End Property
        
        ''' <summary>
        ''' As with gasDetectedID, the lower-case start is part of the declared name. detectorType
        ''' and DetectorName are two distinct columns with two distinct fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property detectorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetectorType
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn is a class, so the caller gets the table's own column, not a copy. Setting
        ''' its DefaultValue or ReadOnly through this property changes the column for every row of
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property detectorDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetectorDescription
            End Get
        End Property
        
        ''' <summary>
        ''' The three AverageThreshold properties appear here in the order 3, 2, 1. Do not infer the
        ''' order of the Columns collection from the order of these properties; reach each column
        ''' through its own property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold3
            End Get
        End Property
        
        ''' <summary>
        ''' Each numbered property returns its own field. Changing how AverageThreshold2Column
        ''' resolves has no effect on the 1 and 3 variants, which must be edited separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageThreshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageThreshold1
            End Get
        End Property
        
        ''' <summary>
        ''' Threshold3 and Threshold2 are declared here, while Threshold1Column sits further down,
        ''' after the Min and Max properties. Search by name when changing the whole set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold2
            End Get
        End Property
        
        ''' <summary>
        ''' The property and its field columnAllarmAverageThresholdExeededGoingDown use the name
        ''' exactly as written. Code that refers to either must use that exact spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllarmAverageThresholdExeededGoingDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmAverageThresholdExeededGoingDown
            End Get
        End Property
        
        ''' <summary>
        ''' This name differs from the property above only in lacking Average. The two properties
        ''' return different fields and therefore different columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllarmThresholdExeededGoingDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllarmThresholdExeededGoingDown
            End Get
        End Property
        
        ''' <summary>
        ''' Select filters and DataView.Sort accept column names only as text. Take that text from
        ''' the returned column's ColumnName rather than typing it in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAverageAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAverageAllarmThreshold
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in these getters ties MaxInstantAllarmThreshold values to
        ''' MinInstantAllarmThreshold values. Any ordering between them has to be checked on the
        ''' rows themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxInstantAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxInstantAllarmThreshold
            End Get
        End Property
        
        ''' <summary>
        ''' With this column, row(column, DataRowVersion.Original) gives the value from before edits
        ''' that have not yet been accepted, while row(column) gives the current value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAverageAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAverageAllarmThreshold
            End Get
        End Property
        
        ''' <summary>
        ''' row.IsNull(MinInstantAllarmThresholdColumn) tests for DBNull without a name lookup.
        ''' Casting a DBNull value straight to a number instead throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinInstantAllarmThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinInstantAllarmThreshold
            End Get
        End Property
        
        ''' <summary>
        ''' This is the 1 of the Threshold set whose 3 and 2 appear further up. Its place in the
        ''' file says nothing about the column's position in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Threshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnThreshold1
            End Get
        End Property
        
        ''' <summary>
        ''' Like the threshold Min and Max pairs, MinAverageTime and MaxAverageTime are separate
        ''' columns. No link between them is kept here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAverageTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAverageTime
            End Get
        End Property
        
        ''' <summary>
        ''' The Friend constructor calls neither InitClass nor InitVars. On a table it has just
        ''' built, this getter, like the others, returns whatever the field holds, which can be
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StepTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStepTime
            End Get
        End Property
        
        ''' <summary>
        ''' The same instance comes back on every call, so columns can be compared with Is. For
        ''' example, a handler can check which column a ColumnChanged event reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LifeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeTime
            End Get
        End Property
        
        ''' <summary>
        ''' The getter exposes only the column. Its DataType, AllowDBNull and DefaultValue come from
        ''' the setup code, so read them from the returned object rather than assuming them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConversionFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversionFactor
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Compute takes its expression as text. Build it from
        ''' MaintennanceIntervalColumn.ColumnName, for example "MAX(" &amp; name &amp; ")", so the
        ''' expression names the real column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaintennanceIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaintennanceInterval
            End Get
        End Property
        
        ''' <summary>
        ''' AverageTime is a column of its own. It is separate from the A1 to A3 and the Blk
        ''' variants declared further down, each of which has its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AverageTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverageTime
            End Get
        End Property
        
        ''' <summary>
        ''' If this column is removed from the table's Columns, the field still holds it. The getter
        ''' then keeps returning a column that no longer belongs to the table, and indexing rows
        ''' with it throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LatchingInOverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatchingInOverRange
            End Get
        End Property
        
        ''' <summary>
        ''' The Ltch1, Ltch2 and Ltch3 properties are followed by Ltch1A to Ltch3A. Each of the six
        ''' reads a separate field.
        ''' </summary>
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
        
        ''' <summary>
        ''' The A-suffixed Ltch properties are not aliases of the unsuffixed ones. A value written
        ''' through Ltch1AColumn leaves Ltch1 in the same row unchanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' MaxHysteresis, MinHysteresis and Hysteresis are three separate columns. This class does
        ''' not keep Hysteresis between the other two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxHysteresisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxHysteresis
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
        Public ReadOnly Property HysteresisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHysteresis
            End Get
        End Property
        
        ''' <summary>
        ''' FullScale is distinct from MiuFullScale further up. Each property returns its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullScale
            End Get
        End Property
        
        ''' <summary>
        ''' OverRange, BlkOverRange and BlkLOverRange are three different columns whose names differ
        ''' only by a prefix or a single letter. Check which one is meant before editing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverRange
            End Get
        End Property
        
        ''' <summary>
        ''' UnderScale and LowerScale, declared further down, are separate properties with separate
        ''' fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderScale
            End Get
        End Property
        
        ''' <summary>
        ''' StepValue and StepTime are separate columns, each read through its own property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StepValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStepValue
            End Get
        End Property
        
        ''' <summary>
        ''' BlkT1 to BlkT3 have A-suffixed counterparts starting at BlkT1A. The two groups are
        ''' separate columns.
        ''' </summary>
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
        
        ''' <summary>
        ''' The property is spelled BlkHysteresys, with a y, so a search for Hysteresis will not
        ''' find it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkHysteresysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkHysteresys
            End Get
        End Property
        
        ''' <summary>
        ''' BlkL1 to BlkL3 are matched later by BlkL1A to BlkL3A, and each of the six reads its own
        ''' field.
        ''' </summary>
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
        
        ''' <summary>
        ''' BlkLOverRange differs from BlkOverRange only by the L. The two return different columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlkLOverRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlkLOverRange
            End Get
        End Property
        
        ''' <summary>
        ''' useIstant and useAverage keep their lower-case start, like gasDetectedID, and are two
        ''' separate columns.
        ''' </summary>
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
        
        ''' <summary>
        ''' AverageTimeA1 to AverageTimeA3 form a numbered set of their own. They are separate from
        ''' AverageTime and from AverageTimeBlk1 to AverageTimeBlk3.
        ''' </summary>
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
        
        ''' <summary>
        ''' Table.Copy and Clone build new column objects, so this column will not index rows of the
        ''' copy. Use the copy's own columns for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowerScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowerScale
            End Get
        End Property
        
        ''' <summary>
        ''' AverageTimeBlk has no number. It is a column apart from AverageTimeBlk1 to
        ''' AverageTimeBlk3 below it, not another name for any of them.
        ''' </summary>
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
        
        ''' <summary>
        ''' hideAvgTime and hideAvgThreshold1 keep a lower-case start. Only the Threshold1 variant
        ''' of the hideAvgThreshold name is declared here.
        ''' </summary>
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
        
        ''' <summary>
        ''' TypeCombo is the last column property. A new column needs a field, a property like
        ''' these, and setup in both InitClass and InitVars. Without the InitVars step, deserialized
        ''' tables return Nothing for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeComboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeCombo
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this property from property grids and designers. Code can still
        ''' call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the same count as Rows.Count, so it includes rows marked Deleted that
                ' have not yet been accepted. An empty table returns 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This default property lets a row be read as table(i), already typed as dtDetectorRow.
        ''' Indexes are zero-based and follow the order of the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDetectorRow
            Get
                ' An index below 0, or equal to or above Count, throws from the Rows collection.
                ' No Nothing is returned for a missing row. The cast succeeds only for rows of the
                ' dtDetectorRow type, which is the row type this table is declared for.
                Return CType(Me.Rows(index),dtDetectorRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Listeners attached here are told about a row before its change is applied. Keep handlers
        ''' short, since they run inside the code path that is changing the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtDetectorRowChanging As dtDetectorRowChangeEventHandler
        
        ''' <summary>
        ''' Listeners attached here are told about a row after its change has been applied. When
        ''' both events are raised for the same change, dtDetectorRowChanging always comes first, so
        ''' state read in Changing is the state from before the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtDetectorRowChanged As dtDetectorRowChangeEventHandler
        
    End Class
    
End Class
