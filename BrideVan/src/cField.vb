''' <summary>
''' Describes one data column: parameter id, column name, captions, table mask, data type, display
''' format, export flag and group. Instances come from layout or field data rows, from explicit
''' values, or from shared factory methods for well-known columns. ReHydrate later refreshes a field
''' from a dsFields table. Equals and the = operator need the same runtime type plus equal
''' ParameterId, ColumnName, Caption and Column_Format, and GetHashCode uses those same four values.
''' Fields with different data types or masks can therefore still compare equal.
''' </summary>
<Serializable(), System.Runtime.Serialization.DataContractAttribute(), System.Runtime.Serialization.KnownType(GetType(cParameterField))> _
Public Class cField
    Implements IField

    ''' <summary>
    ''' m_Group has no public property and is set only from data rows and by Clone, so it stays 0
    ''' for fields built any other way.
    ''' </summary>
    Private _parameterId As Integer
    Private m_sColumn_Name As String
    Private m_sCaption As String
    Private _tableMask As Integer
    Private m_cDataType As cDataType
    Private m_sColumnFormat As String
    Private m_sQueryCaption As String
    Private m_bCanExport As Boolean
    Private m_Group As Integer


    ''' <summary>
    ''' These are the ParameterId values that IsStatic and IsDerivedField switch on and that the
    ''' factory methods assign. The two negative ones belong to the portfolio and watch-list filter
    ''' fields.
    ''' </summary>
    Public Const VSTParameter_ID As Integer = 1
    Public Const RVParameter_ID As Integer = 7
    Public Const RSParameter_ID As Integer = 8
    Public Const RTParameter_ID As Integer = 9
    Public Const CIParameter_ID As Integer = 318
    Public Const DGParameter_ID As Integer = 24
    Public Const DIVParameter_ID As Integer = 18
    Public Const DSParameter_ID As Integer = 23
    Public Const EPSParameter_ID As Integer = 21
    Public Const GRTParameter_ID As Integer = 10
    Public Const SalesParameter_ID As Integer = 29
    Public Const Sales_GrowthParameter_ID As Integer = 42
    Public Const StopParameter_ID As Integer = 12
    Public Const ChangeParameter_ID As Integer = 251
    Public Const ValueParameter_ID As Integer = 3
    Public Const YSGParameter_ID As Integer = 25
    Public Const MTIParameter_ID As Integer = 1379
    Public Const BuySellRatioParameter_ID As Integer = 1380
    Public Const AdvanceDeclineRatioParameter_ID As Integer = 32834
    Public Const EYParameter_ID As Integer = 20
    Public Const GPEParameter_ID As Integer = 26
    Public Const PEParameter_ID As Integer = 22
    Public Const PSParameter_ID As Integer = 30
    Public Const SPSParameter_ID As Integer = 40
    Public Const MCParameter_ID As Integer = 32
    Public Const DYParameter_ID As Integer = 19
    Public Const PercentChangeVolumeParameter_ID As Integer = 34
    Public Const Stock_IDParameter_ID As Integer = 1418
    Public Const IndCodeParameter_ID As Integer = 38
    Public Const SectorCodeParameter_ID As Integer = 39
    Public Const PriceParameter_ID As Integer = 2
    Public Const ExchangeParameter_ID As Integer = 6
    Public Const SymbolParameter_ID As Integer = 5
    Public Const IndNameParameter_ID As Integer = 35
    Public Const SectorNameParameter_ID As Integer = 36
    Public Const RTRankingField_ID As Integer = 37
    Public Const FilterByWatchListParameter_ID As Integer = -2
    Public Const FilterByPortfolioParameter_ID As Integer = -1
    Public Const RECParameter_ID As Integer = 11
    Public Const OpenParameter_ID As Integer = 13
    Public Const HighParameter_ID As Integer = 14
    Public Const LowParameter_ID As Integer = 15
    Public Const RangeParameter_ID As Integer = 31
    Public Const Volume_ID As Integer = 16
    Public Const MinuteHighParameter_ID As Integer = 32773
    Public Const MinuteLowParameter_ID As Integer = 32774
    Public Const MinuteOpenParameter_ID As Integer = 32772
    Public Const MinuteVolumeParameter_ID As Integer = 32770
    Public Const MinuteRangeParameter_ID As Integer = 32775
    Public Const Bid_Parameter_ID As Integer = 32768
    Public Const Ask_Parameter_ID As Integer = 32769
    Public Const CompanyNameParameter_ID As Integer = 4
    Public Const BuySellHoldParameter_ID As Integer = 1456
    Public Const AvgPriceParameter_ID As Integer = 214
    Public Const AvgVolParameter_ID As Integer = 17
    Public Const SharesParameter_ID As Integer = 28
    Public Const PercentChangePriceParameter_ID As Integer = 33

    Public Const DividendExDateParameter_ID As Integer = 74696
    Public Const DividendPayoutDateParameter_ID As Integer = 77683

    ''' <summary>
    ''' Column names and captions used by the factory methods. AVG_PRICE_COLUMN_NAME is an
    ''' expression rather than a plain column, and its "/" makes CouldDivideByZero true for the
    ''' average-price field.
    ''' </summary>
    Public Const STOCK_ID_COLUMN_NAME As String = "Stock_ID"
    Public Const INDCODE_COLUMN_NAME As String = "IndCode"
    Public Const INDNAME_COLUMN_NAME As String = "Industry"
    Public Const INDUSTRYNAME_COLUMN_NAME As String = "IndName"
    Public Const INDUSTRYPRICE_COLUMN_NAME As String = "[Industry Price]"
    Public Const SECTOR_COLUMN_NAME As String = "Sector"
    Public Const SECTORCODE_COLUMN_NAME As String = "SectorCode"
    Public Const SECTORNAME_COLUMN_NAME As String = "SectorName"
    Public Const REC_COLUMN_NAME As String = "Rec"
    Public Const EXCHANGE_COLUMN As String = "Exchange"
    Public Const PRICE_COLUMN_NAME As String = "Price"
    Public Const OPEN_PRICE_COLUMN_NAME As String = "Open_Price"
    Public Const OPEN_PRICE_CAPTION As String = "Open"
    Public Const LOW_PRICE_COLUMN_NAME As String = "Low_Price"
    Public Const HIGH_PRICE_COLUMN_NAME As String = "High_Price"
    Public Const AVG_PRICE_COLUMN_NAME As String = "(High_Price + Low_Price) / 2"
    Public Const AVG_VOL_COLUMN_NAME As String = "AvgVol"
    Public Const SHARES_COLUMN_NAME As String = "Shares"
    Public Const VST_COLUMN_NAME As String = "VST"
    Public Const RT_COLUMN_NAME As String = "RT"
    Public Const RS_COLUMN_NAME As String = "RS"
    Public Const RV_COLUMN_NAME As String = "RV"
    Public Const GRT_COLUMN_NAME As String = "GRT"
    Public Const STOP_COLUMN_NAME As String = "Stop_Price"
    Public Const STOP_CAPTION As String = "Stop"
    Public Const PERCENTCHANGEPRICE_COLUMN_NAME As String = "PercentChangePrice"
    Public Const PERCENTCHANGEPRICE_CAPTION As String = "%PRC"

    ''' <summary>
    ''' Every factory returns a new cField and cDataType on each call, so callers may change the
    ''' result freely. None of them sets the group, so IsCustomField is true for all of them.
    ''' </summary>
    Public Shared Function GetSharesField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.Long, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.SharesParameter_ID, SHARES_COLUMN_NAME, SHARES_COLUMN_NAME, 47, dataType, "N2", SHARES_COLUMN_NAME, True)
        Return field
    End Function

    Public Shared Function GetAvgVolField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.Double, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.AvgVolParameter_ID, AVG_VOL_COLUMN_NAME, AVG_VOL_COLUMN_NAME, 47, dataType, "N2", AVG_VOL_COLUMN_NAME, True)
        Return field
    End Function

    Public Shared Function GetAvgPriceField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.Decimal, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.AvgPriceParameter_ID, AVG_PRICE_COLUMN_NAME, AVG_PRICE_COLUMN_NAME, 47, dataType, "N2", AVG_PRICE_COLUMN_NAME, True)
        Return field
    End Function

    Public Shared Function GetOpenPriceField() As cField
        Dim dataType As cDataType
        Dim field As cField

        dataType = New cDataType(cDataType.SupportedDataTypes.Float, 25147646L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        ' "#,##0.00##" shows two to four decimals with thousands separators: 1234.5 shows as
        ' 1,234.50 and 1.23456 as 1.2346.
        field = New cField(cField.OpenParameter_ID, OPEN_PRICE_COLUMN_NAME, OPEN_PRICE_CAPTION, 47, dataType, "#,##0.00##", OPEN_PRICE_COLUMN_NAME, True)
        Return field
    End Function

    Public Shared Function GetPriceField() As cField
        Dim dataType As cDataType
        Dim field As cField

        dataType = New cDataType(cDataType.SupportedDataTypes.DecimalNullsAllowed, 25148414L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.PriceParameter_ID, PRICE_COLUMN_NAME, PRICE_COLUMN_NAME, 175, dataType, "#,##0.00##", PRICE_COLUMN_NAME, True)
        Return field
    End Function

    Public Shared Function GetPercentChangePriceField() As cField
        Dim dataType As cDataType
        Dim field As cField

        dataType = New cDataType(cDataType.SupportedDataTypes.Single, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        ' The format has three sections: positive values get a leading plus sign, negative values
        ' a minus, and zero neither.
        field = New cField(cField.PercentChangePriceParameter_ID, PERCENTCHANGEPRICE_COLUMN_NAME, PERCENTCHANGEPRICE_CAPTION, 47, dataType, "+0.#0;-0.#0;0.#0", PERCENTCHANGEPRICE_CAPTION, True)
        Return field
    End Function

    Public Shared Function GetStopField() As cField
        Dim nullableDtr As Nullable(Of Decimal)
        Dim dataType As cDataType
        Dim field As cField

        ' This passes a Nullable holding 0, whereas GetGrtField passes an empty Nullable whose
        ' HasValue is False.
        nullableDtr = New Nullable(Of Decimal)(0)
        dataType = New cDataType(cDataType.SupportedDataTypes.StopNullsAllowed, 352401662L, 2, nullableDtr, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.StopParameter_ID, STOP_COLUMN_NAME, STOP_CAPTION, 175, dataType, "#,##0.00##", STOP_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetVSTField() As cField
        Dim dataType As cDataType
        Dim field As cField

        dataType = New cDataType(cDataType.SupportedDataTypes.Decimal, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.VSTParameter_ID, VST_COLUMN_NAME, VST_COLUMN_NAME, 47, dataType, "N2", VST_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetRTField() As cField
        Dim dataType As cDataType
        Dim field As cField

        dataType = New cDataType(cDataType.SupportedDataTypes.Decimal, 16890110L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.RTParameter_ID, RT_COLUMN_NAME, RT_COLUMN_NAME, 47, dataType, "N2", RT_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetGrtField() As cField
        Dim dataType As cDataType
        Dim field As cField
        Dim dtr As Nullable(Of Decimal)
        dtr = New Nullable(Of Decimal)()
        dataType = New cDataType(cDataType.SupportedDataTypes.Decimal, 14590L, 2, dtr, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.GRTParameter_ID, GRT_COLUMN_NAME, GRT_COLUMN_NAME, 47, dataType, "0", GRT_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetRecField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.Recommendations, 6150L, 2, Nothing, Nothing, "B,S,H", cField.LowParameter_ID)
        field = New cField(cField.RECParameter_ID, REC_COLUMN_NAME, REC_COLUMN_NAME, 41, dataType, "", REC_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetStock_IDField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.Rank, 6L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.Stock_IDParameter_ID, STOCK_ID_COLUMN_NAME, STOCK_ID_COLUMN_NAME, 41, dataType, "", STOCK_ID_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetPortfolioFilterField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.YesNo, 17408L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        ' Both filter fields use the Symbol column with table mask 0. Their ParameterIds differ,
        ' so they never compare equal.
        field = New cField(cField.FilterByPortfolioParameter_ID, "Symbol", "Symbol", 0, dataType, "", "Portfolio", False)
        Return field
    End Function

    Public Shared Function GetWatchListFilterField() As cField
        Dim dataType As cDataType
        Dim field As cField
        dataType = New cDataType(cDataType.SupportedDataTypes.WatchListYesNo, 17408L, 2, Nothing, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.FilterByWatchListParameter_ID, "Symbol", "Watchlist", 0, dataType, "", "Watchlist", False)
        Return field
    End Function

    Public Shared Function GetLowPriceField() As cField
        Dim dataType As cDataType
        Dim field As cField
        Dim dtr As Nullable(Of Decimal)

        dtr = New Nullable(Of Decimal)(0)
        dataType = New cDataType(cDataType.SupportedDataTypes.StopNullsAllowed, 352401662L, 2, dtr, Nothing, "", cField.LowParameter_ID)
        ' "#,##00.00##" keeps at least two integer digits, so 5.5 shows as 05.50, unlike the Open
        ' and Price formats.
        field = New cField(cField.LowParameter_ID, LOW_PRICE_COLUMN_NAME, LOW_PRICE_COLUMN_NAME, 47, dataType, "#,##00.00##", LOW_PRICE_COLUMN_NAME, False)
        Return field
    End Function

    Public Shared Function GetHighPriceField() As cField
        Dim dataType As cDataType
        Dim field As cField
        Dim dtr As Nullable(Of Decimal)

        dtr = New Nullable(Of Decimal)(0)
        dataType = New cDataType(cDataType.SupportedDataTypes.StopNullsAllowed, 352401662L, 2, dtr, Nothing, "", cField.LowParameter_ID)
        field = New cField(cField.HighParameter_ID, HIGH_PRICE_COLUMN_NAME, HIGH_PRICE_COLUMN_NAME, 47, dataType, "#,##00.00##", HIGH_PRICE_COLUMN_NAME, False)
        Return field
    End Function

    ''' <summary>
    ''' True only for the seven listed ids. Every other id, including the 0 left by the
    ''' parameterless constructor, is not static.
    ''' </summary>
    Public ReadOnly Property IsStatic() As Boolean
        Get
            Select Case _parameterId
                Case FilterByWatchListParameter_ID, FilterByPortfolioParameter_ID, SectorNameParameter_ID, IndNameParameter_ID, IndCodeParameter_ID, SectorCodeParameter_ID, Stock_IDParameter_ID
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public Const OptionsRateOfReturnTableMask As Integer = 32
    ''' <summary>
    ''' Copies a layout row. When the row has no DataTypeRow, DataType stays Nothing, unlike the
    ''' parameterless constructor, which always creates one.
    ''' </summary>
    Public Sub New(ByRef p_drField As dsLayout.FieldRow)
        With p_drField
            _parameterId = .Parameter_ID
            m_sColumn_Name = .Column_Name
            m_sCaption = .Caption
            _tableMask = .Table_Mask
            If (Not .DataTypeRow Is Nothing) Then
                m_cDataType = New cDataType(.DataTypeRow)
            End If

            m_sColumnFormat = .Column_Format
            m_sQueryCaption = .Query_Caption
            m_bCanExport = .CanExport
            m_Group = .Group
        End With
    End Sub

    ''' <summary>
    ''' Same mapping as the layout-row constructor, but for dsFields rows. A row without a
    ''' DataTypeRow leaves the current DataType in place rather than clearing it, which matters when
    ''' ReHydrate runs this on an existing field.
    ''' </summary>
    Protected Sub InitializeFromDataRow(ByRef p_drField As dsFields.FieldRow)

        With p_drField
            _parameterId = .Parameter_ID
            m_sColumn_Name = .Column_Name
            m_sCaption = .Caption
            _tableMask = .Table_Mask
            If (Not .DataTypeRow Is Nothing) Then
                m_cDataType = New cDataType(.DataTypeRow)
            End If

            m_sColumnFormat = .Column_Format
            m_sQueryCaption = .Query_Caption
            m_bCanExport = .CanExport

            m_Group = .Group
        End With
    End Sub

    ''' <summary>
    ''' Delegates to InitializeFromDataRow, so this constructor, ReHydrate and derived types share
    ''' one copy of the mapping.
    ''' </summary>
    Public Sub New(ByRef p_drField As dsFields.FieldRow)
        InitializeFromDataRow(p_drField)
    End Sub
    ''' <summary>
    ''' Sets every stored value except the group, which stays 0.
    ''' </summary>
    Public Sub New(ByVal p_iParameter_ID As Integer, _
                ByVal p_sColumn_Name As String, _
                ByVal p_sCaption As String, _
                ByVal p_iTableMask As Integer, _
                ByVal p_cDataType As cDataType, _
                ByVal p_sColumn_Format As String, _
                ByVal p_sQueryCaption As String, _
                ByVal p_bCanExport As Boolean)

        _parameterId = p_iParameter_ID
        m_sColumn_Name = p_sColumn_Name
        m_sCaption = p_sCaption
        _tableMask = p_iTableMask
        m_cDataType = p_cDataType
        m_sColumnFormat = p_sColumn_Format
        m_sQueryCaption = p_sQueryCaption
        m_bCanExport = p_bCanExport
    End Sub
    ''' <summary>
    ''' Leaves ParameterId 0 and every string Nothing but always supplies a DataType. Property
    ''' setters or ReHydrate must fill in the rest.
    ''' </summary>
    Public Sub New()
        m_cDataType = New cDataType()
    End Sub

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ParameterId() As Integer Implements IField.ParameterId
        Get
            Return _parameterId
        End Get
        Set(ByVal Value As Integer)
            _parameterId = Value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property ColumnName() As String Implements IField.ColumnName
        Get
            Return m_sColumn_Name
        End Get
        Set(ByVal p_sColumn_Name As String)
            m_sColumn_Name = p_sColumn_Name
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property Caption() As String
        Get
            Return m_sCaption
        End Get
        Set(ByVal p_sCaption As String)
            m_sCaption = p_sCaption
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property Table_Mask() As Integer
        Get
            Return _tableMask
        End Get
        Set(ByVal Value As Integer)
            _tableMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Passes the stored mask and the numeric value of tableType to cMaskFunctions.CompareMask and
    ''' returns its answer unchanged.
    ''' </summary>
    Public Function IsVaildForTable(ByVal tableType As TableTypes) As Boolean Implements IField.IsVaildForTable
        Return cMaskFunctions.CompareMask(_tableMask, CType(tableType, Integer))
    End Function

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property DataType() As cDataType
        Get
            Return m_cDataType
        End Get
        Set(ByVal p_cDataType As cDataType)
            m_cDataType = p_cDataType
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property Column_Format() As String
        Get
            Return m_sColumnFormat
        End Get
        Set(ByVal p_sColumnFormat As String)
            m_sColumnFormat = p_sColumnFormat
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Overridable Property Query_Caption() As String
        Get
            Return m_sQueryCaption
        End Get
        Set(ByVal p_sQueryCaption As String)
            m_sQueryCaption = p_sQueryCaption
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CanExport() As Boolean
        Get
            Return m_bCanExport
        End Get
        Set(ByVal p_bCanExport As Boolean)
            m_bCanExport = p_bCanExport
        End Set
    End Property

    ''' <summary>
    ''' A nonzero ParameterId is looked up by key only, with no fallback to the column name if the
    ''' key is absent; otherwise a non-empty column name is matched. When no row is found, the field
    ''' is left unchanged.
    ''' </summary>
    Public Sub ReHydrate(ByRef p_dsFields As dsFields)

        Dim fieldRow As System.Data.DataRow

        fieldRow = Nothing

        If _parameterId <> 0 Then
            ' A typed-dataset FindBy returns Nothing for an unknown key, and the check below
            ' handles that case.
            fieldRow = p_dsFields.Field.FindByParameter_ID(ParameterId)
            'Else if this is created from the data base directly it does not have a parameter ID
            'find it by column name
        ElseIf m_sColumn_Name <> "" Then
            Dim foundRows() As System.Data.DataRow
            ' Single quotes are doubled for the DataTable.Select filter syntax: a column named A'B
            ' becomes Column_Name='A''B'. When several rows match, only the first is used.
            foundRows = p_dsFields.Field.Select(String.Format("Column_Name='{0}'", m_sColumn_Name.Replace("'", "''")))
            ' GetUpperBound(0) is -1 for an empty array, so this test means at least one row
            ' matched.
            If (foundRows.GetUpperBound(0) >= 0) Then
                fieldRow = foundRows(0)
            End If
        End If

        If (Not fieldRow Is Nothing) Then
            ' fieldRow is held as a plain DataRow and is converted to dsFields.FieldRow for this
            ' call.
            InitializeFromDataRow(fieldRow)
        End If

    End Sub


    ''' <summary>
    ''' Fields built by the factories, by the value constructor or by the parameterless one always
    ''' report True here, because their group is 0.
    ''' </summary>
    Public ReadOnly Property IsCustomField As Boolean
        Get
            Return m_Group = 0
        End Get
    End Property

    Public ReadOnly Property IsDerivedField() As Boolean
        Get
            ' True only for the fourteen ids listed; every other id falls through to False.
            Select Case ParameterId
                Case PercentChangePriceParameter_ID, _
                DYParameter_ID, _
                EYParameter_ID, _
                GPEParameter_ID, _
                PEParameter_ID, _
                PSParameter_ID, _
                RangeParameter_ID, _
                MCParameter_ID, _
                PercentChangeVolumeParameter_ID, _
                SPSParameter_ID, _
                BuySellRatioParameter_ID, _
                BuySellHoldParameter_ID, _
                MinuteRangeParameter_ID, _
                AdvanceDeclineRatioParameter_ID

                    Return True
            End Select

            Return False
        End Get
    End Property

    ''' <summary>
    ''' True whenever the column name contains "/", as in the average-price expression "(High_Price
    ''' + Low_Price) / 2". ColumnName must not be Nothing when this is read.
    ''' </summary>
    Public ReadOnly Property CouldDivideByZero() As Boolean
        Get
            Return ColumnName.Contains("/")
        End Get
    End Property

    ''' <summary>
    ''' Copies every stored value, including the private group, and clones DataType when present so
    ''' the copy can change independently. The copy is always a plain cField, so cloning an instance
    ''' of a derived type gives an object that TypeAndValuesAreEqual reports as unequal to the
    ''' original.
    ''' </summary>
    Public Function Clone() As cField
        Return New cField() With {
            .CanExport = CanExport,
            .Caption = Caption,
            .Column_Format = Column_Format,
            .ColumnName = ColumnName,
            .DataType = If(DataType Is Nothing, Nothing, DataType.Clone()),
            .ParameterId = ParameterId,
            .Query_Caption = Query_Caption,
            .Table_Mask = Table_Mask,
            .m_Group = m_Group
            }
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        ' Nothing, or any object that is not a cField, is unequal.
        Dim that As cField = TryCast(obj, cField)
        If that Is Nothing Then
            Return False
        End If

        Return TypeAndValuesAreEqual(Me, that)
    End Function

    ''' <summary>
    ''' Requires the exact same runtime type, then compares only ParameterId, ColumnName, Caption
    ''' and Column_Format. DataType, Table_Mask, CanExport, Query_Caption and the group are ignored.
    ''' The VB string = treats Nothing and "" as equal.
    ''' </summary>
    Protected Friend Shared Function TypeAndValuesAreEqual(x As cField, y As cField) As Boolean
        If Not x.[GetType]().Equals(y.[GetType]()) Then
            Return False
        End If

        Return (x.ParameterId = y.ParameterId AndAlso
                    x.ColumnName = y.ColumnName AndAlso
                    x.Caption = y.Caption AndAlso
                    x.Column_Format = y.Column_Format)
    End Function

    Public Shared Operator =(x As cField, y As cField) As Boolean
        ' Covers both operands being Nothing as well as both being the same instance.
        If x Is y Then
            Return True
        End If
        ' At this point only one side can be Nothing, so the two differ.
        If x Is Nothing OrElse y Is Nothing Then
            Return False
        End If

        Return TypeAndValuesAreEqual(x, y)
    End Operator

    Public Shared Operator <>(x As cField, y As cField) As Boolean
        Return Not (x = y)
    End Operator

    Public Overrides Function GetHashCode() As Integer
        'XOR of integer ParameterId with hashed string member values
        Dim hash As Integer = ParameterId
        ' Uses the same four members as TypeAndValuesAreEqual and skips Nothing and empty strings
        ' alike, so fields that compare equal also hash alike. These properties are settable, so
        ' changing one while the field is a key in a hashed collection changes its hash.
        If Not String.IsNullOrEmpty(m_sColumn_Name) Then
            hash = hash Xor m_sColumn_Name.GetHashCode()
        End If
        If Not String.IsNullOrEmpty(m_sCaption) Then
            hash = hash Xor m_sCaption.GetHashCode()
        End If
        If Not String.IsNullOrEmpty(m_sColumnFormat) Then
            hash = hash Xor m_sColumnFormat.GetHashCode()
        End If
        Return hash
    End Function

    Public Overrides Function ToString() As String
        ' Returns the caption, which is Nothing for a field built by the parameterless constructor
        ' until Caption is set.
        Return Me.Caption
    End Function

End Class
