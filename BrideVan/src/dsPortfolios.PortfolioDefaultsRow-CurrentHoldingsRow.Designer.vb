Partial Public Class dsPortfolios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PortfolioDefaultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialInvestment() As Decimal
            Get
                Return CType(Me(Me.tablePortfolioDefaults.InitialInvestmentColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.InitialInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashInterestRate() As Decimal
            Get
                Return CType(Me(Me.tablePortfolioDefaults.CashInterestRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.CashInterestRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarginInterestRate() As Decimal
            Get
                Return CType(Me(Me.tablePortfolioDefaults.MarginInterestRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.MarginInterestRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseMargin() As Boolean
            Get
                Return CType(Me(Me.tablePortfolioDefaults.UseMarginColumn),Boolean)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.UseMarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseInterest() As Boolean
            Get
                Return CType(Me(Me.tablePortfolioDefaults.UseInterestColumn),Boolean)
            End Get
            Set
                Me(Me.tablePortfolioDefaults.UseInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowInvestmentOnGraph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioDefaults.ShowInvestmentOnGraphColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowInvestmentOnGraph' in table 'PortfolioDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioDefaults.ShowInvestmentOnGraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLoadGraph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioDefaults.AutoLoadGraphColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLoadGraph' in table 'PortfolioDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioDefaults.AutoLoadGraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GraphType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioDefaults.GraphTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GraphType' in table 'PortfolioDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioDefaults.GraphTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowChangeOnGraph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioDefaults.ShowChangeOnGraphColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowChangeOnGraph' in table 'PortfolioDefaults' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioDefaults.ShowChangeOnGraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseHighLowPricesForEODStopCriteria() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolioDefaults.UseHighLowPricesForEODStopCriteriaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseHighLowPricesForEODStopCriteria' in table 'PortfolioDefa"& _ 
                            "ults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolioDefaults.UseHighLowPricesForEODStopCriteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowInvestmentOnGraphNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioDefaults.ShowInvestmentOnGraphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowInvestmentOnGraphNull()
            Me(Me.tablePortfolioDefaults.ShowInvestmentOnGraphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutoLoadGraphNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioDefaults.AutoLoadGraphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutoLoadGraphNull()
            Me(Me.tablePortfolioDefaults.AutoLoadGraphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGraphTypeNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioDefaults.GraphTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGraphTypeNull()
            Me(Me.tablePortfolioDefaults.GraphTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShowChangeOnGraphNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioDefaults.ShowChangeOnGraphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShowChangeOnGraphNull()
            Me(Me.tablePortfolioDefaults.ShowChangeOnGraphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseHighLowPricesForEODStopCriteriaNull() As Boolean
            Return Me.IsNull(Me.tablePortfolioDefaults.UseHighLowPricesForEODStopCriteriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseHighLowPricesForEODStopCriteriaNull()
            Me(Me.tablePortfolioDefaults.UseHighLowPricesForEODStopCriteriaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Portfolios_NoCurrentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePortfolios_NoCurrent As Portfolios_NoCurrentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePortfolios_NoCurrent = CType(Me.Table,Portfolios_NoCurrentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portfolio_ID() As Integer
            Get
                Return CType(Me(Me.tablePortfolios_NoCurrent.Portfolio_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.Portfolio_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CashBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.CashBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashBalance' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.CashBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Interest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.InterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interest' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.InterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Profits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.ProfitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profits' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.ProfitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contribution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.ContributionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contribution' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.ContributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotCommission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.TotCommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotCommission' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.TotCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Initialized() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.InitializedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initialized' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.InitializedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Investment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePortfolios_NoCurrent.InvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Investment' in table 'Portfolios_NoCurrent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePortfolios_NoCurrent.InvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortfoliosRow() As PortfoliosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Portfolios_Portfolios_NoCurrent")),PortfoliosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Portfolios_Portfolios_NoCurrent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCashBalanceNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.CashBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCashBalanceNull()
            Me(Me.tablePortfolios_NoCurrent.CashBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInterestNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.InterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInterestNull()
            Me(Me.tablePortfolios_NoCurrent.InterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfitsNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.ProfitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfitsNull()
            Me(Me.tablePortfolios_NoCurrent.ProfitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContributionNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.ContributionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContributionNull()
            Me(Me.tablePortfolios_NoCurrent.ContributionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotCommissionNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.TotCommissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotCommissionNull()
            Me(Me.tablePortfolios_NoCurrent.TotCommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInitializedNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.InitializedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInitializedNull()
            Me(Me.tablePortfolios_NoCurrent.InitializedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvestmentNull() As Boolean
            Return Me.IsNull(Me.tablePortfolios_NoCurrent.InvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvestmentNull()
            Me(Me.tablePortfolios_NoCurrent.InvestmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CurrentHoldingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentHoldings As CurrentHoldingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrentHoldings = CType(Me.Table,CurrentHoldingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portfolio_ID() As Integer
            Get
                Return CType(Me(Me.tableCurrentHoldings.Portfolio_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCurrentHoldings.Portfolio_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stock_ID() As Integer
            Get
                Return CType(Me(Me.tableCurrentHoldings.Stock_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCurrentHoldings.Stock_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Short() As Byte
            Get
                Return CType(Me(Me.tableCurrentHoldings.ShortColumn),Byte)
            End Get
            Set
                Me(Me.tableCurrentHoldings.ShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostBasis() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings.CostBasisColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings.CostBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMV() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings.IMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings.IMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contribution() As Decimal
            Get
                Return CType(Me(Me.tableCurrentHoldings.ContributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentHoldings.ContributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableCurrentHoldings.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableCurrentHoldings.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings.CurrentPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPrice' in table 'CurrentHoldings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings.CurrentPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Positions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings.PositionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Positions' in table 'CurrentHoldings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings.PositionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings.SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Symbol' in table 'CurrentHoldings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings.SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenTransactions() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentHoldings.OpenTransactionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenTransactions' in table 'CurrentHoldings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentHoldings.OpenTransactionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
