Namespace ServiceModel

    ''' <summary>The regulatory group a customer belongs to; it decides which disclaimers apply.</summary>
    Public Class RegulatoryGroupId
        Public Property Id As Integer
    End Class

    ''' <summary>A regulatory disclaimer as the regulatory service sends it.</summary>
    Public Class RegulatoryDisclaimer
        Public Property DisclaimerId As Integer
        Public Property Html As String
    End Class

    ''' <summary>The disclaimer a customer agrees to before a presentation.</summary>
    Public Class PresentationDisclaimer
        Public Property DisclaimerId As Integer
        Public Property Text As String
    End Class

End Namespace
