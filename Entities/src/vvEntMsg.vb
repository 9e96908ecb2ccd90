<System.Serializable()>
Public Class vvEntMsg
#Region "Constructors"
  Public Sub New(ByVal p_enCallerType As enCallerTypes)
    m_enCallerType = p_enCallerType
  End Sub
  Public Sub New()

  End Sub
#End Region 'Constructors

#Region "Properties"
  Public ReadOnly Property CallerType() As Object
    Get
      Return m_enCallerType
    End Get
  End Property

  Public Property CommandName() As String
    Get
      Return m_sCommandName
    End Get
    Set(ByVal Value As String)
      m_sCommandName = Value
    End Set
  End Property
  Public Property RequestData() As Object
    Get
      Return m_oRequestData
    End Get
    Set(ByVal Value As Object)
      m_oRequestData = Value
    End Set
  End Property

  Public Property RequestDataType() As Type
    Get
      Return m_tRequestDataType
    End Get
    Set(ByVal Value As Type)
      m_tRequestDataType = Value
    End Set
  End Property

  Public Property ResponseData() As Object
    Get
      Return m_oResponseData
    End Get
    Set(ByVal Value As Object)
      m_oResponseData = Value
    End Set
  End Property

  Public Property ResponseDataType() As Type
    Get
      Return m_tResponseDataType
    End Get
    Set(ByVal Value As Type)
      m_tResponseDataType = Value
    End Set
  End Property
#End Region 'Properties

#Region "Variables"
  Private m_sCommandName As String
  Private m_oRequestData As Object
  Private m_tRequestDataType As Type
  Private m_enCallerType As enCallerTypes
  Private m_oResponseData As Object
  Private m_tResponseDataType As Type
#End Region 'Variables


End Class
