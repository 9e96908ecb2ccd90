' Holds the fields of a create-subscription order step and fills them from an XML node in Init.
' MyElements writes them back out as XML elements, and Type gives the step its key. Init and
' MyElements use the same element names, so the output of MyElements reads back through Init. Both
' paths go through the property setters and getters, so the PaymentTypeID and CurrencyID defaults
' apply whichever way the data flows. Execute only reads the properties, so it relies on Init or
' the setters having run first.
Imports System.Xml

' ******************** Action Copied from the Queue *****************************
' Create Subscription Action
' Date Amended: 11 / 2 / 2012
' Changes:      Class Added

<Serializable()>
Public Class cCreateSubscriptionAction
    Inherits cOrderActionBase

    ''' <summary>
    ''' Public Const, so other code can read this step key without creating an instance.
    ''' </summary>
    Public Const oaCreatesubscriptionAction As String = "CreateSubscription"
    ' Internal variables storing PI into the Create Subscription Class
    Dim m_SubInfoRowID As Integer
    Dim m_SubscriptionID As Integer
    Dim m_CustomerID As Integer
    Dim m_PaymentFrequencyID As Integer
    Dim m_PaymentHistoryID As Integer
    Dim m_PaymentTypeID As Integer
    Dim m_SubStatusTypeID As Integer
    Dim m_SubChangeTypeID As Integer
    Dim m_SubModDate As DateTime
    Dim m_ModifiedBy As Integer
    Dim m_CreatedBy As Integer
    Dim m_BillStart As DateTime
    Dim m_BillEnd As DateTime
    Dim m_ContinueService As Boolean
    Dim m_AccessStart As DateTime
    Dim m_AccessEnd As DateTime
    ''' <summary>
    ''' Unsigned 64-bit, so the MaskValue text given to Init must be a whole number from 0 upward; a
    ''' negative value fails with an exception during conversion.
    ''' </summary>
    Dim m_MaskValue As UInt64
    Dim m_CurrencyID As Integer
    ''' <summary>
    ''' Becomes True the first time CurrencyID is assigned through its setter. The getter uses it to
    ''' tell a currency that was never set apart from one set to 0.
    ''' </summary>
    Dim m_CurrencyIDSet As Boolean

    ' Managed variables for making sure the value has been set correctly and can be used to update Temp Order
    Property SubInfoRowID() As Integer
        Get
            Return m_SubInfoRowID
        End Get
        Set(value As Integer)
            m_SubInfoRowID = value
        End Set
    End Property

    Property SubscriptionID() As Integer
        Get
            Return m_SubscriptionID
        End Get
        Set(value As Integer)
            m_SubscriptionID = value
        End Set
    End Property

    Property CustomerID() As Integer
        Get
            Return m_CustomerID
        End Get
        Set(value As Integer)
            m_CustomerID = value
        End Set
    End Property

    Property PaymentFrequencyID() As Integer
        Get
            Return m_PaymentFrequencyID
        End Get
        Set(value As Integer)
            m_PaymentFrequencyID = value
        End Set
    End Property

    Property PaymentHistoryID() As Integer
        Get
            Return m_PaymentHistoryID
        End Get
        Set(value As Integer)
            m_PaymentHistoryID = value
        End Set
    End Property

    Property PaymentTypeID() As Integer
        Get
            Return m_PaymentTypeID
        End Get
        Set(value As Integer)
            ' Only a few payment types are accepted, anything else falls back to the default type.
            Select Case value
                ' Example: Init reading 7 stores 3, and reading 9 stores 9. The fallback lives
                ' only in the setter, so an instance whose PaymentTypeID was never set still
                ' returns 0. MyElements writes that as 0, and a later Init reading it turns it
                ' into 3.
                Case 6
                    m_PaymentTypeID = value
                Case 9
                    m_PaymentTypeID = value
                Case 10
                    m_PaymentTypeID = value
                Case Else
                    m_PaymentTypeID = 3
            End Select
        End Set
    End Property

    Property SubStatusTypeID() As Integer
        Get
            Return m_SubStatusTypeID
        End Get
        Set(value As Integer)
            m_SubStatusTypeID = value
        End Set
    End Property

    Property SubChangeTypeID() As Integer
        Get
            Return m_SubChangeTypeID
        End Get
        Set(value As Integer)
            m_SubChangeTypeID = value
        End Set
    End Property

    Property SubModDate() As DateTime
        Get
            Return m_SubModDate
        End Get
        Set(value As DateTime)
            m_SubModDate = value
        End Set
    End Property

    Property ModifiedBy() As Integer
        Get
            Return m_ModifiedBy
        End Get
        Set(value As Integer)
            m_ModifiedBy = value
        End Set
    End Property

    Property CreatedBy() As Integer
        Get
            Return m_CreatedBy
        End Get
        Set(value As Integer)
            m_CreatedBy = value
        End Set
    End Property

    Property BillStart() As DateTime
        Get
            Return m_BillStart
        End Get
        Set(value As DateTime)
            m_BillStart = value
        End Set
    End Property

    Property BillEnd() As DateTime
        Get
            Return m_BillEnd
        End Get
        Set(value As DateTime)
            m_BillEnd = value
        End Set
    End Property

    Property ContinueService() As Boolean
        Get
            Return m_ContinueService
        End Get
        Set(value As Boolean)
            m_ContinueService = value
        End Set
    End Property

    Property AccessStart() As DateTime
        Get
            Return m_AccessStart
        End Get
        Set(value As DateTime)
            m_AccessStart = value
        End Set
    End Property

    Property AccessEnd() As DateTime
        Get
            Return m_AccessEnd
        End Get
        Set(value As DateTime)
            m_AccessEnd = value
        End Set
    End Property

    Property MaskValue() As UInt64
        Get
            Return m_MaskValue
        End Get
        Set(value As UInt64)
            m_MaskValue = value
        End Set
    End Property

    ' This property is to provide a default value which will be overwriten with the active one, reassures the system has the correct currency
    Property CurrencyID() As Integer
        Get
            ' Example: with no CurrencyID element in the XML, the getter returns 1 and MyElements
            ' writes 1. After CurrencyID = 0 the flag is set and the getter returns 0, not 1.
            If m_CurrencyIDSet Then
                Return m_CurrencyID
            Else
                Return 1
            End If
        End Get
        Set(value As Integer)
            m_CurrencyID = value
            m_CurrencyIDSet = True
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaCreatesubscriptionAction
        End Get
    End Property

    ''' <summary>
    ''' Sets StepOrder from the stepOrder attribute, then reads each child of myNode by exact,
    ''' case-sensitive element name. If the attribute is missing, the lookup returns Nothing and
    ''' .Value throws before any child is read. Children with other names, including text or comment
    ''' nodes, fall to Case Else and are ignored. A repeated element overwrites the earlier value.
    ''' </summary>
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)


        ' Set the given step order            
        StepOrder = myNode.Attributes("stepOrder").Value

        ' Use the set property to ensure that any defaults are appropiatly set as required
        For Each node As XmlNode In myNode

            ' Each assignment converts InnerText to the property's type with VB's implicit
            ' conversions. Text that isn't a valid number or date throws and stops Init partway,
            ' leaving the properties already assigned in place.
            Select Case node.Name
                Case "SubInfoRowID"
                    SubInfoRowID = node.InnerText
                Case "SubscriptionID"
                    SubscriptionID = node.InnerText
                Case "CustomerID"
                    CustomerID = node.InnerText
                Case "PaymentFrequencyID"
                    PaymentFrequencyID = node.InnerText
                Case "PaymentHistoryID"
                    PaymentHistoryID = node.InnerText
                Case "PaymentTypeID"
                    PaymentTypeID = node.InnerText
                Case "SubStatusTypeID"
                    SubStatusTypeID = node.InnerText
                Case "SubChangeTypeID"
                    SubChangeTypeID = node.InnerText
                Case "SubModDate"
                    SubModDate = node.InnerText
                Case "ModifiedBy"
                    ModifiedBy = node.InnerText
                Case "CreatedBy"
                    CreatedBy = node.InnerText
                Case "BillStart"
                    BillStart = node.InnerText
                Case "BillEnd"
                    BillEnd = node.InnerText
                Case "ContinueService"
                    ' ContinueService accepts True/False or numeric text. MyElements writes -1 for
                    ' True and 0 for False; -1 reads back as True and 0 as False.
                    ContinueService = node.InnerText
                Case "BillEnd"
                    BillEnd = node.InnerText
                Case "AccessStart"
                    AccessStart = node.InnerText
                Case "AccessEnd"
                    AccessEnd = node.InnerText
                Case "MaskValue"
                    MaskValue = node.InnerText
                Case "CurrencyID"
                    ' Goes through the setter, so even a CurrencyID element holding 1 sets the
                    ' flag.
                    CurrencyID = node.InnerText
                Case Else

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Builds the XML text in a StringBuilder through a StringWriter. It returns a run of sibling
    ''' elements with no enclosing element, one per property and named as Init expects. Values are
    ''' taken from the getters, so PaymentTypeID and CurrencyID output includes their defaults.
    ''' Numbers and dates become text through VB's implicit string conversion.
    ''' </summary>
    Public Overrides Function MyElements() As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Dim sw As IO.StringWriter = New IO.StringWriter(sb)
        Dim xtw As New XmlTextWriter(sw)
        xtw.WriteElementString("SubInfoRowID", SubInfoRowID)
        xtw.WriteElementString("SubscriptionID", SubscriptionID)
        xtw.WriteElementString("CustomerID", CustomerID)
        xtw.WriteElementString("PaymentFrequencyID", PaymentFrequencyID)
        xtw.WriteElementString("PaymentHistoryID", Me.PaymentHistoryID)
        xtw.WriteElementString("PaymentTypeID", PaymentTypeID)
        xtw.WriteElementString("SubStatusTypeID", Me.SubStatusTypeID)
        xtw.WriteElementString("SubChangeTypeID", SubChangeTypeID)
        xtw.WriteElementString("SubModDate", SubModDate)
        xtw.WriteElementString("ModifiedBy", ModifiedBy)
        xtw.WriteElementString("CreatedBy", CreatedBy)
        xtw.WriteElementString("BillStart", BillStart)
        xtw.WriteElementString("BillEnd", BillEnd)
        ' CInt of a Boolean gives -1 for True and 0 for False, so this element holds -1 or 0
        ' rather than the words True or False.
        xtw.WriteElementString("ContinueService", CInt(ContinueService))
        xtw.WriteElementString("AccessStart", AccessStart)
        xtw.WriteElementString("AccessEnd", AccessEnd)
        xtw.WriteElementString("MaskValue", MaskValue)
        xtw.WriteElementString("CurrencyID", CurrencyID)
        ' The XML writer is closed before the StringWriter and before sb is read, so all buffered
        ' output, including the last end tag, has reached sb.
        xtw.Close()
        sw.Close()
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Writes a heading and sixteen of the values to the console in declaration order. It then
    ''' marks the step as succeeded with a fixed message; no path here sets ActionSuccess to False.
    ''' </summary>
    Public Overrides Sub Execute()
        'Do whatever needs to be done here
        ' But for now

        Console.WriteLine("Execute Create Subscription Action")
        Console.WriteLine(SubInfoRowID)
        Console.WriteLine(SubscriptionID)
        Console.WriteLine(CustomerID)
        Console.WriteLine(PaymentFrequencyID)
        Console.WriteLine(PaymentHistoryID)
        Console.WriteLine(PaymentTypeID)
        Console.WriteLine(SubStatusTypeID)
        Console.WriteLine(SubChangeTypeID)
        Console.WriteLine(SubModDate)
        Console.WriteLine(ModifiedBy)
        Console.WriteLine(CreatedBy)
        Console.WriteLine(BillStart)
        Console.WriteLine(BillEnd)
        Console.WriteLine(ContinueService)
        Console.WriteLine(AccessStart)
        Console.WriteLine(AccessEnd)
        Console.WriteLine()

        Me.ActionSuccess = True
        Me.StatusMessage = "Create Subscription Executed."
    End Sub
End Class ' Copied From Queued Action. 
