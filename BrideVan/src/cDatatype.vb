' Describes how a field's values are typed, stored and checked: a numeric type ID read through
' DataTypes, masks for operators, programs and time frames, optional minimum and maximum bounds
' and a value list. Instances are filled from a layout or fields data row, from explicit values,
' or copied with Clone. GetSQLDBType maps the type ID to the SQL parameter type. Validate tests
' numeric input against the bounds after swapping the decimal separator for the current culture's.
Imports System.Threading
Imports System.Globalization

<Serializable()> _
Public Class cDataType
#Region "Properties"
    ''' <summary>
    ''' Reference culture whose currency decimal separator Validate compares with the current thread
    ''' culture's, swapping it in the input when the two differ.
    ''' </summary>
    Protected Shared USCultureInfo As New CultureInfo("en-US")
    Public Enum DataTypes
        Symbol = 1
        [String] = 2
        Currency = 3
        PositiveCurrency = 4
        [Integer] = 5
        PositiveInteger = 6
        VVIndex = 7
        Percent = 8
        PositivePercent = 9
        REC = 10
        Risk = 11
        Exchange = 12
        Sector = 13
        Industry = 14
        Number = 15
        PositiveNumber = 16
        [Date] = 17
        FilterWatchlist = 18
        FilterPortfolio = 19
        FilterIndWatchList = 20
        HoldingValue = 21
        HoldingStaticValue = 22
        HoldingTime = 23
        MovingAverage = 24
        Delta = 25
        GraphSPecific = 26
        HoldingType = 27
        StockID = 28
        RMA = 29
        TrailingStop = 30
        HoldingPercent = 31
        ''' <summary>
        ''' Values jump from 31 to 50 here. Stored IDs are cast straight to this enum, so each
        ''' member's number matters and new members must not reuse an existing one.
        ''' </summary>
        PositiveCurrencyHighLow = 50
        PositiveCurrencyMinute = 51
        PositiveIntegerMinute = 52
        NumberMinute = 53
        EventDate = 54
        StopPrice = 55
        CustomMovingAverage = 56
    End Enum
    ''' <summary>
    ''' Implicit values run from Minute = 0 to Current = 3. ValidForTimeType passes one of them,
    ''' together with Time_Mask, to cMaskFunctions.CompareMask.
    ''' </summary>
    Public Enum TimeTypes
        Minute
        Day
        Week
        Current
    End Enum
    ''' <summary>
    ''' The data types of the fields built in code (cField.GetXField), each given as the DataTypes
    ''' ID it is stored and validated as.
    ''' </summary>
    Public Enum SupportedDataTypes
        ''' <summary>
        ''' Several members share one value (Long, Double and Decimal are all Number), so converting
        ''' a stored value back to this enum cannot tell them apart; only the numeric ID carries
        ''' meaning.
        ''' </summary>
        [Long] = DataTypes.Number
        [Double] = DataTypes.Number
        [Decimal] = DataTypes.Number
        Float = DataTypes.PositiveCurrency
        DecimalNullsAllowed = DataTypes.PositiveCurrency
        [Single] = DataTypes.Percent
        StopNullsAllowed = DataTypes.StopPrice
        Recommendations = DataTypes.REC
        Rank = DataTypes.StockID
        YesNo = DataTypes.FilterPortfolio
        WatchListYesNo = DataTypes.FilterWatchlist
    End Enum
    Public ReadOnly Property GetSQLDBType() As SqlDbType
        Get
            ' There is no Case Else: IDs not listed, such as NumberMinute, EventDate or StopPrice,
            ' fall through, and the property returns the default SqlDbType value, BigInt.
            Select Case GetDataTypeFromDataTypeID()
                Case DataTypes.Currency, DataTypes.PositiveCurrency, DataTypes.VVIndex, DataTypes.Percent, _
                    DataTypes.PositivePercent, DataTypes.Number, DataTypes.PositiveNumber, DataTypes.HoldingValue, _
                    DataTypes.HoldingStaticValue, DataTypes.MovingAverage, DataTypes.Delta, DataTypes.RMA, _
                    DataTypes.TrailingStop, DataTypes.HoldingPercent, datatypes.PositiveCurrencyHighLow, _
                    datatypes.PositiveCurrencyMinute, datatypes.PositiveIntegerMinute
                    'Not doing Minute and Numberminute since Symbol is declared as string whcih looks at db
                    Return SqlDbType.Money
                Case DataTypes.Date
                    Return SqlDbType.DateTime
                Case DataTypes.Symbol, DataTypes.String, DataTypes.REC, DataTypes.Risk, DataTypes.Exchange
                    Return SqlDbType.VarChar
                Case DataTypes.Integer, DataTypes.PositiveInteger, DataTypes.Sector, _
                    DataTypes.Industry, DataTypes.FilterWatchlist, DataTypes.FilterPortfolio, _
                    DataTypes.FilterIndWatchList, DataTypes.HoldingTime, DataTypes.HoldingType, _
                    DataTypes.StockID
                    Return SqlDbType.Int
            End Select
        End Get
    End Property
    Public Function GetDataTypeFromDataTypeID() As DataTypes
        ' CType does no range check, so an ID with no DataTypes member comes back as that bare
        ' number and simply matches no Case in callers.
        Return CType(_dataTypeId, DataTypes)
    End Function

    Private _dataTypeId As Integer
    Private _operatorMask As Long
    Private _programsMask As Integer
    ''' <summary>
    ''' Nothing means no bound; CheckMin and CheckMax skip their test entirely in that case.
    ''' </summary>
    Private _minValue As Nullable(Of Decimal)
    Private _maxValue As Nullable(Of Decimal)
    Private _valueList As String
    ''' <summary>
    ''' Only the dsFields constructor, the full-value constructor and the Time_Mask setter assign
    ''' this, so an instance built from a dsLayout row keeps 0.
    ''' </summary>
    Private _timeMask As Integer
#End Region
    ''' <summary>
    ''' The row is only read, although it is passed ByRef. Nullable columns are tested with the
    ''' Is...Null accessors first because reading a null typed-dataset column throws; skipped
    ''' columns leave their field as Nothing.
    ''' </summary>
    Public Sub New(ByRef p_drDataType As dsLayout.DataTypeRow)
        With p_drDataType
            _dataTypeId = .DataType_ID
            _operatorMask = .Operator_Mask
            _programsMask = .Programs_Mask
            If Not .IsMinimumNull Then
                _minValue = .Minimum
            End If
            If Not .IsMaximumNull Then
                _maxValue = .Maximum
            End If
            If Not .IsValueListNull Then
                _valueList = .ValueList
            End If
        End With
    End Sub
    Public Sub New(ByRef p_drDataType As dsFields.DataTypeRow)
        With p_drDataType
            _dataTypeId = .DataType_ID
            _operatorMask = .Operator_Mask
            _programsMask = .Programs_Mask
            If Not .IsMinimumNull Then
                _minValue = .Minimum
            End If
            If Not .IsMaximumNull Then
                _maxValue = .Maximum
            End If
            If Not .IsValueListNull Then
                _valueList = .ValueList
            End If
            _timeMask = p_drDataType.Time_Mask
        End With
    End Sub


    Public Sub New(ByVal p_iDataType_ID As Integer, ByVal operatorMask As Long, ByVal p_iProgramsMask As Integer, _
                   ByVal p_decMinValue As Nullable(Of Decimal), ByVal p_decMaxValue As Nullable(Of Decimal), _
                   ByVal p_sValueList As String, ByVal p_iTime_Mask As Integer)

        _dataTypeId = p_iDataType_ID
        _operatorMask = operatorMask
        _programsMask = p_iProgramsMask
        _minValue = p_decMinValue
        _maxValue = p_decMaxValue
        _valueList = p_sValueList
        _timeMask = p_iTime_Mask
    End Sub

    ''' <summary>
    ''' Leaves every field at its default; Clone uses it and then fills all members through property
    ''' initializers.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Whether this type applies to a given time frame is decided by CompareMask from the stored
    ''' Time_Mask and the requested TimeTypes value.
    ''' </summary>
    Public Function ValidForTimeType(ByVal p_timeType As TimeTypes) As Boolean
        Return cMaskFunctions.CompareMask(Time_Mask, p_timeType)
    End Function


    Public Property Time_Mask() As Integer
        Get
            Return _timeMask
        End Get
        Set(ByVal value As Integer)
            _timeMask = value
        End Set
    End Property

    Public Property DataType_ID() As Integer
        Get
            Return _dataTypeId
        End Get
        Set(ByVal value As Integer)
            _dataTypeId = value
        End Set
    End Property

    Public Property OperatorMask() As Long
        Get
            Return _operatorMask
        End Get
        Set(ByVal value As Long)
            _operatorMask = value
        End Set
    End Property

    Public Property ProgramsMask() As Integer
        Get
            Return _programsMask
        End Get
        Set(ByVal value As Integer)
            _programsMask = value
        End Set
    End Property

    Public Property MinValue() As Nullable(Of Decimal)
        Get
            Return _minValue
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _minValue = value
        End Set
    End Property

    Public Property MaxValue() As Nullable(Of Decimal)
        Get
            Return _maxValue
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            _maxValue = value
        End Set
    End Property

    Public Property ValueList() As String
        Get
            Return _valueList
        End Get
        Set(ByVal value As String)
            _valueList = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True when the value passes and sets p_sInvalidReason only on failure, so the reason
    ''' means something only after a False result. Only the numeric DataTypes listed in the Case are
    ''' checked; every other ID returns True without looking at the value.
    ''' </summary>
    Public Function Validate(ByVal p_oValue As Object, ByRef p_sInvalidReason As String) As Boolean

        'If the user is using another separator besides the US one, do this replace.......
        If Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator <> USCultureInfo.NumberFormat.CurrencyDecimalSeparator Then
            'This code is written in such a way that the decimal separator works for anyother as well as US.
            p_oValue = p_oValue.Replace(USCultureInfo.NumberFormat.CurrencyDecimalSeparator, _
                                        Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator)

            'Replace is a method of string object which replaces ',' with '.'

            'Must be done on a string
        End If

        ' Example: under a current culture whose separator is a comma, input "1.5" has just been
        ' rewritten to "1,5", which IsNumeric accepts under that culture before the bound checks
        ' run.
        Dim fInvalid As Boolean
        Select Case DataType_ID
            Case DataTypes.Currency, DataTypes.Integer, DataTypes.Number, DataTypes.PositiveCurrency, DataTypes.PositiveInteger, DataTypes.PositiveNumber, DataTypes.PositivePercent, DataTypes.Percent, _
            DataTypes.VVIndex, DataTypes.HoldingValue, DataTypes.HoldingStaticValue, DataTypes.MovingAverage, DataTypes.TrailingStop, DataTypes.HoldingPercent, _
            DataTypes.PositiveCurrencyHighLow, DataTypes.PositiveCurrencyMinute, DataTypes.PositiveIntegerMinute
                'Numbers
                If Not IsNumeric(p_oValue) Then
                    fInvalid = True
                    p_sInvalidReason = "The value entered is not a valid number"
                Else
                    ' Max is checked before min, and the ElseIf stops at the first failure, so
                    ' only one reason is ever reported.
                    If Not CheckMax(p_oValue, p_sInvalidReason) Then
                        fInvalid = True
                    ElseIf Not CheckMin(p_oValue, p_sInvalidReason) Then
                        fInvalid = True
                    End If
                End If
        End Select
        Return Not fInvalid
    End Function

    ''' <summary>
    ''' The comparison is strict, so a value equal to the minimum passes: with a minimum of 0, "0"
    ''' is accepted and "-0.5" is rejected. CDec converts using the current culture, matching the
    ''' separator swap in Validate.
    ''' </summary>
    Private Function CheckMin(ByVal p_oValue As Object, ByRef p_sInvalidReason As String) As Boolean
        If _minValue.HasValue Then
            If CDec(p_oValue) < _minValue Then
                p_sInvalidReason = String.Format("The value must be greater than {0}.", _minValue)
                Return False
            End If
        End If
        Return True

    End Function
    ''' <summary>
    ''' Mirrors CheckMin: a value equal to the maximum passes, so a maximum of 100 accepts "100" but
    ''' rejects "100.01".
    ''' </summary>
    Private Function CheckMax(ByVal p_oValue As Object, ByRef p_sInvalidReason As String) As Boolean
        If _maxValue.HasValue Then
            If CDec(p_oValue) > _maxValue Then
                p_sInvalidReason = String.Format("The value must be less than {0}.", _maxValue)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies all seven fields into a new instance, so callers can change bounds or masks without
    ''' touching the original. The ValueList string reference is shared, and strings cannot be
    ''' changed in place.
    ''' </summary>
    Public Function Clone() As cDataType
        Return New cDataType With {.DataType_ID = DataType_ID, .MaxValue = MaxValue, .MinValue = MinValue, .OperatorMask = OperatorMask, _
                                       .ProgramsMask = ProgramsMask, .Time_Mask = Time_Mask, .ValueList = ValueList}
    End Function
End Class
