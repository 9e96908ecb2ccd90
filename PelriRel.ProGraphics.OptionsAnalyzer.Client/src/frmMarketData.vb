' A form that shows copies of a set of option legs in a grid and lets the user override an option
' premium or the underlying stock price. It does not change the original legs itself; each change
' is reported to its owner through events. Init must be called first: it clones each leg, keeps
' each original paired with its clone, fills the stock price box and binds the grid to the clones.
' A premium edit goes through the custom editor txtPriceEdit, is mapped back to the original leg
' and raised as CurrentPremiumChanged, and is then kept or rolled back depending on the
' _priceInvalid flag set through PriceFailed. The link buttons fill placeholders in URL templates
' from settings and raise ShowURL.
Imports PelriRel.ProGraphics.Options
Imports Janus.Windows.GridEX
Imports System.ComponentModel

Partial Public Class frmMarketData
    Public Event CurrentPremiumChanged(ByVal manualOptionPremium As Decimal, leg As OptionLeg, manualStockPrice As Decimal)
    Public Event StockPriceChanged(ByVal p_decPrice As Decimal)
    ''' <summary>
    ''' Handlers write the price into the ByRef argument; if no handler writes it, the caller's
    ''' variable keeps its default of 0.
    ''' </summary>
    Public Event GetStockPrice(ByRef p_decPrice As Decimal)
    Public Event btnMarketDataCancelClick()
    ''' <summary>
    ''' Set through PriceFailed while CurrentPremiumChanged is being handled, read right after the
    ''' event returns, and cleared in the Finally block of each custom edit.
    ''' </summary>
    Private _priceInvalid As Boolean
    Private m_dteCurrentDate As Date
    Dim m_intSortColumnIndex As Integer
    Dim m_sortOrder As Janus.Windows.GridEX.SortOrder
    ''' <summary>
    ''' Cell value captured when a CurrentPrice edit starts.
    ''' </summary>
    Private m_decOriginalValue As Decimal
    Public Event ShowURL(p_sURL As String)
    Private _settings As IOptionsAnalyzerSettings = OptionsAnalyzerSettings.Instance
    ''' <summary>
    ''' Each pair holds an original leg as Item1 and its clone as Item2; clones are matched by
    ''' reference, not by value.
    ''' </summary>
    Private _optionLegLinks As List(Of Tuple(Of OptionLeg, OptionLeg))
    Private _optionLegs As List(Of OptionLeg)

    Public Property SortColumnIndex As Integer
        Get
            Return m_intSortColumnIndex
        End Get
        Set(value As Integer)
            m_intSortColumnIndex = value
        End Set
    End Property

    Public Property SortOrder As Janus.Windows.GridEX.SortOrder
        Get
            Return m_sortOrder
        End Get
        Set(value As Janus.Windows.GridEX.SortOrder)
            m_sortOrder = value
        End Set
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Clones must exist before SetupGrid, because the grid binds to _optionLegs.
    ''' </summary>
    Public Sub Init(p_clsOptionPlays As clsOptionPlays, p_dteCurrentDate As Date, p_decCurrentStockPrice As Decimal,
                        p_bEnablePriceEdit As Boolean)
        Try
            m_dteCurrentDate = p_dteCurrentDate
            SetupCopiedAndLinkedOptionLegs(p_clsOptionPlays)
            txtStockPrice.Text = p_decCurrentStockPrice.ToString
            txtStockPrice.Enabled = p_bEnablePriceEdit
            SetupGrid()
        Catch ex As Exception
            HandleError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Formats with the settings' CustomFormatProvider instead of the current culture.
    ''' </summary>
    Private Function Format(ByVal fmt As String, ByVal ParamArray arg() As Object) As String
        Return String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, fmt, arg)
    End Function

    ''' <summary>
    ''' The grid edits the clones, so an original leg changes only through whatever the event
    ''' handlers do with it.
    ''' </summary>
    Private Sub SetupCopiedAndLinkedOptionLegs(optionPlays As clsOptionPlays)
        _optionLegs = New List(Of OptionLeg)
        _optionLegLinks = New List(Of Tuple(Of OptionLeg, OptionLeg))
        For Each tLeg In optionPlays.OptionLegs
            Dim tClone = DirectCast(tLeg.Clone(), OptionLeg)
            _optionLegs.Add(tClone)
            _optionLegLinks.Add(Tuple.Create(tLeg, tClone))
        Next
    End Sub

    Public WriteOnly Property PriceFailed As Boolean
        Set(value As Boolean)
            Me._priceInvalid = value
        End Set
    End Property

    Private Sub SetupGrid()
        Dim sortKey As New GridEXSortKey

        Try
            With grdTrades
                .GroupByBoxVisible = False
                .DataSource = _optionLegs
                ' Refetch makes the grid reread the newly assigned list.
                .Refetch()
            End With

            With grdTrades.RootTable
                .Columns("MarketPricing").ButtonImage = ImageList1.Images(0)
                .Columns("MarketPricing").Image = ImageList1.Images(0)
                ' The MarketPricing button column is shown only when the settings report
                ' HasMarketDataNews; its clicks reach grdTrades_ColumnButtonClick.
                .Columns("MarketPricing").Visible = OptionsAnalyzerSettings.Instance.HasMarketDataNews
            End With

            lblStockPrice.Width = 120
            txtStockPrice.Left = lblStockPrice.Width
            txtStockPrice.Width = 100


        Catch ex As Exception
            HandleError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only the CurrentPrice column uses the custom editor, which is seeded with the cell's current
    ''' value.
    ''' </summary>
    Private Sub grdTrades_InitCustomEdit(ByVal sender As Object, ByVal e As InitCustomEditEventArgs) Handles grdTrades.InitCustomEdit
        Select Case e.Column.Key
            Case "CurrentPrice"
                txtPriceEdit.Text = e.Value.ToString
                e.EditControl = txtPriceEdit
                m_decOriginalValue = CType(e.Value, Decimal)
        End Select
    End Sub

    Private Sub grdTrades_EndCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs) Handles grdTrades.EndCustomEdit
        Try
            Select Case e.Column.Key
                Case "CurrentPrice"
                    Dim sNewValue = CType(txtPriceEdit.Value, String)
                    Dim leg = DirectCast(e.Row.DataRow, OptionLeg)
                    ' Rejects non-numeric text, blank text and a lone "."; for example "2.50"
                    ' passes and converts to 2.5. "-1" passes this check but is stopped by the
                    ' sign test below.
                    If Not ((IsNumeric(sNewValue) AndAlso Len(Trim(sNewValue)) > 0) AndAlso Not Trim(sNewValue) = ".") Then
                        MsgBox("Please enter a number greater than 0.", vbInformation + vbOKOnly,
                               "Options Analyzer 7")
                        e.CancelUpdate = True
                        Return
                    End If

                    Dim decOriginalValue = leg.CurrentPremium
                    Dim decManualValue = CType(sNewValue, Decimal)
                    ' An unchanged premium raises no event.
                    If decManualValue = decOriginalValue Then
                        Return
                    End If

                    ' Zero or negative values return here without raising the event and without
                    ' writing the cell.
                    If decManualValue <= 0 Then
                        Return
                    Else
                        ' The edited row's object is a clone, so its pair is found by reference
                        ' and the original leg is what the owner receives.
                        Dim linkedLeg = _optionLegLinks.Where(Function(leg1) leg1.Item2 Is leg).FirstOrDefault().Item1
                        If linkedLeg IsNot Nothing Then
                            RaiseEvent CurrentPremiumChanged(decManualValue, linkedLeg, CType(txtStockPrice.Text, Decimal))
                            ' Pending window messages are processed before the invalid-price flag
                            ' is read.
                            Application.DoEvents()
                            If _priceInvalid Then
                                MsgBox(
                                    "The option premium that you entered resulted in an incalculable volatility. The premium will be reset.",
                                    vbOKOnly,
                                    "Invalid option premium")
                                ' Restores the premium the clone had before the edit, as read from
                                ' the leg earlier in this handler.
                                e.Row.Cells("CurrentPrice").Value = decOriginalValue
                            Else
                                e.Row.Cells("CurrentPrice").Value = decManualValue
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            HandleError(ex, False)
        Finally
            'Reset the flag showing that an invalid price was entered.
            _priceInvalid = False
        End Try
    End Sub

    Private Sub grdTrades_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdTrades.SelectionChanged
        ' Any change of selection turns grid editing off.
        grdTrades.EditMode = Janus.Windows.GridEX.EditMode.None
    End Sub

    Private Sub txtStockPrice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStockPrice.Validated
        ChangeStockPrice()
    End Sub
    ''' <summary>
    ''' Called only from Validated, which runs after Validating accepted the text, so the conversion
    ''' gets a positive number.
    ''' </summary>
    Private Sub ChangeStockPrice()
        RaiseEvent StockPriceChanged(CType(txtStockPrice.Text, Decimal))
        grdTrades.Refetch()
        grdTrades.Refresh()
    End Sub

    Private Sub txtStockPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockPrice.KeyPress
        ' Moving focus to the grid makes the box lose focus, which runs Validating and then
        ' Validated.
        If Asc(e.KeyChar) = Keys.Enter Then
            grdTrades.Focus()
        End If
    End Sub

    Private Sub txtStockPrice_Validating(sender As Object, e As CancelEventArgs) Handles txtStockPrice.Validating
        ' OrElse keeps non-numeric text from reaching the Decimal conversion; "0" or "abc" both
        ' cancel, keeping focus in the box.
        e.Cancel = Not IsNumeric(txtStockPrice.Text) OrElse CType(txtStockPrice.Text, Decimal) <= 0
    End Sub

    ''' <summary>
    ''' Asks the owner for a price, shows it and raises StockPriceChanged directly, without going
    ''' through the validation events.
    ''' </summary>
    Private Sub btnPrice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrice.Click
        Dim decPrice As Decimal
        RaiseEvent GetStockPrice(decPrice)
        ' The price is written as a plain number, as in Init, so the numeric check and the
        ' Decimal conversions can read it back.
        txtStockPrice.Text = decPrice.ToString
        RaiseEvent StockPriceChanged(decPrice)
        grdTrades.Refetch()
    End Sub

    Private Sub grdTrades_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles grdTrades.ColumnButtonClick
        Try

            Dim leg = GetLegForSelectedRow()
            If leg IsNot Nothing Then
                ' Placeholders are replaced in turn; ***MONTH*** becomes the expiration year, a
                ' dash and the month number without zero padding, so a March expiry gives a month
                ' part of "3".
                Dim sLink As String = _settings.YahooLink
                sLink = Replace(Replace(Replace(sLink, "***REGION***", _settings.OldCountryCode.ToString()),
                               "***SYMBOL***", leg.OptionTrade.Symbol),
                          "***MONTH***", DatePart(DateInterval.Year, leg.OptionTrade.ExpirationDate).ToString &
                                                 "-" &
                                                 DatePart(
                                                          DateInterval.Month, leg.OptionTrade.ExpirationDate).
                                                     ToString)
                RaiseEvent ShowURL(sLink)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Returns the leg behind the first selected item, or Nothing when nothing is selected or the
    ''' row's data is not an OptionLeg.
    ''' </summary>
    Private Function GetLegForSelectedRow() As OptionLeg
        Dim selected As GridEXSelectedItemCollection = grdTrades.SelectedItems
        If selected IsNot Nothing AndAlso selected.Count > 0 Then
            Dim oItem As GridEXSelectedItem = selected(0)

            If oItem IsNot Nothing Then
                Dim leg = TryCast(oItem.GetRow.DataRow, OptionLeg)

                Return leg
            End If
        End If
        Return Nothing
    End Function
    Private Sub cmdStockData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStockData.Click
        Try
            Dim leg = GetLegForSelectedRow()
            If leg IsNot Nothing Then
                ' Same template filling as the column button, but without the month placeholder.
                Dim sLink As String = _settings.YahooLinkStock
                sLink = Replace(Replace(sLink, "***REGION***", _settings.OldCountryCode.ToString()),
                               "***SYMBOL***", leg.OptionTrade.Symbol)
                RaiseEvent ShowURL(sLink)
            End If
        Catch
        End Try
    End Sub

    Private Sub btnMarketDataOk_Click(sender As Object, e As EventArgs) Handles btnMarketDataOk.Click
        ' OK only closes; each change was already reported by its own event when it was made.
        Me.Close()
    End Sub

    Private Sub btnMarketDataCancel_Click(sender As Object, e As EventArgs) Handles btnMarketDataCancel.Click
        ' The owner receives the cancel event before the form closes.
        RaiseEvent btnMarketDataCancelClick()
        Me.Close()
    End Sub
End Class
