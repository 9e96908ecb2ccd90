' Bundles the sub-actions of a trial purchase into one order action: trial, billing, print queue,
' email, billing items, customer shipment, shipment packages and auto-conversion choices. Init
' rebuilds them from the child nodes of an action node by each child's type attribute, replacing
' single sub-actions and appending to the three lists. MyElements writes them back through
' AddSubAction in a fixed order with one shared counter. Execute runs only the trial sub-action.
Option Strict On

Imports System.Text
Imports System.Xml

<Serializable()> Public Class cPurchaseTrialAction
    Inherits Entities.cOrderActionBase
    Public Const oaPurchaseTrialAction As String = "PurchaseTrial"
    Private m_BillingAction As cBillingAction
    ''' <summary>
    ''' Holds only cBillingItemAction objects; MyElements casts each entry with CType, so anything
    ''' else added through BillingItems throws InvalidCastException there.
    ''' </summary>
    Private m_BillingActionItems As New System.Collections.ArrayList
    Private m_AddTrialAction As cAddTrialAction
    Private m_AddAutoConversionChoiceAction As cAddAutoConversionInfoAction
    ''' <summary>
    ''' Ordered list of cAddAutoConversionInfoAction entries, appended by AddAutoConvertChoice and
    ''' cast back to that type in MyElements.
    ''' </summary>
    Private m_AutoConvertChoiceActions As New System.Collections.ArrayList
    Private m_QueuePrintAction As cQueuePrintAction
    Private m_SendEmailAction As cSendEmailAction
    Private m_AddCustomerShipment As cAddCustomerShipment
    ''' <summary>
    ''' Holds cAddShipmentPackageAction entries, appended by Init and cast back to that type in
    ''' MyElements.
    ''' </summary>
    Private m_AddShipmentPackage As New ArrayList

    Public Property BillingAction() As Entities.cBillingAction
        Get
            Return m_BillingAction
        End Get
        Set(ByVal value As Entities.cBillingAction)
            m_BillingAction = value
        End Set
    End Property

    Public Property AddTrialAction() As Entities.cAddTrialAction
        Get
            Return m_AddTrialAction
        End Get
        Set(ByVal value As Entities.cAddTrialAction)
            m_AddTrialAction = value
        End Set
    End Property

    Public Property QueuePrintAction() As Entities.cQueuePrintAction
        Get
            Return m_QueuePrintAction
        End Get
        Set(ByVal value As Entities.cQueuePrintAction)
            m_QueuePrintAction = value
        End Set
    End Property

    Public Property SendEmailAction() As Entities.cSendEmailAction
        Get
            Return m_SendEmailAction
        End Get
        Set(ByVal value As Entities.cSendEmailAction)
            m_SendEmailAction = value
        End Set
    End Property

    ReadOnly Property BillingItems() As System.Collections.ArrayList
        Get
            Return m_BillingActionItems
        End Get
    End Property

    Public Property AddAutoConversionInfo() As cAddAutoConversionInfoAction
        Get
            Return Me.m_AddAutoConversionChoiceAction

        End Get
        Set(ByVal value As cAddAutoConversionInfoAction)
            Me.m_AddAutoConversionChoiceAction = value
        End Set
    End Property


    ''' <summary>
    ''' Creates the list if it is absent, then appends; duplicates are kept, so the same choice
    ''' added twice is written twice.
    ''' </summary>
    Public Sub AddAutoConvertChoice(ByVal p_Choice As cAddAutoConversionInfoAction)
        If Me.m_AutoConvertChoiceActions Is Nothing Then
            Me.m_AutoConvertChoiceActions = New System.Collections.ArrayList
        End If
        Me.m_AutoConvertChoiceActions.Add(p_Choice)
    End Sub


    Public Property AddCustomerShipment() As cAddCustomerShipment
        Get
            Return m_AddCustomerShipment
        End Get
        Set(ByVal value As cAddCustomerShipment)
            m_AddCustomerShipment = value
        End Set
    End Property

    ReadOnly Property AddShipmentPackage() As ArrayList
        Get
            Return m_AddShipmentPackage
        End Get
    End Property

    ReadOnly Property autoconvertchoices() As System.Collections.ArrayList
        Get
            Return Me.m_AutoConvertChoiceActions
        End Get
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaPurchaseTrialAction
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' Sub-actions are rebuilt by their type attribute, and unknown types are skipped.
        Me.StepOrder = CInt(myNode.Attributes("stepOrder").Value)
        ' Every child node must carry a type attribute, since its value is read unchecked. A
        ' second AddTrial, Billing, QueuePrint, SendEmail or AddCustomerShipment node replaces the
        ' earlier instance, while BillingItemAction, AddShipmentPackage and AddAutoConversionInfo
        ' nodes accumulate. For example, children typed Billing, BillingItemAction,
        ' BillingItemAction leave one BillingAction and two BillingItems.
        For Each oNode As Xml.XmlNode In myNode
            Select Case oNode.Attributes("type").Value
                Case "AddTrial"
                    Me.AddTrialAction = New cAddTrialAction
                    Me.AddTrialAction.Init(oNode)
                Case "Billing"
                    Me.BillingAction = New cBillingAction
                    Me.BillingAction.Init(oNode)
                Case "QueuePrint"
                    Me.QueuePrintAction = New cQueuePrintAction
                    Me.QueuePrintAction.Init(oNode)
                Case "SendEmail"
                    Me.SendEmailAction = New cSendEmailAction
                    Me.SendEmailAction.Init(oNode)
                Case "BillingItemAction"
                    Dim oBIA As New cBillingItemAction
                    oBIA.Init(oNode)
                    Me.BillingItems.Add(oBIA)
                Case "AddCustomerShipment"
                    Me.AddCustomerShipment = New cAddCustomerShipment
                    Me.AddCustomerShipment.Init(oNode)
                Case "AddShipmentPackage"
                    Dim oASP As New cAddShipmentPackageAction
                    oASP.Init(oNode)
                    Me.AddShipmentPackage.Add(oASP)
                ' These nodes go to the choice list through AddAutoConvertChoice, not to the
                ' AddAutoConversionInfo property.
                Case "AddAutoConversionInfo"
                    Dim oACI As New cAddAutoConversionInfoAction
                    oACI.Init(oNode)
                    Me.AddAutoConvertChoice(oACI)
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim myXMLData As New StringBuilder
        ' x is handed to every AddSubAction call below, so one counter runs across all sub-actions
        ' in the order they are written.
        Dim x As Integer = 0

        ' Single sub-actions are written first in this fixed order, whatever order Init read them
        ' in; Init dispatches by type, so reading the result back does not depend on that order.
        Me.AddSubAction(Me.AddTrialAction, myXMLData, x)
        Me.AddSubAction(Me.BillingAction, myXMLData, x)
        Me.AddSubAction(Me.QueuePrintAction, myXMLData, x)
        Me.AddSubAction(Me.SendEmailAction, myXMLData, x)

        ''to write the billingitems
        For i As Integer = 0 To Me.BillingItems.Count - 1
            Dim ba As cBillingItemAction = CType(Me.BillingItems(i), cBillingItemAction)
            Me.AddSubAction(ba, myXMLData, x)
        Next

        ''to write the addcustomershipment record
        Me.AddSubAction(Me.AddCustomerShipment, myXMLData, x)

        ''to write the addshipmentpackage record
        For i As Integer = 0 To Me.AddShipmentPackage.Count - 1
            Dim ba As cAddShipmentPackageAction = CType(Me.AddShipmentPackage(i), cAddShipmentPackageAction)
            Me.AddSubAction(ba, myXMLData, x)
        Next

        ''to write the autoConvertChoices 
        For i As Integer = 0 To Me.autoconvertchoices.Count - 1
            Dim ba As cAddAutoConversionInfoAction = CType(Me.autoconvertchoices(i), cAddAutoConversionInfoAction)
            Me.AddSubAction(ba, myXMLData, x)
        Next

        Return myXMLData.ToString
    End Function

    ''' <summary>
    ''' Of all held sub-actions only AddTrialAction is run here, so it must be set before Execute;
    ''' the flag and message are set after it returns.
    ''' </summary>
    Public Overrides Sub Execute()
        Console.WriteLine("Execute Purchase Trial")

        Me.AddTrialAction.Execute()

        Me.ActionSuccess = True
        Me.StatusMessage = "Purchase Trial Executed."

    End Sub

End Class
