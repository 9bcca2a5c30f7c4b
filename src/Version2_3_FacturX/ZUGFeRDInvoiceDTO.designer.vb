Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class TradeTaxType
        
        Private calculatedAmountField() As AmountType
        
        Private typeCodeField As TaxTypeCodeType
        
        Private exemptionReasonField As TextType
        
        Private calculatedRateField As RateType
        
        Private calculationSequenceNumericField As NumericType
        
        Private basisQuantityField As QuantityType
        
        Private basisAmountField() As AmountType
        
        Private unitBasisAmountField() As AmountType
        
        Private lineTotalBasisAmountField() As AmountType
        
        Private allowanceChargeBasisAmountField() As AmountType
        
        Private categoryCodeField As TaxCategoryCodeType
        
        Private currencyCodeField As CurrencyCodeType
        
        Private jurisdictionField() As TextType
        
        Private customsDutyIndicatorField As IndicatorType
        
        Private exemptionReasonCodeField As CodeType
        
        Private taxBasisAllowanceRateField As RateType
        
        Private taxPointDateField As DateType
        
        Private typeField As TextType
        
        Private informationAmountField() As AmountType
        
        Private categoryNameField() As TextType
        
        Private dueDateTypeCodeField As TimeReferenceCodeType
        
        Private rateApplicablePercentField As PercentType
        
        Private grandTotalAmountField() As AmountType
        
        Private calculationMethodCodeField As CodeType
        
        Private specifiedTradeAccountingAccountField() As TradeAccountingAccountType
        
        Private serviceSupplyTradeCountryField As TradeCountryType
        
        Private buyerRepayableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType
        
        Private sellerPayableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType
        
        Private sellerRefundableTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType
        
        Private buyerDeductibleTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType
        
        Private buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField As TradeAccountingAccountType
        
        Private placeApplicableTradeLocationField() As TradeLocationType
        
        <System.Xml.Serialization.XmlElementAttribute("CalculatedAmount")>  _
        Public Property CalculatedAmount() As AmountType()
            Get
                Return Me.calculatedAmountField
            End Get
            Set
                Me.calculatedAmountField = value
            End Set
        End Property
        
        Public Property TypeCode() As TaxTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property ExemptionReason() As TextType
            Get
                Return Me.exemptionReasonField
            End Get
            Set
                Me.exemptionReasonField = value
            End Set
        End Property
        
        Public Property CalculatedRate() As RateType
            Get
                Return Me.calculatedRateField
            End Get
            Set
                Me.calculatedRateField = value
            End Set
        End Property
        
        Public Property CalculationSequenceNumeric() As NumericType
            Get
                Return Me.calculationSequenceNumericField
            End Get
            Set
                Me.calculationSequenceNumericField = value
            End Set
        End Property
        
        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set
                Me.basisQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("BasisAmount")>  _
        Public Property BasisAmount() As AmountType()
            Get
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("UnitBasisAmount")>  _
        Public Property UnitBasisAmount() As AmountType()
            Get
                Return Me.unitBasisAmountField
            End Get
            Set
                Me.unitBasisAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("LineTotalBasisAmount")>  _
        Public Property LineTotalBasisAmount() As AmountType()
            Get
                Return Me.lineTotalBasisAmountField
            End Get
            Set
                Me.lineTotalBasisAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AllowanceChargeBasisAmount")>  _
        Public Property AllowanceChargeBasisAmount() As AmountType()
            Get
                Return Me.allowanceChargeBasisAmountField
            End Get
            Set
                Me.allowanceChargeBasisAmountField = value
            End Set
        End Property
        
        Public Property CategoryCode() As TaxCategoryCodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set
                Me.categoryCodeField = value
            End Set
        End Property
        
        Public Property CurrencyCode() As CurrencyCodeType
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Jurisdiction")>  _
        Public Property Jurisdiction() As TextType()
            Get
                Return Me.jurisdictionField
            End Get
            Set
                Me.jurisdictionField = value
            End Set
        End Property
        
        Public Property CustomsDutyIndicator() As IndicatorType
            Get
                Return Me.customsDutyIndicatorField
            End Get
            Set
                Me.customsDutyIndicatorField = value
            End Set
        End Property
        
        Public Property ExemptionReasonCode() As CodeType
            Get
                Return Me.exemptionReasonCodeField
            End Get
            Set
                Me.exemptionReasonCodeField = value
            End Set
        End Property
        
        Public Property TaxBasisAllowanceRate() As RateType
            Get
                Return Me.taxBasisAllowanceRateField
            End Get
            Set
                Me.taxBasisAllowanceRateField = value
            End Set
        End Property
        
        Public Property TaxPointDate() As DateType
            Get
                Return Me.taxPointDateField
            End Get
            Set
                Me.taxPointDateField = value
            End Set
        End Property
        
        Public Property Type() As TextType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("InformationAmount")>  _
        Public Property InformationAmount() As AmountType()
            Get
                Return Me.informationAmountField
            End Get
            Set
                Me.informationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CategoryName")>  _
        Public Property CategoryName() As TextType()
            Get
                Return Me.categoryNameField
            End Get
            Set
                Me.categoryNameField = value
            End Set
        End Property
        
        Public Property DueDateTypeCode() As TimeReferenceCodeType
            Get
                Return Me.dueDateTypeCodeField
            End Get
            Set
                Me.dueDateTypeCodeField = value
            End Set
        End Property
        
        Public Property RateApplicablePercent() As PercentType
            Get
                Return Me.rateApplicablePercentField
            End Get
            Set
                Me.rateApplicablePercentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("GrandTotalAmount")>  _
        Public Property GrandTotalAmount() As AmountType()
            Get
                Return Me.grandTotalAmountField
            End Get
            Set
                Me.grandTotalAmountField = value
            End Set
        End Property
        
        Public Property CalculationMethodCode() As CodeType
            Get
                Return Me.calculationMethodCodeField
            End Get
            Set
                Me.calculationMethodCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAccountingAccount")>  _
        Public Property SpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.specifiedTradeAccountingAccountField
            End Get
            Set
                Me.specifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        Public Property ServiceSupplyTradeCountry() As TradeCountryType
            Get
                Return Me.serviceSupplyTradeCountryField
            End Get
            Set
                Me.serviceSupplyTradeCountryField = value
            End Set
        End Property
        
        Public Property BuyerRepayableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerRepayableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerRepayableTaxSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        Public Property SellerPayableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.sellerPayableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.sellerPayableTaxSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        Public Property SellerRefundableTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.sellerRefundableTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.sellerRefundableTaxSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        Public Property BuyerDeductibleTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerDeductibleTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerDeductibleTaxSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        Public Property BuyerNonDeductibleTaxSpecifiedTradeAccountingAccount() As TradeAccountingAccountType
            Get
                Return Me.buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.buyerNonDeductibleTaxSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PlaceApplicableTradeLocation")>  _
        Public Property PlaceApplicableTradeLocation() As TradeLocationType()
            Get
                Return Me.placeApplicableTradeLocationField
            End Get
            Set
                Me.placeApplicableTradeLocationField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class TaxTypeCodeType
        
        Private listAgencyIDField As TaxTypeCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DutyTaxFeeTypeCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = TaxTypeCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As TaxTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DutyTaxFeeTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class TaxCategoryCodeType
        
        Private listAgencyIDField As TaxCategoryCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DutyorTaxorFeeCategoryCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = TaxCategoryCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As TaxCategoryCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DutyorTaxorFeeCategoryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class TimeReferenceCodeType
        
        Private listAgencyIDField As TimeReferenceCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As EventTimeReferenceCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = TimeReferenceCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As TimeReferenceCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As EventTimeReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class TradeAccountingAccountType
        
        Private idField As IDType
        
        Private setTriggerCodeField As AccountingDocumentCodeType
        
        Private typeCodeField As AccountingAccountTypeCodeType
        
        Private amountTypeCodeField As AccountingAmountTypeCodeType
        
        Private nameField As TextType
        
        Private costReferenceDimensionPatternField As TextType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property SetTriggerCode() As AccountingDocumentCodeType
            Get
                Return Me.setTriggerCodeField
            End Get
            Set
                Me.setTriggerCodeField = value
            End Set
        End Property
        
        Public Property TypeCode() As AccountingAccountTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property AmountTypeCode() As AccountingAmountTypeCodeType
            Get
                Return Me.amountTypeCodeField
            End Get
            Set
                Me.amountTypeCodeField = value
            End Set
        End Property
        
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property CostReferenceDimensionPattern() As TextType
            Get
                Return Me.costReferenceDimensionPatternField
            End Get
            Set
                Me.costReferenceDimensionPatternField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AccountingDocumentCodeType
        
        Private listAgencyIDField As AccountingDocumentCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DocumentNameCodeAccountingContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = AccountingDocumentCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As AccountingDocumentCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DocumentNameCodeAccountingContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AccountingAccountTypeCodeType
        
        Private listAgencyIDField As String
        
        Private valueField As AccountingAccountTypeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = "210"
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As AccountingAccountTypeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AccountingAmountTypeCodeType
        
        Private listAgencyIDField As String
        
        Private valueField As AccountingAmountTypeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = "210"
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As AccountingAmountTypeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class TradeCountryType
        
        Private idField As CountryIDType
        
        Private nameField() As TextType
        
        Private subordinateTradeCountrySubDivisionField() As TradeCountrySubDivisionType
        
        Public Property ID() As CountryIDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SubordinateTradeCountrySubDivision")>  _
        Public Property SubordinateTradeCountrySubDivision() As TradeCountrySubDivisionType()
            Get
                Return Me.subordinateTradeCountrySubDivisionField
            End Get
            Set
                Me.subordinateTradeCountrySubDivisionField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class CountryIDType
        
        Private schemeAgencyIDField As CountryIDSchemeAgencyIDContentType
        
        Private schemeAgencyIDFieldSpecified As Boolean
        
        Private valueField As ISOTwoletterCountryCodeContentType
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property schemeAgencyID() As CountryIDSchemeAgencyIDContentType
            Get
                Return Me.schemeAgencyIDField
            End Get
            Set
                Me.schemeAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property schemeAgencyIDSpecified() As Boolean
            Get
                Return Me.schemeAgencyIDFieldSpecified
            End Get
            Set
                Me.schemeAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ISOTwoletterCountryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class TradeCountrySubDivisionType
        
        Private idField As IDType
        
        Private nameField() As TextType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class TradeLocationType
        
        Private countryIDField As CountryIDType
        
        Private countryNameField As TextType
        
        Private idField As IDType
        
        Private nameField As TextType
        
        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set
                Me.countryIDField = value
            End Set
        End Property
        
        Public Property CountryName() As TextType
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1"& _ 
        "00")>  _
    Partial Public Class ReferencedDocumentType
        
        Private issuerAssignedIDField As IDType
        
        Private uRIIDField As IDType
        
        Private statusCodeField As DocumentStatusCodeType
        
        Private copyIndicatorField As IndicatorType
        
        Private lineIDField As IDType
        
        Private typeCodeField As DocumentCodeType
        
        Private globalIDField As IDType
        
        Private revisionIDField As IDType
        
        Private nameField() As TextType
        
        Private receiptDateTimeField As DateTimeType
        
        Private attachmentBinaryObjectField() As BinaryObjectType
        
        Private informationField() As TextType
        
        Private categoryCodeField As CodeType
        
        Private referenceTypeCodeField As ReferenceCodeType
        
        Private sectionNameField() As TextType
        
        Private previousRevisionIDField() As IDType
        
        Private formattedIssueDateTimeField As FormattedDateTimeType
        
        Private pageIDField As IDType
        
        Private subordinateLineIDField As IDType
        
        Private subtypeCodeField() As CodeType
        
        Private effectiveSpecifiedPeriodField As SpecifiedPeriodType
        
        Private issuerTradePartyField As TradePartyType
        
        Private attachedSpecifiedBinaryFileField() As SpecifiedBinaryFileType
        
        Private includedNoteField() As NoteType
        
        Public Property IssuerAssignedID() As IDType
            Get
                Return Me.issuerAssignedIDField
            End Get
            Set
                Me.issuerAssignedIDField = value
            End Set
        End Property
        
        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set
                Me.uRIIDField = value
            End Set
        End Property
        
        Public Property StatusCode() As DocumentStatusCodeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        Public Property CopyIndicator() As IndicatorType
            Get
                Return Me.copyIndicatorField
            End Get
            Set
                Me.copyIndicatorField = value
            End Set
        End Property
        
        Public Property LineID() As IDType
            Get
                Return Me.lineIDField
            End Get
            Set
                Me.lineIDField = value
            End Set
        End Property
        
        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property GlobalID() As IDType
            Get
                Return Me.globalIDField
            End Get
            Set
                Me.globalIDField = value
            End Set
        End Property
        
        Public Property RevisionID() As IDType
            Get
                Return Me.revisionIDField
            End Get
            Set
                Me.revisionIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ReceiptDateTime() As DateTimeType
            Get
                Return Me.receiptDateTimeField
            End Get
            Set
                Me.receiptDateTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AttachmentBinaryObject")>  _
        Public Property AttachmentBinaryObject() As BinaryObjectType()
            Get
                Return Me.attachmentBinaryObjectField
            End Get
            Set
                Me.attachmentBinaryObjectField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Information")>  _
        Public Property Information() As TextType()
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property
        
        Public Property CategoryCode() As CodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set
                Me.categoryCodeField = value
            End Set
        End Property
        
        Public Property ReferenceTypeCode() As ReferenceCodeType
            Get
                Return Me.referenceTypeCodeField
            End Get
            Set
                Me.referenceTypeCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SectionName")>  _
        Public Property SectionName() As TextType()
            Get
                Return Me.sectionNameField
            End Get
            Set
                Me.sectionNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("PreviousRevisionID")>  _
        Public Property PreviousRevisionID() As IDType()
            Get
                Return Me.previousRevisionIDField
            End Get
            Set
                Me.previousRevisionIDField = value
            End Set
        End Property
        
        Public Property FormattedIssueDateTime() As FormattedDateTimeType
            Get
                Return Me.formattedIssueDateTimeField
            End Get
            Set
                Me.formattedIssueDateTimeField = value
            End Set
        End Property
        
        Public Property PageID() As IDType
            Get
                Return Me.pageIDField
            End Get
            Set
                Me.pageIDField = value
            End Set
        End Property
        
        Public Property SubordinateLineID() As IDType
            Get
                Return Me.subordinateLineIDField
            End Get
            Set
                Me.subordinateLineIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SubtypeCode")>  _
        Public Property SubtypeCode() As CodeType()
            Get
                Return Me.subtypeCodeField
            End Get
            Set
                Me.subtypeCodeField = value
            End Set
        End Property
        
        Public Property EffectiveSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.effectiveSpecifiedPeriodField
            End Get
            Set
                Me.effectiveSpecifiedPeriodField = value
            End Set
        End Property
        
        Public Property IssuerTradeParty() As TradePartyType
            Get
                Return Me.issuerTradePartyField
            End Get
            Set
                Me.issuerTradePartyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AttachedSpecifiedBinaryFile")>  _
        Public Property AttachedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.attachedSpecifiedBinaryFileField
            End Get
            Set
                Me.attachedSpecifiedBinaryFileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("IncludedNote")>  _
        Public Property IncludedNote() As NoteType()
            Get
                Return Me.includedNoteField
            End Get
            Set
                Me.includedNoteField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class DocumentStatusCodeType
        
        Private listAgencyIDField As DocumentStatusCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DocumentStatusCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = DocumentStatusCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As DocumentStatusCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DocumentStatusCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class DocumentCodeType
        
        Private listAgencyIDField As DocumentCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As DocumentNameCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = DocumentCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As DocumentCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DocumentNameCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class ReferenceCodeType
        
        Private listAgencyIDField As ReferenceCodeListAgencyIDContentType
        
        Private listAgencyIDFieldSpecified As Boolean
        
        Private valueField As ReferenceTypeCodeContentType
        
        Public Sub New()
            MyBase.New
            Me.listAgencyIDField = ReferenceCodeListAgencyIDContentType.Item6
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property listAgencyID() As ReferenceCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ReferenceTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace
