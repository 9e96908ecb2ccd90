Option Strict Off
Option Explicit On

Partial Public Class EvtMgmt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeminarInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeminarInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSeminarInfoRow( _
                    ByVal SeminarID As Integer,  _
                    ByVal SeminarTypeID As Integer,  _
                    ByVal SeminarTypeName As String,  _
                    ByVal SeminarCity As String,  _
                    ByVal SeminarState As String,  _
                    ByVal SeminarMealInfo As String,  _
                    ByVal SeminarTimeInfo As String,  _
                    ByVal DateOfSeminar As Date,  _
                    ByVal SeatsAvailable As Integer,  _
                    ByVal TotalSeats As Integer,  _
                    ByVal PriceOfSeminar As Decimal,  _
                    ByVal PriceForGuests As Decimal,  _
                    ByVal GiftCertAmount As Decimal,  _
                    ByVal SeminarEndDate As Date,  _
                    ByVal CancellationDate As Date,  _
                    ByVal EarlyBirdExpDate As Date,  _
                    ByVal EarlyBirdPrice As Decimal,  _
                    ByVal EarlyBirdGuestPrice As Decimal,  _
                    ByVal GiftCertRule As Boolean,  _
                    ByVal IsTest As Boolean,  _
                    ByVal SeminarVenueID As Integer,  _
                    ByVal RegistrationStartDate As Date,  _
                    ByVal RegistrationEndDate As Date,  _
                    ByVal CountryId As Integer,  _
                    ByVal IncludePortfolioAnalysis As Boolean,  _
                    ByVal IsSoldOut As Boolean,  _
                    ByVal IsCancelled As Boolean) As SeminarInfoRow
            Dim rowSeminarInfoRow As SeminarInfoRow = CType(Me.NewRow,SeminarInfoRow)
            Dim columnValuesArray() As Object = New Object() {SeminarID, SeminarTypeID, SeminarTypeName, SeminarCity, SeminarState, SeminarMealInfo, SeminarTimeInfo, DateOfSeminar, SeatsAvailable, TotalSeats, PriceOfSeminar, PriceForGuests, GiftCertAmount, SeminarEndDate, CancellationDate, EarlyBirdExpDate, EarlyBirdPrice, EarlyBirdGuestPrice, GiftCertRule, IsTest, SeminarVenueID, RegistrationStartDate, RegistrationEndDate, CountryId, IncludePortfolioAnalysis, IsSoldOut, IsCancelled}
            rowSeminarInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeminarInfoRow)
            Return rowSeminarInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySeminarID(ByVal SeminarID As Integer) As SeminarInfoRow
            Return CType(Me.Rows.Find(New Object() {SeminarID}),SeminarInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeminarInfoDataTable = CType(MyBase.Clone,SeminarInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeminarInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSeminarID = MyBase.Columns("SeminarID")
            Me.columnSeminarTypeID = MyBase.Columns("SeminarTypeID")
            Me.columnSeminarTypeName = MyBase.Columns("SeminarTypeName")
            Me.columnSeminarCity = MyBase.Columns("SeminarCity")
            Me.columnSeminarState = MyBase.Columns("SeminarState")
            Me.columnSeminarMealInfo = MyBase.Columns("SeminarMealInfo")
            Me.columnSeminarTimeInfo = MyBase.Columns("SeminarTimeInfo")
            Me.columnDateOfSeminar = MyBase.Columns("DateOfSeminar")
            Me.columnSeatsAvailable = MyBase.Columns("SeatsAvailable")
            Me.columnTotalSeats = MyBase.Columns("TotalSeats")
            Me.columnPriceOfSeminar = MyBase.Columns("PriceOfSeminar")
            Me.columnPriceForGuests = MyBase.Columns("PriceForGuests")
            Me.columnGiftCertAmount = MyBase.Columns("GiftCertAmount")
            Me.columnSeminarEndDate = MyBase.Columns("SeminarEndDate")
            Me.columnCancellationDate = MyBase.Columns("CancellationDate")
            Me.columnEarlyBirdExpDate = MyBase.Columns("EarlyBirdExpDate")
            Me.columnEarlyBirdPrice = MyBase.Columns("EarlyBirdPrice")
            Me.columnEarlyBirdGuestPrice = MyBase.Columns("EarlyBirdGuestPrice")
            Me.columnGiftCertRule = MyBase.Columns("GiftCertRule")
            Me.columnIsTest = MyBase.Columns("IsTest")
            Me.columnSeminarVenueID = MyBase.Columns("SeminarVenueID")
            Me.columnRegistrationStartDate = MyBase.Columns("RegistrationStartDate")
            Me.columnRegistrationEndDate = MyBase.Columns("RegistrationEndDate")
            Me.columnCountryId = MyBase.Columns("CountryId")
            Me.columnIncludePortfolioAnalysis = MyBase.Columns("IncludePortfolioAnalysis")
            Me.columnIsSoldOut = MyBase.Columns("IsSoldOut")
            Me.columnIsCancelled = MyBase.Columns("IsCancelled")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSeminarID = New Global.System.Data.DataColumn("SeminarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarID)
            Me.columnSeminarTypeID = New Global.System.Data.DataColumn("SeminarTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarTypeID)
            Me.columnSeminarTypeName = New Global.System.Data.DataColumn("SeminarTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarTypeName)
            Me.columnSeminarCity = New Global.System.Data.DataColumn("SeminarCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarCity)
            Me.columnSeminarState = New Global.System.Data.DataColumn("SeminarState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarState)
            Me.columnSeminarMealInfo = New Global.System.Data.DataColumn("SeminarMealInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarMealInfo)
            Me.columnSeminarTimeInfo = New Global.System.Data.DataColumn("SeminarTimeInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarTimeInfo)
            Me.columnDateOfSeminar = New Global.System.Data.DataColumn("DateOfSeminar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfSeminar)
            Me.columnSeatsAvailable = New Global.System.Data.DataColumn("SeatsAvailable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeatsAvailable)
            Me.columnTotalSeats = New Global.System.Data.DataColumn("TotalSeats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSeats)
            Me.columnPriceOfSeminar = New Global.System.Data.DataColumn("PriceOfSeminar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceOfSeminar)
            Me.columnPriceForGuests = New Global.System.Data.DataColumn("PriceForGuests", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceForGuests)
            Me.columnGiftCertAmount = New Global.System.Data.DataColumn("GiftCertAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftCertAmount)
            Me.columnSeminarEndDate = New Global.System.Data.DataColumn("SeminarEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarEndDate)
            Me.columnCancellationDate = New Global.System.Data.DataColumn("CancellationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellationDate)
            Me.columnEarlyBirdExpDate = New Global.System.Data.DataColumn("EarlyBirdExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarlyBirdExpDate)
            Me.columnEarlyBirdPrice = New Global.System.Data.DataColumn("EarlyBirdPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarlyBirdPrice)
            Me.columnEarlyBirdGuestPrice = New Global.System.Data.DataColumn("EarlyBirdGuestPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarlyBirdGuestPrice)
            Me.columnGiftCertRule = New Global.System.Data.DataColumn("GiftCertRule", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftCertRule)
            Me.columnIsTest = New Global.System.Data.DataColumn("IsTest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTest)
            Me.columnSeminarVenueID = New Global.System.Data.DataColumn("SeminarVenueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeminarVenueID)
            Me.columnRegistrationStartDate = New Global.System.Data.DataColumn("RegistrationStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationStartDate)
            Me.columnRegistrationEndDate = New Global.System.Data.DataColumn("RegistrationEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationEndDate)
            Me.columnCountryId = New Global.System.Data.DataColumn("CountryId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryId)
            Me.columnIncludePortfolioAnalysis = New Global.System.Data.DataColumn("IncludePortfolioAnalysis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludePortfolioAnalysis)
            Me.columnIsSoldOut = New Global.System.Data.DataColumn("IsSoldOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSoldOut)
            Me.columnIsCancelled = New Global.System.Data.DataColumn("IsCancelled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancelled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSeminarID}, true))
            Me.columnSeminarID.AllowDBNull = false
            Me.columnSeminarID.Unique = true
            Me.columnSeminarTypeName.ReadOnly = true
            Me.columnSeminarTypeName.MaxLength = 255
            Me.columnSeminarCity.MaxLength = 100
            Me.columnSeminarState.MaxLength = 100
            Me.columnSeminarMealInfo.ReadOnly = true
            Me.columnSeminarMealInfo.MaxLength = 2147483647
            Me.columnSeminarTimeInfo.ReadOnly = true
            Me.columnSeminarTimeInfo.MaxLength = 500
            Me.columnIncludePortfolioAnalysis.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSeminarInfoRow() As SeminarInfoRow
            Return CType(Me.NewRow,SeminarInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeminarInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeminarInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SeminarInfoRowChanged(Me, New SeminarInfoRowChangeEvent(CType(e.Row,SeminarInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SeminarInfoRowChanging(Me, New SeminarInfoRowChangeEvent(CType(e.Row,SeminarInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SeminarInfoRowDeleted(Me, New SeminarInfoRowChangeEvent(CType(e.Row,SeminarInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SeminarInfoRowDeleting(Me, New SeminarInfoRowChangeEvent(CType(e.Row,SeminarInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSeminarInfoRow(ByVal row As SeminarInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EvtMgmt = New EvtMgmt()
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
            attribute2.FixedValue = "SeminarInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SeminarTypePricesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeminarTypePricesRow)
        
        Private columnSTPriceID As Global.System.Data.DataColumn
        
        Private columnSeminarTypeID As Global.System.Data.DataColumn
        
        Private columnCurrencyID As Global.System.Data.DataColumn
        
        Private columnDefaultPrice As Global.System.Data.DataColumn
        
        Private columnDefaultEBPrice As Global.System.Data.DataColumn
        
        Private columnDefaultGuestPrice As Global.System.Data.DataColumn
        
        Private columnDefaultEBGuestPrice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SeminarTypePrices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STPriceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTPriceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarTypeID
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
        Public ReadOnly Property DefaultPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultEBPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultEBPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultGuestPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultGuestPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultEBGuestPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultEBGuestPrice
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SeminarTypePricesRow
            Get
                Return CType(Me.Rows(index),SeminarTypePricesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarTypePricesRowChanging As SeminarTypePricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarTypePricesRowChanged As SeminarTypePricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarTypePricesRowDeleting As SeminarTypePricesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarTypePricesRowDeleted As SeminarTypePricesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSeminarTypePricesRow(ByVal row As SeminarTypePricesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
