' Stand-in support (not the product's code): where the stand-in servers of this project find their
' made-up data files (ServerData/, copied beside the program), and the layout of the trade data sets
' they hand the client.
Imports System.Globalization
Imports System.IO
Imports System.Xml.Linq

Friend Module ServerFiles

    Friend ReadOnly Property DataFolder As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ServerData")
        End Get
    End Property

    Friend Function LoadConfig() As XElement
        Return XElement.Load(Path.Combine(DataFolder, "Servers.config"))
    End Function

    Private Function ToRegion(code As String) As RegionCode
        Return CType([Enum].Parse(GetType(RegionCode), code), RegionCode)
    End Function

    ''' <summary>
    ''' The settings of a region; US, USA and United_States are one region. A region no server
    ''' serves is refused.
    ''' </summary>
    Friend Function GetRegion(region As RegionCode) As XElement
        Dim found = LoadConfig().Element("regions").Elements("region").FirstOrDefault(Function(r) ToRegion(r.@code) = region)
        If found Is Nothing Then Throw New ArgumentException(String.Format("No server serves region {0}.", CInt(region)), "region")
        Return found
    End Function

    ''' <summary>The listed symbol of the region (any letter case), or Nothing.</summary>
    Friend Function GetSymbol(region As RegionCode, symbol As String) As XElement
        Return LoadConfig().Element("symbols").Elements("symbol").FirstOrDefault( _
            Function(s) ToRegion(s.@region) = region AndAlso String.Equals(s.@name, Trim(symbol), StringComparison.OrdinalIgnoreCase))
    End Function

    Friend Function ToDecimal(text As String) As Decimal
        Return Decimal.Parse(text, CultureInfo.InvariantCulture)
    End Function

    Friend Function ToDate(text As String) As Date
        Return Date.ParseExact(text, "yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The fields of each line of a comma-separated file after its header line.</summary>
    Friend Function ReadCsv(fileName As String) As IEnumerable(Of String())
        Return File.ReadAllLines(fileName).Skip(1).Where(Function(l) l.Trim().Length > 0).Select(Function(l) l.Split(","c)).ToList()
    End Function

    ''' <summary>
    ''' The daily closes of a symbol the region lists, oldest first; an empty list for any other
    ''' symbol.
    ''' </summary>
    Friend Function ReadCloses(region As RegionCode, symbol As String) As SortedList(Of Date, Decimal)
        Dim closes As New SortedList(Of Date, Decimal)
        Dim listed = GetSymbol(region, symbol)
        If listed IsNot Nothing Then
            For Each fields In ReadCsv(Path.Combine(DataFolder, GetRegion(region).@folder, listed.@name & ".csv"))
                closes.Add(ToDate(fields(0)), ToDecimal(fields(1)))
            Next
        End If
        Return closes
    End Function

    ''' <summary>
    ''' An empty trade data set as the client reads it: table 0 the trade names, 1 the trade cards,
    ''' 2 the option legs, 3 the stock legs. Sample legs are relative to the money (MonthsOut,
    ''' StrikesOut); saved legs are absolute.
    ''' </summary>
    Friend Function NewTradeDataSet(name As String) As DataSet
        Dim ds As New DataSet(name)
        With ds.Tables.Add("TradeNames").Columns
            .Add("PK_Trade_Id", GetType(Integer))
            .Add("TradeName", GetType(String))
        End With
        With ds.Tables.Add("Trades").Columns
            .Add("PK_Trade_ID", GetType(Integer))
            .Add("FK_Group_ID", GetType(Integer))
            .Add("Owner_ID", GetType(Integer))
            .Add("TradeName", GetType(String))
            .Add("Trade_Description", GetType(String))
            .Add("PageToLoad", GetType(String))
            .Add("Image", GetType(Byte()))
        End With
        With ds.Tables.Add("OptionTrades").Columns
            .Add("TradeId", GetType(Integer))
            .Add("Symbol", GetType(String))
            .Add("Call/Put", GetType(Integer))
            .Add("TradeDate", GetType(Date))
            .Add("ExpirationDate", GetType(Date))
            .Add("PurchasePrice", GetType(Decimal))
            .Add("StrikePrice", GetType(Decimal))
            .Add("Buy/Sell", GetType(Integer))
            .Add("NumContracts", GetType(Integer))
            .Add("MonthsOut", GetType(Integer))
            .Add("StrikesOut", GetType(Integer))
        End With
        With ds.Tables.Add("StockTrades").Columns
            .Add("TradeID", GetType(Integer))
            .Add("Symbol", GetType(String))
            .Add("Buy/Sell", GetType(Integer))
            .Add("Quantity", GetType(Integer))
            .Add("Price", GetType(Decimal))
            .Add("TradeDate", GetType(Date))
        End With
        Return ds
    End Function

End Module
