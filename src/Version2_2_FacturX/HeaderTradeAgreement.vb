' Defines the agreement, delivery, settlement and price data of an invoice at header and line
' level, along with the small referenced-product, country and product-instance types they use, all
' as XmlSerializer-mapped data holders. HeaderTradeAgreementType gathers the parties, delivery
' terms and referenced documents of the whole document. LineTradeAgreementType,
' LineTradeDeliveryType and LineTradeSettlementType hold the same kinds of facts for one line, and
' TradeSettlementLineMonetarySummationType holds that line's amounts. No property computes,
' validates or copies anything: getters return the stored field and setters overwrite it, so
' keeping amounts, prices and quantities consistent is left to the code that fills these objects.
' On serialization, non-array members appear as child elements in declaration order, and Nothing
' members are omitted.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX
''' <summary>
''' Each party role (seller, buyer, sales agent, the two tax representatives, product end user and
''' buyer agent) is a separate TradePartyType slot. If the same party object is assigned to several
''' slots, it is written in full once under each element name, since XmlSerializer keeps no shared
''' references.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class HeaderTradeAgreementType

    Private buyerReferenceField As TextType

    Private sellerTradePartyField As TradePartyType

    Private buyerTradePartyField As TradePartyType

    Private salesAgentTradePartyField As TradePartyType

    Private buyerTaxRepresentativeTradePartyField As TradePartyType

    Private sellerTaxRepresentativeTradePartyField As TradePartyType

    Private productEndUserTradePartyField As TradePartyType

    ''' <summary>
    ''' Delivery terms are a single TradeDeliveryTermsType whose only content is a delivery type
    ''' code. Leaving this Nothing omits the terms element entirely.
    ''' </summary>
    Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType

    ''' <summary>
    ''' The seller order, buyer order, quotation and contract references each hold at most one
    ''' document. By contrast, the additional and ultimate-customer-order references below are
    ''' arrays that may repeat.
    ''' </summary>
    Private sellerOrderReferencedDocumentField As ReferencedDocumentType

    Private buyerOrderReferencedDocumentField As ReferencedDocumentType

    Private quotationReferencedDocumentField As ReferencedDocumentType

    Private contractReferencedDocumentField As ReferencedDocumentType

    Private additionalReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' Declared after AdditionalReferencedDocument, so the buyer agent party is written after the
    ''' additional documents rather than beside the other parties. Moving this member moves the
    ''' element in the output.
    ''' </summary>
    Private buyerAgentTradePartyField As TradePartyType

    ''' <summary>
    ''' Holds one procuring project, made of an ID and a name. It is written after
    ''' BuyerAgentTradeParty and omitted when Nothing.
    ''' </summary>
    Private specifiedProcuringProjectField As ProcuringProjectType

    Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

    Public Property BuyerReference() As TextType
        Get
            Return Me.buyerReferenceField
        End Get
        Set(ByVal value As TextType)
            Me.buyerReferenceField = value
        End Set
    End Property

    Public Property SellerTradeParty() As TradePartyType
        Get
            Return Me.sellerTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.sellerTradePartyField = value
        End Set
    End Property

    Public Property BuyerTradeParty() As TradePartyType
        Get
            Return Me.buyerTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.buyerTradePartyField = value
        End Set
    End Property

    Public Property SalesAgentTradeParty() As TradePartyType
        Get
            Return Me.salesAgentTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.salesAgentTradePartyField = value
        End Set
    End Property

    Public Property BuyerTaxRepresentativeTradeParty() As TradePartyType
        Get
            Return Me.buyerTaxRepresentativeTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.buyerTaxRepresentativeTradePartyField = value
        End Set
    End Property

    Public Property SellerTaxRepresentativeTradeParty() As TradePartyType
        Get
            Return Me.sellerTaxRepresentativeTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.sellerTaxRepresentativeTradePartyField = value
        End Set
    End Property

    Public Property ProductEndUserTradeParty() As TradePartyType
        Get
            Return Me.productEndUserTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.productEndUserTradePartyField = value
        End Set
    End Property

    Public Property ApplicableTradeDeliveryTerms() As TradeDeliveryTermsType
        Get
            Return Me.applicableTradeDeliveryTermsField
        End Get
        Set(ByVal value As TradeDeliveryTermsType)
            Me.applicableTradeDeliveryTermsField = value
        End Set
    End Property

    Public Property SellerOrderReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.sellerOrderReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.sellerOrderReferencedDocumentField = value
        End Set
    End Property

    Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.buyerOrderReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.buyerOrderReferencedDocumentField = value
        End Set
    End Property

    Public Property QuotationReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.quotationReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.quotationReferencedDocumentField = value
        End Set
    End Property

    Public Property ContractReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.contractReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.contractReferencedDocumentField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeats as sibling AdditionalReferencedDocument elements with no wrapper. For three
    ''' documents, the output holds three such elements between ContractReferencedDocument and
    ''' BuyerAgentTradeParty.
    ''' </summary>
    <XmlElement("AdditionalReferencedDocument")>
    Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.additionalReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType())
            Me.additionalReferencedDocumentField = value
        End Set
    End Property

    Public Property BuyerAgentTradeParty() As TradePartyType
        Get
            Return Me.buyerAgentTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.buyerAgentTradePartyField = value
        End Set
    End Property

    Public Property SpecifiedProcuringProject() As ProcuringProjectType
        Get
            Return Me.specifiedProcuringProjectField
        End Get
        Set(ByVal value As ProcuringProjectType)
            Me.specifiedProcuringProjectField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last member, so any ultimate customer order references close the agreement
    ''' element. A Nothing or empty array writes none.
    ''' </summary>
    <XmlElement("UltimateCustomerOrderReferencedDocument")>
    Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.ultimateCustomerOrderReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType())
            Me.ultimateCustomerOrderReferencedDocumentField = value
        End Set
    End Property

End Class


''' <summary>
''' Stores a line's monetary totals as independent AmountType values, and no sum is formed here. For
''' example, setting LineTotalAmount 100, ChargeTotalAmount 10 and AllowanceTotalAmount 5 leaves
''' GrandTotalAmount and TotalAllowanceChargeAmount as Nothing, so they are omitted until assigned.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeSettlementLineMonetarySummationType

    Private lineTotalAmountField As AmountType

    Private chargeTotalAmountField As AmountType

    Private allowanceTotalAmountField As AmountType

    Private taxTotalAmountField As AmountType

    Private grandTotalAmountField As AmountType

    Private totalAllowanceChargeAmountField As AmountType

    Public Property LineTotalAmount() As AmountType
        Get
            Return Me.lineTotalAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.lineTotalAmountField = value
        End Set
    End Property

    Public Property ChargeTotalAmount() As AmountType
        Get
            Return Me.chargeTotalAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.chargeTotalAmountField = value
        End Set
    End Property

    Public Property AllowanceTotalAmount() As AmountType
        Get
            Return Me.allowanceTotalAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.allowanceTotalAmountField = value
        End Set
    End Property

    Public Property TaxTotalAmount() As AmountType
        Get
            Return Me.taxTotalAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.taxTotalAmountField = value
        End Set
    End Property

    Public Property GrandTotalAmount() As AmountType
        Get
            Return Me.grandTotalAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.grandTotalAmountField = value
        End Set
    End Property

    Public Property TotalAllowanceChargeAmount() As AmountType
        Get
            Return Me.totalAllowanceChargeAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.totalAllowanceChargeAmountField = value
        End Set
    End Property

End Class


''' <summary>
''' Settlement data for one line: taxes, a billing period, allowances and charges, the monetary
''' summation, an invoice reference, further referenced documents and a receivable accounting
''' account. Taxes and allowance-or-charge entries are arrays, so a line may carry several of each.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class LineTradeSettlementType

    Private applicableTradeTaxField() As TradeTaxType

    Private billingSpecifiedPeriodField As SpecifiedPeriodType

    Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

    Private specifiedTradeSettlementLineMonetarySummationField As TradeSettlementLineMonetarySummationType

    ''' <summary>
    ''' Holds one preceding invoice reference per line, as opposed to the repeated
    ''' AdditionalReferencedDocument array that follows it.
    ''' </summary>
    Private invoiceReferencedDocumentField As ReferencedDocumentType

    Private additionalReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' The receivable accounting account is the last element of the line settlement and is written
    ''' only when set.
    ''' </summary>
    Private receivableSpecifiedTradeAccountingAccountField As TradeAccountingAccountType

    ''' <summary>
    ''' Each tax entry becomes its own ApplicableTradeTax element. These come first inside the line
    ''' settlement because this member is declared first.
    ''' </summary>
    <XmlElement("ApplicableTradeTax")>
    Public Property ApplicableTradeTax() As TradeTaxType()
        Get
            Return Me.applicableTradeTaxField
        End Get
        Set(ByVal value As TradeTaxType())
            Me.applicableTradeTaxField = value
        End Set
    End Property

    Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
        Get
            Return Me.billingSpecifiedPeriodField
        End Get
        Set(ByVal value As SpecifiedPeriodType)
            Me.billingSpecifiedPeriodField = value
        End Set
    End Property

    ''' <summary>
    ''' Allowances and charges share this one array and are written in array order as sibling
    ''' SpecifiedTradeAllowanceCharge elements.
    ''' </summary>
    <XmlElement("SpecifiedTradeAllowanceCharge")>
    Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
        Get
            Return Me.specifiedTradeAllowanceChargeField
        End Get
        Set(ByVal value As TradeAllowanceChargeType())
            Me.specifiedTradeAllowanceChargeField = value
        End Set
    End Property

    ''' <summary>
    ''' The line totals object is attached by reference. It is not recalculated from the taxes or
    ''' allowance charges above when either of them changes.
    ''' </summary>
    Public Property SpecifiedTradeSettlementLineMonetarySummation() As TradeSettlementLineMonetarySummationType
        Get
            Return Me.specifiedTradeSettlementLineMonetarySummationField
        End Get
        Set(ByVal value As TradeSettlementLineMonetarySummationType)
            Me.specifiedTradeSettlementLineMonetarySummationField = value
        End Set
    End Property

    Public Property InvoiceReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.invoiceReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.invoiceReferencedDocumentField = value
        End Set
    End Property

    <XmlElement("AdditionalReferencedDocument")>
    Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.additionalReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType())
            Me.additionalReferencedDocumentField = value
        End Set
    End Property

    Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
        Get
            Return Me.receivableSpecifiedTradeAccountingAccountField
        End Get
        Set(ByVal value As TradeAccountingAccountType)
            Me.receivableSpecifiedTradeAccountingAccountField = value
        End Set
    End Property

End Class


''' <summary>
''' Delivery facts for one line: billed, charge-free and package quantities, ship-to parties, the
''' actual delivery event, and advice or note documents. The quantities are stored separately and
''' never combined; for example, BilledQuantity 10 and ChargeFreeQuantity 2 are written as 10 and 2,
''' and no total of 12 is formed.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class LineTradeDeliveryType

    ''' <summary>
    ''' The three quantity fields share QuantityType but are written under their own element names,
    ''' in the order billed, charge-free, package.
    ''' </summary>
    Private billedQuantityField As QuantityType

    Private chargeFreeQuantityField As QuantityType

    Private packageQuantityField As QuantityType

    Private shipToTradePartyField As TradePartyType

    Private ultimateShipToTradePartyField As TradePartyType

    ''' <summary>
    ''' The actual delivery event is a SupplyChainEventType whose only content is an occurrence
    ''' date-time.
    ''' </summary>
    Private actualDeliverySupplyChainEventField As SupplyChainEventType

    ''' <summary>
    ''' Despatch advice, receiving advice and delivery note each allow one referenced document per
    ''' line, written in that order.
    ''' </summary>
    Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

    Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

    Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

    Public Property BilledQuantity() As QuantityType
        Get
            Return Me.billedQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.billedQuantityField = value
        End Set
    End Property

    Public Property ChargeFreeQuantity() As QuantityType
        Get
            Return Me.chargeFreeQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.chargeFreeQuantityField = value
        End Set
    End Property

    Public Property PackageQuantity() As QuantityType
        Get
            Return Me.packageQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.packageQuantityField = value
        End Set
    End Property

    Public Property ShipToTradeParty() As TradePartyType
        Get
            Return Me.shipToTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.shipToTradePartyField = value
        End Set
    End Property

    Public Property UltimateShipToTradeParty() As TradePartyType
        Get
            Return Me.ultimateShipToTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.ultimateShipToTradePartyField = value
        End Set
    End Property

    Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
        Get
            Return Me.actualDeliverySupplyChainEventField
        End Get
        Set(ByVal value As SupplyChainEventType)
            Me.actualDeliverySupplyChainEventField = value
        End Set
    End Property

    Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.despatchAdviceReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.despatchAdviceReferencedDocumentField = value
        End Set
    End Property

    Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.receivingAdviceReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.receivingAdviceReferencedDocumentField = value
        End Set
    End Property

    Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.deliveryNoteReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.deliveryNoteReferencedDocumentField = value
        End Set
    End Property

End Class


''' <summary>
''' Holds a price amount, an optional basis quantity, repeated allowance-or-charge entries and one
''' included tax. No arithmetic is done here: a ChargeAmount of 50 with a BasisQuantity of 10 is
''' kept and written as those two values, so any per-unit figure such as 5 has to be computed by
''' whoever reads them.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradePriceType

    Private chargeAmountField As AmountType

    Private basisQuantityField As QuantityType

    ''' <summary>
    ''' A line settlement allows several taxes, but a price holds at most one IncludedTradeTax,
    ''' while its allowances and charges may repeat.
    ''' </summary>
    Private appliedTradeAllowanceChargeField() As TradeAllowanceChargeType

    Private includedTradeTaxField As TradeTaxType

    Public Property ChargeAmount() As AmountType
        Get
            Return Me.chargeAmountField
        End Get
        Set(ByVal value As AmountType)
            Me.chargeAmountField = value
        End Set
    End Property

    Public Property BasisQuantity() As QuantityType
        Get
            Return Me.basisQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.basisQuantityField = value
        End Set
    End Property

    <XmlElement("AppliedTradeAllowanceCharge")>
    Public Property AppliedTradeAllowanceCharge() As TradeAllowanceChargeType()
        Get
            Return Me.appliedTradeAllowanceChargeField
        End Get
        Set(ByVal value As TradeAllowanceChargeType())
            Me.appliedTradeAllowanceChargeField = value
        End Set
    End Property

    Public Property IncludedTradeTax() As TradeTaxType
        Get
            Return Me.includedTradeTaxField
        End Get
        Set(ByVal value As TradeTaxType)
            Me.includedTradeTaxField = value
        End Set
    End Property

End Class


''' <summary>
''' References and prices agreed for one line. GrossPriceProductTradePrice and
''' NetPriceProductTradePrice are two independent TradePriceType objects, and nothing derives the
''' net price from the gross price and its applied allowances, so each must be set for it to appear.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class LineTradeAgreementType

    ''' <summary>
    ''' The line's order, quotation and contract references each hold a single document and are
    ''' separate from those in HeaderTradeAgreementType. Setting one at line level neither changes
    ''' nor consults the header value.
    ''' </summary>
    Private buyerOrderReferencedDocumentField As ReferencedDocumentType

    Private quotationReferencedDocumentField As ReferencedDocumentType

    Private contractReferencedDocumentField As ReferencedDocumentType

    Private additionalReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' The gross price is declared before the net price, so it is serialized first. Assigning the
    ''' same TradePriceType object to both writes identical content twice.
    ''' </summary>
    Private grossPriceProductTradePriceField As TradePriceType

    Private netPriceProductTradePriceField As TradePriceType

    Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

    Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.buyerOrderReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.buyerOrderReferencedDocumentField = value
        End Set
    End Property

    Public Property QuotationReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.quotationReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.quotationReferencedDocumentField = value
        End Set
    End Property

    Public Property ContractReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.contractReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.contractReferencedDocumentField = value
        End Set
    End Property

    <XmlElement("AdditionalReferencedDocument")>
    Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.additionalReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType())
            Me.additionalReferencedDocumentField = value
        End Set
    End Property

    Public Property GrossPriceProductTradePrice() As TradePriceType
        Get
            Return Me.grossPriceProductTradePriceField
        End Get
        Set(ByVal value As TradePriceType)
            Me.grossPriceProductTradePriceField = value
        End Set
    End Property

    Public Property NetPriceProductTradePrice() As TradePriceType
        Get
            Return Me.netPriceProductTradePriceField
        End Get
        Set(ByVal value As TradePriceType)
            Me.netPriceProductTradePriceField = value
        End Set
    End Property

    ''' <summary>
    ''' This repeating member comes last, so each ultimate customer order reference becomes its own
    ''' element after NetPriceProductTradePrice.
    ''' </summary>
    <XmlElement("UltimateCustomerOrderReferencedDocument")>
    Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.ultimateCustomerOrderReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType())
            Me.ultimateCustomerOrderReferencedDocumentField = value
        End Set
    End Property

End Class


''' <summary>
''' Describes a product included in another product, with several kinds of identifier, a name, a
''' description and a unit quantity. GlobalID is an array here, so a referenced product may carry
''' several global identifiers, whereas in TradeProductType GlobalID holds only one.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class ReferencedProductType

    Private idField As IDType

    Private globalIDField() As IDType

    Private sellerAssignedIDField As IDType

    Private buyerAssignedIDField As IDType

    Private industryAssignedIDField As IDType

    Private nameField As TextType

    Private descriptionField As TextType

    Private unitQuantityField As QuantityType

    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(ByVal value As IDType)
            Me.idField = value
        End Set
    End Property

    ''' <summary>
    ''' With two identifiers, this writes two GlobalID elements in a row between ID and
    ''' SellerAssignedID. The array itself is stored; it is not copied.
    ''' </summary>
    <XmlElement("GlobalID")>
    Public Property GlobalID() As IDType()
        Get
            Return Me.globalIDField
        End Get
        Set(ByVal value As IDType())
            Me.globalIDField = value
        End Set
    End Property

    Public Property SellerAssignedID() As IDType
        Get
            Return Me.sellerAssignedIDField
        End Get
        Set(ByVal value As IDType)
            Me.sellerAssignedIDField = value
        End Set
    End Property

    Public Property BuyerAssignedID() As IDType
        Get
            Return Me.buyerAssignedIDField
        End Get
        Set(ByVal value As IDType)
            Me.buyerAssignedIDField = value
        End Set
    End Property

    Public Property IndustryAssignedID() As IDType
        Get
            Return Me.industryAssignedIDField
        End Get
        Set(ByVal value As IDType)
            Me.industryAssignedIDField = value
        End Set
    End Property

    Public Property Name() As TextType
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As TextType)
            Me.nameField = value
        End Set
    End Property

    Public Property Description() As TextType
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As TextType)
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' UnitQuantity is the last element and is stored as given. Nothing ties it to the quantities
    ''' of the including product.
    ''' </summary>
    Public Property UnitQuantity() As QuantityType
        Get
            Return Me.unitQuantityField
        End Get
        Set(ByVal value As QuantityType)
            Me.unitQuantityField = value
        End Set
    End Property

End Class


''' <summary>
''' Wraps a single CountryIDType, so a country appears as a nested ID element inside the property
''' that uses it, such as OriginTradeCountry.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeCountryType

    Private idField As CountryIDType

    Public Property ID() As CountryIDType
        Get
            Return Me.idField
        End Get
        Set(ByVal value As CountryIDType)
            Me.idField = value
        End Set
    End Property

End Class


''' <summary>
''' Holds a batch ID and a supplier-assigned serial ID for one product instance. Both are optional
''' and either may be set alone, with a Nothing one omitted from the XML. TradeProductType keeps an
''' array of these, written as one element per instance.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeProductInstanceType

    Private batchIDField As IDType

    Private supplierAssignedSerialIDField As IDType

    Public Property BatchID() As IDType
        Get
            Return Me.batchIDField
        End Get
        Set(ByVal value As IDType)
            Me.batchIDField = value
        End Set
    End Property

    Public Property SupplierAssignedSerialID() As IDType
        Get
            Return Me.supplierAssignedSerialIDField
        End Get
        Set(ByVal value As IDType)
            Me.supplierAssignedSerialIDField = value
        End Set
    End Property

End Class

End Namespace
