Imports System.Xml.Serialization
Imports System.Xml.Linq

Public Class Version2_0And2_1_1Tests
    Private Shared ReadOnly SamplePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "invoice-cii.xml")

    <Fact>
    Public Sub Version2_0_DeserializesSampleInvoice()
        Dim oInvoice As ZUGFeRD.Version2_0.CrossIndustryInvoiceType
        Using oReader = XDocument.Load(SamplePath).Root.CreateReader()
            oInvoice = New XmlSerializer(GetType(ZUGFeRD.Version2_0.CrossIndustryInvoiceType)).Deserialize(oReader)
        End Using
        Dim oTransaction = oInvoice.SupplyChainTradeTransaction
        Assert.Equal("RE-2024-0815", oInvoice.ExchangedDocument.ID.Value)
        Assert.Equal("Muster Bürobedarf GmbH", oTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value)
        Assert.Equal(119D, oTransaction.ApplicableHeaderTradeSettlement.SpecifiedTradeSettlementHeaderMonetarySummation.GrandTotalAmount.Value)
        Assert.Equal({"Kugelschreiber blau", "Notizblock A5"}, oTransaction.IncludedSupplyChainTradeLineItem.Select(Function(l) l.SpecifiedTradeProduct.Name.Value).ToArray())
    End Sub
End Class
