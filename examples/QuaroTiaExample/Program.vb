Imports System.Globalization
Imports QuaroTia

''' <summary>
''' Builds a stock tick from the values given, serialises it as the quote feed sends it, reads the
''' bytes back into a new tick and prints both.
''' Usage: QuaroTiaExample VV_ID SYMBOL LAST BID ASK TOTAL_VOLUME [MS_OF_DAY]
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length < 6 Then
            Console.Error.WriteLine("Usage: QuaroTiaExample VV_ID SYMBOL LAST BID ASK TOTAL_VOLUME [MS_OF_DAY]")
            Return 1
        End If

        Dim culture As CultureInfo = CultureInfo.InvariantCulture
        Dim sent As New cVVAllTick(Integer.Parse(args(0), culture), args(1))
        sent.Last_Price = Decimal.Parse(args(2), culture)
        sent.Bid_Price = Decimal.Parse(args(3), culture)
        sent.Ask_Price = Decimal.Parse(args(4), culture)
        sent.Total_Volume = ULong.Parse(args(5), culture)
        sent.MSOfDay = If(args.Length > 6, Long.Parse(args(6), culture), 34200000L)

        Dim data As Byte() = sent.GetSerializedData()
        Dim received As New cVVAllTick()
        received.Update(data)

        Print("sent", sent)
        Console.WriteLine("bytes    : {0} ({1})", data.Length, BitConverter.ToString(data))
        Print("read back", received)
        Return 0
    End Function

    Private Sub Print(title As String, tick As cVVAllTick)
        Console.WriteLine(String.Format(CultureInfo.InvariantCulture, "{0,-9}: {1} last {2} bid {3} ask {4} volume {5} minute {6}",
                                        title, tick.VV_Symbol, tick.Last_Price, tick.Bid_Price, tick.Ask_Price, tick.Total_Volume, tick.MinuteId))
    End Sub

End Module
