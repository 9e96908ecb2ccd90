
''' <summary>
''' Decides whether a date type from DateTypes may be paired with a time type from cDataType,
''' returning a Boolean.
''' </summary>
Public Module DateTypeExtensions

    ''' <summary>
    ''' Only RelativeMinutes with Day returns False. The empty Case branches do nothing, so every
    ''' other pair, including unlisted date types, reaches Return True.
    ''' </summary>
    Public Function ValidForTimeType(dateType As DateTypes, timeType As cDataType.TimeTypes) As Boolean
        ' The date type is tested with an ElseIf chain, so at most one Select Case runs, and a
        ' date type matching none of the four comparisons skips all of them.
        If dateType = DateTypes.RelativeDaily Then
            Select Case timeType
                Case cDataType.TimeTypes.Current
                Case cDataType.TimeTypes.Day
                Case cDataType.TimeTypes.Minute
                Case cDataType.TimeTypes.Week
            End Select
        ElseIf dateType = DateTypes.RelativeMinutes Then
            Select Case timeType
                Case cDataType.TimeTypes.Current
                Case cDataType.TimeTypes.Day
                    ' This is the function's only early exit, leaving before End If.
                    Return False
                Case cDataType.TimeTypes.Minute
                Case cDataType.TimeTypes.Week
            End Select
        ElseIf dateType = DateTypes.RelativeWeekly Then
            Select Case timeType
                Case cDataType.TimeTypes.Current
                Case cDataType.TimeTypes.Day
                Case cDataType.TimeTypes.Minute
                Case cDataType.TimeTypes.Week

            End Select
        ElseIf dateType = DateTypes.Specific Then
            ' With no Case Else, a timeType outside the four listed values matches nothing and
            ' falls through to the final Return.
            Select Case timeType
                Case cDataType.TimeTypes.Current
                Case cDataType.TimeTypes.Day
                Case cDataType.TimeTypes.Minute
                Case cDataType.TimeTypes.Week

            End Select
        End If
        Return True
    End Function
End Module
