''' <summary>
''' Defines a base tick whose serialize and update methods do nothing by default, a generic
''' dictionary of such ticks keyed by integer, and a concrete collection for VV ticks.
''' </summary>
Public Class cAllTickBase

    Public Sub New()

    End Sub

    Public Overridable Function GetSerializedData() As Byte()
        Return Nothing
    End Function

    Public Overridable Sub Update(p_data() As Byte)

    End Sub

    Public Overridable Sub UpdateWithNoConversion(p_data() As Byte)

    End Sub

End Class

Public Class cAllTicksBase(Of TickType As cAllTickBase)
    Inherits Generic.Dictionary(Of Integer, TickType)

    Public Sub New()
        MyBase.New()

    End Sub

End Class

Public Class cAllVVTicks
    Inherits cAllTicksBase(Of cVVAllTick)

    Public Sub New()
        MyBase.New()
    End Sub

End Class
