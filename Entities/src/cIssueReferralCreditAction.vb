' Holds the data for a referral-credit step: the referred and referrer IDs, a product type and an
' amount. Init reads them from child elements of an XML node, and MyElements writes them back
' under the same four element names. Output from MyElements therefore carries everything Init
' reads, except the stepOrder attribute, which Init takes from the node itself.
Imports System.text

Public Class cIssueReferralCreditAction
   Inherits cOrderActionBase
   Public Const oaIssueReferralCredit As String = "IssueReferralCreditAction"
   Private m_ReferredID As Integer
   Public Property ReferredID() As Integer
      Get
         Return m_ReferredID
      End Get
      Set(ByVal value As Integer)
         m_ReferredID = value
      End Set
   End Property
   Private m_ReferrerID As Integer
   Public Property ReferrerID() As Integer
      Get
         Return m_ReferrerID
      End Get
      Set(ByVal value As Integer)
         m_ReferrerID = value
      End Set
   End Property
   Private m_ProductTypeID As Integer
   Public Property ProductTypeID() As Integer
      Get
         Return m_ProductTypeID
      End Get
      Set(ByVal value As Integer)
         m_ProductTypeID = value
      End Set
   End Property
   ''' <summary>
   ''' The amount is stored as a Decimal, but both accessors convert to and from Integer. Through
   ''' the setter it only ever holds whole numbers, so the getter returns them unchanged.
   ''' </summary>
   Private m_Value As Decimal
   Public Property Value() As Integer
      Get
         Return CType(m_Value, Integer)
      End Get
      Set(ByVal value As Integer)
         m_Value = CType(value, Decimal)
      End Set
   End Property

   Public Overrides Sub Execute()

   End Sub

   Public Overrides Sub Init(ByRef MyNode As System.Xml.XmlNode)
      '*** THIS IS ONE OF THE BEST WAYS TO GET ALL OF THE ATTRIBUTES OF
      '*** A CFXMLTAG... WHICH HAPPENS TO SHOW ALL OF THE ATTRIBUTES AS
      '*** WELL AS THE ELEMENT VALUES
      StepOrder = CType(MyNode.Attributes("stepOrder").Value, Integer)


      Dim xN As System.Xml.XmlNode
      ' Only direct children are visited. Names not matched below are ignored, and the properties
      ' they would set stay 0. Text that is not a whole number makes CType throw
      ' InvalidCastException.
      For Each xN In MyNode
         Select Case xN.Name
            Case "ReferredID"
               ReferredID = CType(xN.InnerText, Integer)
            Case "CustomerID"
               'I don't like this case.  Having both customerID and referredID is just weird.
            Case "ReferrerID"
               ReferrerID = CType(xN.InnerText, Integer)
            Case "ProductTypeID"
               ProductTypeID = CType(xN.InnerText, Integer)
            Case "Value"
               Value = CType(xN.InnerText, Integer)
         End Select
      Next

   End Sub
   Public Overrides Function MyElements() As String
      Dim lsb As New System.Text.StringBuilder
      Dim lsw As New IO.StringWriter(lsb)
      Dim xmlW As New System.Xml.XmlTextWriter(lsw)

      ' Writes bare sibling elements with no root and no XML declaration. Integers become text by
      ' implicit conversion, e.g. ReferredID 5 gives <ReferredID>5</ReferredID>.
      xmlW.WriteElementString("ReferredID", ReferredID)
      xmlW.WriteElementString("ReferrerID", ReferrerID)
      xmlW.WriteElementString("ProductTypeID", ProductTypeID)
      xmlW.WriteElementString("Value", Value)

      ' Closing the writer flushes its buffered output into lsb; reading lsb before this could
      ' miss the last elements.
      xmlW.Close()
      lsw.Close()

      Return lsb.ToString

   End Function
   Public Overrides ReadOnly Property Type() As String
      Get
         Return oaIssueReferralCredit
      End Get
   End Property

End Class
