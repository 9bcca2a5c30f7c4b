Imports System.Xml.Serialization

Namespace Version2_3_FacturX
	
	''' <summary>
	''' Holds the agreement data for one trade line: buyer reference, referenced documents, parties,
	''' delivery terms and prices. XmlSerializer writes the members as child elements in declaration
	''' order and omits any member left Nothing. Each array entry becomes its own sibling element
	''' under the name its XmlElement attribute gives, with no wrapper.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class LineTradeAgreementType
		
		Private buyerReferenceField As TextType
		
		''' <summary>
		''' Requisitioner parties can repeat, while ItemSellerTradeParty and ItemBuyerTradeParty
		''' further down hold one party each.
		''' </summary>
		Private buyerRequisitionerTradePartyField() As TradePartyType
		
		Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType
		
		''' <summary>
		''' Six single document slots follow, each under its own element name. One
		''' ReferencedDocumentType instance assigned to two slots is written twice, once under each
		''' name, because no references are tracked.
		''' </summary>
		Private sellerOrderReferencedDocumentField As ReferencedDocumentType
		
		Private buyerOrderReferencedDocumentField As ReferencedDocumentType
		
		Private quotationReferencedDocumentField As ReferencedDocumentType
		
		Private contractReferencedDocumentField As ReferencedDocumentType
		
		Private demandForecastReferencedDocumentField As ReferencedDocumentType
		
		Private promotionalDealReferencedDocumentField As ReferencedDocumentType
		
		''' <summary>
		''' Additional documents repeat, one element per entry, and are written between the
		''' promotional deal document and the gross price.
		''' </summary>
		Private additionalReferencedDocumentField() As ReferencedDocumentType
		
		''' <summary>
		''' Gross and net price are separate TradePriceType objects. Nothing here derives the net
		''' price from the gross price or checks how the two relate, so both must be set on their
		''' own.
		''' </summary>
		Private grossPriceProductTradePriceField As TradePriceType
		
		Private netPriceProductTradePriceField As TradePriceType
		
		''' <summary>
		''' The requisitioner and ultimate customer order documents are arrays, unlike the seller
		''' and buyer order documents, which hold one document each.
		''' </summary>
		Private requisitionerReferencedDocumentField() As ReferencedDocumentType
		
		Private itemSellerTradePartyField As TradePartyType
		
		Private itemBuyerTradePartyField As TradePartyType
		
		Private includedSpecifiedMarketplaceField As SpecifiedMarketplaceType
		
		Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType
		
		Public Property BuyerReference() As TextType
			Get
				Return Me.buyerReferenceField
			End Get
			Set(value As TextType)
				' Nothing omits BuyerReference, but a TextType object with no content set is still
				' written as an element.
				Me.buyerReferenceField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("BuyerRequisitionerTradeParty")>  _
		Public Property BuyerRequisitionerTradeParty() As TradePartyType()
			Get
				Return Me.buyerRequisitionerTradePartyField
			End Get
			Set(value As TradePartyType())
				' The caller's array is kept by reference, so later edits to its entries appear in
				' this agreement's next serialization.
				Me.buyerRequisitionerTradePartyField = value
			End Set
		End Property
		
		Public Property ApplicableTradeDeliveryTerms() As TradeDeliveryTermsType
			Get
				Return Me.applicableTradeDeliveryTermsField
			End Get
			Set(value As TradeDeliveryTermsType)
				Me.applicableTradeDeliveryTermsField = value
			End Set
		End Property
		
		Public Property SellerOrderReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.sellerOrderReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.sellerOrderReferencedDocumentField = value
			End Set
		End Property
		
		Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.buyerOrderReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.buyerOrderReferencedDocumentField = value
			End Set
		End Property
		
		Public Property QuotationReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.quotationReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.quotationReferencedDocumentField = value
			End Set
		End Property
		
		Public Property ContractReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.contractReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.contractReferencedDocumentField = value
			End Set
		End Property
		
		Public Property DemandForecastReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.demandForecastReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.demandForecastReferencedDocumentField = value
			End Set
		End Property
		
		Public Property PromotionalDealReferencedDocument() As ReferencedDocumentType
			Get
				Return Me.promotionalDealReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType)
				Me.promotionalDealReferencedDocumentField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>  _
		Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
			Get
				Return Me.additionalReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType())
				Me.additionalReferencedDocumentField = value
			End Set
		End Property
		
		Public Property GrossPriceProductTradePrice() As TradePriceType
			Get
				Return Me.grossPriceProductTradePriceField
			End Get
			Set(value As TradePriceType)
				Me.grossPriceProductTradePriceField = value
			End Set
		End Property
		
		Public Property NetPriceProductTradePrice() As TradePriceType
			Get
				Return Me.netPriceProductTradePriceField
			End Get
			Set(value As TradePriceType)
				Me.netPriceProductTradePriceField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("RequisitionerReferencedDocument")>  _
		Public Property RequisitionerReferencedDocument() As ReferencedDocumentType()
			Get
				Return Me.requisitionerReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType())
				Me.requisitionerReferencedDocumentField = value
			End Set
		End Property
		
		Public Property ItemSellerTradeParty() As TradePartyType
			Get
				Return Me.itemSellerTradePartyField
			End Get
			Set(value As TradePartyType)
				Me.itemSellerTradePartyField = value
			End Set
		End Property
		
		Public Property ItemBuyerTradeParty() As TradePartyType
			Get
				Return Me.itemBuyerTradePartyField
			End Get
			Set(value As TradePartyType)
				Me.itemBuyerTradePartyField = value
			End Set
		End Property
		
		Public Property IncludedSpecifiedMarketplace() As SpecifiedMarketplaceType
			Get
				Return Me.includedSpecifiedMarketplaceField
			End Get
			Set(value As SpecifiedMarketplaceType)
				Me.includedSpecifiedMarketplaceField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("UltimateCustomerOrderReferencedDocument")>  _
		Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
			Get
				Return Me.ultimateCustomerOrderReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType())
				Me.ultimateCustomerOrderReferencedDocumentField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Line status code: the enum Value becomes the element's text, and listAgencyID is an optional
	''' XML attribute. The attribute is written only while listAgencyIDSpecified is True, which
	''' follows the XmlSerializer convention for a Boolean member named after another member with a
	''' Specified suffix.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
	Public Class LineStatusCodeType
		
		Private listAgencyIDField As LineStatusCodeListAgencyIDContentType
		
		''' <summary>
		''' This flag starts False, so a new instance writes no listAgencyID attribute even though
		''' the constructor gives the attribute a value.
		''' </summary>
		Private listAgencyIDFieldSpecified As Boolean
		
		''' <summary>
		''' Value is an enum and can never be Nothing. If it is never set, it holds the zero value
		''' of ActionCodeContentType, and that value is still written as the element text.
		''' </summary>
		Private valueField As ActionCodeContentType
		
		''' <summary>
		''' XmlSerializer runs this constructor when reading too. A document without the attribute
		''' therefore leaves the preset listAgencyID in place, with listAgencyIDSpecified still
		''' False.
		''' </summary>
		Public Sub New()
			MyBase.New
			' The preset means that setting only listAgencyIDSpecified to True writes this value
			' as the attribute.
			Me.listAgencyIDField = LineStatusCodeListAgencyIDContentType.Item6
		End Sub
		
		''' <summary>
		''' XmlAttribute writes this as an attribute on the status code element rather than as a
		''' child element. Its text is the serialized name of the enum member.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property listAgencyID() As LineStatusCodeListAgencyIDContentType
			Get
				Return Me.listAgencyIDField
			End Get
			Set(value As LineStatusCodeListAgencyIDContentType)
				Me.listAgencyIDField = value
			End Set
		End Property
		
		''' <summary>
		''' XmlIgnore keeps the flag itself out of the XML. When reading, the serializer sets it
		''' True if the listAgencyID attribute was present.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property listAgencyIDSpecified() As Boolean
			Get
				Return Me.listAgencyIDFieldSpecified
			End Get
			Set(value As Boolean)
				Me.listAgencyIDFieldSpecified = value
			End Set
		End Property
		
		''' <summary>
		''' XmlText puts the enum's serialized name directly inside the element, so this class
		''' writes no child elements.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As ActionCodeContentType
			Get
				Return Me.valueField
			End Get
			Set(value As ActionCodeContentType)
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Identifying and status data for one document line. It is written as child elements in
	''' declaration order, and its two arrays repeat without a wrapper.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class DocumentLineDocumentType
		
		Private lineIDField As IDType
		
		''' <summary>
		''' ParentLineID is not checked against any LineID, so a line can name a parent that no
		''' other line carries.
		''' </summary>
		Private parentLineIDField As IDType
		
		''' <summary>
		''' Only the status code uses LineStatusCodeType with its optional listAgencyID attribute.
		''' The reason, category and response codes are plain CodeType.
		''' </summary>
		Private lineStatusCodeField As LineStatusCodeType
		
		Private lineStatusReasonCodeField As CodeType
		
		Private categoryCodeField As CodeType
		
		Private responseReasonCodeField As CodeType
		
		''' <summary>
		''' Notes and referenced documents repeat, one element per entry, and are written after all
		''' the single codes.
		''' </summary>
		Private includedNoteField() As NoteType
		
		Private referenceReferencedDocumentField() As ReferencedDocumentType
		
		Public Property LineID() As IDType
			Get
				Return Me.lineIDField
			End Get
			Set(value As IDType)
				Me.lineIDField = value
			End Set
		End Property
		
		Public Property ParentLineID() As IDType
			Get
				Return Me.parentLineIDField
			End Get
			Set(value As IDType)
				Me.parentLineIDField = value
			End Set
		End Property
		
		Public Property LineStatusCode() As LineStatusCodeType
			Get
				Return Me.lineStatusCodeField
			End Get
			Set(value As LineStatusCodeType)
				Me.lineStatusCodeField = value
			End Set
		End Property
		
		Public Property LineStatusReasonCode() As CodeType
			Get
				Return Me.lineStatusReasonCodeField
			End Get
			Set(value As CodeType)
				Me.lineStatusReasonCodeField = value
			End Set
		End Property
		
		Public Property CategoryCode() As CodeType
			Get
				Return Me.categoryCodeField
			End Get
			Set(value As CodeType)
				Me.categoryCodeField = value
			End Set
		End Property
		
		Public Property ResponseReasonCode() As CodeType
			Get
				Return Me.responseReasonCodeField
			End Get
			Set(value As CodeType)
				Me.responseReasonCodeField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("IncludedNote")>  _
		Public Property IncludedNote() As NoteType()
			Get
				Return Me.includedNoteField
			End Get
			Set(value As NoteType())
				Me.includedNoteField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("ReferenceReferencedDocument")>  _
		Public Property ReferenceReferencedDocument() As ReferencedDocumentType()
			Get
				Return Me.referenceReferencedDocumentField
			End Get
			Set(value As ReferencedDocumentType())
				Me.referenceReferencedDocumentField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' One trade line item. It ties together the line document, the product, notes, the agreement,
	''' delivery and settlement parts, and any subordinate line items. Each part is a separate
	''' object the caller assigns, and XmlSerializer writes the parts in declaration order, skipping
	''' any left Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class SupplyChainTradeLineItemType
		
		Private descriptionCodeField As CodeType
		
		Private associatedDocumentLineDocumentField As DocumentLineDocumentType
		
		Private specifiedTradeProductField As TradeProductType
		
		Private additionalInformationNoteField() As NoteType
		
		''' <summary>
		''' Agreement, delivery and settlement each appear at most once per line. Assigning the same
		''' LineTradeAgreementType object to two lines writes it in full under both.
		''' </summary>
		Private specifiedLineTradeAgreementField As LineTradeAgreementType
		
		Private specifiedLineTradeDeliveryField As LineTradeDeliveryType
		
		Private specifiedLineTradeSettlementField As LineTradeSettlementType
		
		''' <summary>
		''' Subordinate items use SubordinateTradeLineItemType rather than this class, so a line
		''' does not hold nested SupplyChainTradeLineItemType objects directly.
		''' </summary>
		Private includedSubordinateTradeLineItemField() As SubordinateTradeLineItemType
		
		Public Property DescriptionCode() As CodeType
			Get
				Return Me.descriptionCodeField
			End Get
			Set(value As CodeType)
				Me.descriptionCodeField = value
			End Set
		End Property
		
		Public Property AssociatedDocumentLineDocument() As DocumentLineDocumentType
			Get
				Return Me.associatedDocumentLineDocumentField
			End Get
			Set(value As DocumentLineDocumentType)
				' Nothing omits the AssociatedDocumentLineDocument element. No line ID is
				' generated when it is missing.
				Me.associatedDocumentLineDocumentField = value
			End Set
		End Property
		
		Public Property SpecifiedTradeProduct() As TradeProductType
			Get
				Return Me.specifiedTradeProductField
			End Get
			Set(value As TradeProductType)
				Me.specifiedTradeProductField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("AdditionalInformationNote")>  _
		Public Property AdditionalInformationNote() As NoteType()
			Get
				Return Me.additionalInformationNoteField
			End Get
			Set(value As NoteType())
				Me.additionalInformationNoteField = value
			End Set
		End Property
		
		Public Property SpecifiedLineTradeAgreement() As LineTradeAgreementType
			Get
				Return Me.specifiedLineTradeAgreementField
			End Get
			Set(value As LineTradeAgreementType)
				Me.specifiedLineTradeAgreementField = value
			End Set
		End Property
		
		Public Property SpecifiedLineTradeDelivery() As LineTradeDeliveryType
			Get
				Return Me.specifiedLineTradeDeliveryField
			End Get
			Set(value As LineTradeDeliveryType)
				Me.specifiedLineTradeDeliveryField = value
			End Set
		End Property
		
		Public Property SpecifiedLineTradeSettlement() As LineTradeSettlementType
			Get
				Return Me.specifiedLineTradeSettlementField
			End Get
			Set(value As LineTradeSettlementType)
				Me.specifiedLineTradeSettlementField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("IncludedSubordinateTradeLineItem")>  _
		Public Property IncludedSubordinateTradeLineItem() As SubordinateTradeLineItemType()
			Get
				Return Me.includedSubordinateTradeLineItemField
			End Get
			Set(value As SubordinateTradeLineItemType())
				' The caller's array is stored as given. Adding a subordinate item later means
				' assigning a new, larger array, since .NET arrays cannot grow in place.
				Me.includedSubordinateTradeLineItemField = value
			End Set
		End Property
	End Class
End Namespace
