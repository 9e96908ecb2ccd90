Option Strict Off
Option Explicit On

Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurrentHoldings_BTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentHoldings_BT As CurrentHoldings_BTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndValid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings_BT.EndValidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndValid' in table 'CurrentHoldings_BT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.EndValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings_BT.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostBasis() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings_BT.CostBasisColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.CostBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMV() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings_BT.IMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.IMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contribution() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings_BT.ContributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.ContributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableCurrentHoldings_BT.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Positions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings_BT.PositionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Positions' in table 'CurrentHoldings_BT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.PositionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenTransactions() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings_BT.OpenTransactionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenTransactions' in table 'CurrentHoldings_BT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings_BT.OpenTransactionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoliosRow() As PortfoliosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Portfolios_CurrentHoldings_BT")),PortfoliosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Portfolios_CurrentHoldings_BT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEndValidNull() As Boolean
            Return Me.IsNull(Me.tableCurrentHoldings_BT.EndValidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEndValidNull()
            Me(Me.tableCurrentHoldings_BT.EndValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPositionsNull() As Boolean
            Return Me.IsNull(Me.tableCurrentHoldings_BT.PositionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPositionsNull()
            Me(Me.tableCurrentHoldings_BT.PositionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpenTransactionsNull() As Boolean
            Return Me.IsNull(Me.tableCurrentHoldings_BT.OpenTransactionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpenTransactionsNull()
            Me(Me.tableCurrentHoldings_BT.OpenTransactionsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PortfolioSituationsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolioSituations As PortfolioSituationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolioSituations = CType(Me.Table,PortfolioSituationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portfolio_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolioSituations.Portfolio_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolioSituations.Portfolio_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfolioMode_Type_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolioSituations.PortfolioMode_Type_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolioSituations.PortfolioMode_Type_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcquireSearch_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.AcquireSearch_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquireSearch_ID' in table 'PortfolioSituations' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.AcquireSearch_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcquireSearchName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.AcquireSearchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquireSearchName' in table 'PortfolioSituations' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.AcquireSearchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StopCriteriaData() As String
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.StopCriteriaDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopCriteriaData' in table 'PortfolioSituations' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.StopCriteriaDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumPositions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.NumPositionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumPositions' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.NumPositionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundLots() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.RoundLotsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundLots' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.RoundLotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxPerIndustry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.MaxPerIndustryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxPerIndustry' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.MaxPerIndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxPerSector() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.MaxPerSectorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxPerSector' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.MaxPerSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxAvgVol() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.MaxAvgVolColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxAvgVol' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.MaxAvgVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxShares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.MaxSharesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxShares' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.MaxSharesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StopCriteriaAction() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.StopCriteriaActionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopCriteriaAction' in table 'PortfolioSituations' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.StopCriteriaActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoRepurchase() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.AutoRepurchaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoRepurchase' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.AutoRepurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvestmentType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.InvestmentTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestmentType' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.InvestmentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeExtHours() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.IncludeExtHoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeExtHours' in table 'PortfolioSituations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.IncludeExtHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonitorAggregationBasis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.MonitorAggregationBasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitorAggregationBasis' in table 'PortfolioSituations' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.MonitorAggregationBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitDuplicateHoldingsByXDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioSituations.LimitDuplicateHoldingsByXDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitDuplicateHoldingsByXDays' in table 'PortfolioSituations"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioSituations.LimitDuplicateHoldingsByXDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoliosRow() As PortfoliosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Portfolios_PortfolioSituations")),PortfoliosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Portfolios_PortfolioSituations"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcquireSearch_IDNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.AcquireSearch_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcquireSearch_IDNull()
            Me(Me.tablePortfolioSituations.AcquireSearch_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcquireSearchNameNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.AcquireSearchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcquireSearchNameNull()
            Me(Me.tablePortfolioSituations.AcquireSearchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStopCriteriaDataNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.StopCriteriaDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStopCriteriaDataNull()
            Me(Me.tablePortfolioSituations.StopCriteriaDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumPositionsNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.NumPositionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumPositionsNull()
            Me(Me.tablePortfolioSituations.NumPositionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoundLotsNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.RoundLotsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoundLotsNull()
            Me(Me.tablePortfolioSituations.RoundLotsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxPerIndustryNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.MaxPerIndustryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxPerIndustryNull()
            Me(Me.tablePortfolioSituations.MaxPerIndustryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxPerSectorNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.MaxPerSectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxPerSectorNull()
            Me(Me.tablePortfolioSituations.MaxPerSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxAvgVolNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.MaxAvgVolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxAvgVolNull()
            Me(Me.tablePortfolioSituations.MaxAvgVolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxSharesNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.MaxSharesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxSharesNull()
            Me(Me.tablePortfolioSituations.MaxSharesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStopCriteriaActionNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.StopCriteriaActionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStopCriteriaActionNull()
            Me(Me.tablePortfolioSituations.StopCriteriaActionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutoRepurchaseNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.AutoRepurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutoRepurchaseNull()
            Me(Me.tablePortfolioSituations.AutoRepurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvestmentTypeNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioSituations.InvestmentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvestmentTypeNull()
            Me(Me.tablePortfolioSituations.InvestmentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
