' Holds the agreement-level data of a trade document as an object graph that XmlSerializer reads
' and writes: parties as TradePartyType, document references as ReferencedDocumentType, plus
' delivery terms, a procuring project, a pricing-base location and free-text references. Every
' member is a plain field behind a pass-through property, so the class enforces no required
' members, counts or cross-field rules. A reference left Nothing is omitted from the XML.
' Properties without attributes become one child element named after the property, array
' properties tagged with XmlElementAttribute become repeated sibling elements with no wrapper, and
' child elements follow property declaration order.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class HeaderTradeAgreementType

    ''' <summary>
    ''' Each array entry becomes its own Reference element directly under this one. Nothing and an
    ''' empty array both write no Reference elements.
    ''' </summary>
    Private referenceField() As TextType

    ''' <summary>
    ''' BuyerReference is a single TextType, while Reference above is repeatable. Both are free
    ''' text, and the class imposes no format on either.
    ''' </summary>
    Private buyerReferenceField As TextType

    ''' <summary>
    ''' Seller and buyer share TradePartyType, so only the property that holds a party gives its
    ''' role. XmlSerializer does not track shared references, so one instance assigned to two roles
    ''' is written out twice in full.
    ''' </summary>
    Private sellerTradePartyField As TradePartyType

    Private buyerTradePartyField As TradePartyType

    Private salesAgentTradePartyField As TradePartyType

    ''' <summary>
    ''' Unlike the other parties, the buyer requisitioner is an array, so several
    ''' BuyerRequisitionerTradeParty elements can appear one after another.
    ''' </summary>
    Private buyerRequisitionerTradePartyField() As TradePartyType

    ''' <summary>
    ''' The accountant, tax representative and end-user parties are optional single elements, each
    ''' omitted while its field is Nothing.
    ''' </summary>
    Private buyerAssignedAccountantTradePartyField As TradePartyType

    Private sellerAssignedAccountantTradePartyField As TradePartyType

    Private buyerTaxRepresentativeTradePartyField As TradePartyType

    Private sellerTaxRepresentativeTradePartyField As TradePartyType

    Private productEndUserTradePartyField As TradePartyType

    ''' <summary>
    ''' Delivery terms nest as a TradeDeliveryTermsType, whose code members carry their own
    ''' listAgencyID attributes under the Specified rule.
    ''' </summary>
    Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType

    ''' <summary>
    ''' Each order, quotation, contract and similar reference has its own single
    ''' ReferencedDocumentType property. The element name, not anything inside the document object,
    ''' marks which kind of reference it is.
    ''' </summary>
    Private sellerOrderReferencedDocumentField As ReferencedDocumentType

    Private buyerOrderReferencedDocumentField As ReferencedDocumentType

    Private quotationReferencedDocumentField As ReferencedDocumentType

    Private orderResponseReferencedDocumentField As ReferencedDocumentType

    Private contractReferencedDocumentField As ReferencedDocumentType

    ''' <summary>
    ''' Demand forecast, supply instruction, promotional deal and price list references follow the
    ''' same single-element pattern, so each appears at most once.
    ''' </summary>
    Private demandForecastReferencedDocumentField As ReferencedDocumentType

    Private supplyInstructionReferencedDocumentField As ReferencedDocumentType

    Private promotionalDealReferencedDocumentField As ReferencedDocumentType

    Private priceListReferencedDocumentField As ReferencedDocumentType

    ''' <summary>
    ''' Additional, requisitioner, purchase-conditions and ultimate-customer-order references are
    ''' arrays, written as repeated elements named by their XmlElementAttribute strings.
    ''' </summary>
    Private additionalReferencedDocumentField() As ReferencedDocumentType

    Private requisitionerReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' Its property is declared after the requisitioner references rather than with the other
    ''' parties, so BuyerAgentTradeParty is written after RequisitionerReferencedDocument. Moving
    ''' that property changes the element order in the output.
    ''' </summary>
    Private buyerAgentTradePartyField As TradePartyType

    Private purchaseConditionsReferencedDocumentField() As ReferencedDocumentType

    Private specifiedProcuringProjectField As ProcuringProjectType

    Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' Last declared member, so PricingBaseApplicableLogisticsLocation is the final child element
    ''' written when set.
    ''' </summary>
    Private pricingBaseApplicableLogisticsLocationField As LogisticsLocationType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Reference")>
    Public Property Reference() As TextType()
        Get
            ' Returns the stored array itself, so callers can change entries in place and the
            ' change shows up on the next serialization.
            Return Me.referenceField
        End Get
        Set(value As TextType())
            ' Keeps the caller's array reference rather than a copy. Every array property in this
            ' class stores its value the same way.
            Me.referenceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerReference() As TextType
        Get
            Return Me.buyerReferenceField
        End Get
        Set(value As TextType)
            Me.buyerReferenceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SellerTradeParty() As TradePartyType
        Get
            Return Me.sellerTradePartyField
        End Get
        Set(value As TradePartyType)
            ' Any TradePartyType is accepted, including Nothing, which removes the
            ' SellerTradeParty element from the output. Nothing here requires a seller to be
            ' present.
            Me.sellerTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerTradeParty() As TradePartyType
        Get
            Return Me.buyerTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.buyerTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SalesAgentTradeParty() As TradePartyType
        Get
            Return Me.salesAgentTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.salesAgentTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BuyerRequisitionerTradeParty")>
    Public Property BuyerRequisitionerTradeParty() As TradePartyType()
        Get
            Return Me.buyerRequisitionerTradePartyField
        End Get
        Set(value As TradePartyType())
            Me.buyerRequisitionerTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerAssignedAccountantTradeParty() As TradePartyType
        Get
            Return Me.buyerAssignedAccountantTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.buyerAssignedAccountantTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SellerAssignedAccountantTradeParty() As TradePartyType
        Get
            Return Me.sellerAssignedAccountantTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.sellerAssignedAccountantTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerTaxRepresentativeTradeParty() As TradePartyType
        Get
            Return Me.buyerTaxRepresentativeTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.buyerTaxRepresentativeTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SellerTaxRepresentativeTradeParty() As TradePartyType
        Get
            Return Me.sellerTaxRepresentativeTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.sellerTaxRepresentativeTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductEndUserTradeParty() As TradePartyType
        Get
            Return Me.productEndUserTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.productEndUserTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ApplicableTradeDeliveryTerms() As TradeDeliveryTermsType
        Get
            ' Returns Nothing until a TradeDeliveryTermsType is assigned. No instance is created
            ' on first access.
            Return Me.applicableTradeDeliveryTermsField
        End Get
        Set(value As TradeDeliveryTermsType)
            Me.applicableTradeDeliveryTermsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SellerOrderReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.sellerOrderReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.sellerOrderReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.buyerOrderReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.buyerOrderReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property QuotationReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.quotationReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.quotationReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property OrderResponseReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.orderResponseReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.orderResponseReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ContractReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.contractReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.contractReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DemandForecastReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.demandForecastReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.demandForecastReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SupplyInstructionReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.supplyInstructionReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.supplyInstructionReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PromotionalDealReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.promotionalDealReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.promotionalDealReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PriceListReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.priceListReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType)
            Me.priceListReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
    Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.additionalReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType())
            ' A Nothing entry inside the array is skipped when writing, so it does not produce an
            ' empty AdditionalReferencedDocument element.
            Me.additionalReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RequisitionerReferencedDocument")>
    Public Property RequisitionerReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.requisitionerReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType())
            Me.requisitionerReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuyerAgentTradeParty() As TradePartyType
        Get
            Return Me.buyerAgentTradePartyField
        End Get
        Set(value As TradePartyType)
            Me.buyerAgentTradePartyField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PurchaseConditionsReferencedDocument")>
    Public Property PurchaseConditionsReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.purchaseConditionsReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType())
            Me.purchaseConditionsReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SpecifiedProcuringProject() As ProcuringProjectType
        Get
            Return Me.specifiedProcuringProjectField
        End Get
        Set(value As ProcuringProjectType)
            ' Setting Nothing drops the whole SpecifiedProcuringProject element, including its ID,
            ' Description and Name.
            Me.specifiedProcuringProjectField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("UltimateCustomerOrderReferencedDocument")>
    Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.ultimateCustomerOrderReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType())
            Me.ultimateCustomerOrderReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PricingBaseApplicableLogisticsLocation() As LogisticsLocationType
        Get
            Return Me.pricingBaseApplicableLogisticsLocationField
        End Get
        Set(value As LogisticsLocationType)
            Me.pricingBaseApplicableLogisticsLocationField = value
        End Set
    End Property
End Class

End Namespace
