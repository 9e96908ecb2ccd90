' Order action that queues a letter for printing, holding the customer, the letter id, a lookup
' key with its key type, and a printed flag. Init fills these from named child elements of an
' action node and MyElements writes all five back as elements, so the two round-trip. Execute only
' logs and marks success.
Imports System.IO
Imports System.Text
Imports System.Xml

<Serializable()> Public Class cQueuePrintAction
    Inherits cOrderActionBase
    Public Const oaQueuePrint As String = "QueuePrint"  'Used to configure the order to print letter
    ''' <summary>
    ''' Letters queued by the order itself; the others are the catalog's correspondence DocIDs.
    ''' </summary>
    Public Enum enumLetter
        ''' <summary>
        ''' Kept as its integer value in LetterID, which is a plain Integer.
        ''' </summary>
        Shipping_Label = 1
    End Enum
    ''' <summary>
    ''' What LookUpKey holds.
    ''' </summary>
    Public Enum enumPrintLookupTypeId
        ''' <summary>
        ''' With this type, LookUpKeyTypeID holds 1 and LookUpKey holds an order id.
        ''' </summary>
        OrderId = 1
    End Enum
    Private m_CustomerID As Integer
    Private m_LetterID As Integer
    Private m_Printed As Boolean
    Private m_LookUpKey As Integer
    Private m_LookUpKeyTypeID As Integer

    Public Property CustomerID() As Integer
        Get
            Return Me.m_CustomerID
        End Get
        Set(ByVal Value As Integer)
            Me.m_CustomerID = Value
        End Set
    End Property

    Public Property LetterID() As Integer
        Get
            Return Me.m_LetterID
        End Get
        Set(ByVal Value As Integer)
            Me.m_LetterID = Value
        End Set
    End Property
    Public Property LookUpKey() As Integer
        Get
            Return Me.m_LookUpKey
        End Get
        Set(ByVal Value As Integer)
            Me.m_LookUpKey = Value
        End Set
    End Property
    Public Property LookUpKeyTypeID() As Integer
        Get
            Return Me.m_LookUpKeyTypeID
        End Get
        Set(ByVal Value As Integer)
            Me.m_LookUpKeyTypeID = Value
        End Set
    End Property

    Public Property Printed() As Boolean
        Get
            Return Me.m_Printed
        End Get
        Set(ByVal Value As Boolean)
            Me.m_Printed = Value
        End Set
    End Property

    Overrides ReadOnly Property Type() As String
        Get
            Return oaQueuePrint
        End Get
    End Property

    Overrides Sub Init(ByRef myNode As Xml.XmlNode)
        'cycle through the elements to load the cQueuePrint properties 
        'set other property values by parsing child elements (element collection)

        Me.StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        ' Names are matched case-sensitively and in any order; unknown elements are ignored, and a
        ' missing element leaves that property at its current value (0 or False on a new
        ' instance).
        For Each el As XmlNode In myNode
            Select Case el.Name
                Case "CustomerID"
                    Me.CustomerID = CInt(el.InnerText)
                Case "LetterID"
                    Me.LetterID = CInt(el.InnerText)
                Case "Printed"
                    ' CBool accepts "True" or "False" in any case, or a number where 0 gives
                    ' False; MyElements writes CStr(Printed), which is "True" or "False" and reads
                    ' back here.
                    Me.Printed = CBool(el.InnerText)
                Case "LookUpKey"
                    Me.LookUpKey = CInt(el.InnerText)
                Case "LookUpKeyTypeID"
                    Me.LookUpKeyTypeID = CInt(el.InnerText)
            End Select
        Next
    End Sub

    'returns to the xml object this series of elements
    Overrides Function MyElements() As String

        Dim returnValue As New StringBuilder
        Dim strWriter As New System.IO.StringWriter(returnValue)
        Dim xWriter As New Xml.XmlTextWriter(strWriter)
        'build out the result XML
        xWriter.WriteElementString("CustomerID", CStr(Me.CustomerID))
        xWriter.WriteElementString("LetterID", CStr(Me.LetterID))
        xWriter.WriteElementString("LookUpKey", CStr(Me.LookUpKey))
        xWriter.WriteElementString("LookUpKeyTypeID", CStr(Me.LookUpKeyTypeID))
        ' Printed is written last, but Init reads by name, so element order does not matter for
        ' reading back.
        xWriter.WriteElementString("Printed", CStr(Me.Printed))
        xWriter.Close()
        strWriter.Close()

        Return returnValue.ToString
    End Function

    Public Overrides Sub Execute()
        Console.WriteLine("Execute Queue Print")
        ActionSuccess = True
        StatusMessage = "Queue Print Executed."
    End Sub

End Class
