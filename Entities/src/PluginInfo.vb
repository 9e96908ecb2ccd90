''' <summary>
''' Holds the state of one plugin for one customer: name, type id, product or trial id, status,
''' expiry, trial availability and license count. PluginInfoFactory fills it by setting the status
''' first and the license count last, so the Licenses getter reads the final status. Most properties
''' wrap a private field with no checks, and only Licenses derives its value from other state.
''' </summary>
Public Class PluginInfo


    Private m_sName As String
    Private m_eStatus As enPluginStatus
    Private m_dExpireDate As DateTime
    Private m_iPluginProductTypeID As Integer
    Private m_iPluginproductID As Integer
    Private m_bPluginHasTrial As Boolean
    Private m_bPluginLabelEnabled As Boolean
    Private m_bCanAddPlugin As Boolean
    Private m_IsTrial As Boolean
    Private m_TrialID As Integer
    Private m_AccessInherited As Boolean
    Private m_Licenses As Integer
    Private m_TrialTypeID As Integer
    ''' <summary>
    ''' Records whether Licenses was ever assigned, so an elite plugin can tell an explicit count
    ''' from the default of one.
    ''' </summary>
    Private m_bLicensesSet As Boolean = False
    ''' <summary>
    ''' The getter derives the count from status: a trial gives 0, a subscription or real-time
    ''' plugin gives 1, and an elite plugin gives the stored count if one was set, else 1. Any other
    ''' status matches no case, so the getter returns 0, the Integer default. Example: assigning 5
    ''' on a PluginOnTrial instance still reads back 0.
    ''' </summary>
    Public Property Licenses() As Int32
        Get
            Select Case m_eStatus
                Case enPluginStatus.PluginOnTrial : Return 0
                Case enPluginStatus.PluginOnSubscription : Return 1
                Case enPluginStatus.PluginWithRealTime : Return 1
                Case enPluginStatus.ElitePlugin : If m_bLicensesSet Then Return m_Licenses Else Return 1
            End Select
        End Get
        Set(ByVal value As Integer)
            ' Assigning marks the count as explicit even when the value is 0, so an elite plugin
            ' then reports 0 instead of 1.
            m_bLicensesSet = True
            m_Licenses = value
        End Set
    End Property
    Public Property AccessInherited() As Boolean
        Get
            Return m_AccessInherited
        End Get
        Set(ByVal pAccessInherited As Boolean)
            m_AccessInherited = pAccessInherited
        End Set
    End Property

    Public Property TrialTypeID() As Integer
        Get
            Return m_TrialTypeID
        End Get
        Set(ByVal pTrialTypeID As Integer)
            m_TrialTypeID = pTrialTypeID
        End Set
    End Property

    Public Property IsTrial() As Boolean
        Get
            Return m_IsTrial
        End Get
        Set(ByVal pIsTrial As Boolean)
            m_IsTrial = pIsTrial
        End Set
    End Property

    Public Property TrialID() As Integer
        Get
            Return m_TrialID
        End Get
        Set(ByVal pTrialID As Integer)
            m_TrialID = pTrialID
        End Set
    End Property

    ''' <summary>
    ''' The factory puts the trial id here for a plugin on its own trial, the plugin record id for
    ''' an owned, non-inherited plugin, and 0 in every other case.
    ''' </summary>
    Public Property PluginID() As Integer
        Get
            PluginID = m_iPluginproductID
        End Get
        Set(ByVal pPluginID As Integer)
            m_iPluginproductID = pPluginID
        End Set
    End Property

    Public Property PluginTypeID() As Integer
        Get
            Return m_iPluginProductTypeID
        End Get
        Set(ByVal pPluginTypeID As Integer)
            m_iPluginProductTypeID = pPluginTypeID
        End Set
    End Property

    Public Property PluginHasTrial() As Boolean
        Get
            PluginHasTrial = m_bPluginHasTrial
        End Get
        Set(ByVal pPluginHasTrial As Boolean)
            m_bPluginHasTrial = pPluginHasTrial
        End Set
    End Property

    Public Property CanAddPlugin() As Boolean
        Get
            CanAddPlugin = m_bCanAddPlugin
        End Get
        Set(ByVal pCanAddPlugin As Boolean)
            m_bCanAddPlugin = pCanAddPlugin
        End Set
    End Property

    Public Property PluginType() As String
        Get
            PluginType = m_sName
        End Get
        Set(ByVal Value As String)
            m_sName = Value
        End Set
    End Property

    Public Property PluginStatus() As enPluginStatus
        Get
            PluginStatus = m_eStatus
        End Get
        Set(ByVal Value As enPluginStatus)
            m_eStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' The factory stores a real expiry only for trial statuses and a fixed placeholder date for
    ''' all others.
    ''' </summary>
    Public Property ExpireDate() As Date
        Get
            ExpireDate = m_dExpireDate
        End Get
        Set(ByVal Value As Date)
            m_dExpireDate = Value
        End Set
    End Property

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Sets six fields, while access, trial and license fields keep their defaults; p_sName is
    ''' passed ByRef but is only read.
    ''' </summary>
    Public Sub New(ByRef p_sName As String, _
                            ByVal p_iPluginTypeID As Integer, _
                            ByVal p_iPluginProductID As Integer, _
                            ByVal p_eStatus As enPluginStatus, _
                            ByVal p_dExpire As DateTime, _
                            ByVal p_blnPluginHasTrial As Boolean)
        m_sName = p_sName
        m_eStatus = p_eStatus
        m_dExpireDate = p_dExpire
        m_iPluginproductID = p_iPluginProductID
        m_iPluginProductTypeID = p_iPluginTypeID
        m_bPluginHasTrial = p_blnPluginHasTrial
    End Sub

End Class
