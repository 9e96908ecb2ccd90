''' <summary>
''' The messages of one validation, in the order they were added. AddRange joins the messages of
''' another validation.
''' </summary>
<Serializable()> _
Public Class cValidationResults
    Inherits Generic.List(Of cValidationMessage)
End Class
