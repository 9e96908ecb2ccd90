''' <summary>
''' Describes one program tab. Its name, progress caption, UI content and help topic are fixed at
''' construction, and only the caption can change later. Setting Caption to a different string
''' stores it and raises CaptionChanged so listeners can refresh. Assigning the same string raises
''' nothing. The constructor writes the caption field directly, so no event fires for the first
''' value.
''' </summary>
Public Class PelriRel7ProgramTab

    Public Event CaptionChanged(sender As Object, e As EventArgs)
    Private ReadOnly _name As PelriRel7ProgramTabName
    Private _caption As String
    Private ReadOnly _progressCaption As String
    Private ReadOnly _content As System.Windows.UIElement
    Private ReadOnly _helpTopic As String

    Public ReadOnly Property Name As PelriRel7ProgramTabName
        Get
            Return Me._name
        End Get
    End Property

    Public Property Caption As String
        Get
            Return Me._caption
        End Get
        Set(value As String)
            If Me._caption <> value Then
                Me._caption = value
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End If
        End Set
    End Property

    Public ReadOnly Property ProgressCaption As String
        Get
            Return Me._progressCaption
        End Get
    End Property

    Public ReadOnly Property Content As System.Windows.UIElement
        Get
            Return Me._content
        End Get
    End Property

    Public ReadOnly Property HelpTopic As String
        Get
            Return Me._helpTopic
        End Get
    End Property

    Public Sub New(name As PelriRel7ProgramTabName, caption As String, progressCaption As String, content As System.Windows.UIElement, helpTopic As String)

        Me._name = name
        Me._caption = caption
        Me._progressCaption = progressCaption
        Me._content = content
        Me._helpTopic = helpTopic

    End Sub

End Class
