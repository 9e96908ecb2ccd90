' Stand-ins (not the product's code) for the analyzer's business server: trade groups and latest
' trading date (clsGetData), the customer's saved trades (clsSaveData, kept in a local file) and the
' regulatory texts (RegulatoryService over RegulatoryServer). Data from ServerData/.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Xml.Linq
Imports PelriRel.ServiceModel

Namespace OptionsAnalyzer.OptionsBus

    ''' <summary>Reads trade groups and dates of a region.</summary>
    Public Class clsGetData
        Private ReadOnly _region As RegionCode

        Public Sub New(region As RegionCode)
            _region = region
        End Sub

        ''' <summary>The last trading day any listed symbol of the region has a close for (UTC).</summary>
        Public Function GetLatestDate() As Date
            Dim region = ServerFiles.GetRegion(_region)
            Dim latest = Date.MinValue
            For Each symbol In ServerFiles.LoadConfig().Element("symbols").Elements("symbol")
                Dim closes = ServerFiles.ReadCloses(_region, symbol.@name)
                If closes.Count > 0 AndAlso closes.Keys(closes.Count - 1) > latest Then latest = closes.Keys(closes.Count - 1)
            Next
            If latest = Date.MinValue Then Throw New InvalidOperationException(String.Format("Region {0} has no price data.", region.@code))
            Return Date.SpecifyKind(latest, DateTimeKind.Utc)
        End Function

        ''' <summary>
        ''' The sample trade groups: trade names, trade cards, and legs relative to the money. Only
        ''' public samples (owner 0) and the user's own are served.
        ''' </summary>
        Public Function GetSampleTrades(userId As Integer) As DataSet
            Dim samples = ServerFiles.NewTradeDataSet("SampleTrades")
            samples.ReadXml(Path.Combine(ServerFiles.DataFolder, "SampleTrades.xml"), XmlReadMode.IgnoreSchema)
            For Each card In samples.Tables("Trades").Select(String.Format("Owner_ID <> 0 AND Owner_ID <> {0}", userId))
                TradeStore.RemoveTrade(samples, CInt(card("PK_Trade_ID")))
            Next
            samples.AcceptChanges()
            Return samples
        End Function

        ''' <summary>The trades the user saved in this region, in the layout of the samples.</summary>
        Public Function GetCustomerTrades(userId As Integer) As DataSet
            Dim store = TradeStore.Load(_region)
            For Each card In store.Tables("Trades").Select(String.Format("Owner_ID <> {0}", userId))
                TradeStore.RemoveTrade(store, CInt(card("PK_Trade_ID")))
            Next
            store.AcceptChanges()
            Return store
        End Function
    End Class

    ''' <summary>Saves and deletes the customer's trades of a region.</summary>
    Public Class clsSaveData
        Private ReadOnly _region As RegionCode

        Public Sub New(region As RegionCode)
            _region = region
        End Sub

        ''' <summary>
        ''' Stores a trade built by the client (tables OptionTrades, StockTrades, TradeInfo; dates as
        ''' OLE Automation numbers) in a group under a new id, with its picture.
        ''' </summary>
        Public Function SaveCustomerTrade(trade As DataSet, groupId As Integer, userId As Integer, image As Image) As String
            Dim info = trade.Tables("TradeInfo").Rows(0)
            If CInt(info("OwnerID")) <> userId Then Throw New UnauthorizedAccessException("A trade can only be saved by its owner.")

            Dim store = TradeStore.Load(_region)
            Dim lastId = store.Tables("Trades").Compute("Max(PK_Trade_ID)", "")
            Dim tradeId = Math.Max(1000, If(IsDBNull(lastId), 0, CInt(lastId))) + 1
            Dim picture As Object = DBNull.Value
            If image IsNot Nothing Then
                Using stream As New MemoryStream
                    image.Save(stream, ImageFormat.Png)
                    picture = stream.ToArray()
                End Using
            End If

            store.Tables("TradeNames").Rows.Add(tradeId, info("TradeName"))
            store.Tables("Trades").Rows.Add(tradeId, groupId, userId, info("TradeName"), info("Description"), DBNull.Value, picture)
            For Each leg As DataRow In trade.Tables("OptionTrades").Rows
                store.Tables("OptionTrades").Rows.Add(tradeId, Trim(CStr(leg("Symbol"))), CInt(leg("Call_Put")), Date.FromOADate(CDbl(leg("TradeDate"))), _
                    Date.FromOADate(CDbl(leg("ExpireDate"))), CDec(leg("PurchasePrice")), CDec(leg("StrikePrice")), CInt(leg("Buy_Sell")), CInt(leg("NumContracts")))
            Next
            For Each leg As DataRow In trade.Tables("StockTrades").Rows
                store.Tables("StockTrades").Rows.Add(tradeId, Trim(CStr(leg("Symbol"))), CInt(leg("Buy_Sell")), CInt(leg("Quantity")), CDec(leg("Price")), _
                    Date.FromOADate(CDbl(leg("TradeDate"))))
            Next
            TradeStore.Save(_region, store)
            Return String.Format("Trade ""{0}"" saved.", info("TradeName"))
        End Function

        ''' <summary>Deletes one of the user's own saved trades.</summary>
        Public Function DeleteCustomerTrade(tradeId As Integer, userId As Integer) As String
            Dim store = TradeStore.Load(_region)
            If store.Tables("Trades").Select(String.Format("PK_Trade_ID = {0} AND Owner_ID = {1}", tradeId, userId)).Length = 0 Then
                Return "The trade was not found among your saved trades."
            End If
            TradeStore.RemoveTrade(store, tradeId)
            TradeStore.Save(_region, store)
            Return "Trade removed."
        End Function
    End Class

    ''' <summary>The local file holding the saved trades of all customers of a region.</summary>
    Friend Module TradeStore

        Private Function GetFileName(region As RegionCode) As String
            Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ServerFiles.LoadConfig().Element("tradeStore").@folder)
            Return Path.Combine(folder, "CustomerTrades." & ServerFiles.GetRegion(region).@folder & ".xml")
        End Function

        Friend Function Load(region As RegionCode) As DataSet
            Dim store = ServerFiles.NewTradeDataSet("CustomerTrades")
            Dim fileName = GetFileName(region)
            If File.Exists(fileName) Then store.ReadXml(fileName, XmlReadMode.IgnoreSchema)
            Return store
        End Function

        Friend Sub Save(region As RegionCode, store As DataSet)
            Dim fileName = GetFileName(region)
            Directory.CreateDirectory(Path.GetDirectoryName(fileName))
            store.WriteXml(fileName)
        End Sub

        ''' <summary>Deletes a trade's name, card and legs.</summary>
        Friend Sub RemoveTrade(trades As DataSet, tradeId As Integer)
            For Each row In trades.Tables("TradeNames").Select("PK_Trade_Id = " & tradeId) _
                    .Concat(trades.Tables("Trades").Select("PK_Trade_ID = " & tradeId)) _
                    .Concat(trades.Tables("OptionTrades").Select("TradeId = " & tradeId)) _
                    .Concat(trades.Tables("StockTrades").Select("TradeID = " & tradeId))
                row.Delete()
            Next
        End Sub

    End Module

    ''' <summary>
    ''' The regulatory texts a customer is shown. The customer must be registered: an unknown one
    ''' is refused.
    ''' </summary>
    Public Class RegulatoryService
        Private ReadOnly _userId As Integer
        Private ReadOnly _server As New RegulatoryServer()

        Public Sub New(userId As Integer)
            _userId = userId
        End Sub

        Public Function GetShortRegulatoryDisclaimer() As String
            Return _server.GetShortRegulatoryDisclaimerAsTextByCustomerId(_userId)
        End Function

        Public Function GetLicenseAgreement() As String
            Return _server.GetFullRegulatoryDisclaimerAsHtmlByCustomerId(_userId).Html
        End Function
    End Class

    ''' <summary>
    ''' The regulatory server, with the members of the service contract's IRegulatoryService that
    ''' the client needs, answering from ServerData/Regulatory.xml.
    ''' </summary>
    Friend Class RegulatoryServer

        Private Shared Function Load() As XElement
            Return XElement.Load(Path.Combine(ServerFiles.DataFolder, "Regulatory.xml"))
        End Function

        Public Function GetRegulatoryGroupIdByCustomerId(customerId As Integer) As RegulatoryGroupId
            Dim customer = Load().Elements("customer").FirstOrDefault(Function(c) CInt(c.@id) = customerId)
            If customer Is Nothing Then Throw New UnauthorizedAccessException(String.Format("Customer {0} is not registered.", customerId))
            Dim groupId As New RegulatoryGroupId
            groupId.Id = CInt(customer.@regulatoryGroup)
            Return groupId
        End Function

        Private Function GetGroup(customerId As Integer) As XElement
            Dim groupId = GetRegulatoryGroupIdByCustomerId(customerId).Id
            Return Load().Elements("group").First(Function(g) CInt(g.@id) = groupId)
        End Function

        Public Function GetShortRegulatoryDisclaimerAsTextByCustomerId(customerId As Integer) As String
            Return GetGroup(customerId).Element("short").Value
        End Function

        Public Function GetFullRegulatoryDisclaimerAsHtmlByCustomerId(customerId As Integer) As RegulatoryDisclaimer
            Dim group = GetGroup(customerId)
            Dim disclaimer As New RegulatoryDisclaimer
            disclaimer.DisclaimerId = CInt(group.@disclaimerId)
            disclaimer.Html = group.Element("full").Value
            Return disclaimer
        End Function

    End Class

End Namespace
