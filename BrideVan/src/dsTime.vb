' Defines typed data tables for a DataSet. One table holds trading dates keyed by Time_ID, each
' with the EOW_Indicator and EOM_Indicator flags; a second, Time_With_Counts_EOD table has the
' same four columns plus nullable day, week and month counts. In each table, InitClass builds the
' columns and the primary key at construction, and InitVars rebinds the column fields by name
' after cloning or deserialization. NewRowFromBuilder makes every row the table creates a typed
' row, so the CType casts in the Add, New, Find and indexer members succeed. In TimeDataTable, the
' OnRow overrides forward the base change notifications to typed events, and GetTypedTableSchema
' supplies the XML schema for serialization.
Option Strict Off
Option Explicit On

Partial Public Class dsTime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TimeRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and rebound by InitVars after
        ''' cloning. Each field stays Nothing until one of those runs.
        ''' </summary>
        Private columnTime_ID As Global.System.Data.DataColumn
        
        Private columnTrading_Date As Global.System.Data.DataColumn
        
        Private columnEOW_Indicator As Global.System.Data.DataColumn
        
        Private columnEOM_Indicator As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowDeleted only, after the base table has processed the deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TimeRowDeleted As TimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTimeRow(ByVal row As TimeRow)
            ' Rows.Add enforces the table's constraints: a duplicate Time_ID raises a
            ' ConstraintException, and a DBNull in any column raises a NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTimeRow(ByVal Time_ID As Integer, ByVal Trading_Date As Date, ByVal EOW_Indicator As Boolean, ByVal EOM_Indicator As Boolean) As TimeRow
            ' NewRow returns a TimeRow because NewRowFromBuilder builds one, so this cast cannot
            ' fail.
            Dim rowTimeRow As TimeRow = CType(Me.NewRow,TimeRow)
            ' ItemArray assigns by position, so the values must follow the column order set in
            ' InitClass. For example, (5, d, True, False) puts 5 in Time_ID and False in
            ' EOM_Indicator.
            Dim columnValuesArray() As Object = New Object() {Time_ID, Trading_Date, EOW_Indicator, EOM_Indicator}
            rowTimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTimeRow)
            Return rowTimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTime_ID(ByVal Time_ID As Integer) As TimeRow
            ' Rows.Find searches on the primary key set in InitClass and returns Nothing when no
            ' row has this Time_ID.
            Return CType(Me.Rows.Find(New Object() {Time_ID}),TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema onto it,
            ' but the typed fields would not point at the copied columns.
            Dim cln As TimeDataTable = CType(MyBase.Clone,TimeDataTable)
            ' Rebinding by name makes the clone's typed column fields refer to its own columns
            ' rather than this table's.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone and similar operations, so copies are TimeDataTable rather
            ' than plain DataTable.
            Return New TimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name; if a column with that name is absent, the field becomes
            ' Nothing instead of raising an error.
            Me.columnTime_ID = MyBase.Columns("Time_ID")
            Me.columnTrading_Date = MyBase.Columns("Trading_Date")
            Me.columnEOW_Indicator = MyBase.Columns("EOW_Indicator")
            Me.columnEOM_Indicator = MyBase.Columns("EOM_Indicator")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls here fixes the positions that ItemArray uses in
            ' AddTimeRow. MappingType.Element writes each column as a child element in XML.
            Me.columnTime_ID = New Global.System.Data.DataColumn("Time_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_ID)
            Me.columnTrading_Date = New Global.System.Data.DataColumn("Trading_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrading_Date)
            Me.columnEOW_Indicator = New Global.System.Data.DataColumn("EOW_Indicator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOW_Indicator)
            Me.columnEOM_Indicator = New Global.System.Data.DataColumn("EOM_Indicator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOM_Indicator)
            ' The final True makes this unique constraint the primary key on Time_ID. Rows.Find in
            ' FindByTime_ID depends on that key and would throw without it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTime_ID}, true))
            ' All four columns reject DBNull, so a row from NewTimeRow must have every field set
            ' before it is added.
            Me.columnTime_ID.AllowDBNull = false
            Me.columnTime_ID.Unique = true
            Me.columnTrading_Date.AllowDBNull = false
            Me.columnEOW_Indicator.AllowDBNull = false
            Me.columnEOM_Indicator.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTimeRow() As TimeRow
            ' The row is detached: it is not in Rows, and no constraint is checked until
            ' AddTimeRow or Rows.Add.
            Return CType(Me.NewRow,TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this for every row it creates, which is what makes each row
            ' in this table a TimeRow.
            Return New TimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class this table holds.
            Return GetType(TimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged handlers see the change before the
            ' typed event is raised.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached. Its args carry the row
            ' cast to TimeRow and the action taken from the base args.
            If (Not (Me.TimeRowChangedEvent) Is Nothing) Then
                RaiseEvent TimeRowChanged(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown from
            ' one stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.TimeRowChangingEvent) Is Nothing) Then
                RaiseEvent TimeRowChanging(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after the row is marked deleted; only its original values are still readable at
            ' this point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TimeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TimeRowDeleted(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TimeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TimeRowDeleting(Me, New TimeRowChangeEvent(CType(e.Row,TimeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTimeRow(ByVal row As TimeRow)
            ' DataRowCollection.Remove deletes the row and accepts the change at once, so no
            ' pending deletion is left in the table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Named in an XmlSchemaProviderAttribute, this is called during XML serialization. It
            ' returns a complex type for the table and makes sure the DataSet's own schema is in
            ' the given schema set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is made only to read its namespace and serializable schema.
            Dim ds As dsTime = New dsTime()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' lets an inline schema precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which carries the rows. Lax processing validates only what the set can
            ' resolve.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the DataSet namespace and the table type name, so
            ' readers can match the XML to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TimeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is added to the set below only when no matching one is already registered
            ' under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1 and then compared against each
                    ' registered schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so no bytes carry over
                        ' from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized lengths are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass. The loop stops at the
                            ' first unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' kept, and the type is returned without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every exit from the Try block, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the set has no schema for this target namespace or none of them
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Time_With_Counts_EODDataTable
        Inherits Global.System.Data.TypedTableBase(Of Time_With_Counts_EODRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass in the public constructor and by InitVars after
        ''' Clone or deserialization.
        ''' </summary>
        Private columntime_ID As Global.System.Data.DataColumn
        
        Private columntrading_date As Global.System.Data.DataColumn
        
        Private columneow_indicator As Global.System.Data.DataColumn
        
        Private columneom_indicator As Global.System.Data.DataColumn
        
        Private columnday_count As Global.System.Data.DataColumn
        
        Private columnweek_count As Global.System.Data.DataColumn
        
        Private columnmonth_count As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so the table is named before its columns and
            ' constraint are built.
            Me.TableName = "Time_With_Counts_EOD"
            ' BeginInit and EndInit wrap InitClass so that the columns and constraint are built as
            ' one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies only table-level settings. It calls neither InitClass nor
            ' InitVars, so it adds no columns and leaves the column fields Nothing.
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the source table's DataSet, leaving
            ' inherited values unset. table.DataSet must not be Nothing, or these comparisons
            ' fail.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and rows from the serialized data.
            MyBase.New(info, context)
            ' InitVars then rebinds the column fields to the restored columns, matching them by
            ' name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property time_IDColumn() As Global.System.Data.DataColumn
            Get
                ' This accessor and the others below return the field bound by InitClass or
                ' InitVars, or Nothing if neither has run.
                Return Me.columntime_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trading_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrading_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eow_indicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneow_indicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eom_indicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneom_indicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property day_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnday_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property week_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweek_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property month_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Time_With_Counts_EODRow
            Get
                ' An index outside 0 to Count - 1 makes the row collection throw. The cast holds
                ' because NewRowFromBuilder creates every row.
                Return CType(Me.Rows(index),Time_With_Counts_EODRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Time_With_Counts_EODRowChanging As Time_With_Counts_EODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Time_With_Counts_EODRowChanged As Time_With_Counts_EODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Time_With_Counts_EODRowDeleting As Time_With_Counts_EODRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Time_With_Counts_EODRowDeleted As Time_With_Counts_EODRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTime_With_Counts_EODRow(ByVal row As Time_With_Counts_EODRow)
            ' Enforces the constraints from InitClass: a duplicate time_ID or a DBNull in a
            ' required column raises an exception.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTime_With_Counts_EODRow(ByVal time_ID As Integer, ByVal trading_date As Date, ByVal eow_indicator As Boolean, ByVal eom_indicator As Boolean, ByVal day_count As Integer, ByVal week_count As Integer, ByVal month_count As Integer) As Time_With_Counts_EODRow
            Dim rowTime_With_Counts_EODRow As Time_With_Counts_EODRow = CType(Me.NewRow,Time_With_Counts_EODRow)
            ' Values are assigned by position in InitClass column order. This overload always
            ' supplies all three counts, so none is DBNull. For example, counts of (1, 0, 0) set
            ' day_count to 1 and week_count and month_count to 0.
            Dim columnValuesArray() As Object = New Object() {time_ID, trading_date, eow_indicator, eom_indicator, day_count, week_count, month_count}
            rowTime_With_Counts_EODRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTime_With_Counts_EODRow)
            Return rowTime_With_Counts_EODRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBytime_ID(ByVal time_ID As Integer) As Time_With_Counts_EODRow
            ' Searches on the time_ID primary key and returns Nothing when there is no match.
            Return CType(Me.Rows.Find(New Object() {time_ID}),Time_With_Counts_EODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in TimeDataTable, the base Clone copies the schema, and InitVars then points the
            ' typed fields at the clone's own columns.
            Dim cln As Time_With_Counts_EODDataTable = CType(MyBase.Clone,Time_With_Counts_EODDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes the base copy operations produce Time_With_Counts_EODDataTable instances.
            Return New Time_With_Counts_EODDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Names are looked up exactly as InitClass creates them; any name not found leaves its
            ' field Nothing.
            Me.columntime_ID = MyBase.Columns("time_ID")
            Me.columntrading_date = MyBase.Columns("trading_date")
            Me.columneow_indicator = MyBase.Columns("eow_indicator")
            Me.columneom_indicator = MyBase.Columns("eom_indicator")
            Me.columnday_count = MyBase.Columns("day_count")
            Me.columnweek_count = MyBase.Columns("week_count")
            Me.columnmonth_count = MyBase.Columns("month_count")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column positions set here are the ones ItemArray uses in AddTime_With_Counts_EODRow.
            Me.columntime_ID = New Global.System.Data.DataColumn("time_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_ID)
            Me.columntrading_date = New Global.System.Data.DataColumn("trading_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrading_date)
            Me.columneow_indicator = New Global.System.Data.DataColumn("eow_indicator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneow_indicator)
            Me.columneom_indicator = New Global.System.Data.DataColumn("eom_indicator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneom_indicator)
            Me.columnday_count = New Global.System.Data.DataColumn("day_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnday_count)
            Me.columnweek_count = New Global.System.Data.DataColumn("week_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweek_count)
            Me.columnmonth_count = New Global.System.Data.DataColumn("month_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth_count)
            ' The final True makes time_ID the primary key, which FindBytime_ID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntime_ID}, true))
            Me.columntime_ID.AllowDBNull = false
            Me.columntime_ID.Unique = true
            ' Only the first four columns reject DBNull. day_count, week_count and month_count may
            ' stay DBNull, for example on a row from NewTime_With_Counts_EODRow whose counts were
            ' never set.
            Me.columntrading_date.AllowDBNull = false
            Me.columneow_indicator.AllowDBNull = false
            Me.columneom_indicator.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTime_With_Counts_EODRow() As Time_With_Counts_EODRow
            ' The returned row is detached until it is added, and its count columns start as
            ' DBNull.
            Return CType(Me.NewRow,Time_With_Counts_EODRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow, so every row this table creates is a Time_With_Counts_EODRow.
            Return New Time_With_Counts_EODRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class this table holds.
            Return GetType(Time_With_Counts_EODRow)
        End Function
        
    End Class
    
End Class
