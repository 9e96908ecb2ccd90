' Bundles the sub-steps that replace one plugin with another: a billing action, two billing items,
' a stop-plugin step and an add-plugin step. Init builds each sub-step from a child node chosen by
' its type attribute, and hands the node to that sub-step's own Init. MyElements then passes the
' sub-steps in a fixed order to the inherited AddSubAction, with one shared builder and counter.
' The two billing items sit in an ArrayList at fixed positions: 0 for the old plugin and 1 for the
' new.
Imports System.Text
Imports System.Xml
Imports System.Xml.XPath
Imports System
<Serializable()> _
Public Class cSwapPluginAction
    Inherits cOrderActionBase


#Region " Constants "

    Public Const oaSwapPluginAction As String = "SwapPlugin"

#End Region

#Region " Private Data Members "

    Private m_BillingItems As ArrayList
    Private m_BillingAction As cBillingAction
    Private m_OldPluginBillingItemindex As Integer
    Private m_NewPLuginBillingItemindex As Integer
    Private m_StopPlugin As cStopPluginAction
    Private m_PurchasePlugin As cAddPluginAction

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Pre-fills both slots so the index-based properties always find an entry, even if Init sees
    ''' only one billing item. Index 0 is the old plugin and index 1 the new.
    ''' </summary>
    Public Sub New()
        Me.m_BillingItems = New ArrayList
        m_OldPluginBillingItemindex = 0
        m_NewPLuginBillingItemindex = 1
        m_BillingItems.Add(New cBillingItemAction)
        m_BillingItems.Add(New cBillingItemAction)

    End Sub

#End Region

#Region " Public Properties "

    Public Property BillingAction() As cBillingAction
        Get
            Return m_BillingAction
        End Get
        Set(ByVal value As cBillingAction)
            m_BillingAction = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live list, not a copy. Replacing or removing entries through it changes what the
    ''' old and new item properties return.
    ''' </summary>
    Public ReadOnly Property BillingItems() As ArrayList
        Get
            Return Me.m_BillingItems
        End Get
    End Property

    Public Property OldPluginBillingItemAction() As cBillingItemAction

        Get
            ' DirectCast throws if the slot was replaced with something other than a
            ' cBillingItemAction.
            Return DirectCast(m_BillingItems(m_OldPluginBillingItemindex), cBillingItemAction)
        End Get
        Set(ByVal value As cBillingItemAction)
            m_BillingItems(m_OldPluginBillingItemindex) = value
        End Set
    End Property
    Public Property NewPluginBillingItemAction() As cBillingItemAction

        Get
            Return DirectCast(m_BillingItems(m_NewPLuginBillingItemindex), cBillingItemAction)
        End Get
        Set(ByVal value As cBillingItemAction)
            m_BillingItems(m_NewPLuginBillingItemindex) = value
        End Set
    End Property
    Public Property CancelCurrentPLuginAction() As cStopPluginAction
        Get
            Return m_StopPlugin
        End Get
        Set(ByVal value As cStopPluginAction)
            m_StopPlugin = value
        End Set

    End Property
    Public Property AddNewPlugin() As cAddPluginAction
        Get
            Return m_PurchasePlugin
        End Get
        Set(ByVal value As cAddPluginAction)
            m_PurchasePlugin = value
        End Set

    End Property


#End Region

#Region " Public Methods "

    Public Overrides Sub Execute()
    End Sub

    Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)

        StepOrder = CInt(MyNode.Attributes("stepOrder").Value)

        Dim Xnodes As XmlNodeList = MyNode.ChildNodes

        For Each Xnode As XmlNode In Xnodes

            ' Every child node must carry a type attribute. A child without one, including a text
            ' or comment node, makes the .Value access throw. Matching ignores case.
            Select Case Xnode.Attributes("type").Value.ToUpper

                Case "Billing".ToUpper

                    Me.BillingAction = New cBillingAction
                    Me.BillingAction.Init(Xnode)
                Case "BillingItemAction".ToUpper
                    ' The sign of FinalPrice picks the slot. "-9.99" goes to the old-plugin slot
                    ' (0), while "0" or "14.50" goes to the new-plugin slot (1). A missing
                    ' FinalPrice child throws, and CDbl parses with the current culture.
                    If CDbl(Xnode.SelectSingleNode("FinalPrice").InnerText) < 0 Then
                        ' The new item replaces the pre-filled placeholder, so a second negative
                        ' item would replace the first.
                        Me.OldPluginBillingItemAction = New cBillingItemAction
                        Me.OldPluginBillingItemAction.Init(Xnode)
                    Else
                        Me.NewPluginBillingItemAction = New cBillingItemAction
                        Me.NewPluginBillingItemAction.Init(Xnode)

                    End If
                Case "AddPlugin".ToUpper
                    Me.AddNewPlugin = New cAddPluginAction
                    Me.AddNewPlugin.Init(Xnode)
                Case "StopPluginAction".ToUpper
                    Me.CancelCurrentPLuginAction = New cStopPluginAction
                    Me.CancelCurrentPLuginAction.Init(Xnode)

            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        ' The same builder and counter are passed to all five calls in this order: billing, old
        ' item, new item, stop, add.
        Dim substep As Integer = 0
        AddSubAction(Me.BillingAction, sw, substep)
        AddSubAction(Me.OldPluginBillingItemAction, sw, substep)
        AddSubAction(Me.NewPluginBillingItemAction, sw, substep)
        AddSubAction(Me.CancelCurrentPLuginAction, sw, substep)
        AddSubAction(Me.AddNewPlugin, sw, substep)
        Return sw.ToString

    End Function

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaSwapPluginAction
        End Get
    End Property

#End Region
End Class
