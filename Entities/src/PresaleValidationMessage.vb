''' <summary>
''' Treats the base message text as a format string and puts DeferralDate in short date form into
''' its first placeholder, so DeferralDate must be set before Message is read or the default date
''' appears.
''' </summary>
<Serializable()> Public Class PresaleValidationMessage
    Inherits cValidationMessage

    Public Sub New(ByVal p_Severity As enValidationSeverity, ByVal p_Source As String, ByVal p_info As String)
        MyBase.New(p_Severity, p_Source, p_info)
    End Sub

    Private _DeferralDate As Date
    Public Property DeferralDate As Date
        Get
            Return _DeferralDate
        End Get
        Set(ByVal value As Date)
            _DeferralDate = value
        End Set
    End Property

    Public Overrides ReadOnly Property Message As String
        Get
            Return String.Format(MyBase.Message, DeferralDate.ToShortDateString)
        End Get
    End Property
End Class
