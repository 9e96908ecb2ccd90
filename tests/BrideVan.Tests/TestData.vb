Imports System.IO

' Mono's type loader has been seen to crash when test classes load types in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The example's data files, copied beside the test assembly.</summary>
Friend Module TestData

    Friend Function FilePath(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    ''' <summary>Trading days 2026-10-26 to 2026-11-13 (Time_ID 9000 on), Eastern midnights.</summary>
    Friend Function LoadTimes() As dsTime
        Dim times As New dsTime
        times.ReadXml(FilePath("time.xml"))
        Return times
    End Function

    Friend Function LoadStocks() As dsStockInfo
        Dim stocks As New dsStockInfo
        stocks.ReadXml(FilePath("stocks.xml"))
        Return stocks
    End Function

    ''' <summary>The local time of a UTC wall-clock time, so the tests hold in any machine zone.</summary>
    Friend Function LocalOfUtc(year As Integer, month As Integer, day As Integer, hour As Integer, minute As Integer) As Date
        Return New Date(year, month, day, hour, minute, 0, DateTimeKind.Utc).ToLocalTime()
    End Function

End Module
