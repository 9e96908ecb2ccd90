''' <summary>
''' Runs the shipping workflow. Shipment lists come back as CustomerShipmentsInfo tables split by
''' status (pending, upcoming, cancelled, marked, shipped), along with three package and shipment
''' count summaries. Marking, unmarking, label printing and editing take such a table back in, while
''' cancel and reship act on one shipment id. ChangeShippingMethod needs the shipment, order, method
''' and new charge together. The UI group lists locations for a user, handing back the default
''' location id ByRef. It also reads package description and dimensions through ByRef outputs and
''' works with cFedExShipment: GetLabel returns bytes and takes a tracking number ByRef, and
''' GetFedexCreds fills four strings ByRef.
''' </summary>
Public Interface iShippingSvc

#Region "Common Methods"


    Function GetLetterByShipmentID(ByVal p_shipmentID As Integer) As dsLetterData.LettersInfoDataTable
    Function GetPendingShipments() As ShippingData.CustomerShipmentsInfoDataTable
    Function GetUpcomingShipments() As ShippingData.CustomerShipmentsInfoDataTable
    Function GetCancelledShipments() As ShippingData.CustomerShipmentsInfoDataTable
    Function GetMarkedShipments() As ShippingData.CustomerShipmentsInfoDataTable
    Function GetShippedShipments() As ShippingData.CustomerShipmentsInfoDataTable
    Function GetShipmentStatusPackageSummary() As ShippingData.ShipmentStatusPackageSummaryDataTable
    Function GetShippingStatusPackageCountSummary() As ShippingData.ShippingStatusPackageCountSummaryDataTable
    Function GetShippingStatusShipmentCountSummary() As ShippingData.ShippingStatusShipmentCountSummaryDataTable

    Sub CancelShipment(ByVal p_shipmentID As Integer)
    Sub ReshipShipment(ByVal p_shipmentID As Integer)
    Sub MarkShipments(ByVal p_customerShipmentsTable As ShippingData.CustomerShipmentsInfoDataTable)
    Sub UnMarkShipments(ByVal p_customerShipmentsTable As ShippingData.CustomerShipmentsInfoDataTable)
    Sub PrintShippingLabels(ByVal p_customerShipmentsTable As ShippingData.CustomerShipmentsInfoDataTable)

    Function GetShippingMethods() As ShippingData.ShippingMethodsDataTable
    Sub ChangeShippingMethod(ByVal p_shipmentID As Integer, ByVal p_orderID As Integer, _
                             ByVal p_shippingMethodID As Integer, _
                             ByVal p_shippingCharge As Decimal)

    Sub EditShipments(ByVal p_shipments As ShippingData.CustomerShipmentsInfoDataTable)
    Sub AddComment(ByVal p_orderID As Integer, ByVal p_comment As String)

#End Region

#Region "Shipping UI Methods & functions"

    Function getShippingLocations(ByVal p_UserID As Integer, ByRef p_DefaultLocID As Integer) As DataTable
    Function getPackagesByLocationID(ByVal p_LocationID As Integer) As ShippingData.CustomerShipmentsInfoDataTable

    Sub GetPackageInfo(ByVal p_ShipmentID As Integer, ByRef p_Desc As String, ByRef p_Weight As Integer, _
                       ByRef p_Length As Integer, ByRef p_Width As Integer, ByRef p_Height As Integer)
    Function GetLabel(ByRef p_FedExShipment As cFedExShipment, ByRef p_TrackingNum As String) As Byte()
    Sub GetFedexCreds(ByRef p_Key As String, ByRef p_Pass As String, ByRef p_Acct As String, ByRef p_Meter As String)
    Sub FinishShipment(ByRef p_Shipment As cFedExShipment)
    Function GetShippingMethodId(ByVal p_TrackingNum As String) As Integer


#End Region

End Interface
