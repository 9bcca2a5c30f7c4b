Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace Version2_3_FacturX
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100"),  _
	 System.Xml.Serialization.XmlRootAttribute("CrossIndustryInvoice", [Namespace]:="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100", IsNullable:=false)>  _
	Public Class CrossIndustryInvoiceType
		
		Private exchangedDocumentContextField As ExchangedDocumentContextType
		
		Private exchangedDocumentField As ExchangedDocumentType
		
		Private supplyChainTradeTransactionField As SupplyChainTradeTransactionType
		
		Private valuationBreakdownStatementField As ValuationBreakdownStatementType
		
		Public Property ExchangedDocumentContext() As ExchangedDocumentContextType
			Get
				Return Me.exchangedDocumentContextField
			End Get
			Set(value As ExchangedDocumentContextType)
				Me.exchangedDocumentContextField = value
			End Set
		End Property
		
		Public Property ExchangedDocument() As ExchangedDocumentType
			Get
				Return Me.exchangedDocumentField
			End Get
			Set(value As ExchangedDocumentType)
				Me.exchangedDocumentField = value
			End Set
		End Property
		
		Public Property SupplyChainTradeTransaction() As SupplyChainTradeTransactionType
			Get
				Return Me.supplyChainTradeTransactionField
			End Get
			Set(value As SupplyChainTradeTransactionType)
				Me.supplyChainTradeTransactionField = value
			End Set
		End Property
		
		Public Property ValuationBreakdownStatement() As ValuationBreakdownStatementType
			Get
				Return Me.valuationBreakdownStatementField
			End Get
			Set(value As ValuationBreakdownStatementType)
				Me.valuationBreakdownStatementField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity"& _ 
		":100")>  _
	Public Class ExchangedDocumentContextType
		
		Private specifiedTransactionIDField As IDType
		
		Private testIndicatorField As IndicatorType
		
		Private businessProcessSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private bIMSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private scenarioSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private applicationSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private guidelineSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private subsetSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Private messageStandardSpecifiedDocumentContextParameterField As DocumentContextParameterType
		
		Private userSpecifiedDocumentContextParameterField() As DocumentContextParameterType
		
		Public Property SpecifiedTransactionID() As IDType
			Get
				Return Me.specifiedTransactionIDField
			End Get
			Set(value As IDType)
				Me.specifiedTransactionIDField = value
			End Set
		End Property
		
		Public Property TestIndicator() As IndicatorType
			Get
				Return Me.testIndicatorField
			End Get
			Set(value As IndicatorType)
				Me.testIndicatorField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("BusinessProcessSpecifiedDocumentContextParameter")>  _
		Public Property BusinessProcessSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.businessProcessSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.businessProcessSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("BIMSpecifiedDocumentContextParameter")>  _
		Public Property BIMSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.bIMSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.bIMSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("ScenarioSpecifiedDocumentContextParameter")>  _
		Public Property ScenarioSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.scenarioSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.scenarioSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("ApplicationSpecifiedDocumentContextParameter")>  _
		Public Property ApplicationSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.applicationSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.applicationSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("GuidelineSpecifiedDocumentContextParameter")>  _
		Public Property GuidelineSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.guidelineSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.guidelineSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("SubsetSpecifiedDocumentContextParameter")>  _
		Public Property SubsetSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.subsetSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.subsetSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		Public Property MessageStandardSpecifiedDocumentContextParameter() As DocumentContextParameterType
			Get
				Return Me.messageStandardSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType)
				Me.messageStandardSpecifiedDocumentContextParameterField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("UserSpecifiedDocumentContextParameter")>  _
		Public Property UserSpecifiedDocumentContextParameter() As DocumentContextParameterType()
			Get
				Return Me.userSpecifiedDocumentContextParameterField
			End Get
			Set(value As DocumentContextParameterType())
				Me.userSpecifiedDocumentContextParameterField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>  _
	Public Class IDType
		
		Private schemeIDField As String
		
		Private schemeNameField As String
		
		Private schemeAgencyIDField As String
		
		Private schemeAgencyNameField As String
		
		Private schemeVersionIDField As String
		
		Private schemeDataURIField As String
		
		Private schemeURIField As String
		
		Private valueField As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
		Public Property schemeID() As String
			Get
				Return Me.schemeIDField
			End Get
			Set(value As String)
				Me.schemeIDField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property schemeName() As String
			Get
				Return Me.schemeNameField
			End Get
			Set(value As String)
				Me.schemeNameField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
		Public Property schemeAgencyID() As String
			Get
				Return Me.schemeAgencyIDField
			End Get
			Set(value As String)
				Me.schemeAgencyIDField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property schemeAgencyName() As String
			Get
				Return Me.schemeAgencyNameField
			End Get
			Set(value As String)
				Me.schemeAgencyNameField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
		Public Property schemeVersionID() As String
			Get
				Return Me.schemeVersionIDField
			End Get
			Set(value As String)
				Me.schemeVersionIDField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
		Public Property schemeDataURI() As String
			Get
				Return Me.schemeDataURIField
			End Get
			Set(value As String)
				Me.schemeDataURIField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
		Public Property schemeURI() As String
			Get
				Return Me.schemeURIField
			End Get
			Set(value As String)
				Me.schemeURIField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlTextAttribute(DataType:="token")>  _
		Public Property Value() As String
			Get
				Return Me.valueField
			End Get
			Set(value As String)
				Me.valueField = value
			End Set
		End Property
	End Class
End Namespace
