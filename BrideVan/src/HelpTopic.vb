''' <summary>
''' HelpTopic represents a web help topic in PelriRel.
''' </summary>
<Serializable>
Public Class HelpTopic

    ''' <summary>
    ''' Identifier.
    ''' </summary>
    Public Property Id() As Integer

    ''' <summary>
    ''' Name. Could be the same as Caption.
    ''' </summary>
    Public Property Name() As String

    ''' <summary>
    ''' Caption.
    ''' </summary>
    Public Property Caption() As String

    ''' <summary>
    ''' Content. Its a text with markup.
    ''' </summary>
    Public Property Content() As String

End Class
