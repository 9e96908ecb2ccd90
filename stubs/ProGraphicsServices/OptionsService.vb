' Stand-in (not the product's code) for the option quote server: the quotes of a symbol on a trade
' date from ServerData/<region>/OptionQuotes.csv, priced at the middle of bid and ask, with each
' strike's place relative to the money worked out from that day's close.
Imports System.IO

Namespace ServiceContracts.OptionsAnalyzer

    Public Interface IOptionsService
        Function GetOptionChain(region As RegionCode, symbol As String, tradeDate As Date) As IEnumerable(Of StockOption)
    End Interface

End Namespace

Namespace ServiceContracts.OptionsAnalyzer.ServiceProxies

    Public Class OptionsServiceProxy
        Implements IOptionsService

        Private Shared ReadOnly _instance As New OptionsServiceProxy()

        Public Shared ReadOnly Property Instance As IOptionsService
            Get
                Return _instance
            End Get
        End Property

        ''' <summary>
        ''' The quoted options of the symbol on the trade date (its time of day ignored); an empty
        ''' list when there are none, which makes the client price the chain itself.
        ''' StrikesOut counts strikes from the one nearest the close: positive above it, negative
        ''' below it, 0 at the money.
        ''' </summary>
        Public Function GetOptionChain(region As RegionCode, symbol As String, tradeDate As Date) As IEnumerable(Of StockOption) Implements IOptionsService.GetOptionChain
            Dim chain As New List(Of StockOption)
            Dim closes = ServerFiles.ReadCloses(region, symbol)
            Dim quotesFile = Path.Combine(ServerFiles.DataFolder, ServerFiles.GetRegion(region).@folder, "OptionQuotes.csv")
            If Not closes.ContainsKey(tradeDate.Date) OrElse Not File.Exists(quotesFile) Then Return chain

            Dim stockPrice = closes(tradeDate.Date)
            Dim quotes = ServerFiles.ReadCsv(quotesFile).Where(Function(q) String.Equals(q(0), Trim(symbol), StringComparison.OrdinalIgnoreCase) AndAlso ServerFiles.ToDate(q(1)) = tradeDate.Date)

            ' Symbol,TradeDate,Kind,ExpirationDate,StrikePrice,Bid,Ask
            For Each series In quotes.GroupBy(Function(q) q(2) & "|" & q(3))
                Dim strikes = series.Select(Function(q) ServerFiles.ToDecimal(q(4))).Distinct().OrderBy(Function(s) s).ToList()
                Dim atTheMoney = strikes.OrderBy(Function(s) Math.Abs(s - stockPrice)).First()
                Dim atTheMoneyIndex = strikes.IndexOf(atTheMoney)
                For Each q In series
                    Dim strike = ServerFiles.ToDecimal(q(4))
                    Dim bid = ServerFiles.ToDecimal(q(5))
                    Dim ask = ServerFiles.ToDecimal(q(6))
                    Dim kind = CType([Enum].Parse(GetType(Options.OptionKind), q(2)), Options.OptionKind)
                    Dim stockOption As New StockOption(Trim(q(0)).ToUpperInvariant(), kind, tradeDate.Date, ServerFiles.ToDate(q(3)), (bid + ask) / 2, strike, _
                                                       strikes.IndexOf(strike) - atTheMoneyIndex, strike = atTheMoney, tradeDate.Date)
                    stockOption.BidPrice = bid
                    stockOption.AskPrice = ask
                    stockOption.PricingSource = Options.PricingSource.Current
                    chain.Add(stockOption)
                Next
            Next
            Return chain
        End Function

    End Class

End Namespace
