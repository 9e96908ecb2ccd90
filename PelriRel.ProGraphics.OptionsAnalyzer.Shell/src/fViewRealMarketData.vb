' Shows a web page in an embedded browser and remembers the window's layout between runs in the
' per-user settings store under "RealMarketDataWindow". SavePosition writes a state code when the
' form closes, and LoadPosition reads it back. A state of 0 restores the saved width, height, top
' and left, and a state of 1 maximizes the window.
Option Strict Off
Option Explicit On

Partial Public Class fViewRealMarketData

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " Public Functions "
    Sub LoadPage(ByVal p_sURL As String)
        ' The string must be an absolute URI, because New Uri throws on a relative or malformed
        ' one.
        wbRealData.Url = New System.Uri(p_sURL)
    End Sub
#End Region

#Region " Private Functions "
    Sub LoadPosition()
        Try
            ' The "-911" default marks a key that was never saved, so on a first run the designer
            ' layout stays unchanged.
            If GetSetting("VVOptionsA", "RealMarketDataWindow", "State", "-911") = "-911" Then
                'do nothing
            Else
                ' A non-numeric stored value makes CInt throw, and the Catch leaves the current
                ' layout as it is.
                Select Case CInt(GetSetting("VVOptionsA", "RealMarketDataWindow", "State", ""))
                    Case Is = 0

                        ' Bounds are applied only when all four keys exist, so a partial set is
                        ' never mixed with designer defaults.
                        If GetSetting("VVOptionsA", "RealMarketDataWindow", "Width", "-911") = "-911" _
                                OrElse GetSetting("VVOptionsA", "RealMarketDataWindow", "Height", "-911") = "-911" OrElse _
                                GetSetting("VVOptionsA", "RealMarketDataWindow", "Top", "-911") = "-911" _
                                 OrElse GetSetting("VVOptionsA", "RealMarketDataWindow", "Left", "-911") = "-911" Then
                            'do nothing
                        Else
                            Me.Width = CInt(GetSetting("VVOptionsA", "RealMarketDataWindow", "Width", ""))
                            Me.Height = CInt(GetSetting("VVOptionsA", "RealMarketDataWindow", "Height", ""))
                            Me.Top = CInt(GetSetting("VVOptionsA", "RealMarketDataWindow", "Top", ""))
                            Me.Left = CInt(GetSetting("VVOptionsA", "RealMarketDataWindow", "Left", ""))
                        End If
                    Case Is = 1
                        Me.WindowState = FormWindowState.Maximized
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SavePosition()
        Try
            ' A minimized window saves nothing, and a maximized one saves only its state, so the
            ' last normal bounds remain stored for later.
            If Me.WindowState = FormWindowState.Normal Then
                SaveSetting("VVOptionsA", "RealMarketDataWindow", "State", "0")
                SaveSetting("VVOptionsA", "RealMarketDataWindow", "Width", Me.Width.ToString)
                SaveSetting("VVOptionsA", "RealMarketDataWindow", "Height", Me.Height.ToString)
                SaveSetting("VVOptionsA", "RealMarketDataWindow", "Top", Me.Top.ToString)
                SaveSetting("VVOptionsA", "RealMarketDataWindow", "Left", Me.Left.ToString)
            Else
                If Me.WindowState = FormWindowState.Maximized Then
                    SaveSetting("VVOptionsA", "RealMarketDataWindow", "State", "1")
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' save the window size
        Call SavePosition()
    End Sub
#End Region

End Class
