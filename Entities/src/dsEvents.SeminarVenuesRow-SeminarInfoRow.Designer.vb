Option Strict Off
Option Explicit On

Partial Public Class dsEvents
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeminarVenuesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLabelNull()
            Me(Me.tableSeminarVenues.LabelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SeminarGuestRegistrationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeminarGuestRegistrations As SeminarGuestRegistrationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeminarGuestRegistrations = CType(Me.Table,SeminarGuestRegistrationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarGuestRegistrations.RegistrationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationID' in table 'SeminarGuestRegistrations' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.RegistrationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuestID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarGuestRegistrations.GuestIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuestID' in table 'SeminarGuestRegistrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.GuestIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableSeminarGuestRegistrations.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableSeminarGuestRegistrations.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableSeminarGuestRegistrations.CityColumn),String)
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableSeminarGuestRegistrations.StateColumn),String)
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSeminarGuestRegistrations.RegistrationGUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationGUID' in table 'SeminarGuestRegistrations' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.RegistrationGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GuestGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSeminarGuestRegistrations.GuestGUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuestGUID' in table 'SeminarGuestRegistrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.GuestGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeminarGuestRegistrations.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'SeminarGuestRegistrations' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarGuestRegistrations.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRegistrationIDNull() As Boolean
            Return Me.IsNull(Me.tableSeminarGuestRegistrations.RegistrationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRegistrationIDNull()
            Me(Me.tableSeminarGuestRegistrations.RegistrationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGuestIDNull() As Boolean
            Return Me.IsNull(Me.tableSeminarGuestRegistrations.GuestIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGuestIDNull()
            Me(Me.tableSeminarGuestRegistrations.GuestIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRegistrationGUIDNull() As Boolean
            Return Me.IsNull(Me.tableSeminarGuestRegistrations.RegistrationGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRegistrationGUIDNull()
            Me(Me.tableSeminarGuestRegistrations.RegistrationGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGuestGUIDNull() As Boolean
            Return Me.IsNull(Me.tableSeminarGuestRegistrations.GuestGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGuestGUIDNull()
            Me(Me.tableSeminarGuestRegistrations.GuestGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tableSeminarGuestRegistrations.EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailAddressNull()
            Me(Me.tableSeminarGuestRegistrations.EmailAddressColumn) = Global.System.Convert.DBNull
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarlyBirdExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.EarlyBirdExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EarlyBirdExpDate' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.EarlyBirdExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarlyBirdPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.EarlyBirdPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EarlyBirdPrice' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.EarlyBirdPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EarlyBirdGuestPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.EarlyBirdGuestPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EarlyBirdGuestPrice' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.EarlyBirdGuestPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiftCertRule() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.GiftCertRuleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GiftCertRule' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.GiftCertRuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsTest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.IsTestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTest' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.IsTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.RegistrationStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationStartDate' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.RegistrationStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.RegistrationEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationEndDate' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.RegistrationEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeminarVenueID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeminarInfo.SeminarVenueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeminarVenueID' in table 'SeminarInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeminarInfo.SeminarVenueIDColumn) = value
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
        
    End Class
    
End Class
