' Holds the fields of a subscription-extension order step and fills them from an XML node in Init.
' MyElements writes them back as sibling XML elements, and Execute prints a few of them and
' reports success. Init and MyElements use the same seven element names, so MyElements output
' reads back into the same properties. The setters store values unchanged, with no checks or
' defaults. Execute relies on the properties having been set first and shows 0 or
' DateTime.MinValue for any that were not.
Imports System.Xml

' ******************************************************************************************************
'     Amendments
'
'     Date Amended:   11 / 2 / 2012
'     Changes:        Class Added
' ******************************************************************************************************
''' <summary>
''' Order step that extends an existing subscription. Type returns "ExtendSubscription", which is
''' the key for this action.
''' </summary>
<Serializable()>
Public Class cExtendSubscriptionAction
    Inherits cOrderActionBase

    Public Const oaExtendSubscriptionAction As String = "ExtendSubscription"
    Dim m_SubscriptionID As Integer
    Dim m_ChangeTypeID As Integer
    Dim m_ModBy As Integer
    Dim m_ModDate As DateTime
    Dim m_NewEndDate As DateTime
    Dim m_Reason As String
    Dim m_BillEndDate As DateTime

    Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(value As Integer)
            m_SubscriptionID = value
        End Set
    End Property

    Property ChangeTypeID() As Integer
        Get
            Return m_ChangeTypeID
        End Get
        Set(value As Integer)
            m_ChangeTypeID = value
        End Set
    End Property

    Property ModBy() As Integer
        Get
            Return m_ModBy
        End Get
        Set(value As Integer)
            m_ModBy = value
        End Set
    End Property

    Property ModDate() As DateTime
        Get
            Return m_ModDate
        End Get
        Set(value As DateTime)
            m_ModDate = value
        End Set
    End Property

    Property NewEndDate() As DateTime
        Get
            Return m_NewEndDate
        End Get
        Set(value As DateTime)
            m_NewEndDate = value
        End Set
    End Property

    Property Reason() As String
        Get
            Return m_Reason
        End Get
        Set(value As String)
            m_Reason = value
        End Set
    End Property

    Property BillEndDate() As DateTime
        Get
            Return m_BillEndDate
        End Get
        Set(value As DateTime)
            m_BillEndDate = value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaExtendSubscriptionAction
        End Get
    End Property

    ''' <summary>
    ''' UpperValue holds the child name unchanged, so matching is case-sensitive and a
    ''' subscriptionid element is ignored. A missing stepOrder attribute makes the lookup return
    ''' Nothing, and .Value throws before any child is read. Names not listed and text nodes match
    ''' no case and are skipped.
    ''' </summary>
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        Dim UpperValue As String
        StepOrder = myNode.Attributes("stepOrder").Value
        For Each node As XmlNode In myNode
            UpperValue = node.Name
            Select Case UpperValue
                Case "SubscriptionID"
                    ' Numeric text is required here and for ChangeTypeID and ModBy. Anything else
                    ' throws and ends Init with the earlier fields already set.
                    SubscriptionID = node.InnerText
                Case "ChangeTypeID"
                    ChangeTypeID = node.InnerText
                Case "ModBy"
                    ModBy = node.InnerText
                Case "ModDate"
                    ' ModDate, NewEndDate and BillEndDate take the text through VB's implicit date
                    ' conversion, the same conversion MyElements uses to write them. Text it can't
                    ' read as a date throws.
                    ModDate = node.InnerText
                Case "NewEndDate"
                    NewEndDate = node.InnerText
                Case "Reason"
                    Reason = node.InnerText
                Case "BillEndDate"
                    BillEndDate = node.InnerText
            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Dim sw As IO.StringWriter = New IO.StringWriter(sb)
        Dim xtw As New XmlTextWriter(sw)
        xtw.WriteElementString("SubscriptionID", SubscriptionID)
        xtw.WriteElementString("ChangeTypeID", ChangeTypeID)
        xtw.WriteElementString("ModBy", ModBy)
        xtw.WriteElementString("ModDate", ModDate)
        xtw.WriteElementString("NewEndDate", NewEndDate)
        ' A Reason of Nothing is written as an empty element and reads back through Init as an
        ' empty string.
        xtw.WriteElementString("Reason", Reason)
        xtw.WriteElementString("BillEndDate", BillEndDate)
        ' The XML writer is closed before the StringWriter and before sb is read, so every element
        ' has been flushed into sb.
        xtw.Close()
        sw.Close()
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Prints SubscriptionID, ChangeTypeID, ModBy, ModDate and NewEndDate, then sets ActionSuccess
    ''' and a fixed StatusMessage. No path here reports failure.
    ''' </summary>
    Public Overrides Sub Execute()
        'Do whatever needs to be done here
        ' But for now
        Console.WriteLine("Execute Extend Subscription")
        Console.WriteLine(SubscriptionID)
        Console.WriteLine(ChangeTypeID)
        Console.WriteLine(ModBy)
        Console.WriteLine(ModDate)
        Console.WriteLine(NewEndDate)
        Console.WriteLine()

        Me.ActionSuccess = True
        Me.StatusMessage = "Extend Subscription Executed."

    End Sub
End Class
