Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_3_FacturX

Public Class Version2_3_FacturXTests
    <Fact>
    Public Sub SampleInvoiceDeserializes()
        Dim oXml = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "invoice-cii.xml"))
        Dim oInvoice = DirectCast(New XmlSerializer(GetType(CrossIndustryInvoiceType)).Deserialize(oXml.CreateReader()), CrossIndustryInvoiceType)
        Dim oTransaction = oInvoice.SupplyChainTradeTransaction

        Assert.Equal("RE-2024-0815", oInvoice.ExchangedDocument.ID.Value)
        Assert.Equal("Muster Bürobedarf GmbH", oTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value)
        ' Single() throws unless the summation holds exactly one grand total, so the count is
        ' checked along with the value.
        Assert.Equal(119D, oTransaction.ApplicableHeaderTradeSettlement.SpecifiedTradeSettlementHeaderMonetarySummation.GrandTotalAmount.Single().Value)
        ' xUnit compares the array with the lazy Select sequence element by element, so no ToArray
        ' is needed.
        Assert.Equal({"Kugelschreiber blau", "Notizblock A5"},
                     oTransaction.IncludedSupplyChainTradeLineItem.Select(Function(Item) Item.SpecifiedTradeProduct.Name.Single().Value))
    End Sub
End Class
