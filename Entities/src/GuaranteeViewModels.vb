' Turns a guarantee DTO into view models for display. GuaranteeViewModel copies the DTO's ids into
' fields exposed read-only and copies dates and the active flag into settable properties. It also
' builds a GuaranteeSystemViewModel from the DTO's trading system id, name and portfolio id. The
' system model is immutable after construction and converts to a string as its name.
Imports PelriRel.Enterprise.Guarantee

Public Class GuaranteeViewModel
    Private _regionCode As Integer
    Private _guaranteeId As Integer
    Private _customerId As Integer
    ''' <summary>
    ''' Kept nullable because the DTO's portfolio id may be absent.
    ''' </summary>
    Private _portfolioId As Nullable(Of Integer)

    Public Sub New(guaranteeDTO As GuaranteeDTO)
        _guaranteeId = guaranteeDTO.GuaranteeId
        _customerId = guaranteeDTO.CustomerId
        _regionCode = guaranteeDTO.RegionCode
        _portfolioId = guaranteeDTO.PortfolioId
        Me.IsActive = guaranteeDTO.IsActive
        Me.AuthorizationDate = guaranteeDTO.AuthorizationDate
        ' The same DTO portfolio id is stored here and in _portfolioId, so both hold equal values
        ' at construction.
        Me.SelectedSystem = New GuaranteeSystemViewModel( _
                                guaranteeDTO.TradingSystemId, _
                                guaranteeDTO.TradingSystemName, _
                                guaranteeDTO.PortfolioId)

        ' Start and end dates stay nullable, so a guarantee without a fixed start or end keeps
        ' Nothing.
        Me.StartDate = guaranteeDTO.StartDate
        Me.EndDate = guaranteeDTO.EndDate
    End Sub

    Public ReadOnly Property RegionCode As Integer
        Get
            Return _regionCode
        End Get
    End Property

    Public ReadOnly Property GuaranteeId As Integer
        Get
            Return _guaranteeId
        End Get
    End Property

    Public ReadOnly Property CustomerId As Integer
        Get
            Return _customerId
        End Get
    End Property

    ''' <summary>
    ''' The view model's own portfolio field is set in the constructor from the DTO; the DTO's portfolio id
    ''' is reachable through SelectedSystem.PortfolioId.
    ''' </summary>
    Public ReadOnly Property PortfolioId As Integer
        Get
            ' Unwraps the nullable field into an Integer, so reading this needs the DTO to have
            ' carried a portfolio id. SelectedSystem.PortfolioId keeps the nullable form.
            Return _portfolioId
        End Get
    End Property

    Public Property IsActive As Boolean
    Public Property AuthorizationDate As DateTime
    Public Property StartDate As Nullable(Of DateTime)
    Public Property EndDate As Nullable(Of DateTime)
    Public Property SelectedSystem As GuaranteeSystemViewModel
End Class

Public Class GuaranteeSystemViewModel
    Private _tradingSystemId As Nullable(Of Integer)
    Private _tradingSystemName As String
    Private _portfolioId As Nullable(Of Integer)

    Public Sub New(ByVal tradingSystemId As Nullable(Of Integer), _
                   ByVal tradingSystemName As String, _
                   ByVal portfolioId As Nullable(Of Integer))
        _tradingSystemId = tradingSystemId
        _tradingSystemName = tradingSystemName
        _portfolioId = portfolioId
    End Sub

    Public ReadOnly Property TradingSystemId As Integer?
        Get
            Return _tradingSystemId
        End Get
    End Property

    Public ReadOnly Property TradingSystemName As String
        Get
            Return _tradingSystemName
        End Get
    End Property

    Public ReadOnly Property PortfolioId As Integer?
        Get
            Return _portfolioId
        End Get
    End Property

    ''' <summary>
    ''' String conversion shows the system name, or Nothing if none was given.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.TradingSystemName
    End Function
End Class
