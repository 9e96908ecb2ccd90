''' <summary>
''' Dialog that collects a trade name and description: Save stores both trimmed texts and clears the
''' cancelled flag, while Cancel or any other way of closing leaves the flag set. After the dialog
''' closes, the caller reads Cancelled first, then TradeName and Description.
''' </summary>
Public Class frmSaveTrade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts True, so closing the window without pressing Save still reports a cancellation.
    ''' </summary>
    Private m_bCancelled As Boolean = True
    Private m_strTradeName As String
    Private m_strDecription As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Public Property TradeName() As String
        Get
            Return m_strTradeName
        End Get
        Set(ByVal Value As String)
            m_strTradeName = Value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_strDecription
        End Get
        Set(ByVal Value As String)
            m_strDecription = Value
        End Set
    End Property

    Public ReadOnly Property Cancelled() As Boolean
        Get
            Return m_bCancelled
        End Get
    End Property

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        m_strTradeName = Trim(txtTradeName.Text)
        m_strDecription = Trim(txtDescription.Text)
        m_bCancelled = False
        ' Close ends the modal dialog without disposing it, so the caller can still read
        ' TradeName, Description and Cancelled.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        m_bCancelled = True
        Me.Close()
    End Sub

    Private Sub txtTradeName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTradeName.TextChanged
        ' Save is enabled only while the name has non-blank text; for example, "  " trims to ""
        ' and disables it.
        If Trim(txtTradeName.Text) = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

End Class
