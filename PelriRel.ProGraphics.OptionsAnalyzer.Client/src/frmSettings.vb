' Lets the user edit the Options Analyzer's shared settings in a dialog. On load, values are
' copied from the singleton settings object into the controls. OK writes them back and persists
' them through SaveSettings before closing, while Cancel closes without writing anything.
' Validating handlers keep focus in a box that is left blank or, for the stock price, that falls
' outside the allowed range.
Imports System.ComponentModel

#Region " Imports "

Imports System.Globalization

#End Region

Partial Public Class frmSettings

	Dim m_bCancelClicked As Boolean                         'Keep track of Cancel click.


	Public Sub New()

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

	End Sub

    ''' <summary>
    ''' The stock price bounds are used both for the range check and for the wording of the error
    ''' message.
    ''' </summary>
    Private Const _minDefaultPrice As Double = 0.01
    Private Const _maxDefaultPrice As Double = 300000.0#
	''' <summary>
	''' The same shared instance is both read on load and written on OK, so saved changes reach
	''' every other holder of it.
	''' </summary>
	Private ReadOnly _settings As IOptionsAnalyzerSettings = OptionsAnalyzerSettings.Instance

	ReadOnly Property CancelClicked() As Boolean
		Get
			Return m_bCancelClicked
		End Get
	End Property
	''' <summary>
	''' Closes without copying control values back, so the settings object stays as it was loaded.
	''' </summary>
	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub

	Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
		SaveCustomerSettings()
		Me.Close()
	End Sub
	''' <summary>
	''' The combo box index is cast straight to the enum, so the item order in the combo box must
	''' match the enum's numeric values.
	''' </summary>
	Private Sub SaveCustomerSettings()
		_settings.UseDividends = chkUseDividends.Checked
		_settings.DefaultStockPrice = CDec(txtDefaultStockPrice.Value)
		_settings.DefaultVolatility = CDec(txtDefaultVol.Value)
		_settings.DefaultTBill = CDec(txtDefaultTBill.Value)
		_settings.DefaultDividendYield = CDec(txtDefaultDivYield.Value)
		_settings.ChartQuality = CType(cboChartQuality.SelectedIndex, OptionsAnalyzerChartQualityKinds)
		_settings.ShowProbabilityLines = chkShowProbability.Checked
		_settings.ShowAdjustedDataMarksOnGraph = ShowAdjustedDataMarksOnGraphCheckbox.Checked
		_settings.SaveSettings()

	End Sub

	''' <summary>
	''' If any assignment throws, the remaining controls keep their designer values and the error is
	''' passed to HandleError with False.
	''' </summary>
	Private Sub ReadCustomerSettings()
		Try

			chkUseDividends.Checked = _settings.UseDividends

			txtDefaultStockPrice.Value = _settings.DefaultStockPrice
			txtDefaultVol.Value = _settings.DefaultVolatility
			txtDefaultTBill.Value = _settings.DefaultTBill
			txtDefaultDivYield.Value = _settings.DefaultDividendYield
			cboChartQuality.SelectedIndex = CInt(_settings.ChartQuality)
			' This runs after the checkbox is loaded, so the yield box's enabled state matches the
			' stored UseDividends value.
			txtDefaultDivYield.Enabled = chkUseDividends.Checked
			chkShowProbability.Checked = _settings.ShowProbabilityLines
			ShowAdjustedDataMarksOnGraphCheckbox.Checked = _settings.ShowAdjustedDataMarksOnGraph
		Catch ex As Exception
			HandleError(ex, False)
		End Try

	End Sub

	Private Sub frmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		ReadCustomerSettings()
	End Sub
	Private Function CheckForBlank(ByVal p_strText As String, ByVal p_strMessage As String) As Boolean

		' Trimming first means a whitespace-only entry also counts as blank and shows the message.
		If Len(Trim(p_strText)) = 0 Then
			MsgBox(p_strMessage, MsgBoxStyle.Information, "Options Analyzer 7")
			Return False
		End If
		Return True

	End Function

	Private Sub txtDefaultVol_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDefaultVol.Validating

		If Not CheckForBlank(txtDefaultVol.Text, "Please enter a valid Volatility.") Then
			e.Cancel = True
			Return
		End If

	End Sub

	Private Sub txtDefaultTBill_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDefaultTBill.Validating

		If Not CheckForBlank(txtDefaultTBill.Text, "Please enter a valid T-Bill Rate.") Then
			e.Cancel = True
			Return
		End If

	End Sub

	Private Sub txtDefaultDivYield_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDefaultDivYield.Validating

		If Not CheckForBlank(txtDefaultDivYield.Text, "Please enter a valid Dividend Yield.") Then
			e.Cancel = True
			Return
		End If

	End Sub

	''' <summary>
	''' For example, "$250,000.00" parses to 250000 and passes, while "0" is rejected with "between
	''' 0.01 and 300000.00".
	''' </summary>
	Private Sub txtDefaultStockPrice_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtDefaultStockPrice.Validating
		Try
			Dim defaultPrice As Double = ParseCurrency(txtDefaultStockPrice.Text)
			If (defaultPrice < _minDefaultPrice) OrElse (defaultPrice > _maxDefaultPrice) Then
				e.Cancel = True
				MessageBox.Show(String.Format("Please enter a price between {0:F2} and {1:F2}", _minDefaultPrice, _maxDefaultPrice))
			End If
		Catch ex As Exception
			' Text that cannot be parsed makes ParseCurrency throw, and that case lands here.
			e.Cancel = True
			MessageBox.Show("Please enter a valid price.")
		End Try
	End Sub

	''' <summary>
	''' This uses the current culture's currency symbol, separators and decimal point, so "1,234.50"
	''' parses only where comma groups thousands.
	''' </summary>
	Private Function ParseCurrency(ByVal s As String) As Decimal
		Dim styles As NumberStyles
		styles = NumberStyles.AllowLeadingWhite Or _
				 NumberStyles.AllowTrailingWhite Or _
				 NumberStyles.AllowLeadingSign Or _
				 NumberStyles.AllowTrailingSign Or _
				 NumberStyles.AllowDecimalPoint Or _
				 NumberStyles.AllowThousands Or _
				 NumberStyles.AllowCurrencySymbol
		Return Decimal.Parse(s, styles)
	End Function

	''' <summary>
	''' Keeps the yield box's enabled state in step with the checkbox after load.
	''' </summary>
	Private Sub chkUseDividends_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseDividends.Click

		txtDefaultDivYield.Enabled = chkUseDividends.Checked

	End Sub

End Class
