''' <summary>
''' Carries the data for adding a trial as one order step: trial, customer and type IDs, start and
''' end dates, status, payment and currency. Init loads the fields from an action node's child
''' elements, and MyElements writes them back as sibling elements in a fixed order. Execute prints
''' most of the fields and marks the step successful. CurrencyID is optional in the XML and reads as
''' 1 until some value is assigned.
''' </summary>
<Serializable()> _
Public Class cAddTrialAction
    Inherits cOrderActionBase
    Public Const oaAddTrialAction As String = "AddTrial"

    Private m_TrialInfoRowID As Integer
    Private m_TrialID As Integer
    Private m_CustomerID As Integer
    Private m_SubItemTypeID As Integer
    Private m_ChangeTypeID As Integer
    Private m_TrialStart As Date
    Private m_TrialEnd As Date
    Private m_TrialStatusTypeID As Integer
    Private m_PaymentHistoryID As Integer
    Private m_OldProductID As Integer
    Private m_ModifiedBy As Integer
    Private m_TrialChangeTypeID As Integer
    Private m_CurrencyID As Integer ' 1 = USD, 2 = CAD
    ''' <summary>
    ''' Records whether CurrencyID was ever assigned, so that an explicit value, even 0, is kept
    ''' apart from the unset default.
    ''' </summary>
    Private m_CurrencyIDSet As Boolean

    Public Property TrialInfoRowID() As Integer
        Get
            Return m_TrialInfoRowID
        End Get
        Set(ByVal value As Integer)
            m_TrialInfoRowID = value
        End Set
    End Property
    Public Property TrialID() As Integer
        Get
            Return m_TrialID
        End Get
        Set(ByVal value As Integer)
            m_TrialID = value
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
    Public Property SubItemTypeID() As Integer
        Get
            Return m_SubItemTypeID
        End Get
        Set(ByVal value As Integer)
            m_SubItemTypeID = value
        End Set
    End Property
    Public Property ChangeTypeID() As Integer
        Get
            Return m_ChangeTypeID
        End Get
        Set(ByVal value As Integer)
            m_ChangeTypeID = value
        End Set
    End Property
    Public Property TrialStart() As Date
        Get
            Return m_TrialStart
        End Get
        Set(ByVal value As Date)
            m_TrialStart = value
        End Set
    End Property
    Public Property TrialEnd() As Date
        Get
            Return m_TrialEnd
        End Get
        Set(ByVal value As Date)
            m_TrialEnd = value
        End Set
    End Property
    Public Property TrialStatusTypeID() As Integer
        Get
            Return m_TrialStatusTypeID
        End Get
        Set(ByVal value As Integer)
            m_TrialStatusTypeID = value
        End Set
    End Property
    Public Property PaymentHistoryID() As Integer
        Get
            Return m_PaymentHistoryID
        End Get
        Set(ByVal value As Integer)
            m_PaymentHistoryID = value
        End Set
    End Property
    Public Property ModifiedBy() As Integer
        Get
            Return m_ModifiedBy
        End Get
        Set(ByVal value As Integer)
            m_ModifiedBy = value
        End Set
    End Property
    Public Property TrialChangeTypeID() As Integer
        Get
            Return m_TrialChangeTypeID
        End Get
        Set(ByVal value As Integer)
            m_TrialChangeTypeID = value
        End Set
    End Property
    Public Property CurrencyID() As Integer
        Get
            ' When unset this returns 1, so a fresh instance reports 1; after Init reads
            ' <CurrencyID>2</CurrencyID> it reports 2, and assigning 0 makes it report 0.
            If m_CurrencyIDSet Then
                Return m_CurrencyID
            Else
                Return 1
            End If
        End Get
        Set(ByVal value As Integer)
            m_CurrencyID = value
            m_CurrencyIDSet = True
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddTrialAction
        End Get
    End Property

    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        ' The node must have a stepOrder attribute; without it the indexer returns Nothing and
        ' reading Value throws.
        Me.StepOrder = myNode.Attributes("stepOrder").Value
        For Each thisNode As Xml.XmlNode In myNode
            ' Names match exactly and case-sensitively; other children and text nodes are ignored,
            ' a repeated element overwrites the earlier one, and absent elements leave integers at
            ' 0 and dates at the minimum Date. Text is converted implicitly, so empty or
            ' non-numeric integer text throws.
            Select Case thisNode.Name
                Case "TrialInfoRowID" : Me.TrialInfoRowID = thisNode.InnerText
                Case "TrialID" : Me.TrialID = thisNode.InnerText
                Case "CustomerID" : Me.CustomerID = thisNode.InnerText
                Case "SubItemTypeID" : Me.SubItemTypeID = thisNode.InnerText
                Case "ChangeTypeID" : Me.ChangeTypeID = thisNode.InnerText
                ' Date text must be in a form that the current culture's implicit conversion
                ' accepts, such as the text produced by TrialStart.ToString in MyElements under
                ' the same culture.
                Case "TrialStart" : Me.TrialStart = thisNode.InnerText
                Case "TrialEnd" : Me.TrialEnd = thisNode.InnerText
                Case "TrialStatusTypeID" : Me.TrialStatusTypeID = thisNode.InnerText
                Case "PaymentHistoryID" : Me.PaymentHistoryID = thisNode.InnerText
                Case "ModifiedBy" : Me.ModifiedBy = thisNode.InnerText
                Case "TrialChangeTypeID" : Me.TrialChangeTypeID = thisNode.InnerText
                ' Assigning through the property sets the flag, so any CurrencyID element, even
                ' one holding 1, counts as set.
                Case "CurrencyID" : Me.CurrencyID = thisNode.InnerText
            End Select
        Next
    End Sub
    Public Overrides Function MyElements() As String
        Dim sb As New Text.StringBuilder
        Dim sw As New IO.StringWriter(sb)
        Dim xw As New Xml.XmlTextWriter(sw)
        xw.WriteElementString("TrialInfoRowID", Me.TrialInfoRowID)
        xw.WriteElementString("TrialID", Me.TrialID)
        xw.WriteElementString("CustomerID", Me.CustomerID)
        xw.WriteElementString("SubItemTypeID", Me.SubItemTypeID)
        xw.WriteElementString("ChangeTypeID", Me.ChangeTypeID)
        ' ToString gives the culture-dependent general date and time format, which matches what
        ' Init's conversion reads back under the same culture.
        xw.WriteElementString("TrialStart", Me.TrialStart.ToString)
        xw.WriteElementString("TrialEnd", Me.TrialEnd.ToString)
        xw.WriteElementString("TrialStatusTypeID", Me.TrialStatusTypeID)
        xw.WriteElementString("PaymentHistoryID", Me.PaymentHistoryID)
        xw.WriteElementString("ModifiedBy", Me.ModifiedBy)
        xw.WriteElementString("TrialChangeTypeID", Me.TrialChangeTypeID)
        ' This element is always written, so an unset currency is serialized as 1 and becomes set
        ' once it is read back through Init.
        xw.WriteElementString("CurrencyID", Me.CurrencyID)
        xw.Close()
        sw.Close()
        Return sb.ToString
    End Function
    Public Overrides Sub Execute()
        Console.WriteLine("Execute Add Trial")
        Console.WriteLine(Me.TrialInfoRowID)
        Console.WriteLine(Me.TrialID)
        Console.WriteLine(Me.CustomerID)
        Console.WriteLine(Me.SubItemTypeID)
        Console.WriteLine(Me.ChangeTypeID)
        Console.WriteLine(Me.TrialStart)
        Console.WriteLine(Me.TrialEnd)
        Console.WriteLine(Me.TrialStatusTypeID)
        Console.WriteLine(Me.PaymentHistoryID)
        Console.WriteLine(Me.ModifiedBy)
        Console.WriteLine()
        ' Success is set unconditionally; the step only writes to the console.
        Me.ActionSuccess = True
        Me.StatusMessage = "Add Trial Executed."
    End Sub
End Class
