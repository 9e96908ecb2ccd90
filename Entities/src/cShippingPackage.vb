''' <summary>
''' Serializable snapshot of a shipping package's package item, shipment and package type IDs. The
''' row constructor copies the three values once, and the object keeps no link to the row, so later
''' changes on either side are not reflected in the other.
''' </summary>
<Serializable()> _
Public Class cShippingPackage
    Private m_PackageItemID As Integer
    Private m_ShipmentID As Integer
    Private m_PackageTypeID As Integer

    Public Sub New()
    End Sub

    Public Sub New(ByVal p_ShippingPackageRow As OrderInfo.ShippingPackageRow)
        Me.SynchronizeObjectFromRow(p_ShippingPackageRow)
    End Sub

    ''' <summary>
    ''' Assigns through the properties, so any logic added to the setters also applies to values
    ''' loaded from a row.
    ''' </summary>
    Private Sub SynchronizeObjectFromRow(ByVal p_ShippingPackageRow As OrderInfo.ShippingPackageRow)
        With p_ShippingPackageRow
            Me.PackageItemID = .PackageItemID
            Me.ShipmentID = .ShipmentID
            Me.PackageTypeID = .PackageTypeID
        End With
    End Sub

    Public Property PackageItemID() As Integer
        Get
            Return m_PackageItemID
        End Get
        Set(ByVal value As Integer)
            m_PackageItemID = value
        End Set
    End Property

    Public Property ShipmentID() As Integer
        Get
            Return m_ShipmentID
        End Get
        Set(ByVal value As Integer)
            m_ShipmentID = value
        End Set
    End Property

    Public Property PackageTypeID() As Integer
        Get
            Return m_PackageTypeID
        End Get
        Set(ByVal value As Integer)
            m_PackageTypeID = value
        End Set
    End Property

End Class
