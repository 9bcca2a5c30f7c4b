Namespace Version2_3_3_FacturX

    ''' <summary>
    ''' Holds the document-level settlement data of a trade transaction as a plain XML-mapped object
    ''' with no logic of its own. XmlSerializer reads and writes it by reflection, and each public
    ''' property becomes a child element in the namespace set on the type. Nothing is validated or
    ''' defaulted: after New every property is Nothing, and absent elements leave properties Nothing
    ''' on reading, so readers must null-check each one. DebuggerStepThroughAttribute makes the
    ''' debugger step over the accessors. The same attribute set is repeated on every class in this
    ''' file.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class HeaderTradeSettlementType

        ''' <summary>
        ''' An array marked with XmlElementAttribute is written as repeated sibling elements with no
        ''' wrapper. DuePayableAmount = {a, b} yields two DuePayableAmount elements in array order,
        ''' while Nothing or an empty array yields none. Without the attribute, XmlSerializer would
        ''' wrap the items in one container element whose children are named after the item type,
        ''' which changes the XML shape. The attribute also fixes the element name, so renaming the
        ''' property alone does not rename the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DuePayableAmount")>
        Public Property DuePayableAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceTypeCode")>
        Public Property CreditorReferenceTypeCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceType")>
        Public Property CreditorReferenceType() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceIssuerID")>
        Public Property CreditorReferenceIssuerID() As IDType()

        ''' <summary>
        ''' A single-valued property with no attribute takes its element name from the property
        ''' name, so renaming it renames the element. Nothing omits the element. Unlike the issuer
        ''' ID array above, it can hold only one value.
        ''' </summary>
        Public Property CreditorReferenceID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("PaymentReference")>
        Public Property PaymentReference() As TextType()

        ''' <summary>
        ''' The tax, invoice and payment currency codes are independent properties. Nothing here
        ''' checks that they agree, or that a matching currency exchange below is filled when they
        ''' differ, so that consistency rests on the code that fills the object.
        ''' </summary>
        Public Property TaxCurrencyCode() As CurrencyCodeType

        Public Property InvoiceCurrencyCode() As CurrencyCodeType

        Public Property PaymentCurrencyCode() As CurrencyCodeType

        Public Property InvoiceIssuerReference() As TextType

        Public Property InvoiceDateTime() As DateTimeType

        <System.Xml.Serialization.XmlElementAttribute("NextInvoiceDateTime")>
        Public Property NextInvoiceDateTime() As DateTimeType()

        Public Property CreditReasonCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("CreditReason")>
        Public Property CreditReason() As TextType()

        ''' <summary>
        ''' Each party role holds its own TradePartyType. If one instance is assigned to several
        ''' roles, XmlSerializer writes its full content once per role rather than as a shared
        ''' reference.
        ''' </summary>
        Public Property InvoicerTradeParty() As TradePartyType

        Public Property InvoiceeTradeParty() As TradePartyType

        Public Property PayeeTradeParty() As TradePartyType

        Public Property PayerTradeParty() As TradePartyType

        ''' <summary>
        ''' Tax, invoice and payment conversions are separate TradeCurrencyExchangeType holders, so
        ''' each can carry a different rate or be left Nothing independently.
        ''' </summary>
        Public Property TaxApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType

        Public Property InvoiceApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType

        Public Property PaymentApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementPaymentMeans")>
        Public Property SpecifiedTradeSettlementPaymentMeans() As TradeSettlementPaymentMeansType()

        ''' <summary>
        ''' ApplicableTradeTax and SubtotalCalculatedTradeTax share the item type TradeTaxType but
        ''' map to different element names. The array a tax breakdown is placed in decides which
        ''' element it appears under.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()

        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()

        <System.Xml.Serialization.XmlElementAttribute("SubtotalCalculatedTradeTax")>
        Public Property SubtotalCalculatedTradeTax() As TradeTaxType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")>
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")>
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()

        ''' <summary>
        ''' The monetary summation is a single stored object, not computed from the arrays around
        ''' it. Changing allowances, charges or taxes does not update it, so a caller that edits
        ''' those must recompute and reassign the summation itself.
        ''' </summary>
        Public Property SpecifiedTradeSettlementHeaderMonetarySummation() As TradeSettlementHeaderMonetarySummationType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
        Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()

        ''' <summary>
        ''' InvoiceReferencedDocument is an array here, while LineTradeSettlementType holds only
        ''' one. Code that copies between the two levels must pick one item or wrap a single value
        ''' in an array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InvoiceReferencedDocument")>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType()

        Public Property ProFormaInvoiceReferencedDocument() As ReferencedDocumentType

        Public Property LetterOfCreditReferencedDocument() As ReferencedDocumentType

        <System.Xml.Serialization.XmlElementAttribute("FactoringAgreementReferencedDocument")>
        Public Property FactoringAgreementReferencedDocument() As ReferencedDocumentType()

        <System.Xml.Serialization.XmlElementAttribute("FactoringListReferencedDocument")>
        Public Property FactoringListReferencedDocument() As ReferencedDocumentType()

        ''' <summary>
        ''' All four accounting-account properties are arrays at this level. On
        ''' LineTradeSettlementType only the receivable and sales accounts are arrays, and payable
        ''' and purchase hold one value each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PayableSpecifiedTradeAccountingAccount")>
        Public Property PayableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        <System.Xml.Serialization.XmlElementAttribute("PurchaseSpecifiedTradeAccountingAccount")>
        Public Property PurchaseSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        <System.Xml.Serialization.XmlElementAttribute("SalesSpecifiedTradeAccountingAccount")>
        Public Property SalesSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementFinancialCard")>
        Public Property SpecifiedTradeSettlementFinancialCard() As TradeSettlementFinancialCardType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedAdvancePayment")>
        Public Property SpecifiedAdvancePayment() As AdvancePaymentType()

        ''' <summary>
        ''' No Order setting is given on any member, so XmlSerializer emits elements in member order
        ''' as reflection reports it, which in practice is declaration order. This property is
        ''' therefore written after all other settlement elements. Moving a property changes where
        ''' its element lands in the output, which matters wherever the consuming schema fixes
        ''' element order.
        ''' </summary>
        Public Property UltimatePayeeTradeParty() As TradePartyType
    End Class

    ''' <summary>
    ''' Describes one conversion between a source and a target currency, with its rate, rate
    ''' date-time, market and supporting documents. It performs no conversion and only carries
    ''' ConversionRate. A caller turning 100 in the source currency into the target at a rate of 1.1
    ''' must multiply itself to get 110. The caller also decides how the two unit-basis numerics
    ''' apply to the rate. It is reachable from the header settlement and from
    ''' TradeAllowanceChargeType.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeCurrencyExchangeType

        Public Property SourceCurrencyCode() As CurrencyCodeType

        Public Property SourceUnitBasisNumeric() As NumericType

        Public Property TargetCurrencyCode() As CurrencyCodeType

        ''' <summary>
        ''' The target side is spelled with Base, while the source side uses Basis. No
        ''' XmlElementAttribute overrides it, so the element is written under this exact name, and
        ''' renaming it to match the source side would change the XML produced.
        ''' </summary>
        Public Property TargetUnitBaseNumeric() As NumericType

        Public Property MarketID() As IDType

        Public Property ConversionRate() As RateType

        Public Property ConversionRateDateTime() As DateTimeType

        ''' <summary>
        ''' Zero or more supporting documents, written as repeated AssociatedReferencedDocument
        ''' elements in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedReferencedDocument")>
        Public Property AssociatedReferencedDocument() As ReferencedDocumentType()
    End Class

    ''' <summary>
    ''' Holds one allowance or charge and is used by both the header and the line settlement arrays.
    ''' Allowances and charges share this class, so only the values it holds tell them apart.
    ''' Percent, basis and actual amount are stored side by side with no calculation. For 10 percent
    ''' on a basis of 200, the caller must set ActualAmount to 20 itself, and nothing checks that
    ''' the three agree.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeAllowanceChargeType

        Public Property ChargeIndicator() As IndicatorType

        Public Property ID() As IDType

        Public Property SequenceNumeric() As NumericType

        Public Property CalculationPercent() As PercentType

        Public Property BasisAmount() As AmountType

        Public Property BasisQuantity() As QuantityType

        Public Property PrepaidIndicator() As IndicatorType

        ''' <summary>
        ''' ActualAmount is an array, so more than one amount may be written. A reader that takes
        ''' only the first item ignores the rest.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()

        Public Property UnitBasisAmount() As AmountType

        Public Property ReasonCode() As AllowanceChargeReasonCodeType

        Public Property Reason() As TextType

        Public Property TypeCode() As AllowanceChargeIdentificationCodeType

        ''' <summary>
        ''' The tax categories this allowance or charge falls under, each written as its own
        ''' CategoryTradeTax element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CategoryTradeTax")>
        Public Property CategoryTradeTax() As TradeTaxType()

        ''' <summary>
        ''' An optional per-item conversion, separate from the header's exchange holders. Nothing
        ''' links the two, so they can carry different rates.
        ''' </summary>
        Public Property ActualTradeCurrencyExchange() As TradeCurrencyExchangeType
    End Class

    ''' <summary>
    ''' Holds one logistics service charge: its identity, descriptions, payment arrangement, tariff
    ''' and category codes, amounts, paying party role, calculation basis, locations and applied
    ''' taxes. It appears in both the header and the line settlement arrays. No amount is computed
    ''' from another, and applied and disbursement amounts are stored as given.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LogisticsServiceChargeType

        ''' <summary>
        ''' ID uses the dedicated FreightChargeTypeIDType rather than the general IDType, so
        ''' assigned values must be built as that type.
        ''' </summary>
        Public Property ID() As FreightChargeTypeIDType

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()

        Public Property PaymentArrangementCode() As TransportServicePaymentArrangementCodeType

        Public Property TariffClassCode() As FreightChargeTariffClassCodeType

        Public Property ChargeCategoryCode() As CodeType

        Public Property ServiceCategoryCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("DisbursementAmount")>
        Public Property DisbursementAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("AppliedAmount")>
        Public Property AppliedAmount() As AmountType()

        ''' <summary>
        ''' AllowanceCharge is plain text here, not a TradeAllowanceChargeType, so structured
        ''' allowance or charge data cannot be placed in it.
        ''' </summary>
        Public Property AllowanceCharge() As TextType

        Public Property PayingPartyRoleCode() As ChargePayingPartyRoleCodeType

        Public Property CalculationBasisCode() As LogisticsChargeCalculationBasisCodeType

        Public Property CalculationBasis() As TextType

        Public Property TransportPaymentMethodCode() As CodeType

        ''' <summary>
        ''' The payment-place, applied-from and applied-to locations are independent holders. One
        ''' LogisticsLocationType assigned to several of them is written in full at each.
        ''' </summary>
        Public Property PaymentPlaceLogisticsLocation() As LogisticsLocationType

        Public Property AppliedFromLogisticsLocation() As LogisticsLocationType

        Public Property AppliedToLogisticsLocation() As LogisticsLocationType

        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeTax")>
        Public Property AppliedTradeTax() As TradeTaxType()
    End Class

    ''' <summary>
    ''' Holds a price with its basis quantities, net-price indicators and a comparison method code.
    ''' ChargeAmount is single, while BasisQuantity and NetPriceIndicator are arrays. A price of 12
    ''' for a basis quantity of 3 is stored as those two values; any per-unit figure such as 4 is
    ''' left for the caller to compute.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ReferencePriceType

        Public Property ChargeAmount() As AmountType

        <System.Xml.Serialization.XmlElementAttribute("BasisQuantity")>
        Public Property BasisQuantity() As QuantityType()

        <System.Xml.Serialization.XmlElementAttribute("NetPriceIndicator")>
        Public Property NetPriceIndicator() As IndicatorType()

        Public Property ComparisonMethodCode() As CodeType
    End Class

    ''' <summary>
    ''' Holds a line nested under another line item, combining product identification with its own
    ''' agreement, delivery and settlement parts. ID is an array, so one sub-line may carry several
    ''' identifiers, each written as its own ID element.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SubordinateTradeLineItemType

        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()

        Public Property ResponseReasonCode() As CodeType

        Public Property CategoryCode() As CodeType

        ''' <summary>
        ''' SpecifiedReferencedProduct holds a single referenced product, whereas
        ''' ApplicableTradeProduct below allows several full trade products.
        ''' </summary>
        Public Property SpecifiedReferencedProduct() As ReferencedProductType

        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeProduct")>
        Public Property ApplicableTradeProduct() As TradeProductType()

        Public Property SpecifiedSubordinateLineTradeAgreement() As SubordinateLineTradeAgreementType

        Public Property SpecifiedSubordinateLineTradeDelivery() As SubordinateLineTradeDeliveryType

        Public Property SpecifiedSubordinateLineTradeSettlement() As SubordinateLineTradeSettlementType
    End Class

    ''' <summary>
    ''' Identifies a product by reference only. Every field is an array except the seller- and
    ''' buyer-assigned IDs, so at most one of each of those two is written. It is reachable from
    ''' TradeProductType's IncludedReferencedProduct and from SubordinateTradeLineItemType.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ReferencedProductType

        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()

        Public Property SellerAssignedID() As IDType

        Public Property BuyerAssignedID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("ManufacturerAssignedID")>
        Public Property ManufacturerAssignedID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("IndustryAssignedID")>
        Public Property IndustryAssignedID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("RelationshipTypeCode")>
        Public Property RelationshipTypeCode() As CodeType()

        ''' <summary>
        ''' UnitQuantity items are written in array order as repeated elements. No quantity
        ''' arithmetic happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UnitQuantity")>
        Public Property UnitQuantity() As QuantityType()
    End Class

    ''' <summary>
    ''' Holds the delivery facts for one line: quantities, weights, adjustments, packaging,
    ''' consignment, parties, supply chain events and delivery documents. Each quantity is stored
    ''' separately, so nothing derives one from another. A caller with 10 requested and 2
    ''' charge-free units must set BilledQuantity to 8 itself if that is the intent. The five event
    ''' holders share SupplyChainEventType, and only the property chosen decides which element an
    ''' event is written under.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LineTradeDeliveryType

        Public Property RequestedQuantity() As QuantityType

        Public Property ReceivedQuantity() As QuantityType

        Public Property BilledQuantity() As QuantityType

        Public Property ChargeFreeQuantity() As QuantityType

        Public Property PackageQuantity() As QuantityType

        Public Property ProductUnitQuantity() As QuantityType

        Public Property PerPackageUnitQuantity() As QuantityType

        ''' <summary>
        ''' Weights use MeasureType, while the counts above use QuantityType, so values are not
        ''' interchangeable between the two groups when assigning.
        ''' </summary>
        Public Property NetWeightMeasure() As MeasureType

        Public Property GrossWeightMeasure() As MeasureType

        Public Property TheoreticalWeightMeasure() As MeasureType

        Public Property DespatchedQuantity() As QuantityType

        ''' <summary>
        ''' Adjustments to what was delivered, one SpecifiedDeliveryAdjustment element per array
        ''' item, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedDeliveryAdjustment")>
        Public Property SpecifiedDeliveryAdjustment() As DeliveryAdjustmentType()

        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainPackaging")>
        Public Property IncludedSupplyChainPackaging() As SupplyChainPackagingType()

        Public Property RelatedSupplyChainConsignment() As SupplyChainConsignmentType

        ''' <summary>
        ''' The ship-to, ultimate ship-to and ship-from parties are separate holders, and leaving
        ''' any one Nothing omits only that element.
        ''' </summary>
        Public Property ShipToTradeParty() As TradePartyType

        Public Property UltimateShipToTradeParty() As TradePartyType

        Public Property ShipFromTradeParty() As TradePartyType

        Public Property ActualDespatchSupplyChainEvent() As SupplyChainEventType

        Public Property ActualPickUpSupplyChainEvent() As SupplyChainEventType

        Public Property RequestedDeliverySupplyChainEvent() As SupplyChainEventType

        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType

        Public Property ActualReceiptSupplyChainEvent() As SupplyChainEventType

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()

        ''' <summary>
        ''' Each named delivery-document holder is single, unlike AdditionalReferencedDocument
        ''' above, which may repeat.
        ''' </summary>
        Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType

        Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType

        Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType

        Public Property ConsumptionReportReferencedDocument() As ReferencedDocumentType

        Public Property PackingListReferencedDocument() As ReferencedDocumentType
    End Class

    ''' <summary>
    ''' Holds one adjustment on a delivery: a reason code, free-text reasons, amounts, a quantity
    ''' and a date-time. Reason and ActualAmount may repeat, while the code, quantity and date-time
    ''' hold one value each. No field is computed from another.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class DeliveryAdjustmentType

        Public Property ReasonCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("Reason")>
        Public Property Reason() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()

        Public Property ActualQuantity() As QuantityType

        Public Property ActualDateTime() As DateTimeType
    End Class

    ''' <summary>
    ''' Holds the settlement data for one line item, with taxes, allowances and charges, logistics
    ''' charges, payment terms, a line summation, documents, accounting accounts and financial
    ''' cards. It has no party or currency properties, unlike the header settlement. It only stores
    ''' values: line amounts are not rolled up into HeaderTradeSettlementType, so a caller changing
    ''' a line must update the header totals itself.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LineTradeSettlementType

        <System.Xml.Serialization.XmlElementAttribute("PaymentReference")>
        Public Property PaymentReference() As TextType()

        Public Property InvoiceIssuerReference() As TextType

        ''' <summary>
        ''' TotalAdjustmentAmount and DiscountIndicator are single values stored as given. Nothing
        ''' applies the adjustment to the line summation below.
        ''' </summary>
        Public Property TotalAdjustmentAmount() As AmountType

        Public Property DiscountIndicator() As IndicatorType

        Public Property InvoiceDateTime() As DateTimeType

        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()

        ''' <summary>
        ''' Reuses SpecifiedPeriodType, the same type as the header's billing period, so a line
        ''' period can be copied from the header by assigning the same instance. Both are then
        ''' written in full.
        ''' </summary>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()

        <System.Xml.Serialization.XmlElementAttribute("SubtotalCalculatedTradeTax")>
        Public Property SubtotalCalculatedTradeTax() As TradeTaxType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")>
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")>
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()

        ''' <summary>
        ''' A single summation object whose amount arrays are not computed from this line's
        ''' allowances, charges or taxes.
        ''' </summary>
        Public Property SpecifiedTradeSettlementLineMonetarySummation() As TradeSettlementLineMonetarySummationType

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
        Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()

        ''' <summary>
        ''' Singular here, so a line references at most one invoice document, unlike the header's
        ''' array.
        ''' </summary>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()

        ''' <summary>
        ''' Payable and purchase accounts hold one value at line level, while the receivable and
        ''' sales accounts below may repeat.
        ''' </summary>
        Public Property PayableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType

        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        Public Property PurchaseSpecifiedTradeAccountingAccount() As TradeAccountingAccountType

        <System.Xml.Serialization.XmlElementAttribute("SalesSpecifiedTradeAccountingAccount")>
        Public Property SalesSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementFinancialCard")>
        Public Property SpecifiedTradeSettlementFinancialCard() As TradeSettlementFinancialCardType()
    End Class

    ''' <summary>
    ''' Holds the monetary totals for one settlement line. Every property is an AmountType array
    ''' with a matching XmlElementAttribute. Each total may therefore be absent, where Nothing or an
    ''' empty array writes nothing, or repeated as sibling elements in array order. No total is
    ''' derived from another and nothing checks that they are consistent.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeSettlementLineMonetarySummationType

        <System.Xml.Serialization.XmlElementAttribute("LineTotalAmount")>
        Public Property LineTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("ChargeTotalAmount")>
        Public Property ChargeTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("AllowanceTotalAmount")>
        Public Property AllowanceTotalAmount() As AmountType()

        ''' <summary>
        ''' The tax basis is not derived from the totals above it. With a line total of 100, a
        ''' charge total of 5 and an allowance total of 10, nothing here produces 95; the caller
        ''' computes and assigns it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TaxBasisTotalAmount")>
        Public Property TaxBasisTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("TaxTotalAmount")>
        Public Property TaxTotalAmount() As AmountType()

        ''' <summary>
        ''' GrandTotalAmount is likewise stored as given. For a tax basis of 95 and tax of 19, the
        ''' caller must assign 114 itself if that is the intended total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>
        Public Property GrandTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("InformationAmount")>
        Public Property InformationAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("TotalAllowanceChargeAmount")>
        Public Property TotalAllowanceChargeAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("TotalRetailValueInformationAmount")>
        Public Property TotalRetailValueInformationAmount() As AmountType()

        ''' <summary>
        ''' The gross, net and including-taxes line totals are separate elements from
        ''' LineTotalAmount, and filling one leaves the others Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrossLineTotalAmount")>
        Public Property GrossLineTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("NetLineTotalAmount")>
        Public Property NetLineTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("NetIncludingTaxesLineTotalAmount")>
        Public Property NetIncludingTaxesLineTotalAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("ProductWeightLossInformationAmount")>
        Public Property ProductWeightLossInformationAmount() As AmountType()

        <System.Xml.Serialization.XmlElementAttribute("IncludingTaxesLineTotalAmount")>
        Public Property IncludingTaxesLineTotalAmount() As AmountType()
    End Class

    ''' <summary>
    ''' Describes a traded product in full: identifiers, names and descriptions, brand, physical
    ''' measures, characteristics, classifications, individual instances, origin countries, related
    ''' parties, attached files, referenced documents and notes. It is a pure container whose links
    ''' lead only to other container types. ProductClassificationType in turn can hold more
    ''' ProductCharacteristicType items. Unlike ReferencedProductType, most of its identifier
    ''' properties are singular.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeProductType

        Public Property ID() As IDType

        ''' <summary>
        ''' GlobalID may repeat, while the ID, seller, buyer, manufacturer, industry and model
        ''' identifiers each hold one value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()

        Public Property SellerAssignedID() As IDType

        Public Property BuyerAssignedID() As IDType

        Public Property ManufacturerAssignedID() As IDType

        Public Property IndustryAssignedID() As IDType

        Public Property ModelID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("TradeName")>
        Public Property TradeName() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("BatchID")>
        Public Property BatchID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("ProductGroupID")>
        Public Property ProductGroupID() As IDType()

        Public Property EndItemTypeCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("EndItemName")>
        Public Property EndItemName() As TextType()

        ''' <summary>
        ''' The area density and drained net weight measures are stored as given and are not linked
        ''' to the spatial dimensions further down.
        ''' </summary>
        Public Property AreaDensityMeasure() As MeasureType

        <System.Xml.Serialization.XmlElementAttribute("UseDescription")>
        Public Property UseDescription() As TextType()

        Public Property BrandName() As TextType

        Public Property SubBrandName() As TextType

        Public Property DrainedNetWeightMeasure() As MeasureType

        Public Property VariableMeasureIndicator() As IndicatorType

        Public Property ColourCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("ColourDescription")>
        Public Property ColourDescription() As TextType()

        Public Property Designation() As TextType

        ''' <summary>
        ''' The two formatted date-times use FormattedDateTimeType rather than DateTimeType, so
        ''' values for them must be built as that type.
        ''' </summary>
        Public Property FormattedCancellationAnnouncedLaunchDateTime() As FormattedDateTimeType

        Public Property FormattedLatestProductDataChangeDateTime() As FormattedDateTimeType

        <System.Xml.Serialization.XmlElementAttribute("ApplicableProductCharacteristic")>
        Public Property ApplicableProductCharacteristic() As ProductCharacteristicType()

        <System.Xml.Serialization.XmlElementAttribute("ApplicableMaterialGoodsCharacteristic")>
        Public Property ApplicableMaterialGoodsCharacteristic() As MaterialGoodsCharacteristicType()

        <System.Xml.Serialization.XmlElementAttribute("DesignatedProductClassification")>
        Public Property DesignatedProductClassification() As ProductClassificationType()

        ''' <summary>
        ''' One item per individual product instance, each a TradeProductInstanceType with its own
        ''' identifiers and dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IndividualTradeProductInstance")>
        Public Property IndividualTradeProductInstance() As TradeProductInstanceType()

        <System.Xml.Serialization.XmlElementAttribute("CertificationEvidenceReferenceReferencedDocument")>
        Public Property CertificationEvidenceReferenceReferencedDocument() As ReferencedDocumentType()

        <System.Xml.Serialization.XmlElementAttribute("InspectionReferenceReferencedDocument")>
        Public Property InspectionReferenceReferencedDocument() As ReferencedDocumentType()

        <System.Xml.Serialization.XmlElementAttribute("OriginTradeCountry")>
        Public Property OriginTradeCountry() As TradeCountryType()

        ''' <summary>
        ''' The nominal, minimum and maximum dimensions are independent holders. Nothing checks that
        ''' the minimum does not exceed the maximum.
        ''' </summary>
        Public Property LinearSpatialDimension() As SpatialDimensionType

        Public Property MinimumLinearSpatialDimension() As SpatialDimensionType

        Public Property MaximumLinearSpatialDimension() As SpatialDimensionType

        Public Property ManufacturerTradeParty() As TradePartyType

        <System.Xml.Serialization.XmlElementAttribute("PresentationSpecifiedBinaryFile")>
        Public Property PresentationSpecifiedBinaryFile() As SpecifiedBinaryFileType()

        <System.Xml.Serialization.XmlElementAttribute("MSDSReferenceReferencedDocument")>
        Public Property MSDSReferenceReferencedDocument() As ReferencedDocumentType()

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferenceReferencedDocument")>
        Public Property AdditionalReferenceReferencedDocument() As ReferencedDocumentType()

        Public Property LegalRightsOwnerTradeParty() As TradePartyType

        Public Property BrandOwnerTradeParty() As TradePartyType

        ''' <summary>
        ''' Products included in this one, held by reference. ReferencedProductType has no property
        ''' leading back to TradeProductType, so this nesting cannot loop through this path.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedReferencedProduct")>
        Public Property IncludedReferencedProduct() As ReferencedProductType()

        ''' <summary>
        ''' Free-form notes, each written as a repeated InformationNote element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InformationNote")>
        Public Property InformationNote() As NoteType()
    End Class

    ''' <summary>
    ''' Holds one product characteristic, identified by ID and TypeCode, with its value in one or
    ''' more forms: measures, text, codes, date-times, indicators or binary files. The class does
    ''' not restrict how many forms are filled. If several arrays are set, every item of each is
    ''' written as its own repeated element.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ProductCharacteristicType

        Public Property ID() As IDType

        Public Property TypeCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("ValueMeasure")>
        Public Property ValueMeasure() As MeasureType()

        Public Property MeasurementMethodCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("Value")>
        Public Property Value() As TextType()

        <System.Xml.Serialization.XmlElementAttribute("ValueCode")>
        Public Property ValueCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("ValueDateTime")>
        Public Property ValueDateTime() As DateTimeType()

        <System.Xml.Serialization.XmlElementAttribute("ValueIndicator")>
        Public Property ValueIndicator() As IndicatorType()

        ''' <summary>
        ''' MeasurementMethodCode and ContentTypeCode are single codes stored as given. Nothing here
        ''' checks them against the value arrays.
        ''' </summary>
        Public Property ContentTypeCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("ValueSpecifiedBinaryFile")>
        Public Property ValueSpecifiedBinaryFile() As SpecifiedBinaryFileType()
    End Class

    ''' <summary>
    ''' Places a product in a classification: a system identifier and names, class and subclass
    ''' codes, class names and class-level characteristics. ClassProductCharacteristic reuses
    ''' ProductCharacteristicType, so a classification can carry the same value forms as a product
    ''' characteristic.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class ProductClassificationType

        Public Property SystemID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("SystemName")>
        Public Property SystemName() As TextType()

        Public Property ClassCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("ClassName")>
        Public Property ClassName() As TextType()

        Public Property SubClassCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("ClassProductCharacteristic")>
        Public Property ClassProductCharacteristic() As ProductCharacteristicType()
    End Class

    ''' <summary>
    ''' Holds one individual instance of a product, with serial, batch, kanban and registration
    ''' identifiers, best-before, expiry and sell-by date-times, and a production event. Every field
    ''' is single, and nothing checks the order of the three dates.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeProductInstanceType

        Public Property GlobalSerialID() As IDType

        Public Property BatchID() As IDType

        Public Property KanbanID() As IDType

        Public Property SupplierAssignedSerialID() As IDType

        Public Property BestBeforeDateTime() As DateTimeType

        Public Property ExpiryDateTime() As DateTimeType

        Public Property SellByDateTime() As DateTimeType

        Public Property SerialID() As IDType

        Public Property RegistrationID() As IDType

        Public Property ProductionSupplyChainEvent() As SupplyChainEventType
    End Class

    ''' <summary>
    ''' A marketplace reference with a virtual flag, a website identifier and a sales method code.
    ''' All three values are single and each is omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedMarketplaceType

        Public Property VirtualIndicator() As IndicatorType

        Public Property WebsiteURIID() As IDType

        Public Property SalesMethodCode() As CodeType
    End Class

    ''' <summary>
    ''' Describes a period through start, end and completion date-times, a duration measure, several
    ''' indicators, an ID, a name, a sequence number and codes. The parts are independent, and
    ''' nothing checks that they agree. A start and end ten days apart with a duration of seven are
    ''' written exactly as given. Both settlement levels use it as BillingSpecifiedPeriod.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedPeriodType

        Public Property DurationMeasure() As MeasureType

        Public Property InclusiveIndicator() As IndicatorType

        Public Property Description() As TextType

        Public Property StartDateTime() As DateTimeType

        Public Property EndDateTime() As DateTimeType

        Public Property CompleteDateTime() As DateTimeType

        Public Property OpenIndicator() As IndicatorType

        Public Property SeasonalIndicator() As IndicatorType

        Public Property ID() As IDType

        Public Property Name() As TextType

        Public Property SequenceNumeric() As NumericType

        Public Property StartDateFlexibilityCode() As CodeType

        Public Property ContinuousIndicator() As IndicatorType

        Public Property PurposeCode() As CodeType
    End Class

    ''' <summary>
    ''' Describes a file: identity, title, author, version, name, URI, MIME, encoding and
    ''' character-set codes, access text, description, size and the embedded content.
    ''' IncludedBinaryObject is an array of BinaryObjectType, so content may appear in several
    ''' elements. None of the descriptive codes is checked against that content.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class SpecifiedBinaryFileType

        Public Property ID() As IDType

        Public Property Title() As TextType

        Public Property AuthorName() As TextType

        Public Property VersionID() As IDType

        Public Property FileName() As TextType

        Public Property URIID() As IDType

        Public Property MIMECode() As CodeType

        Public Property EncodingCode() As CodeType

        Public Property CharacterSetCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("IncludedBinaryObject")>
        Public Property IncludedBinaryObject() As BinaryObjectType()

        Public Property Access() As TextType

        Public Property Description() As TextType

        ''' <summary>
        ''' SizeMeasure is stored as given and is not computed from IncludedBinaryObject.
        ''' </summary>
        Public Property SizeMeasure() As MeasureType
    End Class

    ''' <summary>
    ''' Holds a group of work items that can nest into a tree. ItemGroupedWorkItem holds further
    ''' GroupedWorkItemType instances, and ItemBasicWorkItem holds leaf items. XmlSerializer walks
    ''' the whole tree when writing. An instance that contains itself, directly or through a
    ''' descendant group, makes serialization fail with a circular reference error instead of
    ''' producing output.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class GroupedWorkItemType

        Public Property ID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("PrimaryClassificationCode")>
        Public Property PrimaryClassificationCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("AlternativeClassificationCode")>
        Public Property AlternativeClassificationCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("Comment")>
        Public Property Comment() As TextType()

        Public Property TotalQuantity() As QuantityType

        Public Property Index() As TextType

        <System.Xml.Serialization.XmlElementAttribute("RequestedActionCode")>
        Public Property RequestedActionCode() As CodeType()

        Public Property PriceListItemID() As IDType

        Public Property ContractualLanguageCode() As CodeType

        ''' <summary>
        ''' Calculated prices for the group are carried, not derived from the prices of its items. A
        ''' caller summing child prices must assign the result here itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TotalCalculatedPrice")>
        Public Property TotalCalculatedPrice() As CalculatedPriceType()

        <System.Xml.Serialization.XmlElementAttribute("ItemBasicWorkItem")>
        Public Property ItemBasicWorkItem() As BasicWorkItemType()

        ''' <summary>
        ''' Status change records, each a RecordedStatusType with a condition code, the changer's
        ''' name and a time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ChangedRecordedStatus")>
        Public Property ChangedRecordedStatus() As RecordedStatusType()

        <System.Xml.Serialization.XmlElementAttribute("ItemGroupedWorkItem")>
        Public Property ItemGroupedWorkItem() As GroupedWorkItemType()
    End Class

    ''' <summary>
    ''' A leaf work item with the same identifying and classification fields as GroupedWorkItemType,
    ''' plus reference IDs, a quantity classification, unit prices and referenced files. It holds no
    ''' child work items, so the work-item tree ends at this type.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class BasicWorkItemType

        Public Property ID() As IDType

        <System.Xml.Serialization.XmlElementAttribute("ReferenceID")>
        Public Property ReferenceID() As IDType()

        <System.Xml.Serialization.XmlElementAttribute("PrimaryClassificationCode")>
        Public Property PrimaryClassificationCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("AlternativeClassificationCode")>
        Public Property AlternativeClassificationCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()

        <System.Xml.Serialization.XmlElementAttribute("Comment")>
        Public Property Comment() As TextType()

        Public Property TotalQuantity() As QuantityType

        <System.Xml.Serialization.XmlElementAttribute("TotalQuantityClassificationCode")>
        Public Property TotalQuantityClassificationCode() As CodeType()

        Public Property Index() As TextType

        <System.Xml.Serialization.XmlElementAttribute("RequestedActionCode")>
        Public Property RequestedActionCode() As CodeType()

        Public Property PriceListItemID() As IDType

        Public Property ContractualLanguageCode() As CodeType

        ''' <summary>
        ''' TotalCalculatedPrice and UnitCalculatedPrice are independent arrays. For a quantity of 4
        ''' at a unit price of 25, nothing sets a total of 100; the caller must.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TotalCalculatedPrice")>
        Public Property TotalCalculatedPrice() As CalculatedPriceType()

        <System.Xml.Serialization.XmlElementAttribute("UnitCalculatedPrice")>
        Public Property UnitCalculatedPrice() As CalculatedPriceType()

        <System.Xml.Serialization.XmlElementAttribute("ChangedRecordedStatus")>
        Public Property ChangedRecordedStatus() As RecordedStatusType()

        <System.Xml.Serialization.XmlElementAttribute("ReferencedSpecifiedBinaryFile")>
        Public Property ReferencedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
    End Class

    ''' <summary>
    ''' A price with a type code, one or more charge amounts and a basis quantity. Work items use it
    ''' for both total and unit prices, and ChargeAmount items are written as repeated elements.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class CalculatedPriceType

        Public Property TypeCode() As CodeType

        <System.Xml.Serialization.XmlElementAttribute("ChargeAmount")>
        Public Property ChargeAmount() As AmountType()

        Public Property BasisQuantity() As QuantityType
    End Class

    ''' <summary>
    ''' Holds one recorded status change: a condition code, the changer's name and the change time.
    ''' Each is single and omitted when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class RecordedStatusType

        Public Property ConditionCode() As CodeType

        Public Property ChangerName() As TextType

        Public Property ChangedDateTime() As DateTimeType
    End Class

End Namespace
