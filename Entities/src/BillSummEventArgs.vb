''' <summary>
''' Event data whose only content is a DataSet behind the read-write Data property, which starts as
''' Nothing.
''' </summary>
Public Class BillSummEventArgs
    Inherits EventArgs

    Private m_Data As DataSet

    Public Property Data() As DataSet
        Get
            Return m_Data

        End Get
        Set(ByVal value As DataSet)
            m_Data = value

        End Set
    End Property
End Class
