''' <summary>
''' Stock item tied to the text "Market Timing": the base name and ToString both use it, and
''' ItemType reports MTI.
''' </summary>
<Serializable()> Public Class cMTI
    Inherits cStock

    Public Sub New(stockId As Int32)
        MyBase.New(stockId, "Market Timing")
    End Sub

    Public Overrides Function ToString() As String
        Return "Market Timing"
    End Function

    Public Overrides ReadOnly Property ItemType As ItemTypes
        Get
            Return ItemTypes.MTI
        End Get
    End Property

End Class
