''' <summary>
''' Serializable holder for a customer's source reason, method and source family and type IDs, and a
''' free-text source string. CreateEmptySrcInfo builds a blank instance.
''' </summary>
<Serializable()> _
Public Class SourceInfo
    Private m_eSrcReason As enSourceReason
    Private m_iPMethodTypeID As Integer
    Private m_iSMethodTypeID As Integer
    Private m_iPSourceTypeID As Integer
    Private m_iSSourceTypeID As Integer
    Private m_sSrcInfo As String
    ''' <summary>
    ''' Defaults to 0 when built with New, whereas CreateEmptySrcInfo sets -1.
    ''' </summary>
    Private m_CustomerID As Integer

    ''' <summary>
    ''' Blank values are the NewCustomer reason, all four IDs 0, empty text and CustomerID -1.
    ''' </summary>
    Public Shared Function CreateEmptySrcInfo() As Entities.SourceInfo
        Dim o As New Entities.SourceInfo
        With o
            .SourceReason = enSourceReason.NewCustomer
            .MethodFamilyID = 0
            .MethodTypeID = 0
            .SourceFamilyID = 0
            .SourceTypeID = 0
            .SrcInfo = ""
            .CustomerID = -1
        End With
        Return o
    End Function

    '******* Properties *************************************************

    Public Property SourceReason() As Entities.enSourceReason
        Get
            Return m_eSrcReason
        End Get
        Set(ByVal Value As Entities.enSourceReason)
            m_eSrcReason = Value
        End Set
    End Property

    ''' <summary>
    ''' MethodFamilyID and SourceFamilyID use the m_iP fields, and MethodTypeID and SourceTypeID use
    ''' the m_iS fields, so field names do not match property names.
    ''' </summary>
    Public Property MethodFamilyID() As Integer
        Get
            Return m_iPMethodTypeID
        End Get
        Set(ByVal Value As Integer)
            m_iPMethodTypeID = Value
        End Set
    End Property

    Public Property MethodTypeID() As Integer
        Get
            Return m_iSMethodTypeID
        End Get
        Set(ByVal Value As Integer)
            m_iSMethodTypeID = Value
        End Set
    End Property

    Public Property SourceFamilyID() As Integer
        Get
            Return m_iPSourceTypeID
        End Get
        Set(ByVal Value As Integer)
            m_iPSourceTypeID = Value
        End Set
    End Property

    Public Property SourceTypeID() As Integer
        Get
            Return m_iSSourceTypeID
        End Get
        Set(ByVal Value As Integer)
            m_iSSourceTypeID = Value
        End Set
    End Property

    Public Property SrcInfo() As String
        Get
            ' Concatenating an empty string makes a Nothing value read back as an empty string.
            Return m_sSrcInfo & ""
        End Get
        Set(ByVal Value As String)
            m_sSrcInfo = Value
        End Set
    End Property
    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal Value As Integer)
            m_CustomerID = Value
        End Set
    End Property

End Class
