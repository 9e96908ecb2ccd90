' Defines a WCF service contract for regulatory disclaimers. Callers can fetch a RegulatoryGroupId
' from a customer or online id, then request short disclaimers as HTML or text, full disclaimers
' as RegulatoryDisclaimer objects, or PresentationDisclaimer objects, keyed by group id, customer
' id or online id. The full and presentation disclaimer objects each have a logging operation that
' takes one of them back with a user id.
Imports System.ServiceModel
Imports PelriRel.ServiceModel
Imports PelriRel.PortfolioAnalysis

''' <summary>
''' With XmlSerializerFormat, WCF serializes messages with XmlSerializer, so every contract type
''' here needs a public parameterless constructor and public read/write members.
''' </summary>
<XmlSerializerFormat()>
<ServiceContract()>
Public Interface IRegulatoryService

    <OperationContract()> _
    Function GetRegulatoryGroupIdByCustomerId(customerId As Integer) As RegulatoryGroupId

    <OperationContract()> _
    Function GetRegulatoryGroupIdByOnlineId(onlineId As Integer) As RegulatoryGroupId

    <OperationContract()> _
    Function GetFullRegulatoryDisclaimerAsHtml(regulatoryGroupId As RegulatoryGroupId) As RegulatoryDisclaimer

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsHtml(regulatoryGroupId As RegulatoryGroupId) As String

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsHtmlByCustomerId(customerId As Integer) As String

    <OperationContract()> _
    Function GetFullRegulatoryDisclaimerAsHtmlByCustomerId(customerId As Integer) As RegulatoryDisclaimer

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsHtmlByOnlineId(onlineId As Integer) As String

    <OperationContract()> _
    Function GetFullRegulatoryDisclaimerAsHtmlByOnlineId(onlineId As Integer) As RegulatoryDisclaimer

    ''' <summary>
    ''' loginType is a plain Integer; the contract defines no enumeration or range for it.
    ''' </summary>
    <OperationContract()> _
    Sub LogFullRegulatoryDisclaimerAgreement(onlineId As Integer, loginType As Integer, disclaimer As RegulatoryDisclaimer)

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsText(regulatoryGroupId As RegulatoryGroupId) As String

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsTextByOnlineId(onlineId As Integer) As String

    <OperationContract()> _
    Function GetShortRegulatoryDisclaimerAsTextByCustomerId(customerId As Integer) As String

    <OperationContract()> _
    Function GetPresentationDisclaimerByCustomerId(customerId As Integer) As PresentationDisclaimer

    ''' <summary>
    ''' This log is keyed by customer id, while the full-disclaimer log is keyed by online id.
    ''' </summary>
    <OperationContract()> _
    Sub LogPresentationDisclaimerAgreement(customerId As Integer, disclaimer As PresentationDisclaimer)

    <OperationContract()> _
    Function GetPresentationDisclaimer(regulatoryGroupId As RegulatoryGroupId) As PresentationDisclaimer

    <OperationContract()> _
    Function GetSubscriberAgreementUrl(onlineId As Integer) As String

End Interface
