''' <summary>Fields, data types and field menus from the menu data.</summary>
Public Class FieldMenuTests

    Private Const DayAndWeek As Integer = 2 Or 4
    Private Const MinuteOnly As Integer = 1

    ''' <summary>Groups Prices (1) and Filter By (5) at the top, Averages (3) inside Prices.</summary>
    Private Shared Function MenuData() As dsMenu
        Dim menu As New dsMenu
        menu.MenuGroups.AddMenuGroupsRow(1, 0, 1, 1 Or 2, "Prices").SetParent_IDNull()
        menu.MenuGroups.AddMenuGroupsRow(5, 0, 2, 1, "Filter By").SetParent_IDNull()
        menu.MenuGroups.AddMenuGroupsRow(3, 1, 1, 1, "Averages")
        Dim price = menu.MenuItems.AddMenuItemsRow(1, 2, "Price", 100, 1, "Price", cDataType.DataTypes.Currency, 1L, 2, 0D, 0D, "", DayAndWeek, "N2", "Last Price", True)
        price.SetMinimumNull()
        price.SetMaximumNull()
        price.SetValueListNull()
        menu.MenuItems.AddMenuItemsRow(1, 1, "Bid", 101, 1, "Bid", cDataType.DataTypes.Currency, 1L, 2, 0D, 500D, "", MinuteOnly, "N2", "Minute Bid", True)
        menu.MenuItems.AddMenuItemsRow(1, 3, "Ratio", -2, 1, "Ratio", cDataType.DataTypes.Number, 1L, 2, 0D, 9D, "", DayAndWeek, "N2", "Ratio", False)
        menu.MenuItems.AddMenuItemsRow(1, 4, "Hidden", 32768, 1 Or 2, "Hidden", cDataType.DataTypes.Number, 1L, 2, 0D, 9D, "", DayAndWeek, "N2", "Hidden", False)
        Return menu
    End Function

    <Fact>
    Public Sub StockMenuHasGroupsThenFields()
        Dim items = New cFieldMenu().GetFieldMenu(New dsFields, MenuData(), 1, False, True, False)

        Dim stocks = Assert.IsType(Of cMenuGroupTableTypeInfo)(Assert.Single(items))
        Assert.Equal(TableTypes.Stocks, stocks.TableType)
        Dim prices = Assert.IsType(Of cMenuFieldGroupInfo)(Assert.Single(stocks.Items))
        Assert.Equal({"Averages", "Last Price", "Ratio"}, prices.Items.Select(Function(i) i.Caption).ToArray())
        Dim field = DirectCast(prices.Items(1), cFieldMenuItemInfo).ParameterField
        Assert.Equal(100, field.ParameterId)
        Assert.False(field.DataType.MinValue.HasValue)
        Assert.Equal("", field.DataType.ValueList)
    End Sub

    <Fact>
    Public Sub MenuRulesForTableTypesFiltersAndIntraday()
        Dim menu As dsMenu = MenuData()

        Dim industries = DirectCast(New cFieldMenu().GetFieldMenu(New dsFields, menu, 2, True, True, True)(0), cMenuGroupInfo)
        Dim industryPrices = DirectCast(Assert.Single(industries.Items), cMenuGroupInfo)
        ' Parameter -2 shows for industries whatever its mask; 32768 never shows.
        Assert.Equal({"Ratio"}, industryPrices.Items.Select(Function(i) i.Caption).ToArray())

        Dim stocks = DirectCast(New cFieldMenu().GetFieldMenu(New dsFields, menu, 1 Or 4, True, False, True)(0), cMenuGroupInfo)
        Assert.Equal({"Prices", "Filter By"}, stocks.Items.Select(Function(i) i.Caption).ToArray())
        Assert.Equal({"Averages", "Minute Bid", "Last Price", "Ratio"}, DirectCast(stocks.Items(0), cMenuGroupInfo).Items.Select(Function(i) i.Caption).ToArray())
    End Sub

    <Fact>
    Public Sub DataTypeValidationFailures()
        Dim price As New cDataType(cDataType.DataTypes.Currency, 1L, 2, 0D, 500D, "", 2)
        Dim reason As String = Nothing

        Assert.False(price.Validate("abc", reason))
        Assert.Equal("The value entered is not a valid number", reason)
        Assert.False(price.Validate("500.01", reason))
        Assert.Equal("The value must be less than 500.", reason)
        Assert.False(price.Validate("-1", reason))
        Assert.True(price.Validate("0", reason))
        Assert.True(New cDataType(cDataType.DataTypes.Symbol, 1L, 2, 0D, 1D, "", 2).Validate("abc", reason))
    End Sub

    <Fact>
    Public Sub CustomFieldFormulaLosesASingleRound()
        Assert.Equal("RV*2", cFieldValidator.ValidateCustomField("ROUND(RV*2,2)"))
        Assert.Equal("RV+RS", cFieldValidator.ValidateCustomField("RV+RS"))
        Assert.Throws(Of ArgumentException)(Function() cFieldValidator.ValidateCustomField("ROUND(RV,1)" & vbLf & "ROUND(RS,2)"))
    End Sub

    <Fact>
    Public Sub CloneOfALayoutFieldWithoutDataType()
        Dim layout As New dsLayout
        Dim field As New cField(layout.Field.AddFieldRow(100, "Price", "Price", 2, Nothing, "N2", "Last Price", 0, 3, True))

        Dim copy As cField = field.Clone()

        Assert.Null(copy.DataType)
        Assert.False(copy.IsCustomField)
    End Sub

End Class
