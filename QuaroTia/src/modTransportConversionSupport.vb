''' <summary>
''' Converts between decimal values and scaled integers for transport. Prices are multiplied by
''' 10000 into an Integer, other values by 1000 into a Short, and sales or shares by 100 into an
''' Integer. The reverse functions multiply by the matching reciprocal, so a price of 12.3456
''' travels as 123456 and returns unchanged. CInt and CShort round halves to even and throw
''' OverflowException when the result is out of range, so "other" values must stay within about
''' ±32.767.
''' </summary>
Friend Module modTransportConversionSupport
    Private Const kServerPricePrecision As Byte = 4
    Private Const kServerOtherPrecision As Byte = 3
    Private Const kServerSalesSharesPrecision As Byte = 2
    Private Const kServerPricePrecisionPower As Integer = 10000
    Private Const kServerOtherPrecisionPower As Integer = 1000
    Private Const kServerSalesSharesPrecisionPower As Integer = 100
    Private Const kPricePrecisionReversePower As Decimal = 0.0001D
    Private Const kOtherPrecisionReversePower As Decimal = 0.001D
    Private Const kSalesSharesPrecisionReversePower As Decimal = 0.01D

    Public Function ConvertFromTransportToPrice(ByVal p_TransportPrice As Integer) As Decimal
        Return p_TransportPrice * kPricePrecisionReversePower
    End Function

    Public Function ConvertFromTransportToOther(ByVal p_TransportOther As Short) As Decimal
        Return p_TransportOther * kOtherPrecisionReversePower
    End Function

    Public Function ConvertPriceForTransport(ByVal p_Price As Decimal) As Integer
        Return CInt(p_Price * kServerPricePrecisionPower)
    End Function

    Public Function ConvertOtherForTransport(ByVal p_Other As Decimal) As Short
        Return CShort(p_Other * kServerOtherPrecisionPower)
    End Function

    Public Function ConvertSharesSalesForTransport(ByVal p_SalesOrShares As Decimal) As Integer
        Return CInt(p_SalesOrShares * kServerSalesSharesPrecisionPower)
    End Function

    Public Function ConvertFromTransportToSharesSales(ByVal p_TransportSalesShares As Integer) As Decimal
        Return p_TransportSalesShares * kSalesSharesPrecisionReversePower
    End Function
End Module
