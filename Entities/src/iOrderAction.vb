''' <summary>
''' One step in an order: it is set up from an XML node by Init and run by Execute. It reports
''' success and messages, can serialise itself with BuildXML and can expose a billing action, and
''' StepOrder gives its position.
''' </summary>
Public Interface iOrderAction
    Property StepOrder() As Integer
    ReadOnly Property Type() As String
    Property HasBilling() As Boolean

    Function ActionSucceeded() As Boolean
    Function GetBillingAction() As cBillingAction

    Sub Init(ByRef myNode As System.Xml.XmlNode)
    Function BuildXML() As String
    Function GetMessage() As String
    Function GetMessageXML() As String
    Sub Execute()
End Interface
