' A dialog that gathers launch parameters. A user id and a region are required. The optional
' startup-trade group is enabled only while those pass validation. Validation runs on load and
' whenever the id text or region selection changes, and each pass reloads the trade types for that
' user and region from the options data bus. Either launch button copies the inputs into the
' public properties and closes with OK.
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus

Public Class LaunchParametersForm

#Region " Properties "
    Public Property UserId As Integer

    Public Property RegionCode As RegionCode

    ''' <summary>
    ''' Left as Nothing by the plain launch button, so the caller can tell whether a startup trade
    ''' was requested.
    ''' </summary>
    Public Property StartupTradeInformation As TradeInformation
#End Region

#Region " Handlers "
    Private Sub LaunchParametersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OptionalGroupBox.Enabled = False
        RegionComboBox.DataSource = [Enum].GetValues(GetType(RegionCode))
        TradeDatePicker.Format = DateTimePickerFormat.Short
        ExpirationDatePicker.Format = DateTimePickerFormat.Short
        RelativeStrikeComboBox.DataSource = New Integer() {-10, -9, -8, -7, -6, -5, -4, -3, -2, -1, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10}
        UserIdTextBox.Text = "0"
        RegionComboBox.SelectedItem = RegionCode.USA
        RelativeStrikeComboBox.SelectedItem = 0
        SymbolTextBox.Text = "AAPL"
        ' Validates the defaults once, so the id "0" and USA enable the optional group and fill
        ' the trade types before the user edits anything.
        ValidateRequiredUserInput()
    End Sub

    Private Sub LaunchButton_Click(sender As Object, e As EventArgs) Handles LaunchButton.Click
        If ValidateRequiredUserInput() Then
            StartupTradeInformation = Nothing
            UserId = CInt(UserIdTextBox.Text)
            RegionCode = CByte(RegionComboBox.SelectedItem)
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub LaunchWithTradeButton_Click(sender As Object, e As EventArgs) Handles LaunchWithTradeButton.Click
        ' The group's enabled state tracks the latest required-input check, so an id that
        ' currently fails parsing cannot reach the CInt calls below.
        If OptionalGroupBox.Enabled AndAlso ValidateOptionalUserInput() Then
            UserId = CInt(UserIdTextBox.Text)
            RegionCode = CByte(RegionComboBox.SelectedItem)
            StartupTradeInformation = New TradeInformation(SymbolTextBox.Text, TradeDatePicker.Value.Midnight, CInt(TradeTypeComboBox.SelectedValue), ExpirationDatePicker.Value.Midnight, CInt(RelativeStrikeComboBox.SelectedValue))
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub RequiredInputChanged(sender As Object, e As EventArgs) Handles UserIdTextBox.TextChanged, RegionComboBox.SelectedValueChanged
        ValidateRequiredUserInput()
    End Sub
#End Region

#Region " Methods "
    Private Function ValidateRequiredUserInput() As Boolean
        RequiredErrorProvider.Clear()
        If UserIdTextBox.Text.Length = 0 Then
            RequiredErrorProvider.SetError(UserIdTextBox, "Please enter a user id")
            OptionalGroupBox.Enabled = False
            Return False
        ElseIf Not Integer.TryParse(UserIdTextBox.Text, Nothing) Then
            RequiredErrorProvider.SetError(UserIdTextBox, "Please enter a valid user id")
            OptionalGroupBox.Enabled = False
            Return False
        ElseIf CByte(RegionComboBox.SelectedItem) = 0 Then
            RequiredErrorProvider.SetError(RegionComboBox, "Please enter a Region")
            OptionalGroupBox.Enabled = False
            Return False
        Else
            ' Refreshes before enabling, so the group never shows trade types for an earlier user
            ' or region.
            RefreshOptionalInformation()
            OptionalGroupBox.Enabled = True
            Return True
        End If
    End Function

    Private Function ValidateOptionalUserInput() As Boolean
        OptionalErrorProvider.Clear()
        If SymbolTextBox.Text.Length = 0 Then
            OptionalErrorProvider.SetError(SymbolTextBox, "Please enter a valid Symbol")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub RefreshOptionalInformation()
        Dim dataBus = New OptionsBus.clsGetData(CByte(RegionComboBox.SelectedItem))
        Dim sampleDs = dataBus.GetSampleTrades(CInt(UserIdTextBox.Text))
        TradeTypeComboBox.DataSource = sampleDs.Tables("TradeNames").DefaultView
        TradeTypeComboBox.DisplayMember = "TradeName"
        TradeTypeComboBox.ValueMember = "PK_Trade_Id"
        ' Shares the form's binding context so the combo box is bound to the new data source.
        TradeTypeComboBox.BindingContext = BindingContext
    End Sub
#End Region

End Class
