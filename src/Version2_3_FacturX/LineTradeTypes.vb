Namespace Version2_3_FacturX

    ''' <summary>
    ''' LineTradeDeliveryType carries the delivery side of one trade line: quantities and weights,
    ''' delivery adjustments, packaging, a consignment, three parties, supply chain events and
    ''' referenced documents. Each single-valued property becomes at most one element and each array
    ''' property a run of repeated elements, written in field declaration order. The class only
    ''' stores what callers assign or what the serializer reads; it computes nothing and checks no
    ''' value against another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LineTradeDeliveryType

        ''' <summary>
        ''' None of the seven QuantityType and three MeasureType parts is checked here: a
        ''' BilledQuantity of 10 with a DespatchedQuantity of 8, or a NetWeightMeasure above the
        ''' GrossWeightMeasure, is stored and written unchanged.
        ''' </summary>
        Private requestedQuantityField As QuantityType

        Private receivedQuantityField As QuantityType

        Private billedQuantityField As QuantityType

        ''' <summary>
        ''' ChargeFreeQuantity is its own element beside BilledQuantity; nothing subtracts it from
        ''' or adds it to the billed amount.
        ''' </summary>
        Private chargeFreeQuantityField As QuantityType

        Private packageQuantityField As QuantityType

        Private productUnitQuantityField As QuantityType

        Private perPackageUnitQuantityField As QuantityType

        Private netWeightMeasureField As MeasureType

        Private grossWeightMeasureField As MeasureType

        Private theoreticalWeightMeasureField As MeasureType

        ''' <summary>
        ''' DespatchedQuantity is declared after the three weight measures, so it is written after
        ''' TheoreticalWeightMeasure rather than with the other quantities; moving this field moves
        ''' the element.
        ''' </summary>
        Private despatchedQuantityField As QuantityType

        ''' <summary>
        ''' For each array field, Nothing and a zero-length array both write no element, and reading
        ''' a line without that element leaves the field Nothing rather than an empty array, so code
        ''' that loops over it must test for Nothing first.
        ''' </summary>
        Private specifiedDeliveryAdjustmentField() As DeliveryAdjustmentType

        Private includedSupplyChainPackagingField() As SupplyChainPackagingType

        Private relatedSupplyChainConsignmentField As SupplyChainConsignmentType

        ''' <summary>
        ''' ShipToTradeParty, UltimateShipToTradeParty and ShipFromTradeParty share TradePartyType
        ''' and differ only in element name, so a party assigned to the wrong property still
        ''' serializes without error, just under the wrong role.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        Private ultimateShipToTradePartyField As TradePartyType

        Private shipFromTradePartyField As TradePartyType

        ''' <summary>
        ''' The four actual events are single-valued, while the requested delivery and requested
        ''' despatch events are arrays that may repeat; all six use SupplyChainEventType and are
        ''' told apart only by element name.
        ''' </summary>
        Private actualDespatchSupplyChainEventField As SupplyChainEventType

        Private actualPickUpSupplyChainEventField As SupplyChainEventType

        Private requestedDeliverySupplyChainEventField() As SupplyChainEventType

        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        Private actualReceiptSupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' AdditionalReferencedDocument may repeat and is written before the five single
        ''' references; every reference shares ReferencedDocumentType, so the element name is the
        ''' only record of whether a document is a despatch advice, a delivery note or another kind.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        Private consumptionReportReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' RequestedDespatchSupplyChainEvent is declared between
        ''' ConsumptionReportReferencedDocument and PackingListReferencedDocument, so its elements
        ''' are written inside the run of references, not beside the other events.
        ''' </summary>
        Private requestedDespatchSupplyChainEventField() As SupplyChainEventType

        ''' <summary>
        ''' PackingListReferencedDocument is the last field and so the last child element of the
        ''' delivery.
        ''' </summary>
        Private packingListReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' As with every property in this file, the getter returns the stored object and the setter
        ''' keeps the caller's object itself, with no copy, so later changes to an assigned
        ''' QuantityType or array show up in what is written.
        ''' </summary>
        Public Property RequestedQuantity() As QuantityType
            Get
                Return Me.requestedQuantityField
            End Get
            Set
                Me.requestedQuantityField = Value
            End Set
        End Property

        Public Property ReceivedQuantity() As QuantityType
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = Value
            End Set
        End Property

        Public Property BilledQuantity() As QuantityType
            Get
                Return Me.billedQuantityField
            End Get
            Set
                Me.billedQuantityField = Value
            End Set
        End Property

        Public Property ChargeFreeQuantity() As QuantityType
            Get
                Return Me.chargeFreeQuantityField
            End Get
            Set
                Me.chargeFreeQuantityField = Value
            End Set
        End Property

        Public Property PackageQuantity() As QuantityType
            Get
                Return Me.packageQuantityField
            End Get
            Set
                Me.packageQuantityField = Value
            End Set
        End Property

        Public Property ProductUnitQuantity() As QuantityType
            Get
                Return Me.productUnitQuantityField
            End Get
            Set
                Me.productUnitQuantityField = Value
            End Set
        End Property

        Public Property PerPackageUnitQuantity() As QuantityType
            Get
                Return Me.perPackageUnitQuantityField
            End Get
            Set
                Me.perPackageUnitQuantityField = Value
            End Set
        End Property

        Public Property NetWeightMeasure() As MeasureType
            Get
                Return Me.netWeightMeasureField
            End Get
            Set
                Me.netWeightMeasureField = Value
            End Set
        End Property

        Public Property GrossWeightMeasure() As MeasureType
            Get
                Return Me.grossWeightMeasureField
            End Get
            Set
                Me.grossWeightMeasureField = Value
            End Set
        End Property

        Public Property TheoreticalWeightMeasure() As MeasureType
            Get
                Return Me.theoreticalWeightMeasureField
            End Get
            Set
                Me.theoreticalWeightMeasureField = Value
            End Set
        End Property

        Public Property DespatchedQuantity() As QuantityType
            Get
                Return Me.despatchedQuantityField
            End Get
            Set
                Me.despatchedQuantityField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlElementAttribute with the member's own name flattens the array: two adjustments
        ''' produce two consecutive SpecifiedDeliveryAdjustment elements directly inside the
        ''' delivery. Without it the serializer would add one SpecifiedDeliveryAdjustment wrapper
        ''' holding DeliveryAdjustmentType children, a different element structure.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedDeliveryAdjustment")>
        Public Property SpecifiedDeliveryAdjustment() As DeliveryAdjustmentType()
            Get
                Return Me.specifiedDeliveryAdjustmentField
            End Get
            Set
                Me.specifiedDeliveryAdjustmentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Packaging flattens the same way: an array of three writes three
        ''' IncludedSupplyChainPackaging elements in array order, right after the last
        ''' SpecifiedDeliveryAdjustment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainPackaging")>
        Public Property IncludedSupplyChainPackaging() As SupplyChainPackagingType()
            Get
                Return Me.includedSupplyChainPackagingField
            End Get
            Set
                Me.includedSupplyChainPackagingField = Value
            End Set
        End Property

        ''' <summary>
        ''' Only one RelatedSupplyChainConsignment can be held, however many packaging entries
        ''' precede it.
        ''' </summary>
        Public Property RelatedSupplyChainConsignment() As SupplyChainConsignmentType
            Get
                Return Me.relatedSupplyChainConsignmentField
            End Get
            Set
                Me.relatedSupplyChainConsignmentField = Value
            End Set
        End Property

        Public Property ShipToTradeParty() As TradePartyType
            Get
                Return Me.shipToTradePartyField
            End Get
            Set
                Me.shipToTradePartyField = Value
            End Set
        End Property

        Public Property UltimateShipToTradeParty() As TradePartyType
            Get
                Return Me.ultimateShipToTradePartyField
            End Get
            Set
                Me.ultimateShipToTradePartyField = Value
            End Set
        End Property

        Public Property ShipFromTradeParty() As TradePartyType
            Get
                Return Me.shipFromTradePartyField
            End Get
            Set
                Me.shipFromTradePartyField = Value
            End Set
        End Property

        ''' <summary>
        ''' ActualDespatchSupplyChainEvent and ActualPickUpSupplyChainEvent are written right after
        ''' ShipFromTradeParty and before the requested delivery events.
        ''' </summary>
        Public Property ActualDespatchSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDespatchSupplyChainEventField
            End Get
            Set
                Me.actualDespatchSupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualPickUpSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualPickUpSupplyChainEventField
            End Get
            Set
                Me.actualPickUpSupplyChainEventField = Value
            End Set
        End Property

        ''' <summary>
        ''' Requested delivery events may repeat, one element per array item in array order, and are
        ''' written between ActualPickUpSupplyChainEvent and ActualDeliverySupplyChainEvent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDeliverySupplyChainEvent")>
        Public Property RequestedDeliverySupplyChainEvent() As SupplyChainEventType()
            Get
                Return Me.requestedDeliverySupplyChainEventField
            End Get
            Set
                Me.requestedDeliverySupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDeliverySupplyChainEventField
            End Get
            Set
                Me.actualDeliverySupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualReceiptSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualReceiptSupplyChainEventField
            End Get
            Set
                Me.actualReceiptSupplyChainEventField = Value
            End Set
        End Property

        ''' <summary>
        ''' This AdditionalReferencedDocument uses the same element name as the one in
        ''' LineTradeSettlementType; the parent element keeps them apart, the two arrays are
        ''' independent, and assigning one does not fill the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set
                Me.additionalReferencedDocumentField = Value
            End Set
        End Property

        Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.despatchAdviceReferencedDocumentField
            End Get
            Set
                Me.despatchAdviceReferencedDocumentField = Value
            End Set
        End Property

        Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.receivingAdviceReferencedDocumentField
            End Get
            Set
                Me.receivingAdviceReferencedDocumentField = Value
            End Set
        End Property

        Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.deliveryNoteReferencedDocumentField
            End Get
            Set
                Me.deliveryNoteReferencedDocumentField = Value
            End Set
        End Property

        Public Property ConsumptionReportReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.consumptionReportReferencedDocumentField
            End Get
            Set
                Me.consumptionReportReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' With the flattening attribute, each requested despatch event becomes a
        ''' RequestedDespatchSupplyChainEvent element placed after
        ''' ConsumptionReportReferencedDocument, as the field order sets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDespatchSupplyChainEvent")>
        Public Property RequestedDespatchSupplyChainEvent() As SupplyChainEventType()
            Get
                Return Me.requestedDespatchSupplyChainEventField
            End Get
            Set
                Me.requestedDespatchSupplyChainEventField = Value
            End Set
        End Property

        Public Property PackingListReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.packingListReferencedDocumentField
            End Get
            Set
                Me.packingListReferencedDocumentField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DeliveryAdjustmentType describes one adjustment to a line's delivery: at most one
    ''' ReasonCode, any number of Reason texts and ActualAmount values, then at most one
    ''' ActualQuantity and ActualDateTime, written in that order. It holds the values as given and
    ''' relates none of them to the quantities of the enclosing LineTradeDeliveryType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class DeliveryAdjustmentType

        Private reasonCodeField As CodeType

        ''' <summary>
        ''' Reason may repeat while ReasonCode cannot, so several texts can accompany one code;
        ''' nothing matches the number of texts to anything.
        ''' </summary>
        Private reasonField() As TextType

        ''' <summary>
        ''' ActualAmount may repeat; for example an array of two AmountType values writes two
        ''' ActualAmount elements before ActualQuantity, and nothing here adds them up.
        ''' </summary>
        Private actualAmountField() As AmountType

        Private actualQuantityField As QuantityType

        Private actualDateTimeField As DateTimeType

        Public Property ReasonCode() As CodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' The element name given here keeps each reason as its own Reason element with no wrapper;
        ''' reading three Reason elements yields a three-item array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Reason")>
        Public Property Reason() As TextType()
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()
            Get
                Return Me.actualAmountField
            End Get
            Set
                Me.actualAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' ActualQuantity is a single QuantityType, so an adjustment cannot carry several
        ''' quantities the way it can carry several amounts.
        ''' </summary>
        Public Property ActualQuantity() As QuantityType
            Get
                Return Me.actualQuantityField
            End Get
            Set
                Me.actualQuantityField = Value
            End Set
        End Property

        Public Property ActualDateTime() As DateTimeType
            Get
                Return Me.actualDateTimeField
            End Get
            Set
                Me.actualDateTimeField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' LineTradeSettlementType holds the settlement side of one trade line: payment references,
    ''' taxes, billing period, allowances and charges, logistics charges, payment terms, the line
    ''' monetary summation, financial adjustments, referenced documents, accounting accounts and
    ''' financial cards. Thirteen parts are arrays that flatten into repeated elements; the seven
    ''' single-valued parts are InvoiceIssuerReference, TotalAdjustmentAmount, DiscountIndicator,
    ''' InvoiceDateTime, BillingSpecifiedPeriod, the summation and InvoiceReferencedDocument.
    ''' Nothing here computes totals or taxes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LineTradeSettlementType

        ''' <summary>
        ''' PaymentReference may repeat while InvoiceIssuerReference is single, so a line can carry
        ''' several payment references but at most one issuer reference.
        ''' </summary>
        Private paymentReferenceField() As TextType

        Private invoiceIssuerReferenceField As TextType

        ''' <summary>
        ''' TotalAdjustmentAmount is a single AmountType that nothing here derives from
        ''' SpecifiedFinancialAdjustment or SpecifiedTradeAllowanceCharge; it is written as
        ''' assigned.
        ''' </summary>
        Private totalAdjustmentAmountField As AmountType

        Private discountIndicatorField As IndicatorType

        Private invoiceDateTimeField As DateTimeType

        ''' <summary>
        ''' ApplicableTradeTax and SubtotalCalculatedTradeTax share TradeTaxType but are written
        ''' apart, with BillingSpecifiedPeriod and SpecifiedTradeAllowanceCharge between them; only
        ''' the element name tells a reader which list a tax belongs to.
        ''' </summary>
        Private applicableTradeTaxField() As TradeTaxType

        Private billingSpecifiedPeriodField As SpecifiedPeriodType

        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Private subtotalCalculatedTradeTaxField() As TradeTaxType

        Private specifiedLogisticsServiceChargeField() As LogisticsServiceChargeType

        Private specifiedTradePaymentTermsField() As TradePaymentTermsType

        ''' <summary>
        ''' The monetary summation is a single element whose own amounts are arrays, so one
        ''' summation can hold several values per total.
        ''' </summary>
        Private specifiedTradeSettlementLineMonetarySummationField As TradeSettlementLineMonetarySummationType

        Private specifiedFinancialAdjustmentField() As FinancialAdjustmentType

        ''' <summary>
        ''' InvoiceReferencedDocument is single and written just before the repeating
        ''' AdditionalReferencedDocument elements; both use ReferencedDocumentType.
        ''' </summary>
        Private invoiceReferencedDocumentField As ReferencedDocumentType

        Private additionalReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' The four accounting account arrays share TradeAccountingAccountType and are written
        ''' payable, receivable, purchase, sales; the element name alone records the role, and
        ''' nothing stops the same account object from being placed in more than one array.
        ''' </summary>
        Private payableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private purchaseSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private salesSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        ''' <summary>
        ''' SpecifiedTradeSettlementFinancialCard is the last field, so card elements close the
        ''' settlement.
        ''' </summary>
        Private specifiedTradeSettlementFinancialCardField() As TradeSettlementFinancialCardType

        ''' <summary>
        ''' As in LineTradeDeliveryType, the named XmlElementAttribute writes each array item as its
        ''' own PaymentReference element with no wrapper, and the getter and setter pass the array
        ''' by reference without copying.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PaymentReference")>
        Public Property PaymentReference() As TextType()
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                Me.paymentReferenceField = Value
            End Set
        End Property

        Public Property InvoiceIssuerReference() As TextType
            Get
                Return Me.invoiceIssuerReferenceField
            End Get
            Set
                Me.invoiceIssuerReferenceField = Value
            End Set
        End Property

        Public Property TotalAdjustmentAmount() As AmountType
            Get
                Return Me.totalAdjustmentAmountField
            End Get
            Set
                Me.totalAdjustmentAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' DiscountIndicator is single and written after TotalAdjustmentAmount; nothing here links
        ''' it to the allowance and charge entries.
        ''' </summary>
        Public Property DiscountIndicator() As IndicatorType
            Get
                Return Me.discountIndicatorField
            End Get
            Set
                Me.discountIndicatorField = Value
            End Set
        End Property

        Public Property InvoiceDateTime() As DateTimeType
            Get
                Return Me.invoiceDateTimeField
            End Get
            Set
                Me.invoiceDateTimeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set
                Me.applicableTradeTaxField = Value
            End Set
        End Property

        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.billingSpecifiedPeriodField
            End Get
            Set
                Me.billingSpecifiedPeriodField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set
                Me.specifiedTradeAllowanceChargeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SubtotalCalculatedTradeTax")>
        Public Property SubtotalCalculatedTradeTax() As TradeTaxType()
            Get
                Return Me.subtotalCalculatedTradeTaxField
            End Get
            Set
                Me.subtotalCalculatedTradeTaxField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")>
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()
            Get
                Return Me.specifiedLogisticsServiceChargeField
            End Get
            Set
                Me.specifiedLogisticsServiceChargeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Payment terms may repeat and follow SpecifiedLogisticsServiceCharge; items are written
        ''' in array order and read back in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")>
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()
            Get
                Return Me.specifiedTradePaymentTermsField
            End Get
            Set
                Me.specifiedTradePaymentTermsField = Value
            End Set
        End Property

        Public Property SpecifiedTradeSettlementLineMonetarySummation() As TradeSettlementLineMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementLineMonetarySummationField
            End Get
            Set
                Me.specifiedTradeSettlementLineMonetarySummationField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
        Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()
            Get
                Return Me.specifiedFinancialAdjustmentField
            End Get
            Set
                Me.specifiedFinancialAdjustmentField = Value
            End Set
        End Property

        Public Property InvoiceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.invoiceReferencedDocumentField
            End Get
            Set
                Me.invoiceReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set
                Me.additionalReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PayableSpecifiedTradeAccountingAccount")>
        Public Property PayableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.payableSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.payableSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.receivableSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PurchaseSpecifiedTradeAccountingAccount")>
        Public Property PurchaseSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.purchaseSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.purchaseSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SalesSpecifiedTradeAccountingAccount")>
        Public Property SalesSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.salesSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.salesSpecifiedTradeAccountingAccountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementFinancialCard")>
        Public Property SpecifiedTradeSettlementFinancialCard() As TradeSettlementFinancialCardType()
            Get
                Return Me.specifiedTradeSettlementFinancialCardField
            End Get
            Set
                Me.specifiedTradeSettlementFinancialCardField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TradeSettlementLineMonetarySummationType groups the line's amounts as thirteen arrays of
    ''' AmountType, written in declaration order from LineTotalAmount to
    ''' ProductWeightLossInformationAmount. It stores amounts and performs no arithmetic: with a
    ''' LineTotalAmount of 100 and a TaxTotalAmount of 20, GrandTotalAmount stays Nothing until a
    ''' caller assigns 120 itself. Every total, even a single value, must be assigned as an array,
    ''' for example a one-item array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradeSettlementLineMonetarySummationType

        ''' <summary>
        ''' Each array flattens: LineTotalAmount set to two items writes two LineTotalAmount
        ''' elements in array order, and set to Nothing or to a zero-length array writes none.
        ''' </summary>
        Private lineTotalAmountField() As AmountType

        Private chargeTotalAmountField() As AmountType

        Private allowanceTotalAmountField() As AmountType

        Private taxBasisTotalAmountField() As AmountType

        Private taxTotalAmountField() As AmountType

        ''' <summary>
        ''' GrandTotalAmount and TaxBasisTotalAmount are not derived from LineTotalAmount or
        ''' TaxTotalAmount; if a caller updates one, the others keep their old values until assigned
        ''' again.
        ''' </summary>
        Private grandTotalAmountField() As AmountType

        Private informationAmountField() As AmountType

        ''' <summary>
        ''' TotalAllowanceChargeAmount is separate from ChargeTotalAmount and AllowanceTotalAmount;
        ''' nothing nets one against the other or checks that it matches their difference.
        ''' </summary>
        Private totalAllowanceChargeAmountField() As AmountType

        Private totalRetailValueInformationAmountField() As AmountType

        ''' <summary>
        ''' GrossLineTotalAmount, NetLineTotalAmount and NetIncludingTaxesLineTotalAmount are
        ''' declared after the information amounts, so they are written after
        ''' TotalRetailValueInformationAmount, not beside LineTotalAmount.
        ''' </summary>
        Private grossLineTotalAmountField() As AmountType

        Private netLineTotalAmountField() As AmountType

        Private netIncludingTaxesLineTotalAmountField() As AmountType

        Private productWeightLossInformationAmountField() As AmountType

        ''' <summary>
        ''' The element name given to each XmlElementAttribute matches its property, so renaming a
        ''' property leaves the written element name unchanged, while changing the attribute's
        ''' string changes it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LineTotalAmount")>
        Public Property LineTotalAmount() As AmountType()
            Get
                Return Me.lineTotalAmountField
            End Get
            Set
                Me.lineTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChargeTotalAmount")>
        Public Property ChargeTotalAmount() As AmountType()
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set
                Me.chargeTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AllowanceTotalAmount")>
        Public Property AllowanceTotalAmount() As AmountType()
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set
                Me.allowanceTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TaxBasisTotalAmount")>
        Public Property TaxBasisTotalAmount() As AmountType()
            Get
                Return Me.taxBasisTotalAmountField
            End Get
            Set
                Me.taxBasisTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TaxTotalAmount")>
        Public Property TaxTotalAmount() As AmountType()
            Get
                Return Me.taxTotalAmountField
            End Get
            Set
                Me.taxTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>
        Public Property GrandTotalAmount() As AmountType()
            Get
                Return Me.grandTotalAmountField
            End Get
            Set
                Me.grandTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("InformationAmount")>
        Public Property InformationAmount() As AmountType()
            Get
                Return Me.informationAmountField
            End Get
            Set
                Me.informationAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TotalAllowanceChargeAmount")>
        Public Property TotalAllowanceChargeAmount() As AmountType()
            Get
                Return Me.totalAllowanceChargeAmountField
            End Get
            Set
                Me.totalAllowanceChargeAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TotalRetailValueInformationAmount")>
        Public Property TotalRetailValueInformationAmount() As AmountType()
            Get
                Return Me.totalRetailValueInformationAmountField
            End Get
            Set
                Me.totalRetailValueInformationAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("GrossLineTotalAmount")>
        Public Property GrossLineTotalAmount() As AmountType()
            Get
                Return Me.grossLineTotalAmountField
            End Get
            Set
                Me.grossLineTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NetLineTotalAmount")>
        Public Property NetLineTotalAmount() As AmountType()
            Get
                Return Me.netLineTotalAmountField
            End Get
            Set
                Me.netLineTotalAmountField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NetIncludingTaxesLineTotalAmount")>
        Public Property NetIncludingTaxesLineTotalAmount() As AmountType()
            Get
                Return Me.netIncludingTaxesLineTotalAmountField
            End Get
            Set
                Me.netIncludingTaxesLineTotalAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' ProductWeightLossInformationAmount is last in declaration order and so the last element
        ''' written in the summation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProductWeightLossInformationAmount")>
        Public Property ProductWeightLossInformationAmount() As AmountType()
            Get
                Return Me.productWeightLossInformationAmountField
            End Get
            Set
                Me.productWeightLossInformationAmountField = Value
            End Set
        End Property
    End Class

End Namespace
