' Remembers option premiums and stock prices that the user entered for an option leg on a date, so
' that the pricing factories can imply volatility from them instead of from market data. One
' lazily created instance is shared process-wide. An entry matches a leg when both refer to the
' same trade object and the date matches exactly. Add removes any matching entry first, so each
' trade and date pair holds at most one entry, and Remove and lookup use the same match rule.
Imports System.Xml.Serialization


Public Class ManualImpliedVolatilityParameterCache
    Implements IManualImpliedVolatilityParameterCache

    Private Shared _instance As ManualImpliedVolatilityParameterCache
    Private Shared ReadOnly _instanceLock As New Object
    ''' <summary>
    ''' Double-checked locking: the lock is taken only while the instance is still Nothing, and the
    ''' second check stops two racing threads from each creating one. Only creation is locked; the
    ''' list operations that follow take no lock.
    ''' </summary>
    Public Shared ReadOnly Property Instance As ManualImpliedVolatilityParameterCache
        Get
            If _instance Is Nothing Then
                SyncLock (_instanceLock)
                    If _instance Is Nothing Then
                        _instance = New ManualImpliedVolatilityParameterCache
                    End If
                End SyncLock
            End If

            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Lookups scan this list in order and return the first match.
    ''' </summary>
    Private _manualImpliedVolatilities As New List(Of ManualImpliedVolatilityParameter)

    Private Sub New()
    End Sub


    Public Sub Add(tradeDate As Date, optionLeg As Options.OptionLeg, optionPremium As Decimal, stockPrice As Decimal) Implements IManualImpliedVolatilityParameterCache.Add
        ' Replacing rather than appending means a later entry for the same trade and date
        ' overrides the earlier one, even if it comes from a different leg object.
        Me.Remove(tradeDate, optionLeg)

        _manualImpliedVolatilities.Add(New ManualImpliedVolatilityParameter With {.OptionLeg = optionLeg, .TradingDate = tradeDate, .OptionPremium = optionPremium, .StockPrice = stockPrice})
    End Sub

    Public Sub Clear() Implements IManualImpliedVolatilityParameterCache.Clear
        _manualImpliedVolatilities.Clear()
    End Sub

    Public Function GetManualImpliedVolatilityParameterIfThere(tradeDate As Date, optionLeg As Options.OptionLeg) As ManualImpliedVolatilityParameter Implements IManualImpliedVolatilityParameterCache.GetManualImpliedVolatilityParameterIfThere
        ' Legs match by their trade, so a leg built anew for the same trade finds the entry. Dates
        ' must match exactly, including the time part.
        Return _manualImpliedVolatilities.Where(Function(x) x.OptionLeg.OptionTrade Is optionLeg.OptionTrade AndAlso x.TradingDate = tradeDate).FirstOrDefault()
    End Function


    Public Sub Remove(tradeDate As Date, optionLeg As Options.OptionLeg) Implements IManualImpliedVolatilityParameterCache.Remove
        ' Removes nothing when no entry matches. Because matching is by trade, any leg of the same
        ' trade removes the entry.
        Dim toRemove = Me.GetManualImpliedVolatilityParameterIfThere(tradeDate, optionLeg)

        If toRemove IsNot Nothing Then
            _manualImpliedVolatilities.Remove(toRemove)
        End If
    End Sub
End Class
''' <summary>
''' One user entry. TradingDate is the date on which the premium and stock price were observed; the
''' factories pass it to the volatility calculator as the pricing date.
''' </summary>
Public Class ManualImpliedVolatilityParameter
    Public Property TradingDate As Date
    Public Property OptionLeg As Options.OptionLeg
    Public Property OptionPremium As Decimal
    Public Property StockPrice As Decimal
End Class
