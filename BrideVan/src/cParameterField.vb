Imports System.Runtime.Serialization

''' <summary>
''' A query parameter field tied to a table type, which decides the prefix and whether a caption is
''' returned.
''' </summary>
<Serializable(), DataContract()> Public Class cParameterField
    'This class is used in relation to the Stock table as well as the Industry table
    Inherits cField
    Implements iCaption

    Private _tableType As TableTypes
    Private _resultColumn As String

    <DataMember()>
    Public Property ResultColumn As String
        Get
            Return _resultColumn
        End Get
        Set(value As String)
            _resultColumn = value
        End Set
    End Property

    Public ReadOnly Property CouldBeZero As Boolean
        Get
            'There are a couple of specific cases in which we make this field optional for the user
            'to select when they are working with extra historical periods in their criteria.  When
            'this field is optional we handle the null value with encoding.
            'It may be desireable for the user to choose to view values with the date in a cell or
            'they may wish to see the position and there are two specific use cases for viewing the positions.
            'The first is where they have a confluence of events that they wish to view the results for.  For example
            'they may want to return a set of stocks where the day value > 100 on two or more different position days.
            'The second use case is where the user wants to be able to tell which criteria in relation to the time index
            'is creating a specific valued record.  For example, if they are using MTI and want to see the stocks that
            'have an MTI component fall below 36, they can see which positions the value of 36 is in the result set and
            'by relation find out the date of the days in which the stocks had a drop below 36.
            'One other case is when comparing a date that we enter with the value of a date field, if the user wants
            'to find a day in which the date they select occured, then they can choose to select a date field that
            'is tagged as option so that it can displayed even if the stock does not hold the value of the date that they chose.
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Takes its values from a dsFields row; the table type is given separately.
    ''' </summary>
    Public Sub New(ByRef fieldRow As dsFields.FieldRow, tableType As TableTypes)

        MyBase.New(fieldRow)
        Me._tableType = tableType

    End Sub
    ''' <summary>
    ''' Copies every value of an existing cField and adds the table type.
    ''' </summary>
    Public Sub New(field As cField, tableType As TableTypes)

        MyBase.New(field.ParameterId, field.ColumnName, field.Caption, field.Table_Mask, field.DataType, field.Column_Format, field.Query_Caption, field.CanExport)

        Me._tableType = tableType

    End Sub

    ''' <summary>
    ''' Passes everything to cField except the table type, which only this class keeps.
    ''' </summary>
    Public Sub New(parameterId As Int32, columnName As String, caption As String, tableMask As Int32, ByRef dataType As cDataType, columnFormat As String, p_sQueryCaption As String, p_eTableType As TableTypes, p_bCanExport As Boolean)

        MyBase.New(parameterId, columnName, caption, tableMask, dataType, columnFormat, p_sQueryCaption, p_bCanExport)

        _tableType = p_eTableType

    End Sub

    ''' <remarks>This routine needs to be implemented for serialization and deserialization
    ''' routines, because no calls are placed in this routine on initialization. It will not return a 
    ''' properly initialized object. Therefore, it is advised that in the deserialization routine it is called
    ''' </remarks>
    Public Sub New()


    End Sub

    <DataMember()>
    Public Property TableType() As TableTypes
        Get
            Return Me._tableType
        End Get
        Set(ByVal value As TableTypes)

            Me._tableType = value

        End Set
    End Property

    ''' <summary>
    ''' This special caption is primarily used for displaying columns in the results grid.
    ''' All other areas in the application choose to display parameter fields with their
    ''' default caption property
    ''' </summary>
    Public ReadOnly Property FieldCaption() As String
        Get

            ' Prefixes Query_Caption by the table. A Query_Caption of "Close" on Industries gives
            ' "Industry Close". Other table types give Nothing.
            Select Case Me._tableType

                Case TableTypes.Stocks, TableTypes.PortfolioHoldings, TableTypes.BSAnnualRR
                    Return String.Format("Stock {0}", Me.Query_Caption)
                Case TableTypes.Industries
                    Return String.Format("Industry {0}", Me.Query_Caption)
                Case TableTypes.Sectors
                    Return String.Format("Sector {0}", Me.Query_Caption)
                Case Else
                    Return Nothing

            End Select

        End Get

    End Property

    ''' <summary>
    ''' This special caption is primarily used for displaying columns in the results grid.
    ''' All other areas in the application choose to display parameter fields with their
    ''' default caption property
    ''' </summary>
    Public ReadOnly Property FieldSQLCaption() As String
        Get

            ' Same prefixes as FieldCaption, but on cField's Caption rather than Query_Caption.
            Select Case Me._tableType

                Case TableTypes.Stocks, TableTypes.PortfolioHoldings, TableTypes.BSAnnualRR
                    Return String.Format("Stock {0}", DirectCast(Me, cField).Caption)
                Case TableTypes.Industries
                    Return String.Format("Industry {0}", DirectCast(Me, cField).Caption)
                Case TableTypes.Sectors
                    Return String.Format("Sector {0}", DirectCast(Me, cField).Caption)
                Case Else
                    Return Nothing

            End Select

        End Get

    End Property

    ''' <summary>
    ''' The cast reaches cField's Caption, since calling Caption here would call this property
    ''' again. Table types outside the listed ones give Nothing.
    ''' </summary>
    Public ReadOnly Property Caption() As String Implements iCaption.Caption
        Get

            Select Case Me._tableType

                Case TableTypes.Stocks, TableTypes.PortfolioHoldings, TableTypes.BSAnnualRR
                    Return DirectCast(Me, cField).Caption
                Case TableTypes.Industries
                    Return DirectCast(Me, cField).Caption
                Case TableTypes.Sectors
                    Return DirectCast(Me, cField).Caption
                Case Else
                    Return Nothing

            End Select

        End Get

    End Property

    ''' <summary>
    ''' The format provider is not used; the result is always the same as Caption.
    ''' </summary>
    Public Function FormattedCaption(formatProvider As IFormatProvider) As String Implements iCaption.FormattedCaption

        Return Caption

    End Function

    Public Overloads Overrides Function Equals(obj As Object) As Boolean

        Dim fieldB As cParameterField = TryCast(obj, cParameterField)

        If fieldB Is Nothing Then
            Return False
        End If

        ' Nothing and objects that are not cParameterField are never equal to this field.
        Return TypeAndValuesAreEqual(Me, fieldB)

    End Function

    Private Shared Function TypeAndValuesAreEqual(x As cParameterField, y As cParameterField) As Boolean

        ' Requires the exact same runtime type, so a subclass instance never equals a plain
        ' cParameterField.
        If Not x.GetType().Equals(y.GetType()) Then
            Return False
        End If

        ' Fields with the same base values but different table types are not equal.
        If Not x.TableType.Equals(y.TableType) Then
            Return False
        End If

        Return cField.TypeAndValuesAreEqual(x, y)

    End Function

    ''' <summary>
    ''' Two Nothing operands are equal; exactly one Nothing operand is unequal.
    ''' </summary>
    Public Shared Operator =(x As cParameterField, y As cParameterField) As Boolean

        If x Is y Then
            Return True
        End If

        If x Is Nothing OrElse y Is Nothing Then
            Return False
        End If

        Return TypeAndValuesAreEqual(x, y)

    End Operator

    Public Shared Operator <>(x As cParameterField, y As cParameterField) As Boolean

        Return Not (x = y)

    End Operator

    Public Overrides Function GetHashCode() As Integer

        ' TableType is mixed into the hash because Equals also compares it.
        Return TableType Xor MyBase.GetHashCode

    End Function

End Class
