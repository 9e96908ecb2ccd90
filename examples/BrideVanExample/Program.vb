''' <summary>
''' Converts the local times given to Eastern time and back, prints the trading day closest to each
''' from a dsTime read from XML, and compresses and restores a DataSet read from XML.
''' Usage: BrideVanExample time.xml data.xml "yyyy-MM-dd HH:mm" ...
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 3 Then
            Console.WriteLine("Usage: BrideVanExample time.xml data.xml ""yyyy-MM-dd HH:mm"" ...")
            Return 1
        End If

        Dim times As New dsTime
        times.ReadXml(args(0))
        ' ClosestTradingDay works on the dsTime of the last cTradingDay built, so one is built first.
        Dim first As New cTradingDay(times.Time(0).Time_ID, times)
        Console.WriteLine("dsTime: {0} trading days from {1:yyyy-MM-dd}", times.Time.Count, first.TradingDate.EasternTimeDate)

        For Each text As String In args.Skip(2)
            Dim local As Date = Date.ParseExact(text, "yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture)
            Dim eastern As Date = cEasternTimeZoneConverter.GetEasternTimeDate(local)
            Dim back As Date = cEasternTimeZoneConverter.GetLocalTimeDate(eastern)
            Console.WriteLine("Local {0:yyyy-MM-dd HH:mm} -> Eastern {1:yyyy-MM-dd HH:mm} -> local {2:yyyy-MM-dd HH:mm}", local, eastern, back)
            Try
                Dim day As cTradingDay = cTradingDay.ClosestTradingDay(New cEasternDate(eastern.Date, 0))
                Console.WriteLine("  closest trading day: {0:yyyy-MM-dd} (Time_ID {1}), market minutes {2}-{3}, intraday data: {4}",
                                  day.TradingDate.EasternTimeDate, day.TimeID, day.MarketBeginMinute, day.MarketEndMinute, day.ContainsIntradayData)
            Catch ex As IndexOutOfRangeException
                Console.WriteLine("  no trading day before this date in {0}", args(0))
            End Try
        Next

        Dim data As New DataSet
        data.ReadXml(args(1))
        Dim packed As Byte() = DataSetCompressionUtilities.CompressDataSet(data)
        Dim restored As DataSet = DataSetCompressionUtilities.DecompressDataSet(packed)
        Console.WriteLine("{0}: compressed to {1} bytes, restored:", args(1), packed.Length)
        For Each table As DataTable In restored.Tables
            Console.WriteLine("  {0}: {1} rows", table.TableName, table.Rows.Count)
        Next
        Return 0
    End Function

End Module
