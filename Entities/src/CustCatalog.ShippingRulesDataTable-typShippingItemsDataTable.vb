' Defines two typed tables inside the CustCatalog DataSet: a six-column shipping-rule table and a
' two-column package table, each keyed by an auto-incrementing integer primary key. A new table
' gets its table name, then InitClass builds the columns inside BeginInit/EndInit. Clones and
' deserialized tables get their columns from the base DataTable instead, so InitVars rebinds the
' cached column fields to them by name. Every row is made through NewRowFromBuilder, so it is the
' table's typed row class, and each base row event is re-raised as a typed event carrying that
' row. GetTypedTableSchema is the XML schema hook that adds the whole CustCatalog schema to a
' schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class CustCatalog
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShippingRulesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingRulesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes each row's ItemArray layout:
            ' ShippingRuleID at 0, PackageID at 1, Domestic at 2, RegionID at 3, DefaultMethodID
            ' at 4, ShippingCharge at 5.
            Me.columnShippingRuleID = New Global.System.Data.DataColumn("ShippingRuleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingRuleID)
            Me.columnPackageID = New Global.System.Data.DataColumn("PackageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageID)
            Me.columnDomestic = New Global.System.Data.DataColumn("Domestic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomestic)
            ' RegionID is the only column here that is never given AllowDBNull = false, so it is
            ' the one field that may hold DBNull.
            Me.columnRegionID = New Global.System.Data.DataColumn("RegionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionID)
            Me.columnDefaultMethodID = New Global.System.Data.DataColumn("DefaultMethodID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultMethodID)
            Me.columnShippingCharge = New Global.System.Data.DataColumn("ShippingCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingCharge)
            ' The True argument makes this constraint the primary key, so ShippingRuleID both
            ' rejects duplicate values and serves as the key for Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnShippingRuleID}, true))
            ' With the default seed of 0 and step of 1, a fresh table numbers new rows 0, 1, 2 and
            ' so on. ReadOnly blocks changing the value once a row is in the table.
            Me.columnShippingRuleID.AutoIncrement = true
            Me.columnShippingRuleID.AllowDBNull = false
            Me.columnShippingRuleID.ReadOnly = true
            Me.columnShippingRuleID.Unique = true
            Me.columnPackageID.AllowDBNull = false
            Me.columnDomestic.AllowDBNull = false
            Me.columnDefaultMethodID.AllowDBNull = false
            Me.columnShippingCharge.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewShippingRulesRow() As ShippingRulesRow
            ' NewRow routes through the NewRowFromBuilder override below, so this cast always
            ' succeeds. The row is detached until it is added to Rows, and until then it counts
            ' toward no constraint.
            Return CType(Me.NewRow,ShippingRulesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, including rows loaded or merged,
            ' which is what lets every cast to ShippingRulesRow in this class succeed.
            Return New ShippingRulesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table reads this to learn which row class its rows use.
            Return GetType(ShippingRulesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first and the typed event follows. ShippingRulesRowChangedEvent is
            ' the event's hidden backing field, which is Nothing while no handler is attached, so
            ' no event object is built when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.ShippingRulesRowChangedEvent) Is Nothing) Then
                RaiseEvent ShippingRulesRowChanged(Me, New ShippingRulesRowChangeEvent(CType(e.Row,ShippingRulesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires before the change is committed. An exception thrown by a typed handler
            ' propagates out of the change in progress, just as one from a plain RowChanging
            ' handler would.
            MyBase.OnRowChanging(e)
            If (Not (Me.ShippingRulesRowChangingEvent) Is Nothing) Then
                RaiseEvent ShippingRulesRowChanging(Me, New ShippingRulesRowChangeEvent(CType(e.Row,ShippingRulesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this fires, the row's state is Deleted, so handlers reading its current
            ' field values get a DeletedRowInaccessibleException. Original values are still
            ' readable.
            If (Not (Me.ShippingRulesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShippingRulesRowDeleted(Me, New ShippingRulesRowChangeEvent(CType(e.Row,ShippingRulesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before deletion, while the row's fields can still be read normally.
            If (Not (Me.ShippingRulesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShippingRulesRowDeleting(Me, New ShippingRulesRowChangeEvent(CType(e.Row,ShippingRulesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveShippingRulesRow(ByVal row As ShippingRulesRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ' delete is left for a later save. Calling the row's Delete leaves one.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type handed to XML serialization. Its sequence allows any number
            ' of inline XML Schema elements, then exactly one diffgram element, both validated
            ' laxly, that is, only where a matching schema is known.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway CustCatalog supplies both the namespace pinned below and the full
            ' DataSet schema that is added to the set.
            Dim ds As CustCatalog = New CustCatalog()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes tie the type to the DataSet's namespace and to this table's type
            ' name, which identify the table when its XML is read back.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ShippingRulesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each is compared byte
            ' for byte with the DataSet schema so that an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once. Each candidate is written into s2 after
                    ' SetLength(0) empties it, so leftover bytes from a longer earlier candidate
                    ' never remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Serializations of different lengths cannot be identical, so only
                        ' equal-length candidates are scanned.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time until s1 ends or a pair
                            ' differs. For example, with two 500-byte streams that first differ at
                            ' index 37, the loop stops with s1.Position at 38, not 500, and the
                            ' next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched, so the schema is
                            ' already present and the type is returned without touching the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte. In the
            ' second case, the set ends up with more than one schema for the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class typShippingPackagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of typShippingPackagesRow)
        
        ''' <summary>
        ''' Cached column references. InitClass sets them for a newly built table, and InitVars sets
        ''' them for a clone or a deserialized table.
        ''' </summary>
        Private columnPackageTypeID As Global.System.Data.DataColumn
        
        Private columnPackageName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit/EndInit bracket the column and constraint setup so that it is applied as
            ' one initialization.
            MyBase.New
            Me.TableName = "typShippingPackages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet, so otherwise this table inherits them from the DataSet it joins.
            ' Locales are compared by culture name.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data, and InitVars then rebinds
            ' the fields by name. InitClass is not called because it would add the columns a
            ' second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PackageTypeIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, which is Nothing if neither InitClass nor InitVars has
                ' run.
                Return Me.columnPackageTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PackageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows marked Deleted stay in Rows until changes are accepted, so they are
                ' included in this count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As typShippingPackagesRow
            Get
                ' The index is zero-based. Rows throws IndexOutOfRangeException for an index
                ' outside 0 to Count - 1.
                Return CType(Me.Rows(index),typShippingPackagesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow* overrides, each after the matching
        ''' base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event typShippingPackagesRowChanging As typShippingPackagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event typShippingPackagesRowChanged As typShippingPackagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event typShippingPackagesRowDeleting As typShippingPackagesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event typShippingPackagesRowDeleted As typShippingPackagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtypShippingPackagesRow(ByVal row As typShippingPackagesRow)
            ' The row must be detached. A row that already belongs to a table is rejected by
            ' Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtypShippingPackagesRow(ByVal PackageName As String) As typShippingPackagesRow
            Dim rowtypShippingPackagesRow As typShippingPackagesRow = CType(Me.NewRow,typShippingPackagesRow)
            ' The values follow the column order from InitClass. Nothing in slot 0 lets
            ' auto-increment assign PackageTypeID, so if the next key is 3, passing "Box" yields a
            ' row with PackageTypeID 3 and PackageName "Box". Passing Nothing leaves PackageName
            ' null, which AllowDBNull = false rejects when the row is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, PackageName}
            rowtypShippingPackagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtypShippingPackagesRow)
            Return rowtypShippingPackagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPackageTypeID(ByVal PackageTypeID As Integer) As typShippingPackagesRow
            ' Searches on the primary key declared in InitClass and returns Nothing when no row
            ' has that PackageTypeID.
            Return CType(Me.Rows.Find(New Object() {PackageTypeID}),typShippingPackagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copies the schema into an instance made by CreateInstance. InitVars then
            ' points the column fields at the columns in the clone's own collection, so the typed
            ' column properties refer to the clone.
            Dim cln As typShippingPackagesDataTable = CType(MyBase.Clone,typShippingPackagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Ensures that base operations creating a table of the same kind, such as Clone,
            ' produce this typed class.
            Return New typShippingPackagesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these strings must match those in InitClass. An
            ' unknown name yields Nothing.
            Me.columnPackageTypeID = MyBase.Columns("PackageTypeID")
            Me.columnPackageName = MyBase.Columns("PackageName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' PackageTypeID at index 0 and PackageName at index 1 are the layout
            ' AddtypShippingPackagesRow relies on when it fills ItemArray.
            Me.columnPackageTypeID = New Global.System.Data.DataColumn("PackageTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageTypeID)
            Me.columnPackageName = New Global.System.Data.DataColumn("PackageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageName)
            ' As the primary key, PackageTypeID must be unique, and it is the column
            ' FindByPackageTypeID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPackageTypeID}, true))
            ' Keys are assigned by the table, and ReadOnly blocks changing them once a row has
            ' been added.
            Me.columnPackageTypeID.AutoIncrement = true
            Me.columnPackageTypeID.AllowDBNull = false
            Me.columnPackageTypeID.ReadOnly = true
            Me.columnPackageTypeID.Unique = true
            Me.columnPackageName.AllowDBNull = false
            ' PackageName is required, and a value longer than 100 characters is rejected when
            ' assigned.
            Me.columnPackageName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtypShippingPackagesRow() As typShippingPackagesRow
            ' The row comes back detached with PackageTypeID already assigned by auto-increment.
            ' It must be passed to AddtypShippingPackagesRow(row) to join the table.
            Return CType(Me.NewRow,typShippingPackagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, whether new, loaded or merged, is built here, which
            ' keeps the casts in the event overrides valid.
            Return New typShippingPackagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base table know the typed row class.
            Return GetType(typShippingPackagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Base RowChanged handlers run first. The typed event is raised only while its backing
            ' field holds a handler.
            If (Not (Me.typShippingPackagesRowChangedEvent) Is Nothing) Then
                RaiseEvent typShippingPackagesRowChanged(Me, New typShippingPackagesRowChangeEvent(CType(e.Row,typShippingPackagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A typed handler that throws aborts the pending change, the same as a base
            ' RowChanging handler that throws.
            If (Not (Me.typShippingPackagesRowChangingEvent) Is Nothing) Then
                RaiseEvent typShippingPackagesRowChanging(Me, New typShippingPackagesRowChangeEvent(CType(e.Row,typShippingPackagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.typShippingPackagesRowDeletedEvent) Is Nothing) Then
                ' The row's current values are no longer readable here, because its state is
                ' already Deleted.
                RaiseEvent typShippingPackagesRowDeleted(Me, New typShippingPackagesRowChangeEvent(CType(e.Row,typShippingPackagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.typShippingPackagesRowDeletingEvent) Is Nothing) Then
                ' Raised before deletion takes effect, while handlers can still read the row's
                ' values.
                RaiseEvent typShippingPackagesRowDeleting(Me, New typShippingPackagesRowChangeEvent(CType(e.Row,typShippingPackagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetypShippingPackagesRow(ByVal row As typShippingPackagesRow)
            ' The row is detached at once, so no pending delete stays behind for a later save.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Same structure as the shipping-rule schema hook. Only the fixed tableTypeName value
            ' differs, and the same whole CustCatalog schema is added or matched.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustCatalog = New CustCatalog()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value identifies which typed table the serialized XML belongs to.
            attribute2.FixedValue = "typShippingPackagesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An existing schema is reused only when its serialized bytes equal the DataSet
            ' schema's.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte. Only a full pass to the end of s1
                            ' counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed whether the method returns early or falls
                    ' through to the add below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no identical schema was found for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class typShippingItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of typShippingItemsRow)
        
    End Class
    
End Class
