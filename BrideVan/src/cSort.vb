''' <summary>
''' Pairs a cField with a SortDirections value and renders it as text. ToString uses the field's
''' ColumnName and SortCaption uses its Caption, each followed by "ASC" for Ascending and "DESC" for
''' any other direction. With no field, ToString returns Nothing while SortCaption returns an empty
''' string. Equals treats two sorts as equal when their fields compare equal through cField's =
''' operator and their directions match. The = operator treats two Nothing values as equal and a
''' single Nothing as unequal before it calls Equals, and &lt;&gt; negates =.
''' </summary>
<Serializable()> Public Class cSort

#Region "Properties"

    Public ReadOnly Property SortCaption As String
        Get
            If Me._field IsNot Nothing Then
                Return String.Format("{0} {1}", Me._field.Caption, Me.GetDirectionString())
            Else
                Return ""
            End If
        End Get
    End Property

    Public Property Field() As cField
        Get
            Return _field
        End Get
        Set(ByVal value As cField)
            _field = value
        End Set
    End Property

    Public Property Direction() As SortDirections
        Get
            Return _direction
        End Get
        Set(ByVal value As SortDirections)
            _direction = value
        End Set
    End Property

#End Region

#Region "Constructor"

    Public Sub New(ByVal [field] As cField, ByVal [direction] As SortDirections)
        _field = [field]
        _direction = [direction]
    End Sub

#End Region

#Region "Methods"

    Public Overrides Function ToString() As String
        If _field IsNot Nothing Then
            Return String.Format("{0} {1}", _field.ColumnName, GetDirectionString())
        End If
        Return Nothing
    End Function

    Private Function GetDirectionString() As String
        Return If(_direction = SortDirections.Ascending, "ASC", "DESC")
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        Dim succeed As Boolean = False

        If TypeOf obj Is cSort Then
            Dim sort As cSort = CType(obj, cSort)
            If sort.Field = Me._field AndAlso sort.Direction = Me._direction Then
                succeed = True
            End If
            sort = Nothing
        End If

        Return succeed
    End Function

    Public Shared Operator =(ByVal sortA As cSort, ByVal sortB As cSort) As Boolean
        If sortB Is Nothing And sortA IsNot Nothing OrElse sortA Is Nothing And sortB IsNot Nothing Then
            Return False
        ElseIf sortA Is Nothing AndAlso sortB Is Nothing Then
            Return True
        Else
            Return sortA.Equals(sortB)
        End If
    End Operator


    Public Shared Operator <>(ByVal sortA As cSort, ByVal sortB As cSort) As Boolean
        Return Not (sortA = sortB)
    End Operator

#End Region

#Region "Member Variables"

    Private _field As cField
    Private _direction As SortDirections

#End Region

End Class
