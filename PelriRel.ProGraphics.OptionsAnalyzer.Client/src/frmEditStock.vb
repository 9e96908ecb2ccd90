' Dialog that edits one stock trade in place. The constructor fills a Long/Short combo, limits the
' date picker to the option plays' date range, and copies the trade into the controls. On OK, the
' parsing properties check price and shares. Only when both parse are date, price, shares and
' direction written back onto the StockTrade object the caller passed in.
Imports System.Globalization

Public Class frmEditStock

    ''' <summary>
    ''' Sentinel the parsing properties return on failure. A typed value of exactly -1 is rejected
    ''' like unparsable text.
    ''' </summary>
    Private Const _invalidNumericValue As Integer = -1
    Private ReadOnly _stockTrade As PelriRel.ProGraphics.Options.StockTrade

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal stockTrade As PelriRel.ProGraphics.Options.StockTrade,
                   ByVal optionPlays As clsOptionPlays)
        InitializeComponent()

        BindTradeTypes()
        ' The range is set before LoadStockTrade assigns the picker's Value, so the trade's date
        ' has to fall inside it.
        dpTradeDate.MinDate = optionPlays.MaxTradeDate ' Should be the latest trade date
        dpTradeDate.MaxDate = optionPlays.MinExpireDate ' Should be at the very least the earliest expiration date
        _stockTrade = stockTrade
        LoadStockTrade(stockTrade)
    End Sub

    Private ReadOnly Property SelectedPrice() As Decimal
        Get
            Dim result As Decimal

            ' NumberStyles.Currency accepts the currency symbol that LoadStockTrade's "C2" format
            ' adds for the current culture.
            If Decimal.TryParse(txtStartPremium.Text, NumberStyles.Currency, CultureInfo.CurrentCulture.NumberFormat, result) Then
                Return result
            Else
                Return _invalidNumericValue
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedShares() As Decimal
        Get
            Dim result As Decimal

            If Decimal.TryParse(txtShares.Text, result) Then
                Return result
            Else
                Return _invalidNumericValue
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTradeTypeIsShort() As Boolean
        Get
            If cboTradeType.SelectedValue IsNot Nothing Then
                ' Because ValueMember is "Key", SelectedValue holds the Boolean key, with True
                ' meaning short.
                Return CBool(cboTradeType.SelectedValue)
            Else
                Return False
            End If
        End Get
    End Property

    Private Sub BindTradeTypes()
        Dim tradeTypes As New List(Of KeyValuePair(Of Boolean, String))

        tradeTypes.Add(New KeyValuePair(Of Boolean, String)(False, "Long"))
        tradeTypes.Add(New KeyValuePair(Of Boolean, String)(True, "Short"))
        cboTradeType.DataSource = tradeTypes
        cboTradeType.ValueMember = "Key"
        cboTradeType.DisplayMember = "Value"
    End Sub

    Private Sub LoadStockTrade(ByVal stockTrade As PelriRel.ProGraphics.Options.StockTrade)
        dpTradeDate.Value = stockTrade.TradeDate
        cboTradeType.SelectedValue = stockTrade.IsShort
        txtStartPremium.Text = stockTrade.Price.ToString("C2")
        ' "N2" adds group separators. For example, 1500 shows as "1,500.00" in en-US, and the
        ' default Decimal.TryParse in SelectedShares reads it back as 1500.
        txtShares.Text = stockTrade.Shares.ToString("N2")
    End Sub

    Private Sub SaveStockTrade()
        If SelectedPrice = _invalidNumericValue OrElse SelectedShares = _invalidNumericValue Then
            MsgBox("Please enter a valid price and number of shares.", MsgBoxStyle.Information, "Options Analyzer 7")
            ' Setting DialogResult to None keeps a modally shown form open so the user can correct
            ' the input.
            Me.DialogResult = DialogResult.None
            Return
        End If
        ' The trade is written only after both values pass validation, so invalid input leaves it
        ' untouched.
        _stockTrade.TradeDate = dpTradeDate.Value
        _stockTrade.Price = SelectedPrice
        _stockTrade.Shares = SelectedShares
        _stockTrade.IsShort = SelectedTradeTypeIsShort
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Try
            SaveStockTrade()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub txtStartPremium_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtStartPremium.LostFocus
        Try
            txtStartPremium.Text = Format("{0:C}", txtStartPremium.Text)
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Overloads Function Format(ByVal fmt As String, ByVal ParamArray arg() As Object) As String
        ' The output depends on the custom format provider from OptionsAnalyzerSettings, not on
        ' the current culture.
        Return String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, fmt, arg)
    End Function

End Class
