' Defines two typed DataTables inside the CustCatalog DataSet. Each table has the same eight
' columns: a subscription price item key, product type, payment frequency, a choice label, price,
' a long mask value, currency and a USD equivalent. InitClass builds the columns and the key
' constraint, and InitVars later rebinds the column fields to an existing column collection after
' cloning or deserialization. NewRow routes through NewRowFromBuilder to produce typed rows, and
' the Add overloads fill ItemArray in column order. Base row events are re-raised as typed events,
' and GetTypedTableSchema supplies an XML schema type that registers the DataSet schema only when
' an identical one is not already in the set.
Option Strict Off
Option Explicit On

Partial Public Class CustCatalog
    Inherits DataSet
    
    Partial Public Class NewSubscriptionAddOnChoicesDataTable
        Inherits TypedTableBase(Of NewSubscriptionAddOnChoicesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyIDColumn() As DataColumn
            Get
                ' Returns whatever InitClass or InitVars last assigned, so it is Nothing on an
                ' instance where neither has run.
                Return Me.columnCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USDEquivColumn() As DataColumn
            Get
                Return Me.columnUSDEquiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count, so rows that were marked Deleted still count until
                ' AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NewSubscriptionAddOnChoicesRow
            Get
                ' The index is zero-based and is passed straight to the row collection, so an
                ' out-of-range value throws there. The cast succeeds because rows in this table
                ' are built by NewRowFromBuilder as the typed class.
                Return CType(Me.Rows(index),NewSubscriptionAddOnChoicesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNewSubscriptionAddOnChoicesRow(ByVal row As NewSubscriptionAddOnChoicesRow)
            ' The row must come from this table's NewRow and be detached. Adding a row owned by
            ' another table, a duplicate SubItemPriceID, or a null in a non-null column throws
            ' instead of adding.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNewSubscriptionAddOnChoicesRow(ByVal SubItemPriceID As Integer, ByVal ProductTypeID As Integer, ByVal PaymentFrequencyID As Integer, ByVal ProductChoice As String, ByVal price As Decimal, ByVal maskvalue As Long, ByVal CurrencyID As Integer, ByVal USDEquiv As Decimal) As NewSubscriptionAddOnChoicesRow
            Dim rowNewSubscriptionAddOnChoicesRow As NewSubscriptionAddOnChoicesRow = CType(Me.NewRow,NewSubscriptionAddOnChoicesRow)
            ' The array order must match the order in which InitClass adds the columns. For
            ' example, (7, 2, 1, "Basic", 9.99D, 4L, 1, 9.99D) puts 7 into SubItemPriceID and 4
            ' into maskvalue, and swapping either list silently misplaces the values.
            Dim columnValuesArray() As Object = New Object() {SubItemPriceID, ProductTypeID, PaymentFrequencyID, ProductChoice, price, maskvalue, CurrencyID, USDEquiv}
            ' Assigns all eight values at once on the detached row, so column type and length
            ' rules are checked here before the row joins the table.
            rowNewSubscriptionAddOnChoicesRow.ItemArray = columnValuesArray
            ' This is where the primary key is checked: a second row with an existing
            ' SubItemPriceID raises a ConstraintException, and the row is not added.
            Me.Rows.Add(rowNewSubscriptionAddOnChoicesRow)
            Return rowNewSubscriptionAddOnChoicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySubItemPriceID(ByVal SubItemPriceID As Integer) As NewSubscriptionAddOnChoicesRow
            ' Find searches the table's primary key, which InitClass sets to SubItemPriceID
            ' through the unique constraint created as a primary key. A missing key returns
            ' Nothing rather than throwing, so callers must test the result.
            Return CType(Me.Rows.Find(New Object() {SubItemPriceID}),NewSubscriptionAddOnChoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance, so the cast to the typed
            ' table holds. InitVars must then run so the typed column properties point at the
            ' clone's own columns.
            Dim cln As NewSubscriptionAddOnChoicesDataTable = CType(MyBase.Clone,NewSubscriptionAddOnChoicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base table whenever it needs a fresh instance of the same typed class,
            ' such as in Clone.
            Return New NewSubscriptionAddOnChoicesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name, so these strings must match those in InitClass.
            ' A name with no matching column leaves the field Nothing, and the matching column
            ' property then returns Nothing.
            Me.columnSubItemPriceID = MyBase.Columns("SubItemPriceID")
            Me.columnProductTypeID = MyBase.Columns("ProductTypeID")
            Me.columnPaymentFrequencyID = MyBase.Columns("PaymentFrequencyID")
            Me.columnProductChoice = MyBase.Columns("ProductChoice")
            Me.columnprice = MyBase.Columns("price")
            Me.columnmaskvalue = MyBase.Columns("maskvalue")
            Me.columnCurrencyID = MyBase.Columns("CurrencyID")
            Me.columnUSDEquiv = MyBase.Columns("USDEquiv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in XML
            ' output.
            Me.columnSubItemPriceID = New DataColumn("SubItemPriceID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubItemPriceID)
            Me.columnProductTypeID = New DataColumn("ProductTypeID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductTypeID)
            Me.columnPaymentFrequencyID = New DataColumn("PaymentFrequencyID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentFrequencyID)
            Me.columnProductChoice = New DataColumn("ProductChoice", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductChoice)
            Me.columnprice = New DataColumn("price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columnmaskvalue = New DataColumn("maskvalue", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaskvalue)
            Me.columnCurrencyID = New DataColumn("CurrencyID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyID)
            Me.columnUSDEquiv = New DataColumn("USDEquiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSDEquiv)
            ' The final True makes this constraint the table's primary key, which
            ' FindBySubItemPriceID depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSubItemPriceID}, true))
            ' Together with the constraint, these two settings make SubItemPriceID a required,
            ' non-repeating key.
            Me.columnSubItemPriceID.AllowDBNull = false
            Me.columnSubItemPriceID.Unique = true
            ' ProductTypeID, PaymentFrequencyID and price reject DBNull. ProductChoice, maskvalue,
            ' CurrencyID and USDEquiv are left nullable.
            Me.columnProductTypeID.AllowDBNull = false
            Me.columnPaymentFrequencyID.AllowDBNull = false
            ' Once a row is in the table, ProductChoice cannot be edited. Values longer than 151
            ' characters are rejected by the length limit.
            Me.columnProductChoice.ReadOnly = true
            Me.columnProductChoice.MaxLength = 151
            Me.columnprice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNewSubscriptionAddOnChoicesRow() As NewSubscriptionAddOnChoicesRow
            ' Returns a detached row with empty values. It joins the table only when passed to
            ' AddNewSubscriptionAddOnChoicesRow.
            Return CType(Me.NewRow,NewSubscriptionAddOnChoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by NewRow, and the reason every cast of NewRow to the typed row in this class
            ' succeeds.
            Return New NewSubscriptionAddOnChoicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it builds typed row arrays.
            Return GetType(NewSubscriptionAddOnChoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers. The typed event is raised only when at least one handler is
            ' attached, and it carries the same action.
            MyBase.OnRowChanged(e)
            If (Not (Me.NewSubscriptionAddOnChoicesRowChangedEvent) Is Nothing) Then
                RaiseEvent NewSubscriptionAddOnChoicesRowChanged(Me, New NewSubscriptionAddOnChoicesRowChangeEvent(CType(e.Row,NewSubscriptionAddOnChoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' A handler that throws here stops the pending change, so subscribers to the typed
            ' event can veto edits.
            MyBase.OnRowChanging(e)
            If (Not (Me.NewSubscriptionAddOnChoicesRowChangingEvent) Is Nothing) Then
                RaiseEvent NewSubscriptionAddOnChoicesRowChanging(Me, New NewSubscriptionAddOnChoicesRowChangeEvent(CType(e.Row,NewSubscriptionAddOnChoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers cannot read its current
            ' values without an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.NewSubscriptionAddOnChoicesRowDeletedEvent) Is Nothing) Then
                RaiseEvent NewSubscriptionAddOnChoicesRowDeleted(Me, New NewSubscriptionAddOnChoicesRowChangeEvent(CType(e.Row,NewSubscriptionAddOnChoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.NewSubscriptionAddOnChoicesRowDeletingEvent) Is Nothing) Then
                RaiseEvent NewSubscriptionAddOnChoicesRowDeleting(Me, New NewSubscriptionAddOnChoicesRowChangeEvent(CType(e.Row,NewSubscriptionAddOnChoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNewSubscriptionAddOnChoicesRow(ByVal row As NewSubscriptionAddOnChoicesRow)
            ' Rows.Remove takes the row out of the table instead of only marking it Deleted. No
            ' pending deletion remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type used for XML serialization of this table: a sequence of two
            ' open content slots plus fixed attributes naming the DataSet namespace and table
            ' type. As a side effect, it makes sure the DataSet's own schema is present in the
            ' supplied set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustCatalog = New CustCatalog()
            ' The first slot accepts any number of elements from the XML Schema namespace, from
            ' zero up to unbounded, expressed as Decimal.MaxValue. Lax processing validates them
            ' only where a matching definition exists.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second slot requires at least one element from the diffgram namespace, which
            ' carries the table's row data and change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means a reader of the schema can learn the owning DataSet's namespace
            ' and the table type name without parsing any data.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NewSubscriptionAddOnChoicesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Obtains the DataSet schema that may need registering; the code below decides whether
            ' to add it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is compared byte by
            ' byte with the DataSet schema, so an identical schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate schema
                        ' without data from the previous one leaking in.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for any candidate that
                        ' cannot match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first differing byte or at the end of s1. For example, if two
                            ' 1200-byte schemas differ at index 500, the loop stops with s1 at
                            ' position 501.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered for the namespace or none matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NewSubscriptionChoicesDataTable
        Inherits TypedTableBase(Of NewSubscriptionChoicesRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the columns and constraints are set up
        ''' as one batch before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NewSubscriptionChoices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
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
            ' The base constructor restores the schema and data from the serialization info.
            ' InitVars then binds the typed column fields to those restored columns, since
            ' InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubItemPriceIDColumn() As DataColumn
            Get
                ' Like the other column properties, it depends on InitClass or InitVars having set
                ' the field.
                Return Me.columnSubItemPriceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProductTypeIDColumn() As DataColumn
            Get
                Return Me.columnProductTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentFrequencyIDColumn() As DataColumn
            Get
                Return Me.columnPaymentFrequencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProductChoiceColumn() As DataColumn
            Get
                Return Me.columnProductChoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priceColumn() As DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maskvalueColumn() As DataColumn
            Get
                Return Me.columnmaskvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyIDColumn() As DataColumn
            Get
                Return Me.columnCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USDEquivColumn() As DataColumn
            Get
                Return Me.columnUSDEquiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NewSubscriptionChoicesRow
            Get
                ' Throws for an index outside 0 to Count - 1.
                Return CType(Me.Rows(index),NewSubscriptionChoicesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers receive the typed row and the action rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NewSubscriptionChoicesRowChanging As NewSubscriptionChoicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NewSubscriptionChoicesRowChanged As NewSubscriptionChoicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NewSubscriptionChoicesRowDeleting As NewSubscriptionChoicesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NewSubscriptionChoicesRowDeleted As NewSubscriptionChoicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNewSubscriptionChoicesRow(ByVal row As NewSubscriptionChoicesRow)
            ' The same rules apply as for the add-on table: the row must be detached, from this
            ' table's NewRow, and carry a new key value.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNewSubscriptionChoicesRow(ByVal SubItemPriceID As Integer, ByVal ProductTypeID As Integer, ByVal PaymentFrequencyID As Integer, ByVal ProductChoice As String, ByVal price As Decimal, ByVal maskvalue As Long, ByVal CurrencyID As Integer, ByVal USDEquiv As Decimal) As NewSubscriptionChoicesRow
            Dim rowNewSubscriptionChoicesRow As NewSubscriptionChoicesRow = CType(Me.NewRow,NewSubscriptionChoicesRow)
            ' Values go in column order. USDEquiv is stored as given, and nothing here derives it
            ' from price and CurrencyID, so callers must supply a consistent pair.
            Dim columnValuesArray() As Object = New Object() {SubItemPriceID, ProductTypeID, PaymentFrequencyID, ProductChoice, price, maskvalue, CurrencyID, USDEquiv}
            rowNewSubscriptionChoicesRow.ItemArray = columnValuesArray
            ' The row is added only if every column rule and the key constraint hold; otherwise
            ' the exception propagates and the filled row stays detached.
            Me.Rows.Add(rowNewSubscriptionChoicesRow)
            Return rowNewSubscriptionChoicesRow
        End Function
        
    End Class
    
End Class
