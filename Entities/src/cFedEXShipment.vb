Imports System.Runtime.Serialization

''' <summary>
''' Custom serialization: only the keys written in GetObjectData travel. The key strings are the
''' contract with the deserializing constructor, so renaming a field must leave its key unchanged on
''' both sides.
''' </summary>
<Serializable()> Public Class cFedExShipment
	Implements ISerializable

    ''' <summary>
    ''' Exposed as CustomerID and serialized under the key "m_CustID". Property names and keys
    ''' differ throughout this class, and only the keys have to stay stable.
    ''' </summary>
    Private m_CustID As Integer
    Private m_ShipmentID As Integer
    Private m_ShipmentRowID As Integer
    ''' <summary>
    ''' Written as an enum value and rebuilt from its name text. Renaming a member of feServiceType
    ''' therefore stops data saved under the old name from loading.
    ''' </summary>
    Private m_ServiceType As feServiceType
    ''' <summary>
    ''' Makes the same round trip as m_ServiceType, through fePackagingType.
    ''' </summary>
    Private m_packagingTYpe As fePackagingType
    Private m_TotalWeight As Integer
    Private m_SenderInfo As Integer
    Private m_rcName As String
    Private m_rcPhone As String
    Private m_rcStreet As String
    Private m_rcSuite As String
    Private m_rcCity As String
    Private m_rcState As String
    Private m_rcZip As String
    Private m_rcCountry As String
    ''' <summary>
    ''' A new shipment counts as residential unless it is set otherwise.
    ''' </summary>
    Private m_rcResidential As Boolean = True
    ''' <summary>
    ''' Exposed as international.
    ''' </summary>
    Private m_bIntlShipment As Boolean
    Private m_sMessages As String
    Private m_CommercialInvoice As String
    ''' <summary>
    ''' Exposed as TrackingNumber.
    ''' </summary>
    Private m_TrackingNum As String
    ''' <summary>
    ''' Exposed as Description and serialized under "m_Desc".
    ''' </summary>
    Private m_Desc As String
    Public Property TrackingNumber() As String
        Get
            Return m_TrackingNum
        End Get
        Set(ByVal value As String)
            m_TrackingNum = value
        End Set
    End Property
    Public Property CommercialInvoice() As String
        Get
            Return m_CommercialInvoice
        End Get
        Set(ByVal value As String)
            m_CommercialInvoice = value
        End Set
    End Property
    Public Property CustomerID() As Integer
        Get
            Return m_CustID
        End Get
        Set(ByVal value As Integer)
            m_CustID = value
        End Set
    End Property
    Public Property Messages() As String
        Get
            Return m_sMessages
        End Get
        Set(ByVal value As String)
            m_sMessages = value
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
    Public Property ShipmentRowID() As Integer
        Get
            Return m_ShipmentRowID
        End Get
        Set(ByVal value As Integer)
            m_ShipmentRowID = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return m_Desc
        End Get
        Set(ByVal value As String)
            m_Desc = value
        End Set
    End Property
    Public Property international() As Boolean
        Get
            Return m_bIntlShipment
        End Get
        Set(ByVal value As Boolean)
            m_bIntlShipment = value
        End Set
    End Property
    ''' <summary>
    ''' Starts True from the field initializer. After deserialization it holds the stored value
    ''' instead.
    ''' </summary>
    Public Property rcResidence() As Boolean
        Get
            Return m_rcResidential
        End Get
        Set(ByVal value As Boolean)
            m_rcResidential = value
        End Set
    End Property
    Public Property RCZip() As String
        Get
            Return m_rcZip
        End Get
        Set(ByVal value As String)
            m_rcZip = value
        End Set
    End Property
    Public Property rcCountry() As String
        Get
            Return m_rcCountry
        End Get
        Set(ByVal value As String)
            m_rcCountry = value
        End Set
    End Property
    Public Property RCSuite() As String
        Get
            Return m_rcSuite
        End Get
        Set(ByVal value As String)
            m_rcSuite = value
        End Set
    End Property
    Public Property rccity() As String
        Get
            Return m_rcCity
        End Get
        Set(ByVal value As String)
            m_rcCity = value
        End Set
    End Property
    Public Property rcState() As String
        Get
            Return m_rcState
        End Get
        Set(ByVal value As String)
            m_rcState = value
        End Set
    End Property
    Public Property RCPhone() As String
        Get
            Return m_rcPhone
        End Get
        Set(ByVal value As String)
            m_rcPhone = value
        End Set
    End Property
    Public Property rcstreet() As String
        Get
            Return m_rcStreet
        End Get
        Set(ByVal value As String)
            m_rcStreet = value
        End Set
    End Property
    Public Property RCName() As String
        Get
            Return m_rcName
        End Get
        Set(ByVal value As String)
            m_rcName = value
        End Set
    End Property
    Public Property TotalWeight() As Integer
        Get
            Return m_TotalWeight
        End Get
        Set(ByVal value As Integer)
            m_TotalWeight = value
        End Set
    End Property
    Public Property ServiceTYpe() As feServiceType
        Get
            Return m_ServiceType
        End Get
        Set(ByVal value As feServiceType)
            m_ServiceType = value
        End Set
    End Property
    Public Property PackagingTYpe() As fePackagingType
        Get
            Return m_packagingTYpe
        End Get
        Set(ByVal value As fePackagingType)
            m_packagingTYpe = value
        End Set
    End Property
    Public Property SenderInfo() As Integer
        Get
            Return m_SenderInfo
        End Get
        Set(ByVal value As Integer)
            m_SenderInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Every field is written here. A field added to the class must be added here and to the
    ''' constructor below, or it is lost in transit.
    ''' </summary>
    Public Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
        ' The two enum values are read back with GetString and Enum.Parse, so their stored form
        ' has to parse as the enum.
        info.AddValue("m_ServiceType", Me.m_ServiceType)
        ' Keys are looked up by name, so the order of the AddValue calls does not have to match
        ' the order in which the constructor reads them.
        info.AddValue("m_packagingTYpe", Me.m_packagingTYpe)
        ' Integers and booleans are read back with GetInt32 and GetBoolean, which convert the
        ' stored value to those types.
        info.AddValue("m_TotalWeight", Me.m_TotalWeight)
        ' A string that is Nothing is stored as null, and GetString returns Nothing for it, so
        ' unset text fields survive the round trip.
        info.AddValue("m_rcName", Me.m_rcName)
        info.AddValue("m_rcPhone", Me.m_rcPhone)
        info.AddValue("m_rcStreet", Me.m_rcStreet)
        info.AddValue("m_rcSuite", Me.m_rcSuite)
        info.AddValue("m_rcCity", Me.m_rcCity)
        info.AddValue("m_rcState", Me.m_rcState)
        info.AddValue("m_rcZip", Me.m_rcZip)
        info.AddValue("m_Desc", Me.m_Desc)
        info.AddValue("m_rcCountry", Me.m_rcCountry)
        info.AddValue("m_rcResidential", Me.m_rcResidential)
        info.AddValue("m_bIntlShipment", Me.m_bIntlShipment)
        info.AddValue("m_SenderInfo", Me.m_SenderInfo)
        info.AddValue("m_ShipmentID", Me.m_ShipmentID)
        info.AddValue("m_ShipmentRowID", Me.m_ShipmentRowID)
        info.AddValue("m_sMessages", Me.m_sMessages)
        info.AddValue("m_CustID", Me.m_CustID)
        info.AddValue("m_CommercialInvoice", Me.m_CommercialInvoice)
        ' Last of 21 keys, one per field. The protected constructor reads back the same 21 keys.
        info.AddValue("m_TrackingNum", Me.m_TrackingNum)
    End Sub
    ''' <summary>
    ''' Used for normal construction. The protected constructor is used only by the serializer.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' GetString and GetInt32 throw when a key is absent. Data written before a new key was added
    ''' fails to load until that key is read optionally.
    ''' </summary>
    Protected Sub New(ByVal p_info As SerializationInfo, ByVal Context As StreamingContext)
        ' GetString turns the stored enum into its name text, and Enum.Parse turns that text back
        ' into the value. A name that the enum no longer has makes Parse throw ArgumentException.
        m_ServiceType = System.Enum.Parse(GetType(feServiceType), p_info.GetString("m_ServiceType"))
		m_packagingTYpe = System.Enum.Parse(GetType(fePackagingType), p_info.GetString("m_packagingTYpe"))
		' Fields are read in a different order than GetObjectData writes them; only the key text
		' has to match.
		m_TotalWeight = p_info.GetInt32("m_TotalWeight")
		m_SenderInfo = p_info.GetInt32("m_SenderInfo")
        m_rcName = p_info.GetString("m_rcName")
        m_rcPhone = p_info.GetString("m_rcPhone")
        m_rcStreet = p_info.GetString("m_rcStreet")
        m_rcSuite = p_info.GetString("m_rcSuite")
        m_rcCity = p_info.GetString("m_rcCity")
        m_rcState = p_info.GetString("m_rcState")
        m_rcZip = p_info.GetString("m_rcZip")
        m_rcCountry = p_info.GetString("m_rcCountry")
        ' The stored value replaces the True from the field initializer, which runs before this
        ' constructor body.
        m_rcResidential = p_info.GetBoolean("m_rcResidential")
        m_bIntlShipment = p_info.GetBoolean("m_bIntlShipment")
        m_Desc = p_info.GetString("m_Desc")

        ' The IDs come back exactly as they were written, and nothing here checks or regenerates
        ' them.
        m_ShipmentID = p_info.GetInt32("m_ShipmentID")
        m_ShipmentRowID = p_info.GetInt32("m_ShipmentRowID")
        m_sMessages = p_info.GetString("m_sMessages")
        m_CustID = p_info.GetInt32("m_CustID")
        m_CommercialInvoice = p_info.GetString("m_CommercialInvoice")
        ' This is the last key read. A key added to GetObjectData needs a matching read here, or
        ' that field is not restored.
        m_TrackingNum = p_info.GetString("m_TrackingNum")


    End Sub

End Class
