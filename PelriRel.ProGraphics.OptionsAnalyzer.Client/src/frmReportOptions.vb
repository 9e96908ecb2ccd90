' Builds a dialog for choosing an analysis report or a simulation report, and exposes the choices
' as properties. Init must run before the form is shown, because it fills the combo boxes that the
' Report button parses. It also bounds every date control by the last trade date and the earliest
' expiry, and marks the dialog cancelled. The Report button clears that flag and copies the
' current tab's inputs into the backing fields. The radio buttons set the time frequency directly.
' After the form closes, the caller reads Cancelled and the properties.
Imports System.ComponentModel
Imports System.Globalization
Imports PelriRel.Diagnostics
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability


Public Class frmReportOptions
    ''' <summary>
    ''' Composite format that gives a whole number, with group separators, under the current
    ''' culture. It is used to round prices to whole units.
    ''' </summary>
    Private Const _numberFormatWithZeroDecimals As String = "{0:N0}"

    Public Enum OA_ReportType
        Analysis = 0
        Simulation = 1
    End Enum

    Public Enum OA_TimeFrequency
        Daily = 0
        Weekly = 1
        BiWeekly = 2
        Monthly = 3
    End Enum

    Private m_eSelectedReportType As OA_ReportType
    Private m_dteAnalysisDate As Date
    Private m_decStartPrice As Decimal
    Private m_decIncrement As Decimal
    Private m_intNumIncrements As Integer
    Private m_eTimeFrequency As OA_TimeFrequency
    Private m_dteFromDate As Date
    Private m_dteToDate As Date
    Private m_bCancelled As Boolean
    ''' <summary>
    ''' Settings object. Init reads only its LiveData flag; the currency provider is fetched
    ''' separately through OptionsAnalyzerSettings.Instance.
    ''' </summary>
    Private _settings As IOptionsAnalyzerSettings = OptionsAnalyzerSettings.Instance

    Public Sub Init(ByVal p_dteMaxTradeDate As Date, _
                    ByVal p_dteMinExpireDate As Date, _
                    ByVal p_decStockPrice As Decimal)

        Try
            Dim i As Integer

            ' Reset here because a radio button click is the only other code that writes this
            ' field.
            m_eTimeFrequency = OA_TimeFrequency.Daily

            With dtReportDate ' Month Calendar
                ' The date is turned into its short-date string and converted back on assignment,
                ' which drops any time-of-day part.
                .SelectionStart = FormatDateTime(p_dteMinExpireDate, DateFormat.ShortDate)
                .MinDate = p_dteMaxTradeDate
                .MaxDate = p_dteMinExpireDate
            End With

            With dpFrom
                .Value = FormatDateTime(p_dteMaxTradeDate, DateFormat.ShortDate)
                .MinDate = p_dteMaxTradeDate
                .MaxDate = p_dteMinExpireDate
            End With

            With dpTo
                .Value = FormatDateTime(p_dteMinExpireDate, DateFormat.ShortDate)
                .MinDate = p_dteMaxTradeDate
                .MaxDate = p_dteMinExpireDate
            End With

            FillPriceValues(p_decStockPrice)

            FillPriceIntervals()

            ' Index 3 is the 2.5 increment in the list built by FillPriceIntervals.
            cboPriceIncrement.SelectedIndex = 3

            For i = 1 To 100
                cboNumIncrement.Items.Add(i)
            Next

            ' Entries run from 1 at index 0, so index 4 selects 5 increments.
            cboNumIncrement.SelectedIndex = 4

            ' btnReport_Click treats tab 0 as analysis and any other tab as simulation, so tab 1
            ' is the simulation tab. Without live data, only the analysis tab remains.
            If Not _settings.LiveData Then TabReport.TabPages.RemoveAt(1)

            ' Starting as cancelled means that closing the form in any way other than the Report
            ' button reads as a cancel.
            m_bCancelled = True


        Catch ex As Exception
            HandleError(ex, True)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the settings' custom provider, so the currency text placed in the combos matches what
    ''' btnReport_Click parses back with that same provider.
    ''' </summary>
    Private Function Format(ByVal fmt As String, ByVal ParamArray arg As Object()) As String
        Return String.Format(OptionsAnalyzerSettings.Instance.CustomFormatProvider, fmt, arg)
    End Function


    ''' <summary>
    ''' Fills the start-price combo with the exact price, followed by every whole price from half to
    ''' one and a half times the rounded price. It selects the rounded price when it appears in that
    ''' range.
    ''' </summary>
    Private Sub FillPriceValues(ByVal p_decPrice As Decimal)
        Dim decStockPrice As Decimal
        Dim decStartPrice As Decimal
        Dim decLowStartPrice As Decimal
        Dim decHighStartPrice As Decimal
        Dim i As Decimal

        Try

            ' Index 0 holds the exact price, so each whole-number entry sits one index above the
            ' loop counter i.
            cboStartPrice.Items.Add(Format("{0:C}", p_decPrice))

            ' Rounds to a whole number by formatting with no decimals and converting the text
            ' back. The low and high bounds are rounded the same way.
            decStockPrice = CDec(String.Format(_numberFormatWithZeroDecimals, p_decPrice))
            decLowStartPrice = CDec(String.Format(_numberFormatWithZeroDecimals, CDbl(decStockPrice) - (CDbl(decStockPrice) * 0.5)))
            decHighStartPrice = CDec(String.Format(_numberFormatWithZeroDecimals, CDbl(decStockPrice) + (CDbl(decStockPrice) * 0.5)))

            i = 0

            ' Steps by 1 from the low bound to the high bound. Example: a price of 40.25 rounds to
            ' 40, giving entries 20 through 60 after the exact price; 40 comes at i = 20 and is
            ' selected at index 21.
            For decStartPrice = decLowStartPrice To decHighStartPrice

                cboStartPrice.Items.Add(Format("{0:C}", decStartPrice))

                If decStartPrice = decStockPrice Then
                    cboStartPrice.SelectedIndex = CInt(i + 1)
                End If

                i = i + 1

                ' When the price is already whole, the exact entry at index 0 duplicates this one,
                ' so it is removed.
                If decStartPrice = p_decPrice Then
                    cboStartPrice.Items.RemoveAt(0)
                End If


            Next decStartPrice

            ' Falls back to the first entry when no whole value matched, for example when the loop
            ' never runs.
            If cboStartPrice.SelectedIndex = -1 Then
                cboStartPrice.SelectedIndex = 0
            End If


        Catch ex As Exception
            HandleError(ex, True)
        End Try

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Properties "

    ''' <summary>
    ''' Stays True unless the Report button was the last button clicked, because Init and Cancel
    ''' both set it.
    ''' </summary>
    Public ReadOnly Property Cancelled() As Boolean
        Get
            Return m_bCancelled
        End Get
    End Property

    Public Property FromDate() As Date
        Get
            Return m_dteFromDate
        End Get
        Set(ByVal Value As Date)
            m_dteFromDate = Value
        End Set
    End Property

    Public Property ToDate() As Date
        Get
            Return m_dteToDate
        End Get
        Set(ByVal Value As Date)
            m_dteToDate = Value
        End Set
    End Property

    Public Property TimeFrequency() As OA_TimeFrequency
        Get
            Return m_eTimeFrequency
        End Get
        Set(ByVal Value As OA_TimeFrequency)
            m_eTimeFrequency = Value
        End Set
    End Property

    Public Property SelectedReportType() As OA_ReportType
        Get
            Return m_eSelectedReportType
        End Get
        Set(ByVal Value As OA_ReportType)
            m_eSelectedReportType = Value
        End Set
    End Property

    Public Property NumIncrements() As Integer
        Get
            Return m_intNumIncrements
        End Get
        Set(ByVal Value As Integer)
            m_intNumIncrements = Value
        End Set
    End Property

    Public Property Increment() As Decimal
        Get
            Return m_decIncrement
        End Get
        Set(ByVal Value As Decimal)
            m_decIncrement = Value
        End Set
    End Property

    Public Property StartPrice() As Decimal
        Get
            Return m_decStartPrice
        End Get
        Set(ByVal Value As Decimal)
            m_decStartPrice = Value
        End Set
    End Property

    Public Property SelectedDate() As Date
        Get
            Return m_dteAnalysisDate
        End Get
        Set(ByVal Value As Date)
            m_dteAnalysisDate = Value
        End Set
    End Property

#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click
        m_bCancelled = True
        Me.Close()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnReport.Click
        m_bCancelled = False

        If TabReport.SelectedIndex = 0 Then ' Analysis Report

            m_eSelectedReportType = OA_ReportType.Analysis

            m_dteAnalysisDate = dtReportDate.SelectionStart
            ' Reads the combo text, which may be a listed entry or typed text, and parses it as
            ' currency with the same provider that formatted the entries.
            m_decStartPrice = Decimal.Parse(cboStartPrice.Text, NumberStyles.Currency, OptionsAnalyzerSettings.Instance.CustomFormatProvider)
            m_decIncrement = Decimal.Parse(cboPriceIncrement.Text, NumberStyles.Currency, OptionsAnalyzerSettings.Instance.CustomFormatProvider)
            m_intNumIncrements = CInt(cboNumIncrement.Text)
        Else ' Simulation Report

            ' Only the two dates are copied on this path. The analysis fields keep whatever they
            ' held before, and TimeFrequency comes from the radio buttons.
            m_eSelectedReportType = OA_ReportType.Simulation

            m_dteFromDate = dpFrom.Value
            m_dteToDate = dpTo.Value
        End If

        ' Close ends the modal dialog without disposing it, so the caller can still read the
        ' properties.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each radio handler writes the frequency at once, so the value is kept even if the dialog is
    ''' then cancelled.
    ''' </summary>
    Private Sub rbDaily_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDaily.Click
        m_eTimeFrequency = OA_TimeFrequency.Daily
    End Sub

    Private Sub rbBiWeekly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBiWeekly.Click
        m_eTimeFrequency = OA_TimeFrequency.BiWeekly
    End Sub

    Private Sub rbMonthly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMonthly.Click
        m_eTimeFrequency = OA_TimeFrequency.Monthly
    End Sub

    Private Sub rbWeekly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWeekly.Click
        m_eTimeFrequency = OA_TimeFrequency.Weekly
    End Sub


    Private Sub FillPriceIntervals()
        Dim decPrice As Decimal
        ' Nine currency increments. Init selects index 3, the 2.5 entry.
        Dim decValues() As Decimal = {0.1D, 0.5D, 1, 2.5D, 5, 10, 20, 50, _
                                      100}
        For Each decPrice In decValues
            cboPriceIncrement.Items.Add(Format("{0:C}", decPrice))
        Next
    End Sub

End Class
