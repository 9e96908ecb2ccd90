Namespace Global.PelriRel.Enterprise.Guarantee

    ''' <summary>
    ''' One guarantee as the guarantee service hands it over; GuaranteeViewModel is built from it.
    ''' </summary>
    <Serializable()> _
    Public Class GuaranteeDTO
        Public Property GuaranteeId As Integer
        Public Property CustomerId As Integer
        Public Property RegionCode As Integer
        Public Property IsActive As Boolean
        Public Property AuthorizationDate As DateTime
        Public Property TradingSystemId As Nullable(Of Integer)
        Public Property TradingSystemName As String
        Public Property PortfolioId As Nullable(Of Integer)
        Public Property StartDate As Nullable(Of DateTime)
        Public Property EndDate As Nullable(Of DateTime)
    End Class

End Namespace
