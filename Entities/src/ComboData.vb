' Defines a DataSet holding two lookup tables, contact methods and contact types, each a typed
' DataTable whose rows are always of its own row class. Columns are created once by InitClass and
' cached in fields; after a clone or deserialization, InitVars rebinds those fields by column name
' instead. New rows come from NewRow, which the base table routes through NewRowFromBuilder, and
' the Add helpers fill an ItemArray whose order must match the column order, leaving the
' auto-increment ID for the table to assign. Lookups by ID use Rows.Find on the primary key set in
' InitClass, and row change and delete notifications are re-raised as typed events when a handler
' is attached. GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet
' schema to the caller's set unless a byte-identical one is already there.
Partial Public Class ComboData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class typContactMethodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of typContactMethodsRow)
        
            ''' <summary>
            ''' Reports the same number as Rows.Count; Browsable(false) keeps it out of property
            ''' grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As typContactMethodsRow
                Get
                    ' The cast cannot fail for rows of this table because NewRowFromBuilder makes
                    ' every row a typContactMethodsRow; an index outside 0 to Count - 1 throws
                    ' from the Rows collection.
                    Return CType(Me.Rows(index),typContactMethodsRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddtypContactMethodsRow(ByVal row As typContactMethodsRow)
                ' Takes a detached row, typically from NewtypContactMethodsRow; a row already
                ' attached to this or another table makes DataRowCollection.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddtypContactMethodsRow(ByVal ContactMethod As String, ByVal ShowInUI As Boolean) As typContactMethodsRow
                Dim rowtypContactMethodsRow As typContactMethodsRow = CType(Me.NewRow,typContactMethodsRow)
                ' Values are positional and must follow the column order from InitClass:
                ' ContactMethodID, ContactMethod, ShowInUI. Nothing in the ID slot lets the
                ' auto-increment column generate the key; with the default seed 0 and step 1, the
                ' first three rows added get IDs 0, 1 and 2.
                Dim columnValuesArray() As Object = New Object() {Nothing, ContactMethod, ShowInUI}
                ' Assigning the ItemArray checks each value against its column, so a ContactMethod
                ' longer than its 150-character MaxLength is rejected before the row reaches the
                ' table.
                rowtypContactMethodsRow.ItemArray = columnValuesArray
                ' The row is only part of the table after this Add, which also enforces the unique
                ' key on ContactMethodID.
                Me.Rows.Add(rowtypContactMethodsRow)
                Return rowtypContactMethodsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByContactMethodID(ByVal ContactMethodID As Integer) As typContactMethodsRow
                ' Relies on ContactMethodID being the primary key (set in InitClass); returns
                ' Nothing when no row has that ID.
                Return CType(Me.Rows.Find(New Object() {ContactMethodID}),typContactMethodsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, so this cast
                ' succeeds; the copy carries the schema but no rows.
                Dim cln As typContactMethodsDataTable = CType(MyBase.Clone,typContactMethodsDataTable)
                ' Rebinds the clone's column fields to the clone's own Columns collection, so its
                ' typed accessors do not read the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base table whenever it needs a fresh instance of the same kind,
                ' such as in Clone above.
                Return New typContactMethodsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name in columns that already exist; a name not present
                ' leaves the matching field Nothing, so these names must stay in step with
                ' InitClass.
                Me.columnContactMethodID = MyBase.Columns("ContactMethodID")
                Me.columnContactMethod = MyBase.Columns("ContactMethod")
                Me.columnShowInUI = MyBase.Columns("ShowInUI")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' Creation order here fixes the column positions that AddtypContactMethodsRow
                ' relies on when it fills the ItemArray.
                Me.columnContactMethodID = New Global.System.Data.DataColumn("ContactMethodID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactMethodID)
                Me.columnContactMethod = New Global.System.Data.DataColumn("ContactMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactMethod)
                Me.columnShowInUI = New Global.System.Data.DataColumn("ShowInUI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShowInUI)
                ' The final True marks this constraint as the primary key, which Rows.Find in
                ' FindByContactMethodID requires.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactMethodID}, true))
                ' AutoIncrement lets the table generate IDs; ReadOnly then blocks changing an ID
                ' once the row is in the table.
                Me.columnContactMethodID.AutoIncrement = true
                Me.columnContactMethodID.AllowDBNull = false
                Me.columnContactMethodID.ReadOnly = true
                Me.columnContactMethodID.Unique = true
                ' ContactMethod and ShowInUI must both carry values; a row missing either fails
                ' the AllowDBNull check when it is added.
                Me.columnContactMethod.AllowDBNull = false
                Me.columnContactMethod.MaxLength = 150
                Me.columnShowInUI.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewtypContactMethodsRow() As typContactMethodsRow
                ' Returns a detached row with default values; it is not counted or searchable
                ' until passed to AddtypContactMethodsRow.
                Return CType(Me.NewRow,typContactMethodsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row produced by this table is a
                ' typContactMethodsRow.
                Return New typContactMethodsRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class this table holds, matching what
                ' NewRowFromBuilder creates.
                Return GetType(typContactMethodsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so plain RowChanged subscribers see the change
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The event arguments are only built when at least one handler is attached;
                ' e.Action passes on whether the row was added, changed, committed and so on.
                If (Not (Me.typContactMethodsRowChangedEvent) Is Nothing) Then
                    RaiseEvent typContactMethodsRowChanged(Me, New typContactMethodsRowChangeEvent(CType(e.Row,typContactMethodsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is applied, so a handler can still throw to stop the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.typContactMethodsRowChangingEvent) Is Nothing) Then
                    RaiseEvent typContactMethodsRowChanging(Me, New typContactMethodsRowChangeEvent(CType(e.Row,typContactMethodsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: base notification first, then the typed event only
                ' when someone is listening.
                MyBase.OnRowDeleted(e)
                If (Not (Me.typContactMethodsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent typContactMethodsRowDeleted(Me, New typContactMethodsRowChangeEvent(CType(e.Row,typContactMethodsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so the row's current values can still
                ' be read in the handler.
                MyBase.OnRowDeleting(e)
                If (Not (Me.typContactMethodsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent typContactMethodsRowDeleting(Me, New typContactMethodsRowChangeEvent(CType(e.Row,typContactMethodsRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemovetypContactMethodsRow(ByVal row As typContactMethodsRow)
                ' Rows.Remove takes the row out entirely rather than marking it Deleted, so no
                ' pending deletion remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned describes the table's XML shape; the DataSet schema
                ' itself is handled at the end of the method.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ComboData = New ComboData()
                ' First wildcard allows zero or more elements from the XML Schema namespace, that
                ' is, an inline schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard requires at least one element from the diffgram namespace, which
                ' carries the row data and its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and the table class name so a
                ' reader can match the XML back to this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "typContactMethodsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the caller's set already holds a schema with the same target namespace
                ' does the method check for an exact duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1; each candidate schema is
                        ' serialized into s2 and compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate schema
                            ' in the loop.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot match, so the byte
                            ' comparison runs only when both lengths are equal, for example 1200
                            ' and 1200 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1;
                                ' ending at the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the namespace exists or none matched byte for byte,
                ' so the DataSet schema is added once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class typContactTypesDataTable
            Inherits Global.System.Data.TypedTableBase(Of typContactTypesRow)
            
            ''' <summary>
            ''' Column fields back the typed row accessors; InitClass sets them on construction and
            ''' InitVars resets them after cloning or deserialization.
            ''' </summary>
            Private columnContactTypeID As Global.System.Data.DataColumn
            
            Private columnContactType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnShowInUI As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before the columns are created, and BeginInit and EndInit
                ' bracket the column and constraint setup done in InitClass.
                Me.TableName = "typContactTypes"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table; that table must belong to a
                ' DataSet, since its DataSet properties are read below.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are only copied when they differ from the
                ' owning DataSet, so values inherited from the DataSet stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then points the column fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object itself, for use in expressions, sorting or binding rather
            ''' than for reading a row's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ContactTypeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContactTypeID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ContactTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContactType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ShowInUIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShowInUI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Reports the same number as Rows.Count and is hidden from property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As typContactTypesRow
                Get
                    ' The cast relies on NewRowFromBuilder making every row a typContactTypesRow;
                    ' an out-of-range index throws from the Rows collection.
                    Return CType(Me.Rows(index),typContactTypesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, and each override
            ''' builds its event arguments only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event typContactTypesRowChanging As typContactTypesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event typContactTypesRowChanged As typContactTypesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event typContactTypesRowDeleting As typContactTypesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event typContactTypesRowDeleted As typContactTypesRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddtypContactTypesRow(ByVal row As typContactTypesRow)
                ' Takes a detached row from NewtypContactTypesRow; a row already attached to a
                ' table makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddtypContactTypesRow(ByVal ContactType As String, ByVal Description As String, ByVal ShowInUI As Boolean) As typContactTypesRow
                Dim rowtypContactTypesRow As typContactTypesRow = CType(Me.NewRow,typContactTypesRow)
                ' Values follow the InitClass column order: ContactTypeID, ContactType,
                ' Description, ShowInUI. Nothing in the first slot lets the table generate the ID,
                ' and Description is limited to 500 characters while ContactType is limited to
                ' 150.
                Dim columnValuesArray() As Object = New Object() {Nothing, ContactType, Description, ShowInUI}
                rowtypContactTypesRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowtypContactTypesRow)
                Return rowtypContactTypesRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByContactTypeID(ByVal ContactTypeID As Integer) As typContactTypesRow
                ' Searches on the primary key ContactTypeID and returns Nothing when no row has
                ' that ID.
                Return CType(Me.Rows.Find(New Object() {ContactTypeID}),typContactTypesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Clone copies the schema into a new instance from CreateInstance; InitVars then
                ' binds the clone's column fields to its own columns.
                Dim cln As typContactTypesDataTable = CType(MyBase.Clone,typContactTypesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Gives the base table a fresh instance of this class whenever it needs a copy of
                ' the same kind.
                Return New typContactTypesDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                ' Finds existing columns by name; any name not present leaves its field Nothing,
                ' so these names must match the ones created in InitClass.
                Me.columnContactTypeID = MyBase.Columns("ContactTypeID")
                Me.columnContactType = MyBase.Columns("ContactType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnShowInUI = MyBase.Columns("ShowInUI")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' Column creation order fixes the ItemArray positions used by
                ' AddtypContactTypesRow.
                Me.columnContactTypeID = New Global.System.Data.DataColumn("ContactTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactTypeID)
                Me.columnContactType = New Global.System.Data.DataColumn("ContactType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnShowInUI = New Global.System.Data.DataColumn("ShowInUI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShowInUI)
                ' Marks ContactTypeID as the primary key, which FindByContactTypeID needs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactTypeID}, true))
                ' IDs are assigned by the table and cannot be edited once the row is in the table,
                ' because the column is ReadOnly.
                Me.columnContactTypeID.AutoIncrement = true
                Me.columnContactTypeID.AllowDBNull = false
                Me.columnContactTypeID.ReadOnly = true
                Me.columnContactTypeID.Unique = true
                Me.columnContactType.AllowDBNull = false
                Me.columnContactType.MaxLength = 150
                ' Description is required as well as ContactType, so rows without a description
                ' fail the AllowDBNull check when added.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnShowInUI.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewtypContactTypesRow() As typContactTypesRow
                ' The returned row is detached until it is passed to AddtypContactTypesRow.
                Return CType(Me.NewRow,typContactTypesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row this table creates is a
                ' typContactTypesRow.
                Return New typContactTypesRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class this table holds, matching
                ' NewRowFromBuilder.
                Return GetType(typContactTypesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base notification runs first, then the typed event with the row cast to
                ' typContactTypesRow and the action that triggered it.
                MyBase.OnRowChanged(e)
                If (Not (Me.typContactTypesRowChangedEvent) Is Nothing) Then
                    RaiseEvent typContactTypesRowChanged(Me, New typContactTypesRowChangeEvent(CType(e.Row,typContactTypesRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied, so a handler that throws stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.typContactTypesRowChangingEvent) Is Nothing) Then
                    RaiseEvent typContactTypesRowChanging(Me, New typContactTypesRowChangeEvent(CType(e.Row,typContactTypesRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked deleted, so the row's current values can no
                ' longer be read in the handler.
                MyBase.OnRowDeleted(e)
                If (Not (Me.typContactTypesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent typContactTypesRowDeleted(Me, New typContactTypesRowChangeEvent(CType(e.Row,typContactTypesRow), e.Action))
                End If
            End Sub
            
        End Class
        
        
    End Class
