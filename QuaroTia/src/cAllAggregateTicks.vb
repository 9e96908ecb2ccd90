''' <summary>
''' Keeps aggregate ticks keyed by integer ID and offers two bulk operations over every entry:
''' collecting each tick's serialized bytes and resetting each tick's bar.
''' </summary>
Public Class cAllAggregateTicks
    Inherits cAllTicksBase(Of cAllAggregateTick)

    Public Sub New()
        MyBase.New()

    End Sub

    Public Function GetAllSerializedData() As Byte()()
        ' Slots are filled in dictionary enumeration order, not sorted key order.
        Dim aResult(Me.Count - 1)() As Byte
        Dim iIndex As Integer
        For Each iID As Integer In Me.Keys
            aResult(iIndex) = Me(iID).GetSerializedData
            iIndex += 1
        Next
        Return aResult

    End Function

    Public Sub ResetAllBars()
        Dim pAggArsTick As cAllAggregateTick
        For Each iKey As Integer In Me.Keys
            pAggArsTick = Me.Item(iKey)
            pAggArsTick.ResetBar()
        Next

    End Sub


End Class
