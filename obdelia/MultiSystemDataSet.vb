' Defines a typed DataSet whose nested table classes wrap System.Data.DataTable with named
' columns, typed rows and typed change events. AreasDataTable builds six columns and two unique
' constraints in InitClass, keys its rows on an auto-incremented deviceID, and derives a read-only
' display column from AreaID and AreaName through an expression. Rows are created with NewRow,
' filled through ItemArray and then added to Rows, and each row event override passes the event to
' the base class before raising the matching typed event. dtCPUPasswordDataTable exposes its Id,
' Password, Type and Name columns and returns its rows by index. GetTypedTableSchema supplies the
' XML schema for Areas serialization, and adds the DataSet's schema to the caller's set only when
' no identical schema is already there.
Partial Public Class MultiSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AreasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AreasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAreasRow(ByVal row As AreasRow)
            ' Adds a row already made by NewAreasRow; unique checks run at this point, so a
            ' duplicate AreaID or deviceID can make this call throw.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAreasRow(ByVal AreaID As Integer, ByVal AreaName As String, ByVal AreaColor As String, ByVal numBus As Short, ByVal areaIDAndName As String) As AreasRow
            Dim rowAreasRow As AreasRow = CType(Me.NewRow,AreasRow)
            ' Values follow the column order AreaID, AreaName, AreaColor, deviceID, numBus,
            ' areaIDAndName; Nothing in the deviceID slot leaves that column to its auto-increment
            ' counter, so deviceID never comes from the caller.
            Dim columnValuesArray() As Object = New Object() {AreaID, AreaName, AreaColor, Nothing, numBus, areaIDAndName}
            rowAreasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAreasRow)
            Return rowAreasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAreasRow(ByVal AreaID As Integer, ByVal AreaName As String, ByVal AreaColor As String, ByVal numBus As Short) As AreasRow
            Dim rowAreasRow As AreasRow = CType(Me.NewRow,AreasRow)
            ' Same as the longer overload, but Nothing is also placed in the areaIDAndName slot,
            ' leaving that column to the expression set in InitExpressions.
            Dim columnValuesArray() As Object = New Object() {AreaID, AreaName, AreaColor, Nothing, numBus, Nothing}
            rowAreasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAreasRow)
            Return rowAreasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBydeviceID(ByVal deviceID As Integer) As AreasRow
            ' Searches the primary key, which InitClass sets to deviceID through AreasKey1, so the
            ' lookup is on deviceID and not AreaID; returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {deviceID}),AreasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a table built through CreateInstance; InitVars
            ' then looks the columns up by name on the clone, so the typed column fields refer to
            ' the clone's own columns.
            Dim cln As AreasDataTable = CType(MyBase.Clone,AreasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone create an AreasDataTable instead of a plain DataTable, which
            ' makes the cast in Clone succeed.
            Return New AreasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAreaID = MyBase.Columns("AreaID")
            Me.columnAreaName = MyBase.Columns("AreaName")
            Me.columnAreaColor = MyBase.Columns("AreaColor")
            Me.columndeviceID = MyBase.Columns("deviceID")
            Me.columnnumBus = MyBase.Columns("numBus")
            Me.columnareaIDAndName = MyBase.Columns("areaIDAndName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order the AddAreasRow value arrays assume, so reordering
            ' them here shifts every positional value.
            Me.columnAreaID = New Global.System.Data.DataColumn("AreaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaID)
            Me.columnAreaName = New Global.System.Data.DataColumn("AreaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaName)
            Me.columnAreaColor = New Global.System.Data.DataColumn("AreaColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaColor)
            Me.columndeviceID = New Global.System.Data.DataColumn("deviceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeviceID)
            Me.columnnumBus = New Global.System.Data.DataColumn("numBus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumBus)
            Me.columnareaIDAndName = New Global.System.Data.DataColumn("areaIDAndName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnareaIDAndName)
            ' AreasKey1 is created as the primary key, making deviceID the key that Rows.Find
            ' searches, while Constraint1 only keeps AreaID unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AreasKey1", New Global.System.Data.DataColumn() {Me.columndeviceID}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAreaID}, false))
            Me.columnAreaID.AllowDBNull = false
            Me.columnAreaID.Unique = true
            ' A new row starts with AreaID 0 and numBus 1; because AreaID is unique, a second row
            ' left at the default 0 fails the unique check.
            Me.columnAreaID.DefaultValue = CType(0,Integer)
            Me.columnAreaName.AllowDBNull = false
            ' deviceID is filled by auto-increment and may not be null, so rows added without a
            ' value still receive a unique key.
            Me.columndeviceID.AutoIncrement = true
            Me.columndeviceID.AllowDBNull = false
            Me.columndeviceID.Unique = true
            Me.columnnumBus.DefaultValue = CType(1,Short)
            ' Read-only because the value comes from the expression, not from the caller.
            Me.columnareaIDAndName.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAreasRow() As AreasRow
            ' Returns a detached row with the column defaults applied; it joins the table only
            ' when passed to AddAreasRow.
            Return CType(Me.NewRow,AreasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow, so rows created from this table are AreasRow instances and the
            ' casts in the Add and Find methods succeed.
            Return New AreasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AreasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            ' Joins AreaID and AreaName with a dash; for AreaID 7 and AreaName "East" the column
            ' reads "7 - East", and it is recomputed whenever either column changes.
            Me.areaIDAndNameColumn.Expression = "areaid + ' - ' + areaname"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, then the typed event gives listeners the same row cast to
            ' AreasRow with the original action; the three overrides below follow the same order.
            MyBase.OnRowChanged(e)
            RaiseEvent AreasRowChanged(Me, New AreasRowChangeEvent(CType(e.Row,AreasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AreasRowChanging(Me, New AreasRowChangeEvent(CType(e.Row,AreasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AreasRowDeleted(Me, New AreasRowChangeEvent(CType(e.Row,AreasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AreasRowDeleting(Me, New AreasRowChangeEvent(CType(e.Row,AreasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAreasRow(ByVal row As AreasRow)
            ' Removes the row from the collection outright rather than marking it deleted, so no
            ' deleted row remains for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table for XML serialization as a sequence of any XSD-namespace content
            ' followed by a diffgram element, with fixed attributes giving the DataSet namespace
            ' and the table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MultiSystemDataSet = New MultiSystemDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero or more schema elements may appear, validated laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' One diffgram element is required, since MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AreasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is needed for the table type to resolve; it is added to xs
            ' unless an identical schema with the same target namespace is already present, which
            ' avoids a duplicate add.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This schema is written once to s1, and each stored schema with the same
                    ' target namespace is written to s2, which is cleared before every reuse.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so only equal lengths reach
                        ' the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte and stops at the first difference, so reaching
                            ' the end of s1 means every byte matched; for two 900-byte schemas
                            ' that differ in the 40th byte, s1.Position stops at 40 and the next
                            ' stored schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held no schema for the namespace or none matched byte for byte, so
            ' the DataSet schema is registered before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtCPUPasswordDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtCPUPasswordRow)
        
        Private Sub dtCPUPasswordDataTable_dtCPUPasswordRowChanging(ByVal sender As Object, ByVal e As dtCPUPasswordRowChangeEvent) Handles Me.dtCPUPasswordRowChanging
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Sets the name, then wraps InitClass in BeginInit and EndInit so column and
            ' constraint setup is applied as one initialization.
            Me.TableName = "dtCPUPassword"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value, leaving inherited settings inherited; the source must belong to
            ' a DataSet, since table.DataSet is read in each comparison.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialized data before InitVars
            ' runs.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the stored DataColumn, giving callers the column itself for
        ''' lookups and bindings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtCPUPasswordRow
            Get
                ' Indexes Rows by position and casts to the typed row; an index outside 0 to Count
                ' minus 1 throws.
                Return CType(Me.Rows(index),dtCPUPasswordRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row change takes effect, with the typed row and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCPUPasswordRowChanging As dtCPUPasswordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCPUPasswordRowChanged As dtCPUPasswordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCPUPasswordRowDeleting As dtCPUPasswordRowChangeEventHandler
        
    End Class
    
End Class
