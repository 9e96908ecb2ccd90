' Defines a typed ADO.NET DataSet with a stock table and a sector table. Each table class wraps a
' DataTable and adds typed column references, typed row creation, key lookup and typed change
' events. Columns are built once in InitClass when a table is created fresh. InitVars binds them
' again by name after cloning or deserialization, so the cached fields refer to the table's own
' columns. Stock rows take their Exchange, SectorCode and IndCode values from the first column of
' parent Exchange, Sector and Industry rows. GetTypedTableSchema describes the table for XML
' serialization and adds the dataset schema to a shared schema set only when an identical one is
' not already there.
Option Strict Off
Option Explicit On

Partial Public Class dsStockInfo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockRow)
        
        ''' <summary>
        ''' Cached column objects are assigned by InitClass for a new table or by InitVars for a
        ''' cloned or deserialized one, and the rest of the class reads them directly instead of
        ''' looking columns up by name.
        ''' </summary>
        Private columnStock_ID As Global.System.Data.DataColumn
        
        Private columnSymbol As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SectorCode and IndCode are Short columns whose values come from parent Sector and
        ''' Industry rows when AddStockRow is given those rows.
        ''' </summary>
        Private columnSectorCode As Global.System.Data.DataColumn
        
        Private columnIndCode As Global.System.Data.DataColumn
        
        Private columnFullCompanyName As Global.System.Data.DataColumn
        
        Private columnMarketCap As Global.System.Data.DataColumn
        
        Private columnPrev_Volume As Global.System.Data.DataColumn
        
        Private columnAvgVol As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These four events carry a typed StockRow and are raised by the OnRow* overrides below,
        ''' after the base DataTable handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StockRowChanging As StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StockRowChanged As StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StockRowDeleting As StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event StockRowDeleted As StockRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddStockRow(ByVal row As StockRow)
            ' The row must have been created by this table, for example through NewStockRow,
            ' because DataRowCollection.Add rejects a row that belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddStockRow(ByVal Stock_ID As Integer, ByVal Symbol As String, ByVal CompanyName As String, ByVal parentExchangeRowByFK_Stock_Exchange As ExchangeRow, ByVal parentSectorRowByFK_Stock_Sector As SectorRow, ByVal parentIndustryRowByFK_Stock_Industry As IndustryRow, ByVal FullCompanyName As String, ByVal MarketCap As Single, ByVal Prev_Volume As Long, ByVal AvgVol As Long) As StockRow
            ' NewRow goes through NewRowFromBuilder, so the cast to StockRow always succeeds for
            ' this table.
            Dim rowStockRow As StockRow = CType(Me.NewRow,StockRow)
            ' Values are positional and must follow the column order set in InitClass: slots 3, 4
            ' and 5 are Exchange, SectorCode and IndCode, and they are left as Nothing until
            ' parent rows fill them.
            Dim columnValuesArray() As Object = New Object() {Stock_ID, Symbol, CompanyName, Nothing, Nothing, Nothing, FullCompanyName, MarketCap, Prev_Volume, AvgVol}
            If (Not (parentExchangeRowByFK_Stock_Exchange) Is Nothing) Then
                ' Item 0 of the parent row, its first column, becomes the foreign key value. When
                ' a parent row is Nothing, its slot stays Nothing, ItemArray turns that into the
                ' column default (DBNull), and Rows.Add then throws because these three columns
                ' disallow nulls.
                columnValuesArray(3) = parentExchangeRowByFK_Stock_Exchange(0)
            End If
            If (Not (parentSectorRowByFK_Stock_Sector) Is Nothing) Then
                columnValuesArray(4) = parentSectorRowByFK_Stock_Sector(0)
            End If
            If (Not (parentIndustryRowByFK_Stock_Industry) Is Nothing) Then
                columnValuesArray(5) = parentIndustryRowByFK_Stock_Industry(0)
            End If
            ' Values are converted to the column types when ItemArray is assigned, and the unique
            ' and not-null rules are checked when the row is added on the next line, not here.
            rowStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockRow)
            Return rowStockRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByStock_ID(ByVal Stock_ID As Integer) As StockRow
            ' Rows.Find needs a primary key; InitClass makes Stock_ID the primary key. Find
            ' returns Nothing when no row has this Stock_ID.
            Return CType(Me.Rows.Find(New Object() {Stock_ID}),StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance made by CreateInstance.
            ' InitVars must then run so that the cached column fields refer to the clone's columns
            ' rather than being left unset.
            Dim cln As StockDataTable = CType(MyBase.Clone,StockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it clones or copies, so the result has the
            ' derived type and the StockDataTable cast in Clone is valid.
            Return New StockDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name, so any rename in InitClass must be repeated here, or the
            ' field becomes Nothing and later column access fails.
            Me.columnStock_ID = MyBase.Columns("Stock_ID")
            Me.columnSymbol = MyBase.Columns("Symbol")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnSectorCode = MyBase.Columns("SectorCode")
            Me.columnIndCode = MyBase.Columns("IndCode")
            Me.columnFullCompanyName = MyBase.Columns("FullCompanyName")
            Me.columnMarketCap = MyBase.Columns("MarketCap")
            Me.columnPrev_Volume = MyBase.Columns("Prev_Volume")
            Me.columnAvgVol = MyBase.Columns("AvgVol")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the column ordinals, and the ItemArray
            ' order in AddStockRow depends on them: for example, Stock_ID is at index 0 and AvgVol
            ' at index 9.
            Me.columnStock_ID = New Global.System.Data.DataColumn("Stock_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_ID)
            Me.columnSymbol = New Global.System.Data.DataColumn("Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSymbol)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchange)
            Me.columnSectorCode = New Global.System.Data.DataColumn("SectorCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorCode)
            Me.columnIndCode = New Global.System.Data.DataColumn("IndCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndCode)
            Me.columnFullCompanyName = New Global.System.Data.DataColumn("FullCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullCompanyName)
            Me.columnMarketCap = New Global.System.Data.DataColumn("MarketCap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketCap)
            Me.columnPrev_Volume = New Global.System.Data.DataColumn("Prev_Volume", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrev_Volume)
            Me.columnAvgVol = New Global.System.Data.DataColumn("AvgVol", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgVol)
            ' The final True argument marks this unique constraint as the primary key, which is
            ' what FindByStock_ID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStock_ID}, true))
            Me.columnStock_ID.AllowDBNull = false
            Me.columnStock_ID.Unique = true
            Me.columnSymbol.AllowDBNull = false
            ' DataColumn enforces MaxLength on string values, so a Symbol longer than 15
            ' characters is rejected when assigned, as are longer CompanyName and Exchange values.
            Me.columnSymbol.MaxLength = 15
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.MaxLength = 50
            Me.columnExchange.AllowDBNull = false
            Me.columnExchange.MaxLength = 3
            Me.columnSectorCode.AllowDBNull = false
            ' FullCompanyName, MarketCap, Prev_Volume and AvgVol keep the default AllowDBNull and
            ' may therefore be null.
            Me.columnIndCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStockRow() As StockRow
            ' The returned row is detached: it is not in the table until it is passed to
            ' AddStockRow.
            Return CType(Me.NewRow,StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this factory, which is why every row in this table is a
            ' StockRow.
            Return New StockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base DataTable uses this type to create row arrays of the typed row class.
            Return GetType(StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' StockRowChangedEvent is the backing delegate field that Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, so no event argument object is
            ' built in that case.
            If (Not (Me.StockRowChangedEvent) Is Nothing) Then
                RaiseEvent StockRowChanged(Me, New StockRowChangeEvent(CType(e.Row,StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StockRowChangingEvent) Is Nothing) Then
                ' Changing fires before the change is committed, with the row still holding its
                ' proposed values; the base handler runs first.
                RaiseEvent StockRowChanging(Me, New StockRowChangeEvent(CType(e.Row,StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StockRowDeletedEvent) Is Nothing) Then
                ' By the time Deleted fires the row is in the Deleted state, so its current values
                ' can no longer be read through the typed properties.
                RaiseEvent StockRowDeleted(Me, New StockRowChangeEvent(CType(e.Row,StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StockRowDeletingEvent) Is Nothing) Then
                RaiseEvent StockRowDeleting(Me, New StockRowChangeEvent(CType(e.Row,StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveStockRow(ByVal row As StockRow)
            ' Rows.Remove detaches the row completely. Row.Delete, by contrast, leaves the row
            ' marked Deleted, so an update can still send the delete to a database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The schema type has two wildcard elements, an optional repeating one for an inline
            ' schema and a required one for the diffgram, plus fixed namespace and tableTypeName
            ' attributes. The reader uses these attributes to map the XML back to this table
            ' class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsStockInfo = New dsStockInfo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of inline schema
            ' elements, including none, while the diffgram element below must appear at least
            ' once.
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
            ' Fixing the attribute to the dataset namespace ties the table type to the dataset
            ' schema that is added to the set below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared by content, not by reference. An equal schema already in the
            ' set causes an early return, so the same namespace is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so each comparison sees
                        ' only one schema's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length are compared byte by byte.
                        ' Example: for two 3-byte streams that differ at the second byte, the loop
                        ' stops with s1 at position 2, not 3, so they do not count as a match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add; the Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        ' Closing in Finally releases the streams on every exit path, including
                        ' the early Return and any exception from Write.
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the set has no schema for the namespace, or has none identical
            ' to this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SectorDataTable
        Inherits Global.System.Data.TypedTableBase(Of SectorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that the columns and constraints are set
            ' up as one initialization step before the table is used.
            MyBase.New
            Me.TableName = "Sector"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The source table must belong to a DataSet, because its DataSet settings are read
            ' below. Settings equal to the DataSet's are not copied, so they stay inherited from
            ' whichever DataSet this table joins.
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
            ' Only table-level settings are copied here; columns are not taken from the source
            ' table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then binds the cached column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SectorCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The column properties return the cached fields directly, so they depend on
                ' InitClass or InitVars having run.
                Return Me.columnSectorCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Prev_VolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrev_Volume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvgVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgVol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) keeps this count out of designer property grids; it always
                ' equals Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SectorRow
            Get
                ' An index outside 0 to Count - 1 raises the exception thrown by the Rows
                ' collection.
                Return CType(Me.Rows(index),SectorRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror those of the stock table and hand handlers a SectorRow instead
        ''' of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorRowChanging As SectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorRowChanged As SectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorRowDeleting As SectorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SectorRowDeleted As SectorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSectorRow(ByVal row As SectorRow)
            ' As with AddStockRow, the row must come from this table's NewRow.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSectorRow(ByVal SectorCode As Short, ByVal SectorName As String, ByVal Prev_Volume As Long, ByVal AvgVol As Long) As SectorRow
            Dim rowSectorRow As SectorRow = CType(Me.NewRow,SectorRow)
            ' Values follow the sector column order. For example, AddSectorRow(3, "Energy", 1000,
            ' 800) sets SectorCode 3, SectorName "Energy", Prev_Volume 1000 and AvgVol 800.
            Dim columnValuesArray() As Object = New Object() {SectorCode, SectorName, Prev_Volume, AvgVol}
            rowSectorRow.ItemArray = columnValuesArray
            ' Constraint checks run when the row is added, so a failure here leaves the row
            ' detached and it is never returned.
            Me.Rows.Add(rowSectorRow)
            Return rowSectorRow
        End Function
        
    End Class
    
End Class
