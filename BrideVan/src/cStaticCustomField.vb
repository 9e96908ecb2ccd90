''' <summary>
''' Adds a DataTable to cCustomField. The table is passed with a caption and column name to the
''' three-argument constructor, or set later through Data. The parameterless constructor leaves it
''' Nothing.
''' </summary>
Public Class cStaticCustomField
    Inherits cCustomField

#Region "Constructors"

    Sub New(ByVal p_sCaption As String, _
            ByVal p_sColumnName As String, _
            ByVal p_dtData As DataTable)
        MyBase.New(p_sCaption, p_sColumnName)
        m_dtData = p_dtData
    End Sub

    Sub New()

    End Sub

#End Region

#Region "Properties"

    Public Property Data As DataTable
        Get
            Return m_dtData
        End Get
        Set(ByVal p_value As DataTable)
            m_dtData = p_value
        End Set
    End Property

#End Region

#Region "Member Variables"

    Private m_dtData As DataTable

#End Region

End Class
