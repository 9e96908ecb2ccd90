''' <summary>
''' Pairs a display name with an integer id. ToString returns the name and value() returns the id.
''' The parameterless constructor leaves the name Nothing and the id 0.
''' </summary>
Public Class ListItem
    Private m_ItemName As String
    Private m_ItemID As Integer


    Public Sub New()

    End Sub

    Public Sub New(ByVal Name As String, ByVal ID As Integer)
        m_ItemName = Name
        m_ItemID = ID
    End Sub

    Public Overrides Function ToString() As String
        Return m_ItemName
    End Function

    ''' <summary>
    ''' The id has no setter, so only the two-argument constructor can give it a value other than 0.
    ''' </summary>
    Public Function value() As Integer
        Return m_ItemID
    End Function

    Public Property ItemName() As String
        Get
            Return m_ItemName
        End Get
        Set(ByVal value As String)
            m_ItemName = value
        End Set
    End Property
End Class
