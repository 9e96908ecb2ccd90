''' <summary>
''' The trade the user is setting up: the underlying symbol, the trade date, and for option trades
''' the expiration and the strike (counted in strikes from the money) that sample trades start from.
''' Once legs are added the trade is locked; clearing the trades makes the underlying editable again.
''' </summary>
Public Class TradeInformationControl

    ''' <summary>
    ''' The sample trade a launch asked for; handed on with the edit state.
    ''' </summary>
    Private _initialTradeId As Integer?
    Private _loadedSymbol As String = ""
    Private _loadedTradeDate As Date
    Private _settingTrade As Boolean

    ''' <summary>
    ''' Raised when the user changes the symbol or the trade date.
    ''' </summary>
    Public Event TradeChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        cboExpiration.FormatString = TradeInformation.ExpirationDateFormatString
        For strikesOut As Integer = -10 To 10
            cboRelativeStrike.Items.Add(strikesOut)
        Next
        cboRelativeStrike.SelectedItem = 0
    End Sub

    ''' <summary>
    ''' Starts on the latest date that has data, with no symbol.
    ''' </summary>
    Public Sub Initialize(ByVal latestDate As Date)
        _settingTrade = True
        dpTradeDate.Value = latestDate.Date
        _settingTrade = False
        LoadTradeData()
    End Sub

    Public Sub SetTrade(ByVal tradeInformation As TradeInformation)
        _initialTradeId = tradeInformation.InitialTradeId
        SetTrade(tradeInformation.Symbol, tradeInformation.TradeDate)
        If tradeInformation.InitialExpirationDate.HasValue AndAlso cboExpiration.Items.Contains(tradeInformation.InitialExpirationDate.Value.Date) Then
            cboExpiration.SelectedItem = tradeInformation.InitialExpirationDate.Value.Date
        End If
        If tradeInformation.InitialRelativeStrike.HasValue AndAlso cboRelativeStrike.Items.Contains(tradeInformation.InitialRelativeStrike.Value) Then
            cboRelativeStrike.SelectedItem = tradeInformation.InitialRelativeStrike.Value
        End If
    End Sub

    Public Sub SetTrade(ByVal symbol As String, ByVal tradeDate As Date)
        _settingTrade = True
        Try
            txtSymbol.Text = symbol
            SetTradeDate(tradeDate.Date)
        Finally
            _settingTrade = False
        End Try
        LoadTradeData()
    End Sub

    ''' <summary>
    ''' The trade as entered, with its stock data. With includeEditState the trade id a launch asked
    ''' for goes with the chosen expiration and strike.
    ''' </summary>
    Public Function GetSelectedTradeInformation(ByVal includeEditState As Boolean) As TradeInformation
        Dim expirationDate As Date? = Nothing
        If cboExpiration.SelectedItem IsNot Nothing Then expirationDate = CDate(cboExpiration.SelectedItem)
        Dim relativeStrike As Integer? = Nothing
        If cboRelativeStrike.SelectedItem IsNot Nothing Then relativeStrike = CInt(cboRelativeStrike.SelectedItem)
        Dim tradeId As Integer? = Nothing
        If includeEditState Then tradeId = _initialTradeId

        Dim tradeInformation As New TradeInformation(Trim(txtSymbol.Text).ToUpper(), dpTradeDate.Value.Date, tradeId, expirationDate, relativeStrike)
        Return New TradeInformationFactory().CreateTradeInformation(tradeInformation)
    End Function

    ''' <summary>
    ''' Legs are on the chart: the underlying and its date can't change under them.
    ''' </summary>
    Public Sub LockTrade()
        txtSymbol.ReadOnly = True
        dpTradeDate.Enabled = False
    End Sub

    ''' <summary>
    ''' No legs are left: the user may choose another underlying.
    ''' </summary>
    Public Sub SetEditStateToUnderlying()
        txtSymbol.ReadOnly = False
        dpTradeDate.Enabled = True
        _initialTradeId = Nothing
    End Sub

    Public Sub SetMinMaxTradeDate(ByVal minDate As Date, ByVal maxDate As Date)
        _settingTrade = True
        Try
            ' Widen first, so that neither limit passes the other while they move.
            dpTradeDate.MinDate = DateTimePicker.MinimumDateTime
            dpTradeDate.MaxDate = DateTimePicker.MaximumDateTime
            If dpTradeDate.Value < minDate Then dpTradeDate.Value = minDate
            If dpTradeDate.Value > maxDate Then dpTradeDate.Value = maxDate
            dpTradeDate.MinDate = minDate
            dpTradeDate.MaxDate = maxDate
        Finally
            _settingTrade = False
        End Try
    End Sub

    Private Sub SetTradeDate(ByVal tradeDate As Date)
        If tradeDate < dpTradeDate.MinDate Then dpTradeDate.MinDate = tradeDate
        If tradeDate > dpTradeDate.MaxDate Then dpTradeDate.MaxDate = tradeDate
        dpTradeDate.Value = tradeDate
    End Sub

    ''' <summary>
    ''' Lists the expirations the symbol has on the trade date and shows its price there.
    ''' </summary>
    Private Sub LoadTradeData()
        Dim symbol As String = Trim(txtSymbol.Text).ToUpper()
        If symbol = _loadedSymbol AndAlso dpTradeDate.Value.Date = _loadedTradeDate Then Return
        _loadedSymbol = symbol
        _loadedTradeDate = dpTradeDate.Value.Date

        cboExpiration.Items.Clear()
        lblStockPrice.Text = ""
        If symbol.Length = 0 Then Return
        Try
            Dim tradeInformation = New TradeInformationFactory().CreateTradeInformation(symbol, _loadedTradeDate)
            If tradeInformation.StockData Is Nothing Then Return
            lblStockPrice.Text = String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, "Price: {0:C}", tradeInformation.StockPrice)
            For Each expirationDate In tradeInformation.GetOptionChain(_loadedTradeDate).GetExpirationDates().OrderBy(Function(d) d)
                cboExpiration.Items.Add(expirationDate)
            Next
            If cboExpiration.Items.Count > 0 Then cboExpiration.SelectedIndex = 0
        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    Private Sub txtSymbol_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtSymbol.Validated
        ChangeTrade()
    End Sub

    Private Sub txtSymbol_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtSymbol.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ChangeTrade()
        End If
    End Sub

    Private Sub dpTradeDate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dpTradeDate.ValueChanged
        ChangeTrade()
    End Sub

    Private Sub ChangeTrade()
        If _settingTrade Then Return
        Dim symbol As String = Trim(txtSymbol.Text).ToUpper()
        If symbol = _loadedSymbol AndAlso dpTradeDate.Value.Date = _loadedTradeDate Then Return
        LoadTradeData()
        RaiseEvent TradeChanged(Me, EventArgs.Empty)
    End Sub

End Class
