Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class LineTradeAgreementType
		
		Private buyerReferenceField As TextType
		
		Private buyerRequisitionerTradePartyField() As TradePartyType
		
		Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType
		
		Private sellerOrderReferencedDocumentField As ReferencedDocumentType
		
		Private buyerOrderReferencedDocumentField As ReferencedDocumentType
		
		Private quotationReferencedDocumentField As ReferencedDocumentType
		
		Private contractReferencedDocumentField As ReferencedDocumentType
		
		Private demandForecastReferencedDocumentField As ReferencedDocumentType
		
		Private promotionalDealReferencedDocumentField As ReferencedDocumentType
		
		Private additionalReferencedDocumentField() As ReferencedDocumentType
		
		Private grossPriceProductTradePriceField As TradePriceType
		
		Private netPriceProductTradePriceField As TradePriceType
		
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
				Me.buyerReferenceField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("BuyerRequisitionerTradeParty")>  _
		Public Property BuyerRequisitionerTradeParty() As TradePartyType()
			Get
				Return Me.buyerRequisitionerTradePartyField
			End Get
			Set(value As TradePartyType())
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
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
	Public Class LineStatusCodeType
		
		Private listAgencyIDField As LineStatusCodeListAgencyIDContentType
		
		Private listAgencyIDFieldSpecified As Boolean
		
		Private valueField As ActionCodeContentType
		
		Public Sub New()
			MyBase.New
			Me.listAgencyIDField = LineStatusCodeListAgencyIDContentType.Item6
		End Sub
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property listAgencyID() As LineStatusCodeListAgencyIDContentType
			Get
				Return Me.listAgencyIDField
			End Get
			Set(value As LineStatusCodeListAgencyIDContentType)
				Me.listAgencyIDField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property listAgencyIDSpecified() As Boolean
			Get
				Return Me.listAgencyIDFieldSpecified
			End Get
			Set(value As Boolean)
				Me.listAgencyIDFieldSpecified = value
			End Set
		End Property
		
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
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class DocumentLineDocumentType
		
		Private lineIDField As IDType
		
		Private parentLineIDField As IDType
		
		Private lineStatusCodeField As LineStatusCodeType
		
		Private lineStatusReasonCodeField As CodeType
		
		Private categoryCodeField As CodeType
		
		Private responseReasonCodeField As CodeType
		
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
		
		Private specifiedLineTradeAgreementField As LineTradeAgreementType
		
		Private specifiedLineTradeDeliveryField As LineTradeDeliveryType
		
		Private specifiedLineTradeSettlementField As LineTradeSettlementType
		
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
				Me.includedSubordinateTradeLineItemField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class SupplyChainTradeTransactionType
		
		Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType
		
		Private applicableHeaderTradeAgreementField As HeaderTradeAgreementType
		
		Private applicableHeaderTradeDeliveryField As HeaderTradeDeliveryType
		
		Private applicableHeaderTradeSettlementField As HeaderTradeSettlementType
		
		<System.Xml.Serialization.XmlElementAttribute("IncludedSupplyChainTradeLineItem")>  _
		Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
			Get
				Return Me.includedSupplyChainTradeLineItemField
			End Get
			Set(value As SupplyChainTradeLineItemType())
				Me.includedSupplyChainTradeLineItemField = value
			End Set
		End Property
		
		Public Property ApplicableHeaderTradeAgreement() As HeaderTradeAgreementType
			Get
				Return Me.applicableHeaderTradeAgreementField
			End Get
			Set(value As HeaderTradeAgreementType)
				Me.applicableHeaderTradeAgreementField = value
			End Set
		End Property
		
		Public Property ApplicableHeaderTradeDelivery() As HeaderTradeDeliveryType
			Get
				Return Me.applicableHeaderTradeDeliveryField
			End Get
			Set(value As HeaderTradeDeliveryType)
				Me.applicableHeaderTradeDeliveryField = value
			End Set
		End Property
		
		Public Property ApplicableHeaderTradeSettlement() As HeaderTradeSettlementType
			Get
				Return Me.applicableHeaderTradeSettlementField
			End Get
			Set(value As HeaderTradeSettlementType)
				Me.applicableHeaderTradeSettlementField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class DocumentAuthenticationType
		
		Private actualDateTimeField As DateTimeType
		
		Private idField As IDType
		
		Private informationField() As TextType
		
		Private signatoryField As TextType
		
		Private signatoryImageBinaryObjectField As BinaryObjectType
		
		Private categoryCodeField() As CodeType
		
		Public Property ActualDateTime() As DateTimeType
			Get
				Return Me.actualDateTimeField
			End Get
			Set(value As DateTimeType)
				Me.actualDateTimeField = value
			End Set
		End Property
		
		Public Property ID() As IDType
			Get
				Return Me.idField
			End Get
			Set(value As IDType)
				Me.idField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("Information")>  _
		Public Property Information() As TextType()
			Get
				Return Me.informationField
			End Get
			Set(value As TextType())
				Me.informationField = value
			End Set
		End Property
		
		Public Property Signatory() As TextType
			Get
				Return Me.signatoryField
			End Get
			Set(value As TextType)
				Me.signatoryField = value
			End Set
		End Property
		
		Public Property SignatoryImageBinaryObject() As BinaryObjectType
			Get
				Return Me.signatoryImageBinaryObjectField
			End Get
			Set(value As BinaryObjectType)
				Me.signatoryImageBinaryObjectField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("CategoryCode")>  _
		Public Property CategoryCode() As CodeType()
			Get
				Return Me.categoryCodeField
			End Get
			Set(value As CodeType())
				Me.categoryCodeField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
	Public Class MessageFunctionCodeType
		
		Private listAgencyIDField As MessageFunctionCodeListAgencyIDContentType
		
		Private listAgencyIDFieldSpecified As Boolean
		
		Private valueField As MessageFunctionCodeContentType
		
		Public Sub New()
			MyBase.New
			Me.listAgencyIDField = MessageFunctionCodeListAgencyIDContentType.Item6
		End Sub
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property listAgencyID() As MessageFunctionCodeListAgencyIDContentType
			Get
				Return Me.listAgencyIDField
			End Get
			Set(value As MessageFunctionCodeListAgencyIDContentType)
				Me.listAgencyIDField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property listAgencyIDSpecified() As Boolean
			Get
				Return Me.listAgencyIDFieldSpecified
			End Get
			Set(value As Boolean)
				Me.listAgencyIDFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As MessageFunctionCodeContentType
			Get
				Return Me.valueField
			End Get
			Set(value As MessageFunctionCodeContentType)
				Me.valueField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class ExchangedDocumentType
		
		Private idField As IDType
		
		Private nameField() As TextType
		
		Private typeCodeField As DocumentCodeType
		
		Private issueDateTimeField As DateTimeType
		
		Private copyIndicatorField As IndicatorType
		
		Private purposeField As TextType
		
		Private controlRequirementIndicatorField As IndicatorType
		
		Private languageIDField() As IDType
		
		Private purposeCodeField As MessageFunctionCodeType
		
		Private revisionDateTimeField As DateTimeType
		
		Private versionIDField As IDType
		
		Private globalIDField As IDType
		
		Private revisionIDField As IDType
		
		Private previousRevisionIDField As IDType
		
		Private categoryCodeField As CodeType
		
		Private requestedResponseTypeCodeField() As CodeType
		
		Private creationDateTimeField As FormattedDateTimeType
		
		Private firstVersionIssueDateTimeField As DateTimeType
		
		Private subtypeCodeField As CodeType
		
		Private includedNoteField() As NoteType
		
		Private referenceReferencedDocumentField() As ReferencedDocumentType
		
		Private signatoryDocumentAuthenticationField As DocumentAuthenticationType
		
		Private effectiveSpecifiedPeriodField As SpecifiedPeriodType
		
		Private issuerTradePartyField As TradePartyType
		
		Private attachedSpecifiedBinaryFileField() As SpecifiedBinaryFileType
		
		Public Property ID() As IDType
			Get
				Return Me.idField
			End Get
			Set(value As IDType)
				Me.idField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("Name")>  _
		Public Property Name() As TextType()
			Get
				Return Me.nameField
			End Get
			Set(value As TextType())
				Me.nameField = value
			End Set
		End Property
		
		Public Property TypeCode() As DocumentCodeType
			Get
				Return Me.typeCodeField
			End Get
			Set(value As DocumentCodeType)
				Me.typeCodeField = value
			End Set
		End Property
		
		Public Property IssueDateTime() As DateTimeType
			Get
				Return Me.issueDateTimeField
			End Get
			Set(value As DateTimeType)
				Me.issueDateTimeField = value
			End Set
		End Property
		
		Public Property CopyIndicator() As IndicatorType
			Get
				Return Me.copyIndicatorField
			End Get
			Set(value As IndicatorType)
				Me.copyIndicatorField = value
			End Set
		End Property
		
		Public Property Purpose() As TextType
			Get
				Return Me.purposeField
			End Get
			Set(value As TextType)
				Me.purposeField = value
			End Set
		End Property
		
		Public Property ControlRequirementIndicator() As IndicatorType
			Get
				Return Me.controlRequirementIndicatorField
			End Get
			Set(value As IndicatorType)
				Me.controlRequirementIndicatorField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("LanguageID")>  _
		Public Property LanguageID() As IDType()
			Get
				Return Me.languageIDField
			End Get
			Set(value As IDType())
				Me.languageIDField = value
			End Set
		End Property
		
		Public Property PurposeCode() As MessageFunctionCodeType
			Get
				Return Me.purposeCodeField
			End Get
			Set(value As MessageFunctionCodeType)
				Me.purposeCodeField = value
			End Set
		End Property
		
		Public Property RevisionDateTime() As DateTimeType
			Get
				Return Me.revisionDateTimeField
			End Get
			Set(value As DateTimeType)
				Me.revisionDateTimeField = value
			End Set
		End Property
		
		Public Property VersionID() As IDType
			Get
				Return Me.versionIDField
			End Get
			Set(value As IDType)
				Me.versionIDField = value
			End Set
		End Property
		
		Public Property GlobalID() As IDType
			Get
				Return Me.globalIDField
			End Get
			Set(value As IDType)
				Me.globalIDField = value
			End Set
		End Property
		
		Public Property RevisionID() As IDType
			Get
				Return Me.revisionIDField
			End Get
			Set(value As IDType)
				Me.revisionIDField = value
			End Set
		End Property
		
		Public Property PreviousRevisionID() As IDType
			Get
				Return Me.previousRevisionIDField
			End Get
			Set(value As IDType)
				Me.previousRevisionIDField = value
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
		
		<System.Xml.Serialization.XmlElementAttribute("RequestedResponseTypeCode")>  _
		Public Property RequestedResponseTypeCode() As CodeType()
			Get
				Return Me.requestedResponseTypeCodeField
			End Get
			Set(value As CodeType())
				Me.requestedResponseTypeCodeField = value
			End Set
		End Property
		
		Public Property CreationDateTime() As FormattedDateTimeType
			Get
				Return Me.creationDateTimeField
			End Get
			Set(value As FormattedDateTimeType)
				Me.creationDateTimeField = value
			End Set
		End Property
		
		Public Property FirstVersionIssueDateTime() As DateTimeType
			Get
				Return Me.firstVersionIssueDateTimeField
			End Get
			Set(value As DateTimeType)
				Me.firstVersionIssueDateTimeField = value
			End Set
		End Property
		
		Public Property SubtypeCode() As CodeType
			Get
				Return Me.subtypeCodeField
			End Get
			Set(value As CodeType)
				Me.subtypeCodeField = value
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
		
		Public Property SignatoryDocumentAuthentication() As DocumentAuthenticationType
			Get
				Return Me.signatoryDocumentAuthenticationField
			End Get
			Set(value As DocumentAuthenticationType)
				Me.signatoryDocumentAuthenticationField = value
			End Set
		End Property
		
		Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType
			Get
				Return Me.effectiveSpecifiedPeriodField
			End Get
			Set(value As SpecifiedPeriodType)
				Me.effectiveSpecifiedPeriodField = value
			End Set
		End Property
		
		Public Property IssuerTradeParty() As TradePartyType
			Get
				Return Me.issuerTradePartyField
			End Get
			Set(value As TradePartyType)
				Me.issuerTradePartyField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("AttachedSpecifiedBinaryFile")>  _
		Public Property AttachedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
			Get
				Return Me.attachedSpecifiedBinaryFileField
			End Get
			Set(value As SpecifiedBinaryFileType())
				Me.attachedSpecifiedBinaryFileField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class DocumentVersionType
		
		Private idField As IDType
		
		Private nameField As TextType
		
		Private issueDateTimeField As DateTimeType
		
		Public Property ID() As IDType
			Get
				Return Me.idField
			End Get
			Set(value As IDType)
				Me.idField = value
			End Set
		End Property
		
		Public Property Name() As TextType
			Get
				Return Me.nameField
			End Get
			Set(value As TextType)
				Me.nameField = value
			End Set
		End Property
		
		Public Property IssueDateTime() As DateTimeType
			Get
				Return Me.issueDateTimeField
			End Get
			Set(value As DateTimeType)
				Me.issueDateTimeField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class DocumentContextParameterType
		
		Private idField As IDType
		
		Private valueField As TextType
		
		Private specifiedDocumentVersionField As DocumentVersionType
		
		Public Property ID() As IDType
			Get
				Return Me.idField
			End Get
			Set(value As IDType)
				Me.idField = value
			End Set
		End Property
		
		Public Property Value() As TextType
			Get
				Return Me.valueField
			End Get
			Set(value As TextType)
				Me.valueField = value
			End Set
		End Property
		
		Public Property SpecifiedDocumentVersion() As DocumentVersionType
			Get
				Return Me.specifiedDocumentVersionField
			End Get
			Set(value As DocumentVersionType)
				Me.specifiedDocumentVersionField = value
			End Set
		End Property
	End Class
End Namespace
