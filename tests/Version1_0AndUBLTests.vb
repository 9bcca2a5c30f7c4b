Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports SelviRex.Modules.Interfaces.ZUGFeRD
Imports SelviRex.Modules.Interfaces.UBL_21_Invoice
Imports SelviRex.Modules.Interfaces.UBL_21_CreditNote

Public Class Version1_0AndUBLTests
    ''' <summary>
    ''' Loads a sample from the data folder beside the test binaries and deserializes it into T.
    ''' XmlSerializer throws InvalidOperationException when the root element does not match T, which
    ''' the last two asserts rely on.
    ''' </summary>
    Private Shared Function Read(Of T)(FileName As String) As T
        Dim oXml = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", FileName))
        Return CType(New XmlSerializer(GetType(T)).Deserialize(oXml.CreateReader()), T)
    End Function

    <Fact>
    Public Sub Deserialize_ReadsZugferd10AndUBLInvoiceAndCreditNote_AndRefusesOtherRoots()
        Dim oFerd = Read(Of Version1_0.CrossIndustryDocumentType)("invoice-zugferd10.xml")
        Dim oTransaction = oFerd.SpecifiedSupplyChainTradeTransaction
        Assert.Equal("RE-2014-0042", oFerd.HeaderExchangedDocument.ID.Value)
        Assert.Equal("Papierhaus Lindner KG", oTransaction.ApplicableSupplyChainTradeAgreement(0).SellerTradeParty.Name.Value)
        ' This total is a collection in this schema, so its first entry is read. Comparing with a
        ' decimal shows the text was parsed as a number.
        Assert.Equal(59.5D, oTransaction.ApplicableSupplyChainTradeSettlement.SpecifiedTradeSettlementMonetarySummation.DuePayableAmount(0).Value)
        Assert.Equal("Kopierpapier A4", oTransaction.IncludedSupplyChainTradeLineItem(0).SpecifiedTradeProduct.Name(0).Value)

        Dim oInvoice = Read(Of InvoiceType)("invoice-ubl.xml")
        Assert.Equal("UBL-2024-17", oInvoice.ID.Value)
        Assert.Equal("Nordlicht Technik GmbH", oInvoice.AccountingSupplierParty.Party.PartyLegalEntity(0).RegistrationName.Value)
        Assert.Equal(238D, oInvoice.LegalMonetaryTotal.PayableAmount.Value)
        Assert.Equal(4D, oInvoice.InvoiceLine(0).InvoicedQuantity.Value)

        ' The credit note is checked through the same supplier party and total path as the
        ' invoice.
        Dim oCreditNote = Read(Of CreditNoteType)("creditnote-ubl.xml")
        Assert.Equal("GS-2024-3", oCreditNote.ID.Value)
        Assert.Equal("Nordlicht Technik GmbH", oCreditNote.AccountingSupplierParty.Party.PartyLegalEntity(0).RegistrationName.Value)
        Assert.Equal(59.5D, oCreditNote.LegalMonetaryTotal.PayableAmount.Value)

        ' ZUGFeRD 1.0 is tried first, so a CII 2.x invoice must not pass as one; nor an invoice as a credit note.
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of Version1_0.CrossIndustryDocumentType)("invoice-cii.xml"))
        ' An invoice root is not a credit-note root, so the serializer must refuse it.
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of CreditNoteType)("invoice-ubl.xml"))
    End Sub
End Class
