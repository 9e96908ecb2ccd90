' Serializable field holders for proprietary metrics, built by inheritance. VVProprietary2 holds
' the shared fields. The PlusStatic subclass adds Shares and DIV, DynamicOnly adds RS, RV and
' Value_Price, and WithStatic extends PlusStatic with those three plus further static figures.
' Industry and sector values have their own holder and wrapper, and a dedicated exception type
' reports subscription limit overruns.
#Region "Ticks"
<Serializable()> Public Class VVProprietary2
    Public DS As Decimal
    Public REC As Char
    Public RT As Decimal
    Public Stop_Price As Decimal
    Public VST As Decimal
    Public YSG As Decimal
    Public CI As Decimal
End Class
<Serializable()> Public Class VVProprietary2PlusStatic
    Inherits VVProprietary2
    Public Shares As Decimal
    Public DIV As Decimal
End Class
<Serializable()> Public Class VVProprietaryStockDynamicOnly
    Inherits VVProprietary2
    Public RS As Decimal
    Public RV As Decimal
    Public Value_Price As Decimal
End Class
<Serializable()> Public Class VVProprietaryStockWithStatic
    Inherits VVProprietary2PlusStatic
    ''' <summary>
    ''' These three fields repeat those of VVProprietaryStockDynamicOnly because this class derives
    ''' from VVProprietary2PlusStatic, so neither type can stand in for the other.
    ''' </summary>
    Public RS As Decimal
    Public RV As Decimal
    Public Value_Price As Decimal
    Public EPS As Decimal
    Public DG As Decimal
    Public Sales_Growth As Integer
    Public GRT As Decimal
    Public Sales As Decimal
End Class
Public Class VVProprietaryIndustryOrSectorIndexedData
    Public IndOrSectorCode As Integer
    Public IndexedPrice As Decimal
    Public RT As Decimal
    Public CI As Decimal
    Public VST As Decimal
End Class
Public Class VVIndustryOrSectorIndexedData
    Public ProprietaryData As VVProprietaryIndustryOrSectorIndexedData
    'Can also have static and dynamic data as is being done for price
End Class
Public Class SubscriptionLimitOverrunException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()

    End Sub
    Public Sub New(ByVal p_Message As String)
        MyBase.New(p_Message)
    End Sub
    Public Sub New(ByVal p_Message As String, ByVal p_InnerException As Exception)
        MyBase.New(p_Message, p_InnerException)
    End Sub
End Class
#End Region
