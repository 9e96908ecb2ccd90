''' <summary>Stocks, sectors, industries and watchlists.</summary>
Public Class StockTests

    <Fact>
    Public Sub StockBuiltFromTheStockData()
        Dim stocks As dsStockInfo = TestData.LoadStocks()

        Dim acme As cStock = cStockBuilder.GetStock("ACME", stocks)
        Dim byId As cStock = cStockBuilder.GetStock(103, stocks)

        Assert.Equal(101, acme.Stock_ID)
        Assert.Equal(101, acme.Key)
        Assert.Equal("Acme Tools", acme.CompanyName)
        Assert.Equal("CAFE", byId.Symbol)
        Dim row As dsStockInfo.StockRow = stocks.Stock.FindByStock_ID(101)
        Assert.Equal("Industrials", row.SectorRow.SectorName)
        Assert.Equal(2, row.SectorRow.GetStockRows().Length)
        Assert.Equal(3, New cSector(3, "Industrials").Key)
    End Sub

    <Fact>
    Public Sub StockLookupRules()
        Dim stocks As dsStockInfo = TestData.LoadStocks()

        Assert.Null(cStockBuilder.GetStock(999, stocks))
        Assert.Null(cStockBuilder.GetStock("O'NEIL", stocks))
        stocks.Stock.AddStockRow(104, "ACME", "Acme Again", stocks.Exchange.FindByCode("N"), stocks.Sector.FindBySectorCode(3), stocks.Industry.FindByIndCode(31), "", 1, 0, 0)
        Assert.Null(cStockBuilder.GetStock("ACME", stocks))
    End Sub

    <Fact>
    Public Sub SearchScoresRankExactSymbolFirst()
        Dim exact As New StockResult(New cStock(1, "CA", "Zeta"))
        Dim prefix As New StockResult(New cStock(2, "CAFE", "Cafe Roasters"))
        Dim name As New StockResult(New cStock(3, "XYZ", "Big Cat"))

        Assert.Equal(40, exact.GetMatchScore("ca"))
        Assert.Equal(18 + 10, prefix.GetMatchScore("ca"))
        Assert.Equal(4, name.GetMatchScore("ca"))
        Assert.Equal(0, name.GetMatchScore("c"))
    End Sub

    <Fact>
    Public Sub WatchlistStocksAndEquality()
        Dim acme As New cStock(101, "ACME", "Acme Tools", 0, 40)
        Dim bolt As New cStock(102, "BOLT", "Bolt Fasteners", 0, 12)
        Dim list As New Watchlist(7, "Tools", 70, 5, 9000)

        Assert.True(list.AddStocks({acme, bolt}))
        Assert.False(list.AddStock(acme))
        Assert.Equal(12, list.FirstTimeId)
        Assert.True(list.RemoveItem(bolt))
        Assert.Equal(40, list.FirstTimeId)

        Dim same As New Watchlist(7, "Tools", 70, 5, 9000)
        Assert.True(list = same)
        Assert.True(list.Equals(same))
        Assert.Equal(list.GetHashCode(), same.GetHashCode())
        Assert.True(list <> New Watchlist(7, "Tools", 71, 5, 9000))
        Assert.True(New Watchlist(8, "Shared", 80, 0, 9000).IsReadOnly)
    End Sub

End Class
