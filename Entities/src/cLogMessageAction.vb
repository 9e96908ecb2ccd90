' Describes a contact-log step: who was contacted, when, by which rep, contact type and method,
' free text and a subscription. Init loads these from XML, MyElements writes them back, and
' Execute prints them to the console. Init and MyElements share the same eight element names, so
' those fields round-trip. OrderMessageXML takes no part in either; it is set only through its
' property and used only by Execute. SubscriptionID is read and written but not printed.
Imports System.Text
Imports System.xml

<Serializable()> _
Public Class cLogMessageAction
   Inherits cOrderActionBase
   Public Const oaLogMessageAction As String = "LogMessage"

   Private m_ContactID As Integer
   Public Property ContactID() As Integer
      Get
         Return m_ContactID
      End Get
      Set(ByVal value As Integer)
         m_ContactID = value
      End Set
   End Property
   Private m_DateContact As Date
   Public Property DateContact() As Date
      Get
         Return m_DateContact
      End Get
      Set(ByVal value As Date)
         m_DateContact = value
      End Set
   End Property
   Private m_CustomerID As Integer
   Public Property CustomerID() As Integer
      Get
         Return m_CustomerID
      End Get
      Set(ByVal value As Integer)
         m_CustomerID = value
      End Set
   End Property
   Private m_RepID As Integer
   Public Property RepID() As Integer
      Get
         Return m_RepID
      End Get
      Set(ByVal value As Integer)
         m_RepID = value
      End Set
   End Property
   Private m_ContactTypeID As Integer
   Public Property ContactTypeID() As Integer
      Get
         Return m_ContactTypeID
      End Get
      Set(ByVal value As Integer)
         m_ContactTypeID = value
      End Set
   End Property
   Private m_ContactMethodID As Integer
   Public Property ContactMethodID() As Integer
      Get
         Return m_ContactMethodID
      End Get
      Set(ByVal value As Integer)
         m_ContactMethodID = value
      End Set
   End Property
   Private m_ContactContent As String
   Public Property ContactContent() As String
      Get
         Return m_ContactContent
      End Get
      Set(ByVal value As String)
         m_ContactContent = value
      End Set
   End Property
   Private m_OrderMessageXML As String
   Public Property OrderMessageXML() As String
      Get
         Return m_OrderMessageXML
      End Get
      Set(ByVal value As String)
         m_OrderMessageXML = value
      End Set
   End Property
   Private m_SubscriptionID As Integer
   Public Property SubscriptionID() As Integer
      Get
         Return m_SubscriptionID
      End Get
      Set(ByVal value As Integer)
         m_SubscriptionID = value
      End Set
   End Property

   Public Overrides ReadOnly Property Type() As String
      Get
         Return oaLogMessageAction
      End Get
   End Property

   ''' <summary>
   ''' myNode must carry a stepOrder attribute. If it is absent, the indexer yields Nothing and
   ''' reading .Value throws NullReferenceException.
   ''' </summary>
   Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
      '*** THIS IS ONE OF THE BEST WAYS TO GET ALL OF THE ATTRIBUTES OF
      '*** A CFXMLTAG... WHICH HAPPENS TO SHOW ALL OF THE ATTRIBUTES AS
      '*** WELL AS THE ELEMENT VALUES
      StepOrder = CType(myNode.Attributes("stepOrder").Value, Integer)

      Dim xN As XmlNode
      ' Each direct child is matched by name. Unmatched names are ignored, and an absent element
      ' leaves its property at the default: 0, Nothing, or the minimum Date. Numeric text that
      ' does not convert makes CType throw InvalidCastException.
      For Each xN In myNode
         Select Case xN.Name
            Case "ContactID"
               ContactID = CType(xN.InnerText, Integer)
            Case "DateContact"
               ' Parsed with VB's culture-dependent String-to-Date rules, the same rules as the
               ' implicit conversion MyElements uses to write it.
               DateContact = CType(xN.InnerText, Date)
            Case "CustomerID"
               CustomerID = CType(xN.InnerText, Integer)
            Case "RepID"
               RepID = CType(xN.InnerText, Integer)
            Case "ContactTypeID"
               ContactTypeID = CType(xN.InnerText, Integer)
            Case "ContactMethodID"
               ContactMethodID = CType(xN.InnerText, Integer)
            Case "ContactContent"
               ' Taken as raw text; an empty element gives an empty string, not Nothing.
               ContactContent = xN.InnerText
            Case "SubscriptionID"
               SubscriptionID = CType(xN.InnerText, Integer)
         End Select
      Next
   End Sub
   Public Overrides Function MyElements() As String
      Dim lsb As New System.Text.StringBuilder
      Dim lsw As New IO.StringWriter(lsb)
      Dim xmlW As New System.Xml.XmlTextWriter(lsw)

      xmlW.WriteElementString("ContactID", ContactID)
      ' The Date is turned into text by implicit conversion under the current culture, so the
      ' written form depends on the machine's regional settings.
      xmlW.WriteElementString("DateContact", DateContact)
      xmlW.WriteElementString("CustomerID", CustomerID)
      xmlW.WriteElementString("RepID", RepID)
      xmlW.WriteElementString("ContactTypeID", ContactTypeID)
      xmlW.WriteElementString("ContactMethodID", ContactMethodID)
      ' When ContactContent is Nothing this writes an empty element, which Init then reads back as
      ' an empty string.
      xmlW.WriteElementString("ContactContent", ContactContent)
      xmlW.WriteElementString("SubscriptionID", SubscriptionID)

      xmlW.Close()
      lsw.Close()

      Return lsb.ToString

   End Function

   ''' <summary>
   ''' Writes one line per field to standard output in the order shown, then a blank line that
   ''' separates the output of successive calls.
   ''' </summary>
   Public Overrides Sub Execute()
      Console.WriteLine("Execute Log Message")
      Console.WriteLine(ContactID)
      Console.WriteLine(DateContact)
      Console.WriteLine(CustomerID)
      Console.WriteLine(RepID)
      Console.WriteLine(ContactTypeID)
      Console.WriteLine(ContactMethodID)
      Console.WriteLine(ContactContent)
      Console.WriteLine(OrderMessageXML)
      Console.WriteLine()
   End Sub
End Class
