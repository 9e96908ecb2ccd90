''' <summary>
''' Describes a user-defined field by caption, column name, optional format and a byte bitmap
''' position. Through iKeyedItem it is keyed by its column name.
''' </summary>
Public Class cCustomField
    Implements iKeyedItem(Of String)

    Private m_sCaption As String
    Private m_sColumnName As String
    Private m_ColumnFormat As String
    Private m_byChangeBitmapPosition As Byte
    Public Property ChangedBitmapPosition() As Byte
        Get
            Return m_byChangeBitmapPosition
        End Get
        Set(ByVal value As Byte)
            m_byChangeBitmapPosition = value
        End Set
    End Property

    ''' <summary>
    ''' This overload leaves ColumnFormat as Nothing.
    ''' </summary>
    Public Sub New(ByVal p_sCaption As String, ByVal p_sColumnName As String)
        m_sCaption = p_sCaption
        m_sColumnName = p_sColumnName
    End Sub
    Public Sub New(ByVal p_sCaption As String, ByVal p_sColumnName As String, ByVal p_ColumnFormat As String)
        m_sCaption = p_sCaption
        m_sColumnName = p_sColumnName
        m_ColumnFormat = p_ColumnFormat
    End Sub
    ''' <summary>
    ''' Leaves every field at its default, with Nothing strings and a bitmap position of 0.
    ''' </summary>
    Sub New()
    End Sub

    Public Property ColumnFormat() As String
        Get
            Return m_ColumnFormat
        End Get
        Set(ByVal value As String)
            m_ColumnFormat = value
        End Set
    End Property

    Public Property Caption As String
        Get
            Return m_sCaption
        End Get
        Set(ByVal value As String)
            m_sCaption = value
        End Set
    End Property
    Public Property ColumnName As String
        Get
            Return m_sColumnName
        End Get
        Set(ByVal value As String)
            m_sColumnName = value
        End Set
    End Property
    ''' <summary>
    ''' The key is read from ColumnName each time, so renaming the column changes the key, and two
    ''' fields with the same column name share a key.
    ''' </summary>
    Public ReadOnly Property Key As String Implements iKeyedItem(Of String).Key
        Get
            Return ColumnName
        End Get
    End Property
    ''' <summary>
    ''' Only a group value of exactly 0 returns True, and any other value, including a negative one,
    ''' returns False.
    ''' </summary>
    Public Shared Function IsCustomField(ByVal p_Group As Integer) As Boolean

        If p_Group = 0 Then Return True

        Return False
    End Function
End Class
