' Pairs each order source's primary and secondary ids with a caption, and keeps sources in a
' collection that can be searched by secondary id.
Imports System.Collections.ObjectModel

Public Class OrderSource

    Public Property Caption As String
    Public Property PrimarySourceId As Integer
    Public Property SecondarySourceId As Integer

    Public Sub New(primarySourceId As Integer, secondarySourceId As Integer, caption As String)
        Me.PrimarySourceId = primarySourceId
        Me.SecondarySourceId = secondarySourceId
        Me.Caption = caption
    End Sub

End Class

Public Class OrderSourceCollection
    Inherits Collection(Of OrderSource)

    Public Function GetSource(secondarySourceId As Integer) As OrderSource
        ' Gives the first match in insertion order, or Nothing if there is none; the primary id is
        ' not checked.
        Return Me.Where(Function(s) s.SecondarySourceId = secondarySourceId).Select(Function(s) s).FirstOrDefault()
    End Function

End Class
