Partial Public Class dsEvents
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeminarGuestRegistrationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeminarGuestRegistrationsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsEvents = New dsEvents
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SeminarGuestRegistrationsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub SeminarGuestRegistrationsDataTable_SeminarGuestRegistrationsRowChanging(ByVal sender As System.Object, ByVal e As SeminarGuestRegistrationsRowChangeEvent)
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SeminarInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeminarInfoRow)
        
        Private columnSeminarID As Global.System.Data.DataColumn
        
        Private columnSeminarTypeID As Global.System.Data.DataColumn
        
        Private columnSeminarCity As Global.System.Data.DataColumn
        
        Private columnSeminarState As Global.System.Data.DataColumn
        
        Private columnSeminarMealInfo As Global.System.Data.DataColumn
        
        Private columnSeminarTimeInfo As Global.System.Data.DataColumn
        
        Private columnDateOfSeminar As Global.System.Data.DataColumn
        
        Private columnSeatsAvailable As Global.System.Data.DataColumn
        
        Private columnTotalSeats As Global.System.Data.DataColumn
        
        Private columnPriceOfSeminar As Global.System.Data.DataColumn
        
        Private columnPriceForGuests As Global.System.Data.DataColumn
        
        Private columnGiftCertAmount As Global.System.Data.DataColumn
        
        Private columnSeminarEndDate As Global.System.Data.DataColumn
        
        Private columnCancellationDate As Global.System.Data.DataColumn
        
        Private columnEarlyBirdExpDate As Global.System.Data.DataColumn
        
        Private columnEarlyBirdPrice As Global.System.Data.DataColumn
        
        Private columnEarlyBirdGuestPrice As Global.System.Data.DataColumn
        
        Private columnGiftCertRule As Global.System.Data.DataColumn
        
        Private columnIsTest As Global.System.Data.DataColumn
        
        Private columnRegistrationStartDate As Global.System.Data.DataColumn
        
        Private columnRegistrationEndDate As Global.System.Data.DataColumn
        
        Private columnSeminarVenueID As Global.System.Data.DataColumn
        
        Private columnSeminarTypeName As Global.System.Data.DataColumn
        
        Private columnCountryId As Global.System.Data.DataColumn
        
        Private columnIncludePortfolioAnalysis As Global.System.Data.DataColumn
        
        Private columnisSoldOut As Global.System.Data.DataColumn
        
        Private columnisCancelled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SeminarInfo"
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
        Public ReadOnly Property SeminarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarID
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
        Public ReadOnly Property SeminarCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarMealInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarMealInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarTimeInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarTimeInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfSeminarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfSeminar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeatsAvailableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeatsAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalSeatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSeats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceOfSeminarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceOfSeminar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceForGuestsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceForGuests
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiftCertAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiftCertAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancellationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancellationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EarlyBirdExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEarlyBirdExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EarlyBirdPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEarlyBirdPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EarlyBirdGuestPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEarlyBirdGuestPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiftCertRuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiftCertRule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegistrationStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegistrationEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarVenueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarVenueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeminarTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeminarTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncludePortfolioAnalysisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludePortfolioAnalysis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isSoldOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisSoldOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isCancelledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisCancelled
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SeminarInfoRow
            Get
                Return CType(Me.Rows(index),SeminarInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarInfoRowChanging As SeminarInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarInfoRowChanged As SeminarInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarInfoRowDeleting As SeminarInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SeminarInfoRowDeleted As SeminarInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSeminarInfoRow(ByVal row As SeminarInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSeminarInfoRow(ByVal parentSeminarTypesRowBySeminarInfo_SeminarTypes As SeminarTypesRow, ByVal SeminarCity As String, ByVal SeminarState As String, ByVal SeminarMealInfo As String, ByVal SeminarTimeInfo As String, ByVal DateOfSeminar As Date, ByVal SeatsAvailable As Integer, ByVal TotalSeats As Integer, ByVal PriceOfSeminar As Decimal, ByVal PriceForGuests As Decimal, ByVal GiftCertAmount As Decimal, ByVal SeminarEndDate As Date, ByVal CancellationDate As Date, ByVal EarlyBirdExpDate As Date, ByVal EarlyBirdPrice As Decimal, ByVal EarlyBirdGuestPrice As Decimal, ByVal GiftCertRule As Boolean, ByVal IsTest As Boolean, ByVal RegistrationStartDate As Date, ByVal RegistrationEndDate As Date, ByVal SeminarVenueID As Integer, ByVal SeminarTypeName As String, ByVal CountryId As Integer, ByVal IncludePortfolioAnalysis As Boolean, ByVal isSoldOut As Boolean, ByVal isCancelled As Boolean) As SeminarInfoRow
            Dim rowSeminarInfoRow As SeminarInfoRow = CType(Me.NewRow,SeminarInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, SeminarCity, SeminarState, SeminarMealInfo, SeminarTimeInfo, DateOfSeminar, SeatsAvailable, TotalSeats, PriceOfSeminar, PriceForGuests, GiftCertAmount, SeminarEndDate, CancellationDate, EarlyBirdExpDate, EarlyBirdPrice, EarlyBirdGuestPrice, GiftCertRule, IsTest, RegistrationStartDate, RegistrationEndDate, SeminarVenueID, SeminarTypeName, CountryId, IncludePortfolioAnalysis, isSoldOut, isCancelled}
            If (Not (parentSeminarTypesRowBySeminarInfo_SeminarTypes) Is Nothing) Then
                columnValuesArray(1) = parentSeminarTypesRowBySeminarInfo_SeminarTypes(7)
            End If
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
            Me.columnRegistrationStartDate = MyBase.Columns("RegistrationStartDate")
            Me.columnRegistrationEndDate = MyBase.Columns("RegistrationEndDate")
            Me.columnSeminarVenueID = MyBase.Columns("SeminarVenueID")
            Me.columnSeminarTypeName = MyBase.Columns("SeminarTypeName")
            Me.columnCountryId = MyBase.Columns("CountryId")
            Me.columnIncludePortfolioAnalysis = MyBase.Columns("IncludePortfolioAnalysis")
            Me.columnisSoldOut = MyBase.Columns("isSoldOut")
            Me.columnisCancelled = MyBase.Columns("isCancelled")
        End Sub
        
    End Class
    
End Class
