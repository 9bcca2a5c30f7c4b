Imports System.Xml.Serialization
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_3_3_FacturX

Public Class Version2_3_3_FacturXTests
    <Fact>
    Public Sub SampleInvoice_DeserializesIntoCrossIndustryInvoiceType()
        Dim oSerializer As New XmlSerializer(GetType(CrossIndustryInvoiceType))
        Dim oInvoice As CrossIndustryInvoiceType
        ' Deserializes straight from the file stream; Using closes the file before the asserts
        ' run.
        Using oStream = File.OpenRead(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "invoice-cii.xml"))
            oInvoice = DirectCast(oSerializer.Deserialize(oStream), CrossIndustryInvoiceType)
        End Using
        Dim oTransaction = oInvoice.SupplyChainTradeTransaction
        Assert.Equal("RE-2024-0815", oInvoice.ExchangedDocument.ID.Value)
        Assert.Equal("Muster Bürobedarf GmbH", oTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value)
        ' GrandTotalAmount is a collection here. Single() reads it and fails the test unless
        ' exactly one total is present. The product names are read the same way.
        Assert.Equal(119D, oTransaction.ApplicableHeaderTradeSettlement.SpecifiedTradeSettlementHeaderMonetarySummation.GrandTotalAmount.Single().Value)
        Assert.Equal({"Kugelschreiber blau", "Notizblock A5"},
                     oTransaction.IncludedSupplyChainTradeLineItem.Select(Function(i) i.SpecifiedTradeProduct.Name.Single().Value).ToArray())
    End Sub
End Class
