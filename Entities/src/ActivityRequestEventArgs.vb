''' <summary>
''' Event data pairing an ActivityRequests value with a Hashtable of extra data, and ToString
''' returns the request type's name so the object prints as its request.
''' </summary>
Public Class ActivityRequestEventArgs
    Inherits EventArgs

    Private m_RequestType As ActivityRequests
    ''' <summary>
    ''' The Hashtable is created for every instance, including with the parameterless constructor,
    ''' so DataKeys is empty but not Nothing until a caller assigns something else.
    ''' </summary>
    Private m_Data As New Hashtable

    Public Overrides Function ToString() As String

        Return Me.RequestType.ToString


    End Function

    Public Sub New()


    End Sub

    Public Sub New(ByVal p_RequestType As ActivityRequests)
        m_RequestType = p_RequestType

    End Sub

    Public Property RequestType() As ActivityRequests
        Get
            Return m_RequestType
        End Get
        Set(ByVal value As ActivityRequests)
            m_RequestType = value
        End Set
    End Property

    Public Property DataKeys() As Hashtable
        Get
            Return m_Data
        End Get
        Set(ByVal value As Hashtable)
            m_Data = value
        End Set
    End Property


End Class
