' Defines typed tables inside the dsPortfolios DataSet: one holds per-period portfolio cash
' figures keyed by Portfolio_ID and StartValid, the other holds per-stock positions keyed by
' Portfolio_ID, Stock_ID, _Short and StartValid. Each table creates its columns once in InitClass
' and keeps references to them in fields. InitVars re-binds those fields after Clone or
' deserialization, because the copy has its own column objects. Rows are added from typed value
' lists, with the parent portfolio row supplying the first column, and are looked up through the
' composite primary key. Base row events are re-raised as typed events, and GetTypedTableSchema
' publishes the dataset schema into an XmlSchemaSet without adding an identical copy twice.
Option Strict Off
Option Explicit On

Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Portfolios_NoCurrent_BTDataTable
        Inherits Global.System.Data.TypedTableBase(Of Portfolios_NoCurrent_BTRow)
        
        ''' <summary>
        ''' Cached Portfolio_ID column, the first part of the primary key. InitClass sets it on
        ''' construction and InitVars sets it on a copy. AddPortfolios_NoCurrent_BTRow fills it from
        ''' the parent portfolio row rather than from a parameter.
        ''' </summary>
        Private columnPortfolio_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached StartValid column, the second part of the primary key, so two rows for one
        ''' portfolio must differ in StartValid.
        ''' </summary>
        Private columnStartValid As Global.System.Data.DataColumn
        
        Private columnEndValid As Global.System.Data.DataColumn
        
        Private columnCashBalance As Global.System.Data.DataColumn
        
        Private columnInterest As Global.System.Data.DataColumn
        
        Private columnProfits As Global.System.Data.DataColumn
        
        Private columnContribution As Global.System.Data.DataColumn
        
        Private columnTotCommission As Global.System.Data.DataColumn
        
        Private columnInitialized As Global.System.Data.DataColumn
        
        Private columnInvestment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPortfolios_NoCurrent_BTRow(ByVal parentPortfoliosRowByFK_Portfolios_Portfolios_NoCurrent_BT As PortfoliosRow, ByVal StartValid As Date, ByVal EndValid As Date, ByVal CashBalance As Decimal, ByVal Interest As Decimal, ByVal Profits As Decimal, ByVal Contribution As Decimal, ByVal TotCommission As Decimal, ByVal Initialized As Boolean, ByVal Investment As Decimal) As Portfolios_NoCurrent_BTRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for this table.
            Dim rowPortfolios_NoCurrent_BTRow As Portfolios_NoCurrent_BTRow = CType(Me.NewRow,Portfolios_NoCurrent_BTRow)
            ' The value order must match the column order created in InitClass. Slot 0 is
            ' Portfolio_ID and is left Nothing here, because it is taken from the parent row
            ' below.
            Dim columnValuesArray() As Object = New Object() {Nothing, StartValid, EndValid, CashBalance, Interest, Profits, Contribution, TotCommission, Initialized, Investment}
            ' When no parent row is passed, slot 0 stays Nothing and Portfolio_ID gets no value
            ' from a parent. Portfolio_ID does not allow DBNull, so the add below depends on the
            ' column still getting a value.
            If (Not (parentPortfoliosRowByFK_Portfolios_Portfolios_NoCurrent_BT) Is Nothing) Then
                ' Takes the parent row's first column as the portfolio ID. For example, a parent
                ' whose first column is 7 produces a child row with Portfolio_ID 7, which links
                ' the two rows.
                columnValuesArray(0) = parentPortfoliosRowByFK_Portfolios_Portfolios_NoCurrent_BT(0)
            End If
            ' Setting ItemArray fills every column in one step, in the positions fixed by
            ' InitClass; a value that does not fit a column's type makes this assignment fail.
            rowPortfolios_NoCurrent_BTRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. A second row with the same Portfolio_ID and
            ' StartValid is rejected with a ConstraintException, and the row never joins the
            ' table.
            Me.Rows.Add(rowPortfolios_NoCurrent_BTRow)
            Return rowPortfolios_NoCurrent_BTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPortfolio_IDStartValid(ByVal Portfolio_ID As Integer, ByVal StartValid As Date) As Portfolios_NoCurrent_BTRow
            ' Rows.Find works only because InitClass marks the unique constraint as the primary
            ' key. The key values must be given in key order, Portfolio_ID then StartValid.
            ' Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {Portfolio_ID, StartValid}),Portfolios_NoCurrent_BTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the data, and builds the new table through
            ' CreateInstance. The field references still point at this table's columns, so
            ' InitVars re-binds them to the clone's own columns.
            Dim cln As Portfolios_NoCurrent_BTDataTable = CType(MyBase.Clone,Portfolios_NoCurrent_BTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class build copies of the typed class instead of a plain DataTable, so
            ' the cast in Clone succeeds.
            Return New Portfolios_NoCurrent_BTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. These names must match the names given in InitClass,
            ' or the field is left Nothing and its typed accessors fail.
            Me.columnPortfolio_ID = MyBase.Columns("Portfolio_ID")
            Me.columnStartValid = MyBase.Columns("StartValid")
            Me.columnEndValid = MyBase.Columns("EndValid")
            Me.columnCashBalance = MyBase.Columns("CashBalance")
            Me.columnInterest = MyBase.Columns("Interest")
            Me.columnProfits = MyBase.Columns("Profits")
            Me.columnContribution = MyBase.Columns("Contribution")
            Me.columnTotCommission = MyBase.Columns("TotCommission")
            Me.columnInitialized = MyBase.Columns("Initialized")
            Me.columnInvestment = MyBase.Columns("Investment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column creation order fixes each column's index, which ItemArray in
            ' AddPortfolios_NoCurrent_BTRow relies on. Portfolio_ID is index 0 and Investment is
            ' index 9.
            Me.columnPortfolio_ID = New Global.System.Data.DataColumn("Portfolio_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfolio_ID)
            Me.columnStartValid = New Global.System.Data.DataColumn("StartValid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartValid)
            Me.columnEndValid = New Global.System.Data.DataColumn("EndValid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndValid)
            Me.columnCashBalance = New Global.System.Data.DataColumn("CashBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashBalance)
            Me.columnInterest = New Global.System.Data.DataColumn("Interest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterest)
            Me.columnProfits = New Global.System.Data.DataColumn("Profits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfits)
            Me.columnContribution = New Global.System.Data.DataColumn("Contribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContribution)
            Me.columnTotCommission = New Global.System.Data.DataColumn("TotCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCommission)
            Me.columnInitialized = New Global.System.Data.DataColumn("Initialized", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialized)
            Me.columnInvestment = New Global.System.Data.DataColumn("Investment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestment)
            ' The last argument, true, makes this unique constraint the table's primary key. That
            ' enables Rows.Find and rejects duplicate (Portfolio_ID, StartValid) pairs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPortfolio_ID, Me.columnStartValid}, true))
            ' Only the two key columns refuse DBNull; every other column may stay null.
            Me.columnPortfolio_ID.AllowDBNull = false
            Me.columnStartValid.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPortfolios_NoCurrent_BTRow() As Portfolios_NoCurrent_BTRow
            ' Returns a detached row whose columns hold their defaults. The row is not part of the
            ' table until it is passed to Rows.Add.
            Return CType(Me.NewRow,Portfolios_NoCurrent_BTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row in the table is a
            ' Portfolios_NoCurrent_BTRow.
            Return New Portfolios_NoCurrent_BTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to expect when it builds or loads rows.
            Return GetType(Portfolios_NoCurrent_BTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first and raises the untyped RowChanged event. The typed event
            ' follows, and only when a handler is attached, so no argument object is built
            ' otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.Portfolios_NoCurrent_BTRowChangedEvent) Is Nothing) Then
                ' The cast is valid because NewRowFromBuilder produces every row of this table.
                RaiseEvent Portfolios_NoCurrent_BTRowChanged(Me, New Portfolios_NoCurrent_BTRowChangeEvent(CType(e.Row,Portfolios_NoCurrent_BTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, so handlers see the row in its pending state.
            MyBase.OnRowChanging(e)
            If (Not (Me.Portfolios_NoCurrent_BTRowChangingEvent) Is Nothing) Then
                RaiseEvent Portfolios_NoCurrent_BTRowChanging(Me, New Portfolios_NoCurrent_BTRowChangeEvent(CType(e.Row,Portfolios_NoCurrent_BTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted; the row's current values are no longer
            ' readable at this point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Portfolios_NoCurrent_BTRowDeletedEvent) Is Nothing) Then
                RaiseEvent Portfolios_NoCurrent_BTRowDeleted(Me, New Portfolios_NoCurrent_BTRowChangeEvent(CType(e.Row,Portfolios_NoCurrent_BTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Portfolios_NoCurrent_BTRowDeletingEvent) Is Nothing) Then
                RaiseEvent Portfolios_NoCurrent_BTRowDeleting(Me, New Portfolios_NoCurrent_BTRowChangeEvent(CType(e.Row,Portfolios_NoCurrent_BTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePortfolios_NoCurrent_BTRow(ByVal row As Portfolios_NoCurrent_BTRow)
            ' Rows.Remove deletes the row and accepts the change at once. The row leaves the table
            ' without staying behind in a Deleted state.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table. The type is a sequence that allows any
            ' number of XML Schema elements and requires one diffgram element, plus two fixed
            ' attributes that name the dataset namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPortfolios = New dsPortfolios()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required at minimum; with no MaxOccurs set it
            ' defaults to one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fresh dataset instance supplies the namespace, so the value does not depend on any
            ' loaded data.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Portfolios_NoCurrent_BTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' byte by byte with this dataset's schema, so an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once and then compared against every
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written, so bytes from an earlier
                        ' candidate cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances through both streams while the bytes agree. It stops at the
                            ' end of s1 or at the first differing byte, where both positions sit
                            ' one byte past the mismatch.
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
                    ' Runs on every exit, including the early Return, so both memory streams are
                    ' always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte;
            ' the dataset schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CurrentHoldings_BTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurrentHoldings_BTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Sets the table name and builds the columns between BeginInit and EndInit.
            ' Constraints and expressions are therefore validated once, after every column exists.
            MyBase.New
            Me.TableName = "CurrentHoldings_BT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies table-level settings from an existing table. It reads table.DataSet, so the
            ' source table must belong to a DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. Otherwise this table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. For example, en-US against en-US is
            ' treated as equal and not copied.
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
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then points the fields at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Portfolio_IDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column. The value is Nothing until InitClass or InitVars has
                ' set the field.
                Return Me.columnPortfolio_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Stock_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PositionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPositions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenTransactionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenTransactions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted, since it
                ' reads Rows.Count directly.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CurrentHoldings_BTRow
            Get
                ' Indexes the Rows collection directly, so an index outside 0 to Count-1 throws
                ' instead of returning Nothing.
                Return CType(Me.Rows(index),CurrentHoldings_BTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the row-change overrides only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentHoldings_BTRowChanging As CurrentHoldings_BTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentHoldings_BTRowChanged As CurrentHoldings_BTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentHoldings_BTRowDeleting As CurrentHoldings_BTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentHoldings_BTRowDeleted As CurrentHoldings_BTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCurrentHoldings_BTRow(ByVal row As CurrentHoldings_BTRow)
            ' The row must have been created by this table's NewRow; adding a row that belongs to
            ' another table throws an ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCurrentHoldings_BTRow(ByVal parentPortfoliosRowByFK_Portfolios_CurrentHoldings_BT As PortfoliosRow, ByVal Stock_ID As Integer, ByVal _Short As Byte, ByVal StartValid As Date, ByVal EndValid As Date, ByVal Quantity As Decimal, ByVal CostBasis As Decimal, ByVal IMV As Decimal, ByVal Contribution As Decimal, ByVal PurchaseDate As Date, ByVal Positions As Integer, ByVal OpenTransactions As String) As CurrentHoldings_BTRow
            ' NewRow returns a CurrentHoldings_BTRow, so the cast holds.
            Dim rowCurrentHoldings_BTRow As CurrentHoldings_BTRow = CType(Me.NewRow,CurrentHoldings_BTRow)
            ' Twelve values in column order. Slot 0 is Portfolio_ID, filled from the parent below,
            ' and slot 2 is the _Short byte that forms part of the key.
            Dim columnValuesArray() As Object = New Object() {Nothing, Stock_ID, _Short, StartValid, EndValid, Quantity, CostBasis, IMV, Contribution, PurchaseDate, Positions, OpenTransactions}
            ' With no parent row, Portfolio_ID gets no value from a parent, and the add depends on
            ' that key column still receiving one.
            If (Not (parentPortfoliosRowByFK_Portfolios_CurrentHoldings_BT) Is Nothing) Then
                ' The parent's first column becomes Portfolio_ID, the same linking rule used for
                ' the portfolio cash table.
                columnValuesArray(0) = parentPortfoliosRowByFK_Portfolios_CurrentHoldings_BT(0)
            End If
            rowCurrentHoldings_BTRow.ItemArray = columnValuesArray
            ' Rows.Add applies the table's constraints. A duplicate four-part key or a rejected
            ' null stops the add with an exception, and the row is not added.
            Me.Rows.Add(rowCurrentHoldings_BTRow)
            Return rowCurrentHoldings_BTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPortfolio_IDStock_ID_ShortStartValid(ByVal Portfolio_ID As Integer, ByVal Stock_ID As Integer, ByVal _Short As Byte, ByVal StartValid As Date) As CurrentHoldings_BTRow
            ' Looks a row up by its four-part key in key order: Portfolio_ID, Stock_ID, _Short,
            ' StartValid. The same stock can therefore appear as a long row and a short row for
            ' the same date, and Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {Portfolio_ID, Stock_ID, _Short, StartValid}),CurrentHoldings_BTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in the other table, the copied table has its own column objects, so InitVars must
            ' run before the typed column properties are used on it.
            Dim cln As CurrentHoldings_BTDataTable = CType(MyBase.Clone,CurrentHoldings_BTDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
