' Holds two integer method codes for an order step. Init reads them from child elements of an XML
' node, and MyElements writes them back under the same element names.
Imports System.text

Public Class cOrderMethodAction
   Inherits cOrderActionBase

   Public Const oaOrderMethodAction As String = "OrderMethodAction"
   Private m_PMethodType As Integer
   Public Property PMethodType() As Integer
      Get
         Return m_PMethodType
      End Get
      Set(ByVal value As Integer)
         m_PMethodType = value
      End Set
   End Property
   Private m_SMethodType As Integer
   Public Property SMethodType() As Integer
      Get
         Return m_SMethodType
      End Get
      Set(ByVal value As Integer)
         m_SMethodType = value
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
      ' Only children named PMethodType or SMethodType are used; others are ignored, and a missing
      ' one leaves its property at 0. Non-numeric text throws InvalidCastException.
      For Each xN In MyNode
         Select Case xN.Name
            Case "PMethodType"
               PMethodType = CType(xN.InnerText, Integer)
            Case "SMethodType"
               SMethodType = CType(xN.InnerText, Integer)
         End Select
      Next
   End Sub
   Public Overrides Function MyElements() As String
      Dim lsb As New System.Text.StringBuilder
      Dim lsw As New IO.StringWriter(lsb)
      Dim xmlW As New System.Xml.XmlTextWriter(lsw)

      ' Produces two sibling elements with no root, e.g.
      ' <PMethodType>1</PMethodType><SMethodType>2</SMethodType>. Closing the writer below flushes
      ' them into lsb before it is read.
      xmlW.WriteElementString("PMethodType", PMethodType)
      xmlW.WriteElementString("SMethodType", SMethodType)

      xmlW.Close()
      lsw.Close()

      Return lsb.ToString

   End Function
   Public Overrides ReadOnly Property Type() As String
      Get
         Return oaOrderMethodAction
      End Get
   End Property
End Class
