Imports System.IO
Imports System.Runtime.Serialization
Imports System.ServiceModel.Description
Imports System.Xml.Serialization
Imports PelriRel.Enterprise
Imports PelriRel.ServiceModel
Imports Xunit

Public Class ContractTests

    <Fact>
    Public Sub RegulatoryContract_LoadsAsWcfServiceContract()
        Dim regulatory = ContractDescription.GetContract(GetType(IRegulatoryService))
        Assert.Equal(16, regulatory.Operations.Count)
        Dim full = regulatory.Operations.Find("GetFullRegulatoryDisclaimerAsHtml")
        Assert.Equal(GetType(RegulatoryGroupId), full.Messages(0).Body.Parts.Single().Type)
        Assert.Equal(GetType(RegulatoryDisclaimer), full.Messages(1).Body.ReturnValue.Type)
        ' Logging waits for its reply, so a fault raised while logging reaches the caller.
        Assert.False(regulatory.Operations.Find("LogFullRegulatoryDisclaimerAgreement").IsOneWay)

        ' The login contract carries no ServiceContract attribute, so WCF can't describe it.
        Assert.Throws(Of InvalidOperationException)(Function() ContractDescription.GetContract(GetType(IUniversalLoginCustomerService)))
    End Sub

    <Fact>
    Public Sub MessageTypes_SurviveTheSerializerTheirContractUses()
        Dim disclaimer = RoundTrip(New RegulatoryDisclaimer With {.DisclaimerId = 4, .Html = "<p>Past results do not promise future ones.</p>"})
        Assert.Equal(4, disclaimer.DisclaimerId)
        Assert.Equal("<p>Past results do not promise future ones.</p>", disclaimer.Html)
        Assert.Equal(2, RoundTrip(New RegulatoryGroupId With {.Id = 2}).Id)
        Assert.Equal("I agree", RoundTrip(New PresentationDisclaimer With {.DisclaimerId = 1, .Text = "I agree"}).Text)

        Dim serializer = New DataContractSerializer(GetType(ValidatedCustomer))
        Using stream As New MemoryStream()
            serializer.WriteObject(stream, New ValidatedCustomer("Ann", "Lee", 7, "Ms", "ann@example.com"))
            stream.Position = 0
            Dim customer = CType(serializer.ReadObject(stream), ValidatedCustomer)
            Assert.Equal({"Ms", "Ann", "Lee", "ann@example.com"}, {customer.Salutation, customer.FirstName, customer.LastName, customer.EmailAddress})
            Assert.Equal(7, customer.CustomerId)
        End Using
    End Sub

    Private Shared Function RoundTrip(Of T)(value As T) As T
        Dim serializer = New XmlSerializer(GetType(T))
        Using writer As New StringWriter()
            serializer.Serialize(writer, value)
            Using reader As New StringReader(writer.ToString())
                Return CType(serializer.Deserialize(reader), T)
            End Using
        End Using
    End Function

End Class
