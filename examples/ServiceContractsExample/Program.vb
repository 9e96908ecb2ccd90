Imports System.ServiceModel.Description
Imports System.Xml.Serialization
Imports PelriRel.ServiceContracts
Imports PelriRel.ServiceModel

''' <summary>
''' Loads the regulatory and login service contracts as WCF contract descriptions, prints their operations, and writes
''' a regulatory disclaimer the way the XmlSerializer-format regulatory service sends it.
''' </summary>
Module Program

    Sub Main()
        For Each contractType In {GetType(IRegulatoryService), GetType(IUniversalLoginCustomerService)}
            Dim contract = ContractDescription.GetContract(contractType)
            Console.WriteLine("{0} ({1} operations)", contract.Name, contract.Operations.Count)
            For Each operation In contract.Operations
                Dim returnValue = operation.Messages(operation.Messages.Count - 1).Body.ReturnValue
                Console.WriteLine("  {0}({1}) As {2}", operation.Name,
                                  String.Join(", ", operation.Messages(0).Body.Parts.Select(Function(p) p.Name & " As " & p.Type.Name)),
                                  If(returnValue Is Nothing OrElse returnValue.Type Is Nothing, "Void", returnValue.Type.Name))
            Next
        Next

        Dim disclaimer = New RegulatoryDisclaimer With {.DisclaimerId = 4, .Html = "<p>Past results do not promise future ones.</p>"}
        Call New XmlSerializer(GetType(RegulatoryDisclaimer)).Serialize(Console.Out, disclaimer)
        Console.WriteLine()
    End Sub

End Module
