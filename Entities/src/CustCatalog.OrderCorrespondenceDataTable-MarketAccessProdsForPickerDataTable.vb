' Defines strongly typed DataTable classes nested in the CustCatalog DataSet, each of which wraps
' a base DataTable so callers work with typed rows, typed column accessors and typed row events.
' The fully shown ShippingPricesDataTable builds its columns and primary key in InitClass when
' newly constructed. When the base class builds the table another way (cloning or
' deserialization), InitVars instead rebinds the cached column fields by name. Base row
' notifications are forwarded as typed events only when a handler is attached. GetTypedTableSchema
' gives XML serialization a wrapper type and adds the CustCatalog schema to the caller's schema
' set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class CustCatalog
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderCorrespondenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrderCorrespondenceRow)
        
        ''' <summary>
        ''' Lets the base DataTable run its own change handling first, then re-raises the
        ''' notification as a typed OrderCorrespondenceRowChangeEvent carrying the same row and
        ''' DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' OrderCorrespondenceRowChangingEvent is the hidden field Visual Basic creates for the
            ' event; it is Nothing while no handler is attached, so no event-args object is built
            ' in that case.
            If (Not (Me.OrderCorrespondenceRowChangingEvent) Is Nothing) Then
                RaiseEvent OrderCorrespondenceRowChanging(Me, New OrderCorrespondenceRowChangeEvent(CType(e.Row,OrderCorrespondenceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row in this table has been deleted, forwarding the base notification as a
        ''' typed event when anyone listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrderCorrespondenceRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrderCorrespondenceRowDeleted(Me, New OrderCorrespondenceRowChangeEvent(CType(e.Row,OrderCorrespondenceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row is deleted; because the base handler runs first, typed listeners see
        ''' the row while its deletion is still in progress.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrderCorrespondenceRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrderCorrespondenceRowDeleting(Me, New OrderCorrespondenceRowChangeEvent(CType(e.Row,OrderCorrespondenceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts that change at once, so no pending
        ''' deletion is left for a later database update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOrderCorrespondenceRow(ByVal row As OrderCorrespondenceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called by XML serialization through XmlSchemaProviderAttribute: returns a complex type
        ''' for this table and makes sure the CustCatalog schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustCatalog = New CustCatalog()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, so an
            ' inline schema may precede the data; Lax validates them only where a declaration is
            ' known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one diffgram element, the format DataSet uses
            ' to write rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes tie the wrapper type to this
            ' DataSet's namespace and to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrderCorrespondenceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of a freshly built CustCatalog is what gets compared against, and
            ' possibly added to, the caller's set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for that target namespace, each is serialized and
            ' compared byte for byte with dsSchema so that an equal schema is not added a second
            ' time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once to s1; every candidate is rewritten into the same
                    ' s2 buffer.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes so that lengths and
                        ' contents compare only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule a candidate out at once; e.g. 1200 bytes against
                        ' 1180 never enters the byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test; the scan stops at the end of
                            ' s1 or at the first pair of unequal bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the existing schema
                            ' is kept and the method returns without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers whether the loop returns early,
                    ' completes, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no candidate matched; dsSchema is
            ' added and the same wrapper type is returned as on the early path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ShippingPricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShippingPricesRow)
        
        ''' <summary>
        ''' Column fields are cached so the typed properties avoid a name lookup; they are set in
        ''' InitClass or InitVars and must be rebound whenever the column collection is rebuilt.
        ''' </summary>
        Private columnSMPriceID As Global.System.Data.DataColumn
        
        Private columnShippingMethodID As Global.System.Data.DataColumn
        
        Private columnCurrencyID As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnUSDEquiv As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor for a new, empty table: names it ShippingPrices and creates its
        ''' columns and key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShippingPrices"
            ' BeginInit and EndInit bracket InitClass so the table treats column and constraint
            ' setup as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without adding columns or rows; table
        ''' must belong to a DataSet, since table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where they differ from the owning DataSet, so values that
            ' match remain inherited from the DataSet rather than being pinned on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two CultureInfo objects for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores columns and rows from info, then InitVars
        ''' points the cached fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMPriceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMPriceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShippingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USDEquivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSDEquiv
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers; it reports the same number as Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row at index to the typed row class; an index outside 0 to Count minus 1
        ''' fails in the base row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShippingPricesRow
            Get
                Return CType(Me.Rows(index),ShippingPricesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, raised from the overrides further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ShippingPricesRowChanging As ShippingPricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ShippingPricesRowChanged As ShippingPricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ShippingPricesRowDeleting As ShippingPricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ShippingPricesRowDeleted As ShippingPricesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already created by NewShippingPricesRow; the row's non-null columns must hold
        ''' values before the add succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddShippingPricesRow(ByVal row As ShippingPricesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call; for example (3, 2, 9.50, 10.40) yields a row whose
        ''' SMPriceID comes from the auto-increment counter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddShippingPricesRow(ByVal ShippingMethodID As Integer, ByVal CurrencyID As Integer, ByVal Price As Decimal, ByVal USDEquiv As Decimal) As ShippingPricesRow
            Dim rowShippingPricesRow As ShippingPricesRow = CType(Me.NewRow,ShippingPricesRow)
            ' The array order must match the column order added in InitClass; the leading Nothing
            ' keeps the generated SMPriceID, which is read-only and cannot be supplied.
            Dim columnValuesArray() As Object = New Object() {Nothing, ShippingMethodID, CurrencyID, Price, USDEquiv}
            rowShippingPricesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShippingPricesRow)
            Return rowShippingPricesRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key set in InitClass; returns Nothing when no row has that
        ''' SMPriceID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySMPriceID(ByVal SMPriceID As Integer) As ShippingPricesRow
            Return CType(Me.Rows.Find(New Object() {SMPriceID}),ShippingPricesRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance; InitVars then rebinds the copy's
        ''' cached fields to the copy's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShippingPricesDataTable = CType(MyBase.Clone,ShippingPricesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new empty table of the same kind, so clones
        ''' and copies stay ShippingPricesDataTable rather than plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShippingPricesDataTable()
        End Function
        
        ''' <summary>
        ''' Each name must match a column created in InitClass; a name that is absent leaves its
        ''' field Nothing and the matching property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSMPriceID = MyBase.Columns("SMPriceID")
            Me.columnShippingMethodID = MyBase.Columns("ShippingMethodID")
            Me.columnCurrencyID = MyBase.Columns("CurrencyID")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnUSDEquiv = MyBase.Columns("USDEquiv")
        End Sub
        
        ''' <summary>
        ''' Column order set here is the order expected by ItemArray in AddShippingPricesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSMPriceID = New Global.System.Data.DataColumn("SMPriceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMPriceID)
            Me.columnShippingMethodID = New Global.System.Data.DataColumn("ShippingMethodID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingMethodID)
            Me.columnCurrencyID = New Global.System.Data.DataColumn("CurrencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyID)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUSDEquiv = New Global.System.Data.DataColumn("USDEquiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSDEquiv)
            ' The final argument true makes this constraint the primary key, which is what allows
            ' Rows.Find in FindBySMPriceID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSMPriceID}, true))
            ' With the default seed of 0 and step of 1, the first row added gets SMPriceID 0, the
            ' next 1, and so on; ReadOnly stops the value being changed after the row is added.
            Me.columnSMPriceID.AutoIncrement = true
            Me.columnSMPriceID.AllowDBNull = false
            Me.columnSMPriceID.ReadOnly = true
            Me.columnSMPriceID.Unique = true
            ' ShippingMethodID, CurrencyID and Price must hold values before a row is added;
            ' USDEquiv is left nullable.
            Me.columnShippingMethodID.AllowDBNull = false
            Me.columnCurrencyID.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not part of the table until
        ''' passed to AddShippingPricesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewShippingPricesRow() As ShippingPricesRow
            Return CType(Me.NewRow,ShippingPricesRow)
        End Function
        
        ''' <summary>
        ''' NewRow creates rows through this override, which is why the casts to ShippingPricesRow
        ''' elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShippingPricesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShippingPricesRow)
        End Function
        
        ''' <summary>
        ''' Runs after a change is committed to a row; the typed event is raised after the base
        ''' handler and only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShippingPricesRowChangedEvent) Is Nothing) Then
                RaiseEvent ShippingPricesRowChanged(Me, New ShippingPricesRowChangeEvent(CType(e.Row,ShippingPricesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row change takes effect, carrying the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShippingPricesRowChangingEvent) Is Nothing) Then
                RaiseEvent ShippingPricesRowChanging(Me, New ShippingPricesRowChangeEvent(CType(e.Row,ShippingPricesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after deletion; the row is then in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShippingPricesRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShippingPricesRowDeleted(Me, New ShippingPricesRowChangeEvent(CType(e.Row,ShippingPricesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShippingPricesRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShippingPricesRowDeleting(Me, New ShippingPricesRowChangeEvent(CType(e.Row,ShippingPricesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright through Rows.Remove, leaving no pending deletion behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveShippingPricesRow(ByVal row As ShippingPricesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same procedure as the OrderCorrespondence version: only the tableTypeName value differs,
        ''' and the schema-set lookup and byte comparison work identically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "ShippingPricesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already in xs under the CustCatalog namespace are compared byte for byte
            ' with the dataset's own schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the shared buffer before each candidate is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, stopping at the end of s1 or at the
                            ' first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' reused.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both buffers are closed on every path out of the Try block.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No equal schema was found, so the dataset schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MarketAccessProdsForPickerDataTable
        Inherits Global.System.Data.TypedTableBase(Of MarketAccessProdsForPickerRow)
        
        ''' <summary>
        ''' Public constructor: names the table MarketAccessProdsForPicker and runs InitClass
        ''' between BeginInit and EndInit, the same pattern as ShippingPricesDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MarketAccessProdsForPicker"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
