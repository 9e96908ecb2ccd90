''' <summary>
''' Extends OrderItem with seminar registration data in one of two forms, chosen by constructor. The
''' first is a registration that owns a guest table; the second is a guest entry tied to its
''' registration by GUID. The event base price can be set only once per instance.
''' </summary>
Public Class SeminarOrderItem
    Inherits OrderItem

#Region "Member Variables"
    Private m_isGuestRegistration As Boolean = False
    Private m_GuestFirstName As String
    Private m_GuestLastName As String
    Private m_GuestCity As String
    Private m_GuestState As String
    ''' <summary>
    ''' Both IDs stay -1 until assigned.
    ''' </summary>
    Private m_RegistrationID As Int32 = -1
    Private m_GuestID As Int32 = -1
    ''' <summary>
    ''' A fresh GUID per instance; the guest constructor overwrites it with the owner's GUID, and
    ''' only guest items get a non-empty m_GuestGUID.
    ''' </summary>
    Private m_RegistrationGUID As Guid = Guid.NewGuid
    Private m_GuestGUID As Guid = Guid.Empty
    Private m_GuestTable As dsEvents.SeminarGuestRegistrationsDataTable
    Private m_GuestPrice As Double
    Private m_EventBasePrice As Decimal
    Private m_CurrencyID As Int32
    Private m_bAlreadySetBasePrice As Boolean
#End Region


#Region "Constructors"

    ''' <summary>
    ''' Guest form: shares the owning registration's GUID, gets its own guest GUID and leaves
    ''' GuestTable as Nothing.
    ''' </summary>
    Public Sub New(ByVal p_registrationGuid As Guid)
        MyBase.New()

        m_isGuestRegistration = True
        m_RegistrationGUID = p_registrationGuid
        m_GuestGUID = Guid.NewGuid()

    End Sub

    ''' <summary>
    ''' Registration form: keeps its own new GUID and starts with an empty guest table.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        m_GuestTable = New dsEvents.SeminarGuestRegistrationsDataTable

    End Sub

#End Region

#Region "Properties"

    Public Property CurrencyID() As Integer
        Get
            Return m_CurrencyID
        End Get
        Set(ByVal value As Integer)
            m_CurrencyID = value
        End Set
    End Property

    Public Property EventBasePrice() As Decimal
        Get
            Return m_EventBasePrice
        End Get
        Set(ByVal value As Decimal)
            ' Write-once: a second assignment throws ApplicationException even with the same
            ' value, so callers must set the base price exactly once.
            If Not m_bAlreadySetBasePrice Then
                m_EventBasePrice = value
                m_bAlreadySetBasePrice = True
            Else
                Throw New ApplicationException("Could not get the Base seminar price.")
            End If
        End Set
    End Property

    Public Property GuestPrice() As Double
        Get
            Return m_GuestPrice
        End Get
        Set(ByVal value As Double)
            m_GuestPrice = value
        End Set
    End Property

    ReadOnly Property RegistrationGUID() As Guid
        Get
            Return m_RegistrationGUID
        End Get
    End Property

    ReadOnly Property GuestTable() As dsEvents.SeminarGuestRegistrationsDataTable
        Get
            Return m_GuestTable
        End Get
    End Property

    Public Property RegistrationID() As Integer
        Get
            Return m_RegistrationID
        End Get
        Set(ByVal value As Integer)
            m_RegistrationID = value
        End Set
    End Property

#End Region

End Class
