Partial Public Class frmSplash

    ''' <summary>
    ''' A borderless, centred splash that shows only its background image.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
