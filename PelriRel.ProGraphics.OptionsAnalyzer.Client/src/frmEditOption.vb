' Dialog for editing one option leg's trade against the option chain for its trade date. The
' constructor fills the combo boxes from that chain, makes a working copy of the trade and shows
' the copy in the controls. When the user commits a change to expiration, option type, strike or
' trade date, the handlers rebind the lists that depend on it. They then call UpdateStockOption,
' which looks up the matching option, writes it into the working copy and reloads the controls.
' The caller's trade is written only by SaveOptionTrade when OK is clicked.
Imports System.Globalization
Imports PelriRel.ProGraphics.Options

Partial Public Class frmEditOption
    ''' <summary>
    ''' Standard .NET currency format with two decimals, so 47.5 is shown as, for example, "$47.50"
    ''' under the current culture.
    ''' </summary>
    Private Const _strikePriceFormatString As String = "C2"
    Private Const _invalidNumericValue As Integer = -1
    ''' <summary>
    ''' The caller's trade; only SaveOptionTrade writes to it.
    ''' </summary>
    Private ReadOnly _optionTrade As OptionTrade
    ''' <summary>
    ''' Working copy that the selection handlers change freely, so browsing options does not touch
    ''' the caller's trade before OK.
    ''' </summary>
    Private ReadOnly _temporaryTrade As OptionTrade
    Private ReadOnly _tradeInformation As TradeInformation
    Private _recalculatePurchasePrice As Boolean

    'Initialize OptionTradeDialog Window
    Sub New(ByVal optionLeg As OptionLeg, ByVal tradeInfo As TradeInformation, ByVal optionPlays As clsOptionPlays)
        InitializeComponent()
        Try

            ' Runs before binding. DropDownList allows only listed strikes, while DropDown also
            ' lets the user type a strike. Other analysis types keep the designer style.
            ModifyComboBoxesBasedOnAnalysisType(optionLeg)

            Dim optionTrade As OptionTrade = optionLeg.OptionTrade
            _tradeInformation = tradeInfo

            ' Both lists come from the chain for the trade's date: expirations are filtered by
            ' option kind, and strikes by expiration and kind.
            Dim optionChain As IOptionChain = _tradeInformation.GetOptionChain(optionTrade.TradeDate)
            BindExpirationDates(optionChain.GetExpirationDates(optionTrade.OptionKind))
            BindStrikePrices(optionTrade.StrikePrice, optionChain.GetStrikePrices(optionTrade.ExpirationDate, optionTrade.OptionKind))
            BindContracts(optionTrade.Contracts)
            BindOptionTypes()
            BindTradeTypes()

            ' LoadOptionTrade later assigns TradeDate to this picker, so that date has to lie
            ' inside this range.
            dpTradeDate.MinDate = optionPlays.MaxTradeDate
            dpTradeDate.MaxDate = optionPlays.MinExpireDate

            ' The working copy is assigned only now, so dpTradeDate_ValueChanged ignores any
            ' picker events raised while the range was being set.
            _optionTrade = optionTrade
            _temporaryTrade = optionTrade.Copy()
            LoadOptionTrade(_temporaryTrade)
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub ModifyComboBoxesBasedOnAnalysisType(ByVal optionLeg As OptionLeg)
        Select Case optionLeg.AnalysisType
            Case AnalysisType.Bounce, AnalysisType.Breakout, AnalysisType.Custom
                cboStrikePrice.DropDownStyle = ComboBoxStyle.DropDownList
            Case AnalysisType.StockOption, AnalysisType.OptionsList, AnalysisType.BounceTarget
                cboStrikePrice.DropDownStyle = ComboBoxStyle.DropDown
        End Select
    End Sub

    Public ReadOnly Property RecalculatePurchasePrice() As Boolean
        Get
            Return _recalculatePurchasePrice
        End Get
    End Property

    Private ReadOnly Property SelectedExpirationDate() As Date
        Get
            ' With nothing selected this returns Date.MinValue, which equals Nothing for Date, so
            ' BindExpirationDates restores no selection.
            If (cboExpiration.SelectedItem IsNot Nothing) Then
                Return CDate(cboExpiration.SelectedItem)
            End If
            Return Date.MinValue
        End Get
    End Property

    Private ReadOnly Property SelectedTradeIsShort() As Boolean
        Get
            ' SelectedValue is the Boolean Key bound in BindTradeTypes, where True means short.
            If (cboTradeType.SelectedValue IsNot Nothing) Then
                Return CBool(cboTradeType.SelectedValue)
            End If
            ' long trade
            Return False
        End Get
    End Property

    Private ReadOnly Property SelectedOptionType() As OptionKind
        Get
            If (cboOptionType.SelectedValue IsNot Nothing) Then
                Return CType(CInt(cboOptionType.SelectedValue), OptionKind)
            End If
            ' No selection yields the enum's zero value.
            Return CType(0, OptionKind)
        End Get
    End Property

    Private ReadOnly Property SelectedStrikePrice() As Decimal
        Get
            Dim text As String
            ' With a list item selected, the item is parsed; otherwise the text the user typed or
            ' BindStrikePrices wrote is parsed.
            If (cboStrikePrice.SelectedValue IsNot Nothing) Then
                text = CStr(cboStrikePrice.SelectedItem)
            Else
                text = cboStrikePrice.Text
            End If
            Dim result As Decimal
            ' NumberStyles.Any with the current culture accepts currency symbols and separators,
            ' so the C2 text "$47.50" parses back to 47.5.
            Dim success As Boolean = Decimal.TryParse(text, NumberStyles.Any, Nothing, result)
            If (success) Then
                Return result
            End If
            ' If the text does not parse, the first listed strike is used; an empty list makes
            ' this throw.
            Return CDec(cboStrikePrice.Items.Item(0))
        End Get
    End Property

    Private ReadOnly Property SelectedContracts() As Integer
        Get
            Dim contracts As Integer
            ' For example, "12" gives 12, while text that is not a number falls back to the first
            ' list entry, 5.
            Dim success As Boolean = Integer.TryParse(cboContracts.Text, contracts)
            If (success) Then
                Return contracts
            End If
            Return CInt(cboContracts.Items.Item(0))
        End Get
    End Property

    Private ReadOnly Property SelectedStartPremium() As Decimal
        Get
            Return CDec(txtStartPremium.Value)
        End Get
    End Property

    Private Sub BindTradeTypes()
        ' With ValueMember "Key", SelectedValue yields the Boolean, so False is Long and True is
        ' Short.
        Dim types As New List(Of KeyValuePair(Of Boolean, String))
        types.Add(New KeyValuePair(Of Boolean, String)(False, "Long"))
        types.Add(New KeyValuePair(Of Boolean, String)(True, "Short"))
        cboTradeType.DataSource = types
        cboTradeType.ValueMember = "Key"
        cboTradeType.DisplayMember = "Value"
    End Sub

    Private Sub BindOptionTypes()
        Dim types As New List(Of KeyValuePair(Of OptionKind, String))
        types.Add(New KeyValuePair(Of OptionKind, String)(OptionKind.Call, "Call"))
        types.Add(New KeyValuePair(Of OptionKind, String)(OptionKind.Put, "Put"))
        cboOptionType.DataSource = types
        cboOptionType.ValueMember = "Key"
        cboOptionType.DisplayMember = "Value"
    End Sub

    Private Sub BindExpirationDates(ByVal dates As IEnumerable(Of Date))
        ' Read before DataSource is replaced, because rebinding changes the selection; the old
        ' date is reselected only if the new list still contains it.
        Dim currentExpirationDate As Date = SelectedExpirationDate
        cboExpiration.DataSource = dates.ToList()
        cboExpiration.FormattingEnabled = True
        cboExpiration.FormatString = "MMM dd yyyy"
        If ((currentExpirationDate <> Nothing) AndAlso (dates.Contains(currentExpirationDate))) Then
            cboExpiration.SelectedItem = currentExpirationDate
        End If
    End Sub

    Private Sub BindStrikePrices(ByVal selectedStrikePrice As Decimal, ByVal prices As IEnumerable(Of Decimal))
        cboStrikePrice.DataSource = prices.ToList()
        cboStrikePrice.FormattingEnabled = True
        cboStrikePrice.FormatString = _strikePriceFormatString
        ' When the strike is listed, it is selected directly. Otherwise its formatted text is kept
        ' so that SelectedStrikePrice can still read it through the text branch.
        If (prices.Contains(selectedStrikePrice)) Then
            cboStrikePrice.SelectedItem = selectedStrikePrice
        Else
            ' default to null to avoid populating with a higher item in the list
            cboStrikePrice.SelectedItem = Nothing
            cboStrikePrice.Text = Format(selectedStrikePrice, _strikePriceFormatString)
        End If
    End Sub

    Private Sub BindContracts(ByVal numberOfContracts As Integer)
        Dim contracts As New List(Of Integer)
        ' Builds 20 entries: 5, 10, ... 100. A count such as 12 is not in the list and is shown as
        ' text instead.
        For count As Integer = 5 To 100 Step 5
            contracts.Add(count)
        Next
        cboContracts.DataSource = contracts
        If (contracts.Contains(numberOfContracts)) Then
            cboContracts.SelectedItem = numberOfContracts
        Else
            ' default to null to avoid populating with a higher item in the list
            cboContracts.SelectedItem = Nothing
            cboContracts.Text = CStr(numberOfContracts)
        End If
    End Sub

    Private Sub LoadOptionTrade(ByVal optionTrade As OptionTrade)
        ' These are programmatic assignments, which do not raise SelectionChangeCommitted. The
        ' TradeDate assignment does raise ValueChanged, but the handler's equality check skips it
        ' when the date is unchanged.
        cboExpiration.SelectedItem = optionTrade.ExpirationDate
        cboOptionType.SelectedValue = optionTrade.OptionKind
        cboTradeType.SelectedValue = optionTrade.IsShort
        cboContracts.SelectedItem = optionTrade.Contracts
        cboStrikePrice.SelectedItem = optionTrade.StrikePrice
        txtStartPremium.Value = optionTrade.StartPremium
        dpTradeDate.Value = optionTrade.TradeDate
    End Sub

    Private Sub SaveOptionTrade()
        ' Reads the controls rather than the working copy, so values the user typed into the
        ' strike or contracts box are saved as shown.
        _optionTrade.TradeDate = dpTradeDate.Value
        _optionTrade.OptionKind = SelectedOptionType
        _optionTrade.StrikePrice = SelectedStrikePrice
        _optionTrade.ExpirationDate = SelectedExpirationDate
        _optionTrade.Contracts = SelectedContracts
        _optionTrade.IsShort = SelectedTradeIsShort
        _optionTrade.StartPremium = SelectedStartPremium
    End Sub

    Private Sub UpdateStockOption()
        Dim optionChain As IOptionChain = _tradeInformation.GetOptionChain(_temporaryTrade.TradeDate)
        ' The working copy takes expiration, kind and strike from the option found in the chain,
        ' and its OptionPrice replaces the start premium. Contracts and the short flag still come
        ' from the controls.
        Dim option_Renamed As StockOption = optionChain.GetOption(SelectedOptionType, SelectedExpirationDate, SelectedStrikePrice)
        _temporaryTrade.ExpirationDate = option_Renamed.ExpirationDate
        _temporaryTrade.OptionKind = option_Renamed.OptionKind
        _temporaryTrade.StrikePrice = option_Renamed.StrikePrice
        _temporaryTrade.Contracts = SelectedContracts
        _temporaryTrade.IsShort = SelectedTradeIsShort
        _temporaryTrade.StartPremium = option_Renamed.OptionPrice
        ' Reloads the controls so that they show the values taken from the chain.
        LoadOptionTrade(_temporaryTrade)
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Try
            SaveOptionTrade()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub cboExpiration_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboExpiration.SelectionChangeCommitted
        Try
            ' SelectedStrikePrice is read before rebinding, so the previous strike stays selected
            ' when the new expiration also lists it.
            Dim optionChain As IOptionChain = _tradeInformation.GetOptionChain(_temporaryTrade.TradeDate)
            BindStrikePrices(SelectedStrikePrice, optionChain.GetStrikePrices(SelectedExpirationDate, SelectedOptionType))
            UpdateStockOption()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub cboOptionType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboOptionType.SelectionChangeCommitted
        Try
            Dim optionChain As IOptionChain = _tradeInformation.GetOptionChain(_temporaryTrade.TradeDate)
            ' Expirations are rebound first because the strike list depends on the selected
            ' expiration.
            BindExpirationDates(optionChain.GetExpirationDates(SelectedOptionType))
            BindStrikePrices(SelectedStrikePrice, optionChain.GetStrikePrices(SelectedExpirationDate, SelectedOptionType))
            UpdateStockOption()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub cboStrikePrice_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboStrikePrice.SelectionChangeCommitted
        Try
            ' A new strike leaves the lists valid, so only the option lookup is needed.
            UpdateStockOption()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    Private Sub dpTradeDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dpTradeDate.ValueChanged
        Try
            If (_temporaryTrade IsNot Nothing) Then
                ' Skips the event when the date already matches, including the assignment made by
                ' LoadOptionTrade, which avoids a reload loop.
                If _temporaryTrade.TradeDate <> dpTradeDate.Value Then
                    _temporaryTrade.TradeDate = dpTradeDate.Value
                    ' A new date gives a new chain, so both lists are rebound in the same order as
                    ' for an option-type change.
                    Dim optionChain As IOptionChain = _tradeInformation.GetOptionChain(_temporaryTrade.TradeDate)
                    BindExpirationDates(optionChain.GetExpirationDates(SelectedOptionType))
                    BindStrikePrices(SelectedStrikePrice, optionChain.GetStrikePrices(SelectedExpirationDate, SelectedOptionType))
                    UpdateStockOption()
                End If
            End If
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

End Class
