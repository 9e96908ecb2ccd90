' Serializable pair of a region-code sequence and a maximum region count; callers can both read
' and replace either value.
Imports System.Runtime.Serialization
<DataContract()> _
Public Class AvailableRegions

    ''' <summary>
    ''' The sequence reference is kept as passed, not copied, and MaxRegions is not compared with
    ''' the number of regions.
    ''' </summary>
    Public Sub New(regions As IEnumerable(Of RegionCode), maxRegions As Integer)
        _regions = regions
        _maxRegions = maxRegions
    End Sub

    <DataMember()> _
    Public Property Regions As IEnumerable(Of RegionCode)
        Get
            Return _regions
        End Get
        Set(value As IEnumerable(Of RegionCode))
            _regions = value
        End Set
    End Property

    <DataMember()> _
    Public Property MaxRegions As Integer
        Get
            Return _maxRegions
        End Get
        Set(value As Integer)
            _maxRegions = value
        End Set
    End Property

    Private _regions As IEnumerable(Of RegionCode)
    Private _maxRegions As Integer
End Class
