Imports System.IO
Imports System.Runtime.Serialization
Imports System.ServiceModel.Description
Imports System.Xml.Serialization
Imports PelriRel.Enterprise
Imports PelriRel.ServiceModel
Imports Xunit

Public Class ContractTests

    <Fact>
    Public Sub Contracts_LoadAsWcfServiceContracts_AndTheirMessageTypesSerialize()
        Dim regulatory = ContractDescription.GetContract(GetType(IRegulatoryService))
        Assert.Equal(16, regulatory.Operations.Count)
        Dim full = regulatory.Operations.Find("GetFullRegulatoryDisclaimerAsHtml")
        Assert.Equal(GetType(RegulatoryGroupId), full.Messages(0).Body.Parts.Single().Type)
        Assert.Equal(GetType(RegulatoryDisclaimer), full.Messages(1).Body.ReturnValue.Type)
        ' Logging waits for its reply, so a fault raised while logging reaches the caller.
        Assert.False(regulatory.Operations.Find("LogFullRegulatoryDisclaimerAgreement").IsOneWay)

        Dim login = ContractDescription.GetContract(GetType(IUniversalLoginCustomerService))
        Dim validate = login.Operations.Single()
        Assert.Equal("GetValidatedCustomerFromPelriRelOnLineId", validate.Name)
        Assert.Equal(GetType(Integer), validate.Messages(0).Body.Parts.Single().Type)
        Assert.Equal(GetType(ValidatedCustomer), validate.Messages(1).Body.ReturnValue.Type)

        Dim xml = New XmlSerializer(GetType(RegulatoryDisclaimer))
        Using writer As New StringWriter()
            xml.Serialize(writer, New RegulatoryDisclaimer With {.DisclaimerId = 4, .Html = "<p>Past results do not promise future ones.</p>"})
            Dim disclaimer = CType(xml.Deserialize(New StringReader(writer.ToString())), RegulatoryDisclaimer)
            Assert.Equal({"4", "<p>Past results do not promise future ones.</p>"}, {disclaimer.DisclaimerId.ToString(), disclaimer.Html})
        End Using

        Dim serializer = New DataContractSerializer(GetType(ValidatedCustomer))
        Using stream As New MemoryStream()
            serializer.WriteObject(stream, New ValidatedCustomer("Ann", "Lee", 7, "Ms", "ann@example.com"))
            stream.Position = 0
            Dim customer = CType(serializer.ReadObject(stream), ValidatedCustomer)
            Assert.Equal({"Ms", "Ann", "Lee", "7", "ann@example.com"}, {customer.Salutation, customer.FirstName, customer.LastName, customer.CustomerId.ToString(), customer.EmailAddress})
        End Using
    End Sub

End Class
