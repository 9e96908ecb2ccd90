''' <summary>
''' A serializable value holder for a letter type: a name, an integer ID and a binary flag, all
''' freely settable. ToString returns the name, so list controls bound to these objects show the
''' name.
''' </summary>
<Serializable()> _
  Public Class cLetterType

    Private m_name As String
    Private m_ID As Integer
    Private m_isBinary As Boolean

#Region " New "
    Public Sub New(ByVal name As String, ByVal ID As Integer, ByVal isBinary As Boolean)
        m_name = name
        m_ID = ID
        m_isBinary = isBinary
    End Sub
#End Region

#Region " Properties "

    Public Property ID() As Integer
        Get
            Return m_ID
        End Get
        Set(ByVal Value As Integer)
            m_ID = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_name
        End Get
        Set(ByVal Value As String)
            m_name = Value
        End Set
    End Property

    Public Property IsBinary() As Boolean
        Get
            Return m_isBinary
        End Get
        Set(ByVal Value As Boolean)
           m_isBinary = Value
        End Set
    End Property

#End Region

#Region " Overrides "
    ''' <summary>
    ''' Returns Nothing when Name was never given a value.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Name
    End Function
#End Region

End Class
