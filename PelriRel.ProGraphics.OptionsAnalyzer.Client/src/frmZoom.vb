''' <summary>
''' The rubber band drawn over the chart while the user drags out the area to zoom to: a
''' borderless, half see-through form that the analyzer moves and sizes with the mouse.
''' </summary>
Public Class frmZoom
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        ControlBox = False
        MinimumSize = New Size(0, 0)
        BackColor = Color.SteelBlue
        Opacity = 0.3
        TopMost = True
        Size = New Size(0, 0)
    End Sub

End Class
