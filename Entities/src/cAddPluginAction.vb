' Carries a plugin-addition step for a customer's order: customer, sub-item type, change type,
' payment history, payment frequency, start date and the modifier. An instance is filled either by
' the full constructor or by the empty one followed by Init, which reads the properties from the
' child elements of an XML node. MyElements writes the same seven values back as sibling elements
' in the form Init reads. Execute prints three of them to the console and marks the step as
' succeeded, with a status message naming the sub-item type.
Imports System.Xml
Imports System.Text
Imports System.IO

<Serializable()>
Public Class cAddPluginAction
    Inherits cOrderActionBase

    Private _customerID As Integer
    Private _subItemTypeID As Integer
    Private _pluginChangeTypeID As Integer
    Private _paymentHistoryID As Integer
    Private _isActive As Boolean
    Private _oldProdID As Integer
    Private _modifiedBy As Integer
    Private _paymentFrequencyID As Integer
    Private _pluginStartDate As Date

    Public Const oaAddPlugin As String = "AddPlugin"

    ''' <summary>
    ''' Leaves every field at its default (0, False, Date.MinValue) until the properties or Init set
    ''' them.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Copies each argument into its field as given, with no range or validity checks on the
    ''' numbers or the start date.
    ''' </summary>
    Public Sub New(ByVal customerId As Integer, ByVal subItemTypeId As Integer, ByVal pluginChangeTypeId As Integer, ByVal paymentHistoryId As Integer, ByVal isActive As Boolean, ByVal modifiedBy As Integer, ByVal paymentfrequencyId As Integer, pluginStartDate As Date)
        _customerID = customerId
        _subItemTypeID = subItemTypeId
        _pluginChangeTypeID = pluginChangeTypeId
        _paymentHistoryID = paymentHistoryId
        _isActive = isActive
        _modifiedBy = modifiedBy
        _paymentFrequencyID = paymentfrequencyId
        _pluginStartDate = pluginStartDate
        _oldProdID = 0
    End Sub

    Public Property PaymentFrequencyID As Integer
        Get
            Return _paymentFrequencyID
        End Get
        Set(value As Integer)
            _paymentFrequencyID = value
        End Set
    End Property

    Public Property PluginStartDate As Date
        Get
            Return _pluginStartDate
        End Get
        Set(value As Date)
            _pluginStartDate = value
        End Set
    End Property

    Public Property CustomerID() As Integer
        Get
            Return _customerID
        End Get
        Set(ByVal value As Integer)
            _customerID = value
        End Set
    End Property
    Public Property SubItemTypeID() As Integer
        Get
            Return _subItemTypeID
        End Get

        Set(ByVal value As Integer)
            _subItemTypeID = value
        End Set
    End Property
    Public Property PluginChangeTypeID() As Integer
        Get
            Return _pluginChangeTypeID
        End Get
        Set(ByVal value As Integer)
            _pluginChangeTypeID = value
        End Set
    End Property
    Public Property PaymentHistoryID() As Integer
        Get
            Return _paymentHistoryID
        End Get
        Set(ByVal value As Integer)
            _paymentHistoryID = value
        End Set
    End Property
    Public Property ModifiedBy() As Integer
        Get
            Return _modifiedBy
        End Get
        Set(ByVal value As Integer)
            _modifiedBy = value
        End Set
    End Property
    Public Overrides ReadOnly Property Type As String
        Get
            Return oaAddPlugin
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' stepOrder is required. A missing attribute makes Attributes return Nothing, and .Value
        ' then throws.
        StepOrder = myNode.Attributes("stepOrder").Value
        For Each myChild As Xml.XmlNode In myNode
            Select Case myChild.Name
                Case "CustomerID"
                    ' Numeric children are converted from text implicitly, so "5" gives 5.
                    ' Non-numeric text throws InvalidCastException, leaving the fields read before
                    ' it already set.
                    CustomerID = myChild.InnerText
                Case "SubItemTypeID"
                    SubItemTypeID = myChild.InnerText
                Case "PluginChangeTypeID"
                    PluginChangeTypeID = myChild.InnerText
                Case "PaymentHistoryID"
                    PaymentHistoryID = myChild.InnerText
                Case "ModifiedBy"
                    ModifiedBy = myChild.InnerText
                Case "PaymentFrequencyID"
                    PaymentFrequencyID = myChild.InnerText
                Case "PluginStartDate"
                    ' The date text is parsed by VB's implicit String-to-Date conversion, which
                    ' follows the current culture. Text it cannot parse throws
                    ' InvalidCastException.
                    PluginStartDate = myChild.InnerText
                Case Else

            End Select

        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim mySB As New StringBuilder
        Dim myIO As New StringWriter(mySB)
        Dim myTX As New XmlTextWriter(myIO)

        myTX.WriteElementString("CustomerID", CustomerID)
        myTX.WriteElementString("SubItemTypeID", SubItemTypeID)
        myTX.WriteElementString("PluginChangeTypeID", PluginChangeTypeID)
        myTX.WriteElementString("PaymentHistoryID", PaymentHistoryID)
        myTX.WriteElementString("ModifiedBy", ModifiedBy)
        myTX.WriteElementString("PaymentFrequencyID", PaymentFrequencyID)
        ' The date is written by VB's implicit Date-to-String conversion in the current culture.
        ' That conversion omits the time when it is midnight and drops fractions of a second, so a
        ' time with milliseconds does not read back exactly.
        myTX.WriteElementString("PluginStartDate", PluginStartDate)
        myTX.Close()
        myIO.Close()
        Return mySB.ToString
    End Function

    Public Overrides Sub Execute()
        Console.WriteLine("Execute Add Plugin")
        Console.WriteLine(CustomerID)
        Console.WriteLine(SubItemTypeID)
        Console.WriteLine(PaymentHistoryID)
        Console.WriteLine()
        ' Success is set unconditionally once the console lines are written; for example,
        ' SubItemTypeID 12 gives the status message "Plugin 12 Added."
        ActionSuccess = True
        StatusMessage = "Plugin " & SubItemTypeID & " Added."
    End Sub

End Class
