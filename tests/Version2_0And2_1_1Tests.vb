Imports System.Xml.Linq
Imports System.Xml.Serialization

Public Class Version2_0And2_1_1Tests
    Private Shared Function Deserialize(SchemaType As Type) As Object
        Dim oPath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "invoice-cii.xml")
        ' Reads the same CII sample for whichever schema type is passed. Using closes the reader
        ' once deserializing is done.
        Using oReader = XDocument.Load(oPath).Root.CreateReader()
            Return New XmlSerializer(SchemaType).Deserialize(oReader)
        End Using
    End Function

    ' Late bound: both versions' classes carry the same member names.
    Private Shared Sub AssertSampleValues(oInvoice As Object)
        ' Late binding on Object needs Option Strict Off, so a misspelled member fails only at run
        ' time.
        Dim oTransaction = oInvoice.SupplyChainTradeTransaction
        Assert.Equal("RE-2024-0815", oInvoice.ExchangedDocument.ID.Value)
        Assert.Equal("Muster Bürobedarf GmbH", oTransaction.ApplicableHeaderTradeAgreement.SellerTradeParty.Name.Value)
        ' CDec gives both arguments the Decimal type, so the comparison with 119D is numeric.
        Assert.Equal(119D, CDec(oTransaction.ApplicableHeaderTradeSettlement.SpecifiedTradeSettlementHeaderMonetarySummation.GrandTotalAmount.Value))
        Dim oNames As New List(Of String)
        ' For Each works on the late-bound collection because it is enumerable, and the items come
        ' in document order.
        For Each oItem In oTransaction.IncludedSupplyChainTradeLineItem
            oNames.Add(oItem.SpecifiedTradeProduct.Name.Value)
        Next
        Assert.Equal({"Kugelschreiber blau", "Notizblock A5"}, oNames)
    End Sub

    <Fact>
    Public Sub Version2_0_DeserializesSampleInvoice()
        AssertSampleValues(Deserialize(GetType(ZUGFeRD.Version2_0.CrossIndustryInvoiceType)))
    End Sub

    <Fact>
    Public Sub Version2_1_1_DeserializesSampleInvoice()
        AssertSampleValues(Deserialize(GetType(ZUGFeRD.Version2_1_1.CrossIndustryInvoiceType)))
    End Sub
End Class
