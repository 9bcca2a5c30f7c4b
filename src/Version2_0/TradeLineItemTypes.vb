Namespace Version2_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class SupplyChainTradeLineItemType

        ''' <summary>
        ''' SupplyChainTradeLineItemType ties one line item to five child objects: line document,
        ''' product, agreement, delivery and settlement. Each field keeps a plain reference, and the
        ''' properties neither copy nor check what they receive. One object assigned to two lines is
        ''' therefore shared by both, and a child left as Nothing is simply not written by
        ''' XmlSerializer.
        ''' </summary>
        Private associatedDocumentLineDocumentField As DocumentLineDocumentType
        Private specifiedTradeProductField As TradeProductType
        Private specifiedLineTradeAgreementField As LineTradeAgreementType
        Private specifiedLineTradeDeliveryField As LineTradeDeliveryType
        ''' <summary>
        ''' The Serializable attribute makes runtime serialization capture these fields, while
        ''' XmlSerializer works through the public properties. Renaming a field matters to the
        ''' former, and renaming a property matters to the latter.
        ''' </summary>
        Private specifiedLineTradeSettlementField As LineTradeSettlementType

        '''<remarks/>
        Public Property AssociatedDocumentLineDocument() As DocumentLineDocumentType
            Get
                ' No property in this class has an XmlElement attribute, so each child element is
                ' named after its property. XmlSerializer emits them in the order the properties
                ' are declared, and that order has to match the sequence the schema expects.
                Return Me.associatedDocumentLineDocumentField
            End Get
            Set(value As DocumentLineDocumentType)
                Me.associatedDocumentLineDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeProduct() As TradeProductType
            Get
                Return Me.specifiedTradeProductField
            End Get
            Set(value As TradeProductType)
                Me.specifiedTradeProductField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeAgreement() As LineTradeAgreementType
            Get
                Return Me.specifiedLineTradeAgreementField
            End Get
            Set(value As LineTradeAgreementType)
                Me.specifiedLineTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeDelivery() As LineTradeDeliveryType
            Get
                Return Me.specifiedLineTradeDeliveryField
            End Get
            Set(value As LineTradeDeliveryType)
                ' Delivery and settlement are separate objects even though both describe the same
                ' line. This class does not reconcile quantities in one with amounts in the other.
                Me.specifiedLineTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeSettlement() As LineTradeSettlementType
            Get
                Return Me.specifiedLineTradeSettlementField
            End Get
            Set(value As LineTradeSettlementType)
                ' DebuggerStepThrough on the class makes the debugger step over this setter
                ' instead of into it, as it does for every accessor in this file.
                Me.specifiedLineTradeSettlementField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DocumentLineDocumentType

        ''' <summary>
        ''' DocumentLineDocumentType describes the line itself: its identifier, a status, a reason
        ''' for that status and any number of notes. The identifier, status and reason are single
        ''' optional children, and only the notes repeat.
        ''' </summary>
        Private lineIDField As IDType
        ''' <summary>
        ''' The status uses LineStatusCodeType, declared below with a token-typed text value,
        ''' whereas the reason code uses the general CodeType.
        ''' </summary>
        Private lineStatusCodeField As LineStatusCodeType
        Private lineStatusReasonCodeField As CodeType
        ''' <summary>
        ''' XmlElement("IncludedNote") on the property writes each array entry as its own
        ''' IncludedNote sibling with no wrapping element. A Nothing or zero-length array produces
        ''' no IncludedNote elements at all.
        ''' </summary>
        Private includedNoteField() As NoteType

        '''<remarks/>
        Public Property LineID() As IDType
            Get
                Return Me.lineIDField
            End Get
            Set(value As IDType)
                Me.lineIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineStatusCode() As LineStatusCodeType
            Get
                ' Nothing here means no LineStatusCode element was present when the object was
                ' read, or that none will be written.
                Return Me.lineStatusCodeField
            End Get
            Set(value As LineStatusCodeType)
                Me.lineStatusCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineStatusReasonCode() As CodeType
            Get
                Return Me.lineStatusReasonCodeField
            End Get
            Set(value As CodeType)
                Me.lineStatusReasonCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedNote")> _
        Public Property IncludedNote() As NoteType()
            Get
                ' The getter returns the stored array, not a copy, so assigning into its slots
                ' changes this object directly. .NET arrays have a fixed length, so adding a note
                ' needs a new array passed to the setter.
                Return Me.includedNoteField
            End Get
            Set(value As NoteType())
                Me.includedNoteField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class LineStatusCodeType

        ''' <summary>
        ''' LineStatusCodeType has no child elements or attributes; its entire content is this
        ''' string, written as the element's text. DataType token maps it to xs:token. Unlike the
        ''' other classes here, the type is placed in the QualifiedDataType namespace.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' The setter stores the string as given and does not check it against a code list
                ' or trim it, so any validation has to happen before assignment.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeProductType

        ''' <summary>
        ''' TradeProductType can identify a product in up to three independent ways, as global,
        ''' seller-assigned and buyer-assigned IDs, all of the same IDType. This class requires none
        ''' of them and keeps them in no relation to one another.
        ''' </summary>
        Private globalIDField As IDType
        Private sellerAssignedIDField As IDType
        Private buyerAssignedIDField As IDType
        ''' <summary>
        ''' Name and Description are separate TextType children. Both may be set, either may be
        ''' Nothing, and neither falls back to the other.
        ''' </summary>
        Private nameField As TextType
        Private descriptionField As TextType
        ''' <summary>
        ''' Three members of this class are arrays: characteristics, classifications and included
        ''' referenced products. Each carries an XmlElement attribute naming the repeated element,
        ''' so entries appear as flat siblings inside the product element rather than under a
        ''' container.
        ''' </summary>
        Private applicableProductCharacteristicField() As ProductCharacteristicType
        Private designatedProductClassificationField() As ProductClassificationType
        ''' <summary>
        ''' OriginTradeCountry adds a level of nesting: the country identifier sits in
        ''' TradeCountryType.ID, so the XML reads OriginTradeCountry with ID beneath it.
        ''' </summary>
        Private originTradeCountryField As TradeCountryType
        ''' <summary>
        ''' Included products use ReferencedProductType, which repeats the three IDs, Name and
        ''' Description and adds UnitQuantity. It has no characteristics, classifications, origin or
        ''' further included products, so products nest only one level deep.
        ''' </summary>
        Private includedReferencedProductField() As ReferencedProductType

        '''<remarks/>
        Public Property GlobalID() As IDType
            Get
                ' Each identifier getter returns whatever IDType was last set. Reading one does
                ' not fall back to another when it is Nothing.
                Return Me.globalIDField
            End Get
            Set(value As IDType)
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SellerAssignedID() As IDType
            Get
                Return Me.sellerAssignedIDField
            End Get
            Set(value As IDType)
                Me.sellerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BuyerAssignedID() As IDType
            Get
                Return Me.buyerAssignedIDField
            End Get
            Set(value As IDType)
                Me.buyerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableProductCharacteristic")> _
        Public Property ApplicableProductCharacteristic() As ProductCharacteristicType()
            Get
                Return Me.applicableProductCharacteristicField
            End Get
            Set(value As ProductCharacteristicType())
                Me.applicableProductCharacteristicField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DesignatedProductClassification")> _
        Public Property DesignatedProductClassification() As ProductClassificationType()
            Get
                Return Me.designatedProductClassificationField
            End Get
            Set(value As ProductClassificationType())
                Me.designatedProductClassificationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OriginTradeCountry() As TradeCountryType
            Get
                Return Me.originTradeCountryField
            End Get
            Set(value As TradeCountryType)
                Me.originTradeCountryField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IncludedReferencedProduct")> _
        Public Property IncludedReferencedProduct() As ReferencedProductType()
            Get
                Return Me.includedReferencedProductField
            End Get
            Set(value As ReferencedProductType())
                Me.includedReferencedProductField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ProductCharacteristicType

        ''' <summary>
        ''' ProductCharacteristicType gives a characteristic a type code, a description and a value,
        ''' held either as a measure in ValueMeasure or as text in Value. The two value fields are
        ''' independent, so nothing stops both being set, and if they are, XmlSerializer writes both
        ''' elements.
        ''' </summary>
        Private typeCodeField As CodeType
        Private descriptionField As TextType
        Private valueMeasureField As MeasureType
        Private valueField As TextType

        '''<remarks/>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ValueMeasure() As MeasureType
            Get
                Return Me.valueMeasureField
            End Get
            Set(value As MeasureType)
                Me.valueMeasureField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As TextType
            Get
                ' Unlike LineStatusCodeType.Value, this Value has no XmlText attribute. It is
                ' therefore written as a child element named Value holding a TextType, not as the
                ' parent's text content.
                Return Me.valueField
            End Get
            Set(value As TextType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ProductClassificationType

        ''' <summary>
        ''' ProductClassificationType pairs a class code with a class name. Either may be Nothing,
        ''' and this class keeps no link between them.
        ''' </summary>
        Private classCodeField As CodeType
        Private classNameField As TextType

        '''<remarks/>
        Public Property ClassCode() As CodeType
            Get
                Return Me.classCodeField
            End Get
            Set(value As CodeType)
                Me.classCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClassName() As TextType
            Get
                Return Me.classNameField
            End Get
            Set(value As TextType)
                Me.classNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeCountryType

        ''' <summary>
        ''' TradeCountryType holds just the country identifier. If a TradeCountryType instance
        ''' exists but this field is Nothing, the parent still writes an empty country element, so
        ''' leave OriginTradeCountry itself as Nothing when there is no country.
        ''' </summary>
        Private iDField As CountryIDType

        '''<remarks/>
        Public Property ID() As CountryIDType
            Get
                Return Me.iDField
            End Get
            Set(value As CountryIDType)
                Me.iDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ReferencedProductType

        ''' <summary>
        ''' ReferencedProductType repeats TradeProductType's global, seller and buyer IDs, Name and
        ''' Description under the same element names, so both read alike in XML. Code filling one
        ''' from the other has to copy each member.
        ''' </summary>
        Private globalIDField As IDType
        Private sellerAssignedIDField As IDType
        Private buyerAssignedIDField As IDType
        Private nameField As TextType
        Private descriptionField As TextType
        ''' <summary>
        ''' UnitQuantity is the only member with no counterpart in TradeProductType. It is a
        ''' QuantityType like the delivery quantities further down.
        ''' </summary>
        Private unitQuantityField As QuantityType

        '''<remarks/>
        Public Property GlobalID() As IDType
            Get
                Return Me.globalIDField
            End Get
            Set(value As IDType)
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SellerAssignedID() As IDType
            Get
                Return Me.sellerAssignedIDField
            End Get
            Set(value As IDType)
                Me.sellerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BuyerAssignedID() As IDType
            Get
                Return Me.buyerAssignedIDField
            End Get
            Set(value As IDType)
                Me.buyerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UnitQuantity() As QuantityType
            Get
                Return Me.unitQuantityField
            End Get
            Set(value As QuantityType)
                Me.unitQuantityField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class LineTradeAgreementType

        ''' <summary>
        ''' LineTradeAgreementType gathers the line's references and prices. The buyer order and
        ''' contract are single optional documents, while additional and ultimate-customer-order
        ''' references repeat as flat sibling elements through their XmlElement attributes.
        ''' </summary>
        Private buyerOrderReferencedDocumentField As ReferencedDocumentType
        Private contractReferencedDocumentField As ReferencedDocumentType
        Private additionalReferencedDocumentField() As ReferencedDocumentType
        ''' <summary>
        ''' Gross and net prices share TradePriceType, so each can carry its own allowances, charges
        ''' and tax. Nothing here derives the net price from the gross one, so whoever fills the
        ''' object must keep them consistent.
        ''' </summary>
        Private grossPriceProductTradePriceField As TradePriceType
        Private netPriceProductTradePriceField As TradePriceType
        Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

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
        Public Property ContractReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.contractReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.contractReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")> _
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GrossPriceProductTradePrice() As TradePriceType
            Get
                Return Me.grossPriceProductTradePriceField
            End Get
            Set(value As TradePriceType)
                Me.grossPriceProductTradePriceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetPriceProductTradePrice() As TradePriceType
            Get
                Return Me.netPriceProductTradePriceField
            End Get
            Set(value As TradePriceType)
                Me.netPriceProductTradePriceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("UltimateCustomerOrderReferencedDocument")> _
        Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
            Get
                ' This array may hold several entries, unlike the single
                ' BuyerOrderReferencedDocument, so one line can reference more than one such
                ' order.
                Return Me.ultimateCustomerOrderReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.ultimateCustomerOrderReferencedDocumentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradePriceType

        ''' <summary>
        ''' TradePriceType stores ChargeAmount and BasisQuantity side by side and does no arithmetic
        ''' on them. Either may be Nothing, and a missing one is simply not written.
        ''' </summary>
        Private chargeAmountField As AmountType
        Private basisQuantityField As QuantityType
        Private appliedTradeAllowanceChargeField() As TradeAllowanceChargeType
        ''' <summary>
        ''' Tax on a price is a single IncludedTradeTax, whereas LineTradeSettlementType keeps
        ''' ApplicableTradeTax as an array. These are separate TradeTaxType slots and are not kept
        ''' in step.
        ''' </summary>
        Private includedTradeTaxField As TradeTaxType

        '''<remarks/>
        Public Property ChargeAmount() As AmountType
            Get
                Return Me.chargeAmountField
            End Get
            Set(value As AmountType)
                Me.chargeAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set(value As QuantityType)
                Me.basisQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeAllowanceCharge")> _
        Public Property AppliedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                ' AppliedTradeAllowanceCharge entries are written as repeated siblings inside the
                ' price element, in array order. A zero-length array writes none.
                Return Me.appliedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.appliedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IncludedTradeTax() As TradeTaxType
            Get
                Return Me.includedTradeTaxField
            End Get
            Set(value As TradeTaxType)
                Me.includedTradeTaxField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class LineTradeDeliveryType

        ''' <summary>
        ''' LineTradeDeliveryType holds three quantities of the same QuantityType: billed,
        ''' charge-free and package. They are independent references, so nothing checks, for
        ''' example, that the charge-free quantity stays below the billed one.
        ''' </summary>
        Private billedQuantityField As QuantityType
        Private chargeFreeQuantityField As QuantityType
        Private packageQuantityField As QuantityType
        ''' <summary>
        ''' The ship-to and ultimate ship-to parties are both TradePartyType. Assigning the same
        ''' instance to both shares it, so edits made through one property show through the other.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType
        Private ultimateShipToTradePartyField As TradePartyType
        ''' <summary>
        ''' The actual delivery is a single SupplyChainEventType rather than an array, so one line
        ''' records at most one delivery event.
        ''' </summary>
        Private actualDeliverySupplyChainEventField As SupplyChainEventType
        ''' <summary>
        ''' Despatch advice, receiving advice and delivery note are each one optional
        ''' ReferencedDocumentType rather than arrays, so a line can point to at most one document
        ''' of each kind.
        ''' </summary>
        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType
        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType
        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        '''<remarks/>
        Public Property BilledQuantity() As QuantityType
            Get
                Return Me.billedQuantityField
            End Get
            Set(value As QuantityType)
                Me.billedQuantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ChargeFreeQuantity() As QuantityType
            Get
                Return Me.chargeFreeQuantityField
            End Get
            Set(value As QuantityType)
                Me.chargeFreeQuantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PackageQuantity() As QuantityType
            Get
                Return Me.packageQuantityField
            End Get
            Set(value As QuantityType)
                Me.packageQuantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ShipToTradeParty() As TradePartyType
            Get
                Return Me.shipToTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.shipToTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UltimateShipToTradeParty() As TradePartyType
            Get
                Return Me.ultimateShipToTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.ultimateShipToTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDeliverySupplyChainEventField
            End Get
            Set(value As SupplyChainEventType)
                Me.actualDeliverySupplyChainEventField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.despatchAdviceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.despatchAdviceReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.receivingAdviceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.receivingAdviceReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.deliveryNoteReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.deliveryNoteReferencedDocumentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class LineTradeSettlementType

        ''' <summary>
        ''' LineTradeSettlementType holds the money side of the line. Taxes, allowances and charges,
        ''' additional documents and receivable accounts repeat through XmlElement-named arrays,
        ''' while the billing period and the monetary summation are single children.
        ''' </summary>
        Private applicableTradeTaxField() As TradeTaxType
        Private billingSpecifiedPeriodField As SpecifiedPeriodType
        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType
        ''' <summary>
        ''' The line summation is stored, not computed. Nothing in this class adds up the tax or
        ''' allowance-charge arrays, so after those arrays change, the caller must update the
        ''' summation or it will disagree with them.
        ''' </summary>
        Private specifiedTradeSettlementLineMonetarySummationField As TradeSettlementLineMonetarySummationType
        ''' <summary>
        ''' AdditionalReferencedDocument also exists on LineTradeAgreementType with the same element
        ''' name. The two arrays belong to different parent elements and share no entries, so a
        ''' document must go into the one matching where it should appear.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType
        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")> _
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                ' ApplicableTradeTax entries are written as repeated ApplicableTradeTax elements
                ' in array order.
                Return Me.applicableTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.applicableTradeTaxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                ' BillingSpecifiedPeriod is one optional SpecifiedPeriodType, so a line holds at
                ' most one billing period here.
                Return Me.billingSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.billingSpecifiedPeriodField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")> _
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeSettlementLineMonetarySummation() As TradeSettlementLineMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementLineMonetarySummationField
            End Get
            Set(value As TradeSettlementLineMonetarySummationType)
                Me.specifiedTradeSettlementLineMonetarySummationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")> _
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")> _
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set(value As TradeAccountingAccountType())
                ' Like the other array setters, this stores the caller's array itself. Later
                ' changes the caller makes to that array show up when the object is serialized.
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
    End Class
End Namespace
