' Hosts a draggable panel where the user sets a low price, a high price and a volatility, and
' reports each change to the owner through DataChanged. The owner pushes values and labels in
' through ChangeDisplay; any value that differs runs the control handlers, which keep the low at
' least 0.5 under the high before calling ChangeData. ChangeData is the only place the event is
' raised, and it passes the volatility only when the volatility control changed. The radio
' buttons, or DisableCurrentDate called by the owner, choose between current date and trade date,
' which is exposed through UseCurrentDate.
Imports System.Text

Partial Public Class frmProbabilityInfo

    ''' <summary>
    ''' Negated press point in panel coordinates, added to the screen cursor position while
    ''' dragging.
    ''' </summary>
    Private m_ptmouse_offset As Point

    ''' <summary>
    ''' The volatility argument is 0 unless the volatility control raised the change.
    ''' </summary>
    Public Event DataChanged(ByVal p_decVol As Decimal, ByVal p_decLowPrice As Decimal, ByVal p_decHighPrice As Decimal)

    ''' <summary>
    ''' Starts True and changes only through the radio button clicks and DisableCurrentDate.
    ''' </summary>
    Private m_bUseCurrentDate As Boolean = True
    Public ReadOnly Property UseCurrentDate() As Boolean
        Get
            Return m_bUseCurrentDate
        End Get
    End Property

    Public Sub New()

        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Each Value set below raises that control's ValueChanged, and so DataChanged, when the value
    ''' differs. Values outside Minimum..Maximum throw. A low within 0.5 of the old high, or above it,
    ''' waits for the new high, so it isn't clamped below the old one.
    ''' </summary>
    Public Sub ChangeDisplay(ByVal p_decLowPrice As Decimal, ByVal p_decHighPrice As Decimal, ByVal p_decVolatility As Decimal, ByVal p_strBetweenDisplay As String, ByVal p_strCaption As String, ByVal p_decLowerPercent As Decimal, ByVal p_decHighPercent As Decimal)

        ' For example, with an old high of 50, a new low of 49.8 and a new high of 55, 49.8 >=
        ' 49.5, so the high becomes 55 first and the low is not forced to 49.5.
        If p_decLowPrice >= updnHighPrice.Value - 0.5 Then updnHighPrice.Value = p_decHighPrice
        updnLowPrice.Value = p_decLowPrice
        updnHighPrice.Value = p_decHighPrice
        updnVol.Value = p_decVolatility

        ' FormatPercent multiplies by 100, so callers pass fractions such as 0.25 for 25%.
        lblLowPercent.Text = FormatPercent(p_decLowerPercent)
        lblHighPercent.Text = FormatPercent(p_decHighPercent)

        lblBetweenDisplay.Text = p_strBetweenDisplay
        lblCaption.Text = p_strCaption

        Me.Text = p_strCaption

    End Sub

    Private Sub updnLowPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles updnLowPrice.ValueChanged

        ' Keeps low at least 0.5 below high. Setting Value here re-enters this handler, so the owner
        ' gets DataChanged twice.
        If updnLowPrice.Value >= updnHighPrice.Value - 0.5 Then
            updnLowPrice.Value = updnHighPrice.Value - 0.5
        End If

        ChangeData()

    End Sub

    Private Sub updnHighPrice_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles updnHighPrice.ValueChanged

        ' Mirrors the low rule: with a low of 40, a typed high of 40.2 becomes 40.5, re-entering
        ' this handler once.
        If updnHighPrice.Value <= updnLowPrice.Value + 0.5 Then
            updnHighPrice.Value = updnLowPrice.Value + 0.5
        End If

        ChangeData()

    End Sub

    Private Sub updnVol_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles updnVol.ValueChanged

        ' Only this handler sends the volatility; price changes send 0 in its place.
        ChangeData(True)

    End Sub

    Private Sub pnlMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlMain.MouseMove

        Dim pt As Point = Control.MousePosition
        Cursor.Current = Cursors.SizeAll

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' Pressing at (10,5) gives an offset of (-10,-5), so a cursor at screen (300,200)
            ' moves the form to (290,195).
            pt.Offset(m_ptmouse_offset.X, m_ptmouse_offset.Y)

            Top = pt.Y
            Left = pt.X

        End If
    End Sub

    Private Sub pnlMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlMain.MouseDown
        m_ptmouse_offset = New Point(-e.X, -e.Y)
    End Sub

    Private Sub lnkClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkClose.Click

        Me.Close()

    End Sub

    Private Sub rbCurrentDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCurrentDate.Click, rbTradeDate.Click

        ' Both radio buttons share this handler, so the flag follows whichever one is checked
        ' after the click.
        m_bUseCurrentDate = rbCurrentDate.Checked

        ChangeData()

        ' The volatility can be edited only while the trade date is chosen.
        If rbCurrentDate.Checked Then
            updnVol.Enabled = False
        Else
            updnVol.Enabled = True
        End If


    End Sub

    Private Sub ChangeData(Optional ByVal p_bSendVol As Boolean = False)

        If p_bSendVol Then
            RaiseEvent DataChanged(updnVol.Value, updnLowPrice.Value, updnHighPrice.Value)
        Else
            RaiseEvent DataChanged(0D, updnLowPrice.Value, updnHighPrice.Value)
        End If

    End Sub

    ''' <summary>
    ''' Leaving either price control raises DataChanged again, even when its value did not change.
    ''' </summary>
    Private Sub updnHighPrice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles updnHighPrice.Validated, updnLowPrice.Validated

        ChangeData()

    End Sub

    ''' <summary>
    ''' The tooltip text is rebuilt and reassigned each time the cursor enters.
    ''' </summary>
    Private Sub rbCurrentDate_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCurrentDate.MouseEnter
        Dim p_strTip As New StringBuilder
        With p_strTip
            .Append("This will use the current date to get the stock price and the volatility ")
            .Append(vbCrLf)
            .Append("to use in the probability calculation.")
            .Append(vbCrLf)
            .Append("If data is not available for the current date, the last available date will be used.")
        End With

        tooltipProb.SetToolTip(Me.rbCurrentDate, p_strTip.ToString)
    End Sub

    Private Sub rbTradeDate_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTradeDate.MouseEnter
        Dim p_strTip As New StringBuilder
        With p_strTip
            .Append("This will use the trade date to get the stock price and the volatility ")
            .Append(vbCrLf)
            .Append("to use in the probability calculation.")
        End With

        tooltipProb.SetToolTip(Me.rbTradeDate, p_strTip.ToString)
    End Sub

    ''' <summary>
    ''' Setting Checked here raises no Click, so UseCurrentDate is set here and no DataChanged is
    ''' raised.
    ''' </summary>
    Public Sub DisableCurrentDate(ByVal p_bDisable As Boolean)

        ' Passing True enables volatility, selects the trade date and locks out the current date;
        ' passing False does the reverse.
        updnVol.Enabled = p_bDisable

        rbCurrentDate.Checked = Not p_bDisable
        rbCurrentDate.Enabled = Not p_bDisable
        rbTradeDate.Checked = p_bDisable
        m_bUseCurrentDate = Not p_bDisable

    End Sub


End Class
