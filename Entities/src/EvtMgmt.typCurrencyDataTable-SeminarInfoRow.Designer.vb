Option Strict Off
Option Explicit On

Partial Public Class EvtMgmt
    Inherits Global.System.Data.DataSet
    
    Partial Public Class typCurrencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of typCurrencyRow)
        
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
            attribute2.FixedValue = "typCurrencyDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SeminarTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeminarTypes As SeminarTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeminarTypes = CType(Me.Table,SeminarTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarTypeID() As Integer
            Get
                Return CType(Me(Me.tableSeminarTypes.SeminarTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSeminarTypes.SeminarTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarTypeName() As String
            Get
                Return CType(Me(Me.tableSeminarTypes.SeminarTypeNameColumn),String)
            End Get
            Set
                Me(Me.tableSeminarTypes.SeminarTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultPrice() As Decimal
            Get
                Return CType(Me(Me.tableSeminarTypes.DefaultPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableSeminarTypes.DefaultPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultGuestPrice() As Decimal
            Get
                Return CType(Me(Me.tableSeminarTypes.DefaultGuestPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableSeminarTypes.DefaultGuestPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultEBPrice() As Decimal
            Get
                Return CType(Me(Me.tableSeminarTypes.DefaultEBPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableSeminarTypes.DefaultEBPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultEBGuestPrice() As Decimal
            Get
                Return CType(Me(Me.tableSeminarTypes.DefaultEBGuestPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableSeminarTypes.DefaultEBGuestPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultGiftCert() As Decimal
            Get
                Return CType(Me(Me.tableSeminarTypes.DefaultGiftCertColumn),Decimal)
            End Get
            Set
                Me(Me.tableSeminarTypes.DefaultGiftCertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarTypes.NumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDays' in table 'SeminarTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarTypes.NumDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdbitProdID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarTypes.ProdbitProdIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdbitProdID' in table 'SeminarTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarTypes.ProdbitProdIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarlyBirdDaysBefore() As Integer
            Get
                Return CType(Me(Me.tableSeminarTypes.EarlyBirdDaysBeforeColumn),Integer)
            End Get
            Set
                Me(Me.tableSeminarTypes.EarlyBirdDaysBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CancellationDaysBefore() As Integer
            Get
                Return CType(Me(Me.tableSeminarTypes.CancellationDaysBeforeColumn),Integer)
            End Get
            Set
                Me(Me.tableSeminarTypes.CancellationDaysBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumDaysNull() As Boolean
            Return Me.IsNull(Me.tableSeminarTypes.NumDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumDaysNull()
            Me(Me.tableSeminarTypes.NumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdbitProdIDNull() As Boolean
            Return Me.IsNull(Me.tableSeminarTypes.ProdbitProdIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdbitProdIDNull()
            Me(Me.tableSeminarTypes.ProdbitProdIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SeminarVenuesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeminarVenues As SeminarVenuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeminarVenues = CType(Me.Table,SeminarVenuesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VenueID() As Integer
            Get
                Return CType(Me(Me.tableSeminarVenues.VenueIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSeminarVenues.VenueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HotelName() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.HotelNameColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.HotelNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.AddressColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.CityColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.StateColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zip() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.ZipColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.PhoneColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property URL() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.URLColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapLink() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.MapLinkColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.MapLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VenueRemarks() As String
            Get
                Return CType(Me(Me.tableSeminarVenues.VenueRemarksColumn),String)
            End Get
            Set
                Me(Me.tableSeminarVenues.VenueRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarVenues.LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label' in table 'SeminarVenues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarVenues.LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLabelNull() As Boolean
            Return Me.IsNull(Me.tableSeminarVenues.LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLabelNull()
            Me(Me.tableSeminarVenues.LabelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SeminarInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeminarInfo As SeminarInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeminarInfo = CType(Me.Table,SeminarInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarID() As Integer
            Get
                Return CType(Me(Me.tableSeminarInfo.SeminarIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarTypeID' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarTypeName' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarCity' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarState() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarState' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarMealInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarMealInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarMealInfo' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarMealInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarTimeInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarTimeInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarTimeInfo' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarTimeInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateOfSeminar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.DateOfSeminarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfSeminar' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.DateOfSeminarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeatsAvailable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeatsAvailableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeatsAvailable' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeatsAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSeats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.TotalSeatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSeats' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.TotalSeatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceOfSeminar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.PriceOfSeminarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceOfSeminar' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.PriceOfSeminarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceForGuests() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.PriceForGuestsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceForGuests' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.PriceForGuestsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiftCertAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.GiftCertAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GiftCertAmount' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.GiftCertAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarEndDate' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CancellationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.CancellationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancellationDate' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.CancellationDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
