''' <summary>
''' Leaf menu entry tied to one parameter field. Its caption is taken from Query_Caption at
''' construction and does not follow later changes to ParameterField.
''' </summary>
Public Class cFieldMenuItemInfo
    Inherits cMenuInfo

    Public Sub New(ByRef p_cParameterField As cParameterField)
        MyBase.New(p_cParameterField.Query_Caption)
        m_cParameterField = p_cParameterField

    End Sub


    Public Property ParameterField As cParameterField
        Get
            Return m_cParameterField
        End Get
        Set(value As cParameterField)
            m_cParameterField = value
        End Set
    End Property
    Private m_cParameterField As cParameterField


End Class
