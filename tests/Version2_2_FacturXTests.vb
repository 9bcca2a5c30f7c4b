Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports SelviRex.Modules.Interfaces.ZUGFeRD.Version2_2_FacturX

Public Class Version2_2_FacturXTests
    <Fact>
    Public Sub Deserialize_ReadsSampleInvoice()
        Dim oPath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "invoice-cii.xml")
        ' XElement.Load reads the whole file first, and CreateReader then feeds that tree to the
        ' serializer.
        Dim oInvoice = CType(New XmlSerializer(GetType(CrossIndustryInvoiceType)).Deserialize(XElement.Load(oPath).CreateReader()), CrossIndustryInvoiceType)
        Dim oTransaction = oInvoice.SupplyChainTradeTransaction
        Assert.Equal("RE-2024-0815", oInvoice.ExchangedDocument.ID.Value)
        Assert.Equal("Muster Bürobedarf GmbH", oTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value)
        ' In this version GrandTotalAmount and the product Name are single elements read through
        ' Value directly, unlike the 2.3 types, which need Single().
        Assert.Equal(119D, oTransaction.ApplicableHeaderTradeSettlement.SpecifiedTradeSettlementHeaderMonetarySummation.GrandTotalAmount.Value)
        Assert.Equal({"Kugelschreiber blau", "Notizblock A5"}, oTransaction.IncludedSupplyChainTradeLineItem.Select(Function(l) l.SpecifiedTradeProduct.Name.Value).ToArray())
    End Sub
End Class
