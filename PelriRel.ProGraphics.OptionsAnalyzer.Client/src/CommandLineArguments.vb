' Reads client settings from the process command line, where each argument is Name=value or a bare
' flag, may start with a slash, and is matched without regard to case. The typed readers all build
' on GetStringValue and return Nothing when an argument is absent or cannot be parsed. The public
' members try several argument names in a fixed order. The trade property builds a
' TradeInformation only when both a trade date and a symbol are present. Nothing is cached, so
' every call scans the arguments again.
Imports System.Text.RegularExpressions

Public Class CommandLineArguments


    ''' <summary>
    ''' Id wins over UserId when both parse.
    ''' </summary>
    Public Shared Function GetUserId() As Integer?

        If Not GetIntegerValue("Id") Is Nothing Then
            Return GetIntegerValue("Id")
        Else
            Return GetIntegerValue("UserId")
        End If

    End Function

    ''' <summary>
    ''' An exact, case-sensitive enum name or a numeric string is taken first. Otherwise the numeric
    ''' RegionCode, then CountryCode, is narrowed through CByte, so a value above 255 throws.
    ''' </summary>
    Public Shared Function GetRegionCode() As RegionCode?
        Dim value As RegionCode
        If [Enum].TryParse(GetStringValue("RegionCode"), value) Then
            Return value
        ElseIf GetIntegerValue("RegionCode").HasValue Then
            Return CType(CByte(GetIntegerValue("RegionCode").Value), RegionCode)
        ElseIf GetIntegerValue("CountryCode").HasValue Then
            Return CType(CByte(GetIntegerValue("CountryCode").Value), RegionCode)
        Else
            Return Nothing
        End If
    End Function

    Public Shared Function ShouldShowLaunchDialog() As Boolean
        ' Only a bare argument such as /QA counts, because the flag pattern is anchored at the end
        ' and QA=1 does not match it.
        Return GetFlagValue("LaunchDialog") OrElse GetFlagValue("QA")
    End Function

    Public Shared ReadOnly Property CommandLineTradeInformation As TradeInformation
        Get
            Dim tradeInfo As TradeInformation

            ' Value is read only after CheckCommandLineTrade has confirmed that a date exists, so
            ' it cannot be empty here.
            If CheckCommandLineTrade() Then
                tradeInfo = New TradeInformation(GetSymbol, GetTradeDate.Value, GetTradeId, GetExpirationDate, GetRelativeStrike)
            Else
                tradeInfo = Nothing
            End If

            Return tradeInfo
        End Get
    End Property


    Private Shared Function CheckCommandLineTrade() As Boolean
        Return GetTradeDate.HasValue AndAlso Not String.IsNullOrEmpty(GetSymbol)
    End Function

    Private Shared Function GetSymbol() As String
        Return GetStringValue("Symbol")
    End Function

    Private Shared Function GetTradeId() As Integer?
        Return GetIntegerValue("TradeId")
    End Function

    Private Shared Function GetTradeDate() As Date?
        ' The order is MarketTimeTicks, then Date, then TradeDate.
        If Not GetDateValue("MarketTimeTicks") Is Nothing Then
            Return GetDateValue("MarketTimeTicks")
        ElseIf Not GetDateValue("Date") Is Nothing Then
            Return GetDateValue("Date")
        Else
            Return GetDateValue("TradeDate")
        End If

    End Function

    Private Shared Function GetExpirationDate() As Date?
        Return GetDateValue("ExpirationDate")
    End Function

    Private Shared Function GetRelativeStrike() As Integer?
        Return GetIntegerValue("RelativeStrike")
    End Function

    Private Shared Function GetStringValue(desiredArg As String) As String

        ' The pattern must match at the start of an argument, and ignores case.
        Dim val = Environment.GetCommandLineArgs.
                Where(Function(s1) System.Text.RegularExpressions.Regex.IsMatch(s1, "^(/?)" + desiredArg + "=(\w*)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)).
                FirstOrDefault()

        If val IsNot Nothing Then
            ' This returns the text between the first and second equals sign, so /Symbol=IBM gives
            ' IBM. The pattern does not anchor the end, so /Symbol=A-B still matches and gives
            ' A-B.
            Return val.Split(New Char() {"="c})(1)
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function GetLongValue(desiredArg As String) As Long?
        Dim temp As Long
        If Long.TryParse(GetStringValue(desiredArg), temp) Then
            Return temp
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function GetIntegerValue(desiredArg As String) As Integer?
        ' Values at or above Integer.MaxValue give Nothing.
        If GetLongValue(desiredArg) IsNot Nothing AndAlso GetLongValue(desiredArg) < Integer.MaxValue Then
            Return GetLongValue(desiredArg)
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function GetDecimalValue(desiredArg As String) As Decimal?
        Dim result As Decimal
        If Decimal.TryParse(GetStringValue(desiredArg), result) Then
            Return result
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function GetDateValue(desiredArg As String) As Date?
        ' A whole-number value is read as ticks before any text parsing, so Date=0 gives
        ' Date.MinValue and a purely numeric date-like string is never read as a calendar date.
        ' Text values are parsed with the current culture.
        If GetLongValue(desiredArg) IsNot Nothing Then
            Return New Date(GetLongValue(desiredArg).Value)
        Else
            Dim temp As String = GetStringValue(desiredArg)
            Dim retVal As Date

            If temp IsNot Nothing AndAlso Date.TryParse(temp, retVal) Then
                Return retVal
            Else
                Return Nothing
            End If
        End If

    End Function

    Private Shared Function GetFlagValue(desiredArg As String) As Boolean

        Dim val = Environment.GetCommandLineArgs.
                Where(Function(s1) System.Text.RegularExpressions.Regex.IsMatch(s1, "^(/?)" + desiredArg + "$", RegexOptions.IgnoreCase)).
                FirstOrDefault()

        If val IsNot Nothing Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
