' Holds an in-memory model of two tables: field descriptions keyed by Parameter_ID, and data types
' keyed by DataType_ID. Each field row can point at a data type row by holding its DataType_ID.
' Rows are created through NewRow, which routes through NewRowFromBuilder so every row is the
' typed row class; the Add and Find helpers then work on those rows. The cached DataColumn fields
' must match the table's real columns, so InitVars rebinds them after cloning or deserialization.
' GetTypedTableSchema describes the table for XML serialization and adds the dataset schema to the
' caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class dsFields
    Inherits DataSet
    
    Partial Public Class FieldDataTable
        Inherits TypedTableBase(Of FieldRow)
        
        ''' <summary>
        ''' Cached column references that the typed accessors read. InitClass creates them, and
        ''' InitVars looks them up again by name whenever the table's column objects are rebuilt.
        ''' </summary>
        Private columnParameter_ID As DataColumn
        
        Private columnColumn_Name As DataColumn
        
        Private columnCaption As DataColumn
        
        Private columnTable_Mask As DataColumn
        
        Private columnDataType_ID As DataColumn
        
        Private columnColumn_Format As DataColumn
        
        Private columnQuery_Caption As DataColumn
        
        Private columnOwner_ID As DataColumn
        
        Private columnGroup As DataColumn
        
        Private columnGraphCaption As DataColumn
        
        Private columnCanGraphPt As DataColumn
        
        Private columnGraphPlacement As DataColumn
        
        Private columnCanExport As DataColumn
        
        Private columnSortable As DataColumn
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base notification, while the row can still be read,
        ''' and only when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldRowDeleting As FieldRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldRowDeleted As FieldRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFieldRow(ByVal row As FieldRow)
            ' The row should come from NewFieldRow on this table. Rows.Add throws if the row
            ' already belongs to a table, or if its Parameter_ID duplicates an existing key.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFieldRow( _
                    ByVal Parameter_ID As Integer,  _
                    ByVal Column_Name As String,  _
                    ByVal Caption As String,  _
                    ByVal Table_Mask As Integer,  _
                    ByVal parentDataTypeRowByFK_DataType_Parameter As DataTypeRow,  _
                    ByVal Column_Format As String,  _
                    ByVal Query_Caption As String,  _
                    ByVal Owner_ID As Integer,  _
                    ByVal Group As Integer,  _
                    ByVal GraphCaption As String,  _
                    ByVal CanGraphPt As Integer,  _
                    ByVal GraphPlacement As Integer,  _
                    ByVal CanExport As Boolean,  _
                    ByVal Sortable As Boolean) As FieldRow
            Dim rowFieldRow As FieldRow = CType(Me.NewRow,FieldRow)
            ' The array order must match the column order set in InitClass. Slot 4 is DataType_ID,
            ' which is left as Nothing so no value is given when there is no parent.
            Dim columnValuesArray() As Object = New Object() {Parameter_ID, Column_Name, Caption, Table_Mask, Nothing, Column_Format, Query_Caption, Owner_ID, Group, GraphCaption, CanGraphPt, GraphPlacement, CanExport, Sortable}
            ' Takes the parent's first column, which is DataType_ID in the DataType table. For
            ' example, a parent row with DataType_ID 3 stores 3 in this field's DataType_ID.
            If (Not (parentDataTypeRowByFK_DataType_Parameter) Is Nothing) Then
                columnValuesArray(4) = parentDataTypeRowByFK_DataType_Parameter(0)
            End If
            ' Setting ItemArray fills every column in one step, so the column checks run against
            ' the complete row before it is attached.
            rowFieldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFieldRow)
            Return rowFieldRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByParameter_ID(ByVal Parameter_ID As Integer) As FieldRow
            ' Find works because InitClass makes Parameter_ID the primary key. It returns Nothing
            ' when no row has that key.
            Return CType(Me.Rows.Find(New Object() {Parameter_ID}),FieldRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the columns. The
            ' cached fields must then be pointed at the copy's own column objects, or the typed
            ' accessors would read the wrong columns.
            Dim cln As FieldDataTable = CType(MyBase.Clone,FieldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class make new instances of the typed table, so clones and copies keep
            ' the typed row behaviour.
            Return New FieldDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParameter_ID = MyBase.Columns("Parameter_ID")
            Me.columnColumn_Name = MyBase.Columns("Column_Name")
            Me.columnCaption = MyBase.Columns("Caption")
            Me.columnTable_Mask = MyBase.Columns("Table_Mask")
            Me.columnDataType_ID = MyBase.Columns("DataType_ID")
            Me.columnColumn_Format = MyBase.Columns("Column_Format")
            Me.columnQuery_Caption = MyBase.Columns("Query_Caption")
            Me.columnOwner_ID = MyBase.Columns("Owner_ID")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnGraphCaption = MyBase.Columns("GraphCaption")
            Me.columnCanGraphPt = MyBase.Columns("CanGraphPt")
            Me.columnGraphPlacement = MyBase.Columns("GraphPlacement")
            Me.columnCanExport = MyBase.Columns("CanExport")
            Me.columnSortable = MyBase.Columns("Sortable")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added sets their ItemArray positions, and AddFieldRow
            ' relies on these positions.
            Me.columnParameter_ID = New DataColumn("Parameter_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter_ID)
            Me.columnColumn_Name = New DataColumn("Column_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn_Name)
            Me.columnCaption = New DataColumn("Caption", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaption)
            Me.columnTable_Mask = New DataColumn("Table_Mask", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTable_Mask)
            Me.columnDataType_ID = New DataColumn("DataType_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType_ID)
            Me.columnColumn_Format = New DataColumn("Column_Format", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn_Format)
            Me.columnQuery_Caption = New DataColumn("Query_Caption", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuery_Caption)
            Me.columnOwner_ID = New DataColumn("Owner_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner_ID)
            Me.columnGroup = New DataColumn("Group", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnGraphCaption = New DataColumn("GraphCaption", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGraphCaption)
            Me.columnCanGraphPt = New DataColumn("CanGraphPt", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanGraphPt)
            Me.columnGraphPlacement = New DataColumn("GraphPlacement", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGraphPlacement)
            Me.columnCanExport = New DataColumn("CanExport", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanExport)
            Me.columnSortable = New DataColumn("Sortable", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortable)
            ' Passing True makes Parameter_ID the primary key, which Rows.Find requires. Adding a
            ' second row with the same key throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("PK_Parameter_ID", New DataColumn() {Me.columnParameter_ID}, true))
            Me.columnParameter_ID.AllowDBNull = false
            Me.columnParameter_ID.Unique = true
            ' These defaults only matter for rows built with NewFieldRow and left unset, because
            ' the long AddFieldRow overload always supplies both flags.
            Me.columnCanExport.DefaultValue = CType(false,Boolean)
            Me.columnSortable.DefaultValue = CType(true,Boolean)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFieldRow() As FieldRow
            ' The returned row is detached, and only its defaults are set until it is passed to
            ' AddFieldRow.
            Return CType(Me.NewRow,FieldRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this method, which is why the casts to FieldRow in AddFieldRow
            ' and the event handlers hold.
            Return New FieldRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FieldRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base notification runs first. The typed event is raised only when its hidden
            ' backing delegate is set, so no event object is built when nobody is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.FieldRowChangedEvent) Is Nothing) Then
                RaiseEvent FieldRowChanged(Me, New FieldRowChangeEvent(CType(e.Row,FieldRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so handlers see the proposed row
            ' state.
            MyBase.OnRowChanging(e)
            If (Not (Me.FieldRowChangingEvent) Is Nothing) Then
                RaiseEvent FieldRowChanging(Me, New FieldRowChangeEvent(CType(e.Row,FieldRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion. Reading the current version of a deleted row's values throws,
            ' so handlers should not read them directly.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FieldRowDeletedEvent) Is Nothing) Then
                RaiseEvent FieldRowDeleted(Me, New FieldRowChangeEvent(CType(e.Row,FieldRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FieldRowDeletingEvent) Is Nothing) Then
                RaiseEvent FieldRowDeleting(Me, New FieldRowChangeEvent(CType(e.Row,FieldRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFieldRow(ByVal row As FieldRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. As a result, no
            ' pending delete remains for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the complex type that XmlSchemaProviderAttribute asks for. It contains an
            ' open sequence of any elements plus two fixed attributes that identify the table
            ' type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dsFields = New dsFields()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard accepts any number of elements, including none, from the XML
            ' Schema namespace. It is processed leniently.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs is left at its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's namespace so readers can match the
            ' serialized table to this dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FieldDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for the target namespace, they are checked for a copy
            ' identical to this dataset's schema, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' Writes the dataset schema once into s1. It is then compared against each
                    ' candidate written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clears s2 before each candidate is written, so an earlier, longer schema
                        ' leaves no trailing bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte-by-byte
                        ' comparison is skipped. For example, lengths of 500 and 480 move straight
                        ' to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. If byte 120 differs, s1.Position stops at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in the set, so the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte. The
            ' dataset schema is added so the type can refer to it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataTypeDataTable
        Inherits TypedTableBase(Of DataTypeRow)
        
        ''' <summary>
        ''' Sets the table name and builds the columns between BeginInit and EndInit, so column and
        ''' constraint setup is finished together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataType_IDColumn() As DataColumn
            Get
                ' Returns the cached column for DataType_ID, which AddFieldRow reads from a parent
                ' row as column 0.
                Return Me.columnDataType_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTypeColumn() As DataColumn
            Get
                Return Me.columnDataType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Operator_MaskColumn() As DataColumn
            Get
                Return Me.columnOperator_Mask
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinimumColumn() As DataColumn
            Get
                Return Me.columnMinimum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaximumColumn() As DataColumn
            Get
                Return Me.columnMaximum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValueListColumn() As DataColumn
            Get
                Return Me.columnValueList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Programs_MaskColumn() As DataColumn
            Get
                Return Me.columnPrograms_Mask
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Time_MaskColumn() As DataColumn
            Get
                Return Me.columnTime_Mask
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTypeRow
            Get
                ' Indexes by position in Rows. An index outside 0 to Count minus 1 throws.
                Return CType(Me.Rows(index),DataTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events wrap the base row notifications for DataType rows, in the same way
        ''' FieldDataTable wraps its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTypeRowChanging As DataTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTypeRowChanged As DataTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTypeRowDeleting As DataTypeRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTypeRowDeleted As DataTypeRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDataTypeRow(ByVal row As DataTypeRow)
            ' The row should come from this table's NewRow. Adding a row that is already attached,
            ' or has a duplicate key, throws.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataTypeRow( _
                    ByVal DataType_ID As Integer,  _
                    ByVal DataType As String,  _
                    ByVal Operator_Mask As Long,  _
                    ByVal Minimum As Decimal,  _
                    ByVal Maximum As Decimal,  _
                    ByVal ValueList As String,  _
                    ByVal Programs_Mask As Integer,  _
                    ByVal Time_Mask As Integer) As DataTypeRow
            Dim rowDataTypeRow As DataTypeRow = CType(Me.NewRow,DataTypeRow)
            ' The array order must match this table's column order. DataType_ID is first, which is
            ' why field rows read a parent's value at index 0.
            Dim columnValuesArray() As Object = New Object() {DataType_ID, DataType, Operator_Mask, Minimum, Maximum, ValueList, Programs_Mask, Time_Mask}
            rowDataTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTypeRow)
            Return rowDataTypeRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDataType_ID(ByVal DataType_ID As Integer) As DataTypeRow
            ' Looks up the row by the DataType_ID key value. It returns Nothing when no row has
            ' that key.
            Return CType(Me.Rows.Find(New Object() {DataType_ID}),DataTypeRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Rebinds the cached column fields to the clone's own columns after the base class
            ' copies the schema.
            Dim cln As DataTypeDataTable = CType(MyBase.Clone,DataTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class create typed instances when it clones or copies this table.
            Return New DataTypeDataTable()
        End Function
        
    End Class
    
End Class
