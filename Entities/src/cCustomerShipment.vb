''' <summary>
''' One shipment with its packages, backed by a CustomerShipments table and a ShippingPackage table.
''' </summary>
<Serializable()> Public Class cCustomerShipment
	''' <summary>
	''' Filled from every package table row when the object is built. After that it changes the
	''' table only when a list is assigned through ShippingItems.
	''' </summary>
	Private m_ShippingItems As List(Of cShippingPackage)
	Private m_CustomerID As Integer
    Private m_ShippingPackagesRowID As Integer
    ''' <summary>
    ''' Never loaded from the shipment row, so it is 0 after construction. SychronizeShippingItems
    ''' reads it twice: a value of -1 makes pending deletions final, and the value itself goes into
    ''' the ShipmentID column of each package row it adds.
    ''' </summary>
    Private m_PackageID As Integer
    Private m_ShippingMethodID As Integer
    Private m_Attn As String
    Private m_Email As String
    Private m_Phone As String
    Private m_AddressLn1 As String
    Private m_AddressLn2 As String
    Private m_City As String
    Private m_State As String
    Private m_Zip As String
    Private m_Country As String
    Private m_TrackingNumber As String
    Private m_ShippingStatusID As Integer
    ''' <summary>
    ''' Not filled by SynchCustomerShipmentDataToObject, so it keeps DateTime's default until a
    ''' caller sets it.
    ''' </summary>
    Private m_ModDate As DateTime
    Private m_ShipmentID As Integer
    Private m_OrderID As Integer

    ''' <summary>
    ''' Both tables are held by reference, so rows that SychronizeShippingItems adds or deletes land
    ''' in the caller's package table. The shipment table is only read.
    ''' </summary>
    Private m_CustomerShipmentTable As OrderInfo.CustomerShipmentsDataTable
    Private m_ShippingPackage As OrderInfo.ShippingPackageDataTable
    ''' <summary>
    ''' Both tables must be non-null, because the load below reads the shipment table's row count
    ''' and enumerates the package table straight away.
    ''' </summary>
    Sub New(ByVal p_CustomerShipmentTable As OrderInfo.CustomerShipmentsDataTable, ByVal p_ShippingPackage As OrderInfo.ShippingPackageDataTable)
        m_CustomerShipmentTable = p_CustomerShipmentTable
        m_ShippingPackage = p_ShippingPackage
        ' Loads the fields once. Later changes made directly to either table are not picked up by
        ' this object.
        SynchCustomerShipmentDataToObject()
    End Sub
    ''' <summary>
    ''' Only the first shipment row is read. An empty table leaves every property at its default.
    ''' PackageID and ModDate are not loaded, so PackageID stays 0 until set. One cShippingPackage
    ''' is built for each package row.
    ''' </summary>
    Private Sub SynchCustomerShipmentDataToObject()
        If m_CustomerShipmentTable.Rows.Count > 0 Then
            Dim P_Row As OrderInfo.CustomerShipmentsRow = m_CustomerShipmentTable.Rows(0)
            With P_Row
                ' Assigns through the property setters, which only store each value, so the load
                ' has no other effects.
                AddressLn1 = .AddressLn1
                AddressLn2 = .AddressLn2
                Attn = .Attn
                City = .City
                Country = .Country
                CustomerID = .CustomerID
                Email = .Email
                OrderID = .OrderID
                Phone = .Phone
                ShipmentID = .ShipmentID
                ShippingMethodID = .ShippingMethodID
                ShippingPackagesRowID = .ShippingPackagesRowID
                ShippingStatusID = .ShippingStatusID
                State = .State
                TrackingNumber = .TrackingNumber
                Zip = .Zip
            End With
        End If
        m_ShippingItems = New List(Of cShippingPackage)
        ' Every row in the package table becomes an item, with no filter on ShipmentID, so the
        ' table is expected to hold only this shipment's packages.
        For Each P_Row As OrderInfo.ShippingPackageRow In m_ShippingPackage
            Dim P_NewItem As New cShippingPackage(P_Row)
            m_ShippingItems.Add(P_NewItem)
        Next
    End Sub
    ''' <summary>
    ''' Assigning a list rewrites the package table to match it. Changing the returned list in place
    ''' does not touch the table.
    ''' </summary>
    Public Property ShippingItems() As List(Of cShippingPackage)
        Get
            ' Returns the live list. To push in-place edits into the table, assign the list back,
            ' because only the setter runs the synchronisation.
            Return m_ShippingItems
        End Get
        Set(ByVal value As List(Of cShippingPackage))
            m_ShippingItems = value
            ' Must come after the assignment, because the synchronisation reads m_ShippingItems
            ' rather than the value passed in.
            SychronizeShippingItems()
        End Set
    End Property
    Public Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(ByVal value As Integer)
            m_CustomerID = value
        End Set
    End Property
    Public Property ShippingPackagesRowID() As Integer
        Get
            Return m_ShippingPackagesRowID
        End Get
        Set(ByVal value As Integer)
            m_ShippingPackagesRowID = value
        End Set
    End Property
    ''' <summary>
    ''' Read by SychronizeShippingItems: -1 finalises deletions, and any value becomes the
    ''' ShipmentID of new package rows.
    ''' </summary>
    Public Property PackageID() As Integer
        Get
            Return m_PackageID
        End Get
        Set(ByVal value As Integer)
            m_PackageID = value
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
    Public Property ShippingMethodID() As Integer
        Get
            Return m_ShippingMethodID
        End Get
        Set(ByVal value As Integer)
            m_ShippingMethodID = value
        End Set
    End Property
    Public Property Attn() As String
        Get
            Return m_Attn
        End Get
        Set(ByVal value As String)
            m_Attn = value
        End Set
    End Property
    Public Property Email() As String
        Get
            Return m_Email
        End Get
        Set(ByVal value As String)
            m_Email = value
        End Set
    End Property
    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal value As String)
            m_Phone = value
        End Set
    End Property
    Public Property AddressLn1() As String
        Get
            Return m_AddressLn1
        End Get
        Set(ByVal value As String)
            m_AddressLn1 = value
        End Set
    End Property
    Public Property AddressLn2() As String
        Get
            Return m_AddressLn2
        End Get
        Set(ByVal value As String)
            m_AddressLn2 = value
        End Set
    End Property
    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal value As String)
            m_City = value
        End Set
    End Property
    Public Property State() As String
        Get
            Return m_State
        End Get
        Set(ByVal value As String)
            m_State = value
        End Set
    End Property
    Public Property Zip() As String
        Get
            Return m_Zip
        End Get
        Set(ByVal value As String)
            m_Zip = value
        End Set
    End Property
    Public Property Country() As String
        Get
            Return m_Country
        End Get
        Set(ByVal value As String)
            m_Country = value
        End Set
    End Property
    Public Property TrackingNumber() As String
        Get
            Return m_TrackingNumber
        End Get
        Set(ByVal value As String)
            m_TrackingNumber = value
        End Set
    End Property
    Public Property ShippingStatusID() As Integer
        Get
            Return m_ShippingStatusID
        End Get
        Set(ByVal value As Integer)
            m_ShippingStatusID = value
        End Set
    End Property
    ''' <summary>
    ''' Never filled from the shipment row, so it holds only what a caller sets.
    ''' </summary>
    Public Property ModDate() As DateTime
        Get
            Return m_ModDate
        End Get
        Set(ByVal value As DateTime)
            m_ModDate = value
        End Set
    End Property
    Public Property OrderID() As Integer
        Get
            Return m_OrderID
        End Get
        Set(ByVal value As Integer)
            m_OrderID = value
        End Set
    End Property
    ''' <summary>
    ''' Brings the package table in line with m_ShippingItems, matching on PackageItemID. First it
    ''' deletes rows that no item matches, then it adds rows for items that no row matches.
    ''' </summary>
    Private Sub SychronizeShippingItems()
        With m_ShippingPackage
            If .Rows.Count > 0 Then
                ' Walks backwards because deleting a newly added row removes it from Rows, which
                ' would shift the indexes still to be visited.
                For i As Integer = .Rows.Count - 1 To 0 Step -1
                    Dim blnFound As Boolean = False
                    Dim P_Row As OrderInfo.ShippingPackageRow = .Rows(i)
                    ' Deleted rows are skipped because reading their columns throws.
                    If P_Row.RowState <> DataRowState.Deleted Then
                        ' Matching uses PackageItemID alone, so two items that share an ID both
                        ' match the same row.
                        For Each P_Item As cShippingPackage In m_ShippingItems
                            If P_Item.PackageItemID = P_Row.PackageItemID Then
                                blnFound = True
                                Exit For
                            End If
                        Next
                        If blnFound = False Then


                            ' A row loaded from the database stays in Rows marked Deleted, so a
                            ' later save of the table deletes it. For example, with rows 5 and 7
                            ' and items 5 and 9, row 7 is marked Deleted here and the add pass
                            ' below creates a row for item 9.
                            P_Row.Delete()
                        End If
                    End If
                Next
            End If
            ' When PackageID is -1, AcceptChanges on each Deleted row removes it from Rows, so a
            ' later save sends no delete for it. The loop walks backwards because each removal
            ' shifts the later indexes.
            If PackageID = -1 Then
                For i As Integer = .Rows.Count - 1 To 0 Step -1
                    If .Rows(i).RowState = DataRowState.Deleted Then .Rows(i).AcceptChanges()
                Next
            End If
            If m_ShippingItems.Count > 0 Then
                For Each P_Item As cShippingPackage In m_ShippingItems
                    Dim blnFound As Boolean = False

                    ' Rows marked Deleted in the first pass are still in Rows unless accepted
                    ' above, and the RowState check keeps them from counting as a match.
                    For Each P_Row As OrderInfo.ShippingPackageRow In .Rows
                        With P_Row
                            If .RowState <> DataRowState.Deleted Then
                                If P_Item.PackageItemID = .PackageItemID Then
                                    blnFound = True
                                    Exit For
                                End If
                            End If
                        End With
                        ' Reached only when this row did not match, since a match leaves the loop
                        ' before this line.
                        blnFound = False
                    Next
                    ' Taken only when no live row has this item's PackageItemID.
                    If blnFound = False Then
                        ' Only PackageTypeID and ShipmentID are set here. The other columns keep
                        ' the table's defaults.
                        Dim P_NewRow As OrderInfo.ShippingPackageRow = m_ShippingPackage.NewShippingPackageRow
                        With P_NewRow
                            .PackageTypeID = P_Item.PackageTypeID
                            ' Takes PackageID, which is 0 unless a caller has set it, since the
                            ' load never fills it.
                            .ShipmentID = m_PackageID
                        End With
                        ' Nothing links the new row back to P_Item, so the item's PackageItemID is
                        ' not updated here.
                        .AddShippingPackageRow(P_NewRow)
                    End If
                Next
            End If
        End With
    End Sub
End Class
