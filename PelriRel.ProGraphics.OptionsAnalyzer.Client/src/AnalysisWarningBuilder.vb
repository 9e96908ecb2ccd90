' Turns a set of option and stock legs into a captioned warning when their data is adjusted or
' theoretical. GetAnalysisWarning asks GetAnalysisType for the overall type, then takes body text
' from GetWarningText and pairs it with a fixed caption in BuildAnalysisWarning. GetWarningText
' works out the type again from the same legs.
Imports PelriRel.ProGraphics.Options

Public Class AnalysisWarningBuilder
    Implements IAnalysisWarningBuilder

    Public Function GetAnalysisWarning(ByVal optionLegs As IEnumerable(Of OptionLeg), ByVal stockLegs As IEnumerable(Of StockLeg)) As AnalysisWarning _
        Implements IAnalysisWarningBuilder.GetAnalysisWarning

        Select Case GetAnalysisType(optionLegs, stockLegs)

            Case AnalysisType.Adjusted
                Dim warningText = GetWarningText(optionLegs, stockLegs)
                Return BuildAnalysisWarning(warningText, "Data is adjusted")

            Case AnalysisType.Theoretical
                Dim warningText = GetWarningText(optionLegs, stockLegs)
                Return BuildAnalysisWarning(warningText, "Data is theoretical")

        End Select

        ' Any other type, such as Identicle, gets no warning, so callers must handle Nothing.
        Return Nothing
    End Function

    Private Function BuildAnalysisWarning(ByVal warningText As String, ByVal caption As String) As AnalysisWarning
        Dim warning As New AnalysisWarning()
        warning.Caption = caption
        warning.Warning = warningText
        Return warning
    End Function

    Private Function GetWarningText(ByVal optionLegs As IEnumerable(Of OptionLeg), ByVal stockLegs As IEnumerable(Of StockLeg)) As String
        Dim builder As New System.Text.StringBuilder()
        Select Case GetAnalysisType(optionLegs, stockLegs)
            Case AnalysisType.Adjusted
                ' There is one line for each option leg marked Adjusted, with newlines between
                ' them. If the Adjusted type came only from stock legs, this loop finds nothing
                ' and the text is empty.
                For Each leg As OptionLeg In optionLegs
                    If leg.AnalysisType = ProGraphics.AnalysisType.Adjusted Then
                        Dim unadjustedPremium As Decimal = leg.UnadjustedPremium
                        Dim adjustedPremium As Decimal = leg.CurrentPremium
                        If builder.Length > 0 Then
                            builder.Append(vbNewLine)
                        End If
                        ' The c format uses the current culture's currency, so under en-US a leg
                        ' with 1.2 unadjusted and 1.5 current reads ($1.20) and $1.50.
                        builder.Append(String.Format("Last traded option price ({0:c}) is lower than the current intrinsic value; option price has been adjusted to {1:c}.", unadjustedPremium, adjustedPremium))
                    End If
                Next

                Return builder.ToString()
            Case AnalysisType.Theoretical
                Return "Note: This data is beyond the latest data available and is based on theoretical calculations"
        End Select

        Return ""
    End Function

    Public Function GetAnalysisType(ByVal optionLegs As IEnumerable(Of OptionLeg), ByVal stockLegs As IEnumerable(Of StockLeg)) As AnalysisType _
        Implements IAnalysisWarningBuilder.GetAnalysisType

        ' If there are any option legs, they decide alone; stock legs are used only when there are
        ' none. Among the chosen legs, the member with the largest underlying value wins.
        Dim result As Integer
        If optionLegs.Count > 0 Then
            result = optionLegs.Select(Function(o) CInt(o.AnalysisType)).Max
        Else
            If stockLegs.Count > 0 Then
                result = stockLegs.Select(Function(o) CInt(o.AnalysisType)).Max
            Else
                ' With no legs of either kind, the result is Identicle.
                result = CInt(AnalysisType.Identicle)
            End If
        End If

        Return CType(result, AnalysisType)

    End Function
End Class
