Namespace Version2_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class HeaderTradeSettlementType

        ''' <summary>
        ''' Backing fields start as Nothing and stay so until their property is set, since no
        ''' initializer or constructor assigns them. XmlSerializer reads and writes through the
        ''' public properties, so a field rename does not change the XML. SerializableAttribute
        ''' formatters store these private field names, so a field rename does affect that form.
        ''' XmlSerializer qualifies the member elements with the namespace given in the class's
        ''' XmlTypeAttribute.
        ''' </summary>
        Private creditorReferenceIDField As IDType
        Private paymentReferenceField As TextType
        ''' <summary>
        ''' taxCurrencyCodeField and invoiceCurrencyCodeField are separate slots of the same class
        ''' type. If one CurrencyCodeType instance is assigned to both properties, a later change to
        ''' its Value shows under both elements, because only the reference is stored.
        ''' </summary>
        Private taxCurrencyCodeField As CurrencyCodeType
        Private invoiceCurrencyCodeField As CurrencyCodeType
        Private invoiceIssuerReferenceField As TextType
        ''' <summary>
        ''' The invoicer, invoicee and payee fields are independent slots of one type. Nothing here
        ''' checks that any of them is set or that they differ, so any mix of filled and empty slots
        ''' is kept as given.
        ''' </summary>
        Private invoicerTradePartyField As TradePartyType
        Private invoiceeTradePartyField As TradePartyType
        Private payeeTradePartyField As TradePartyType
        Private taxApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType
        ''' <summary>
        ''' This field and the other array fields below hold whole arrays. The property only gets
        ''' and sets the entire array, so adding one item means building a larger array and
        ''' assigning it back through the setter.
        ''' </summary>
        Private specifiedTradeSettlementPaymentMeansField() As TradeSettlementPaymentMeansType
        Private applicableTradeTaxField() As TradeTaxType
        Private billingSpecifiedPeriodField As SpecifiedPeriodType
        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType
        Private specifiedLogisticsServiceChargeField() As LogisticsServiceChargeType
        Private specifiedTradePaymentTermsField() As TradePaymentTermsType
        ''' <summary>
        ''' The summation object is held as given. Nothing in this class computes it from, or checks
        ''' it against, the tax, allowance-charge or service-charge arrays, so the caller must keep
        ''' those figures consistent with each other.
        ''' </summary>
        Private specifiedTradeSettlementHeaderMonetarySummationField As TradeSettlementHeaderMonetarySummationType
        Private invoiceReferencedDocumentField As ReferencedDocumentType
        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        '''<remarks/>
        Public Property CreditorReferenceID() As IDType
            Get
                ' With no XmlElementAttribute on this property, XmlSerializer uses the property
                ' name CreditorReferenceID as the element name. Renaming the property therefore
                ' changes the element written and the element expected on read.
                Return Me.creditorReferenceIDField
            End Get
            Set(value As IDType)
                Me.creditorReferenceIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentReference() As TextType
            Get
                ' DebuggerStepThroughAttribute on the class makes a debugger step over this
                ' accessor instead of into it, as it does for every other accessor in this class.
                Return Me.paymentReferenceField
            End Get
            Set(value As TextType)
                Me.paymentReferenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxCurrencyCode() As CurrencyCodeType
            Get
                ' Returns the same CurrencyCodeType instance that was assigned, not a copy.
                ' Changing its Value through the returned reference changes what this object will
                ' serialize.
                Return Me.taxCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                ' Any instance or Nothing is accepted without a check. When the property holds
                ' Nothing, XmlSerializer omits the TaxCurrencyCode element; InvoiceCurrencyCode is
                ' unaffected because it has its own field.
                Me.taxCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.invoiceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                ' Setting the invoice currency does not touch TaxCurrencyCode or
                ' TaxApplicableTradeCurrencyExchange. No currency value is derived from another in
                ' this class.
                Me.invoiceCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceIssuerReference() As TextType
            Get
                Return Me.invoiceIssuerReferenceField
            End Get
            Set(value As TextType)
                Me.invoiceIssuerReferenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoicerTradeParty() As TradePartyType
            Get
                Return Me.invoicerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.invoicerTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceeTradeParty() As TradePartyType
            Get
                Return Me.invoiceeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.invoiceeTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayeeTradeParty() As TradePartyType
            Get
                Return Me.payeeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.payeeTradePartyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                ' XmlSerializer writes this class's elements in the order the properties are
                ' declared. Moving this property, or any other, among its siblings changes where
                ' its element appears in the output.
                Return Me.taxApplicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                ' Assigning Nothing drops the whole exchange element. The object's
                ' SourceCurrencyCode and TargetCurrencyCode are not compared with TaxCurrencyCode
                ' or InvoiceCurrencyCode here.
                Me.taxApplicableTradeCurrencyExchangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementPaymentMeans")> _
        Public Property SpecifiedTradeSettlementPaymentMeans() As TradeSettlementPaymentMeansType()
            Get
                ' Returns the stored array itself, which is Nothing until a setter call. Replacing
                ' an element of the returned array changes this object's data without going
                ' through the setter.
                Return Me.specifiedTradeSettlementPaymentMeansField
            End Get
            Set(value As TradeSettlementPaymentMeansType())
                ' Because XmlElementAttribute sits on an array property, each item becomes its own
                ' sibling element with no wrapper element. An array of two writes two
                ' SpecifiedTradeSettlementPaymentMeans elements directly inside the parent; an
                ' empty array or Nothing writes none.
                Me.specifiedTradeSettlementPaymentMeansField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")> _
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                ' Follows the same unwrapped-array rule. Items are written in array index order,
                ' so the order of the ApplicableTradeTax elements in the output follows the order
                ' of the array.
                Return Me.applicableTradeTaxField
            End Get
            Set(value As TradeTaxType())
                ' Stores the caller's array reference as is, with no copy. A later change the
                ' caller makes to that array is seen by this object too.
                Me.applicableTradeTaxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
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
                ' The element name is pinned by the attribute argument, not taken from the
                ' property name. Renaming this property leaves the XML element name unchanged,
                ' unlike CreditorReferenceID above.
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")> _
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()
            Get
                ' Each LogisticsServiceChargeType item carries its own AppliedTradeTax array.
                ' Nothing rolls those taxes up into ApplicableTradeTax on this class.
                Return Me.specifiedLogisticsServiceChargeField
            End Get
            Set(value As LogisticsServiceChargeType())
                Me.specifiedLogisticsServiceChargeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")> _
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()
            Get
                ' Several payment terms can be held, one per array item. Each item is written as a
                ' separate SpecifiedTradePaymentTerms element in index order.
                Return Me.specifiedTradePaymentTermsField
            End Get
            Set(value As TradePaymentTermsType())
                Me.specifiedTradePaymentTermsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeSettlementHeaderMonetarySummation() As TradeSettlementHeaderMonetarySummationType
            Get
                ' The single summation object is returned by reference, so totals edited through
                ' it are edited on this instance.
                Return Me.specifiedTradeSettlementHeaderMonetarySummationField
            End Get
            Set(value As TradeSettlementHeaderMonetarySummationType)
                Me.specifiedTradeSettlementHeaderMonetarySummationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType
            Get
                ' Getter returns the stored reference, which is Nothing until set; callers should
                ' test for Nothing before reading its members.
                Return Me.invoiceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.invoiceReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")> _
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                ' This is the last array property in the class, so its items are written after
                ' every other element of the class.
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set(value As TradeAccountingAccountType())
                ' Assigning an empty array and assigning Nothing give the same serialized result,
                ' because neither writes a ReceivableSpecifiedTradeAccountingAccount element.
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeSettlementPaymentMeansType

        ''' <summary>
        ''' Holds one means of payment. The card, debtor account, creditor account and institution
        ''' fields can all be set at once. Nothing ties them to TypeCode, and every one that is not
        ''' Nothing gets written.
        ''' </summary>
        Private typeCodeField As PaymentMeansCodeType
        Private informationField As TextType
        Private applicableTradeSettlementFinancialCardField As TradeSettlementFinancialCardType
        Private payerPartyDebtorFinancialAccountField As DebtorFinancialAccountType
        Private payeePartyCreditorFinancialAccountField As CreditorFinancialAccountType
        Private payeeSpecifiedCreditorFinancialInstitutionField As CreditorFinancialInstitutionType

        '''<remarks/>
        Public Property TypeCode() As PaymentMeansCodeType
            Get
                ' Returns Nothing until TypeCode is assigned. XmlSerializer then leaves the
                ' TypeCode element out.
                Return Me.typeCodeField
            End Get
            Set(value As PaymentMeansCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Information() As TextType
            Get
                Return Me.informationField
            End Get
            Set(value As TextType)
                Me.informationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableTradeSettlementFinancialCard() As TradeSettlementFinancialCardType
            Get
                ' The card object is optional here. Setting it does not clear the account or
                ' institution fields, nor the reverse.
                Return Me.applicableTradeSettlementFinancialCardField
            End Get
            Set(value As TradeSettlementFinancialCardType)
                Me.applicableTradeSettlementFinancialCardField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayerPartyDebtorFinancialAccount() As DebtorFinancialAccountType
            Get
                ' The payer side uses DebtorFinancialAccountType, which exposes only IBANID. A
                ' CreditorFinancialAccountType instance cannot be assigned here, since the two
                ' classes are unrelated types.
                Return Me.payerPartyDebtorFinancialAccountField
            End Get
            Set(value As DebtorFinancialAccountType)
                Me.payerPartyDebtorFinancialAccountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayeePartyCreditorFinancialAccount() As CreditorFinancialAccountType
            Get
                ' The payee side uses CreditorFinancialAccountType, which adds AccountName and
                ' ProprietaryID to IBANID.
                Return Me.payeePartyCreditorFinancialAccountField
            End Get
            Set(value As CreditorFinancialAccountType)
                Me.payeePartyCreditorFinancialAccountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PayeeSpecifiedCreditorFinancialInstitution() As CreditorFinancialInstitutionType
            Get
                Return Me.payeeSpecifiedCreditorFinancialInstitutionField
            End Get
            Set(value As CreditorFinancialInstitutionType)
                ' The institution is stored apart from the creditor account. Setting one does not
                ' fill or check the other.
                Me.payeeSpecifiedCreditorFinancialInstitutionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class PaymentMeansCodeType

        ''' <summary>
        ''' Single field wrapped by the Value property. The class adds nothing beyond making the
        ''' content the element's text.
        ''' </summary>
        Private valueField As PaymentMeansCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As PaymentMeansCodeContentType
            Get
                ' XmlTextAttribute makes Value the text content of the element that holds this
                ' object, for example TypeCode, rather than a child element named Value.
                Return Me.valueField
            End Get
            Set(value As PaymentMeansCodeContentType)
                ' Visual Basic names are case-insensitive, so inside this setter the parameter
                ' value hides the Value property. Me.valueField is what names the field.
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
    Partial Public Class TradeSettlementFinancialCardType

        ''' <summary>
        ''' Holds the card's ID and cardholder name. Either may be Nothing, and no format check is
        ''' made on the ID.
        ''' </summary>
        Private iDField As IDType
        Private cardholderNameField As TextType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                ' ID is the property name, so the element written is ID. It sits inside whichever
                ' parent element holds this card object.
                Return Me.iDField
            End Get
            Set(value As IDType)
                Me.iDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CardholderName() As TextType
            Get
                Return Me.cardholderNameField
            End Get
            Set(value As TextType)
                Me.cardholderNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class DebtorFinancialAccountType

        ''' <summary>
        ''' The only field of this class. A DebtorFinancialAccountType with IBANID left as Nothing
        ''' still produces its own element, just with no IBANID child.
        ''' </summary>
        Private iBANIDField As IDType

        '''<remarks/>
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set(value As IDType)
                Me.iBANIDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class CreditorFinancialAccountType

        ''' <summary>
        ''' Three independent fields. IBANID and ProprietaryID share a type, but nothing here
        ''' requires exactly one of them, so both or neither may be set.
        ''' </summary>
        Private iBANIDField As IDType
        Private accountNameField As TextType
        Private proprietaryIDField As IDType

        '''<remarks/>
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set(value As IDType)
                Me.iBANIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AccountName() As TextType
            Get
                Return Me.accountNameField
            End Get
            Set(value As TextType)
                Me.accountNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProprietaryID() As IDType
            Get
                Return Me.proprietaryIDField
            End Get
            Set(value As IDType)
                Me.proprietaryIDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class CreditorFinancialInstitutionType

        ''' <summary>
        ''' The only field of this class, stored and returned without any check on its content.
        ''' </summary>
        Private bICIDField As IDType

        '''<remarks/>
        Public Property BICID() As IDType
            Get
                Return Me.bICIDField
            End Get
            Set(value As IDType)
                Me.bICIDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeCurrencyExchangeType

        ''' <summary>
        ''' Stores a source and target currency, a rate and a rate date. No conversion is computed
        ''' anywhere in this class, and equal source and target codes are not rejected.
        ''' </summary>
        Private sourceCurrencyCodeField As CurrencyCodeType
        Private targetCurrencyCodeField As CurrencyCodeType
        Private conversionRateField As RateType
        Private conversionRateDateTimeField As DateTimeType

        '''<remarks/>
        Public Property SourceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.sourceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.sourceCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TargetCurrencyCode() As CurrencyCodeType
            Get
                Return Me.targetCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.targetCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConversionRate() As RateType
            Get
                ' Returns the RateType exactly as stored. No amount elsewhere in this file is
                ' multiplied by it automatically.
                Return Me.conversionRateField
            End Get
            Set(value As RateType)
                Me.conversionRateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConversionRateDateTime() As DateTimeType
            Get
                Return Me.conversionRateDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.conversionRateDateTimeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class CurrencyCodeType

        ''' <summary>
        ''' The content type is held as the element text through Value, in the same way as
        ''' PaymentMeansCodeType.
        ''' </summary>
        Private valueField As CurrencyCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As CurrencyCodeContentType
            Get
                ' Because of XmlTextAttribute, a currency element such as InvoiceCurrencyCode
                ' carries its code as inner text and has no child element.
                Return Me.valueField
            End Get
            Set(value As CurrencyCodeContentType)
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
    Partial Public Class LogisticsServiceChargeType

        ''' <summary>
        ''' Holds one service charge with its own tax array. AppliedAmount is not derived from the
        ''' taxes, nor the taxes from it.
        ''' </summary>
        Private descriptionField As TextType
        Private appliedAmountField As AmountType
        Private appliedTradeTaxField() As TradeTaxType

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
        Public Property AppliedAmount() As AmountType
            Get
                Return Me.appliedAmountField
            End Get
            Set(value As AmountType)
                Me.appliedAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeTax")> _
        Public Property AppliedTradeTax() As TradeTaxType()
            Get
                ' Unwrapped array again: each TradeTaxType item becomes one AppliedTradeTax
                ' element inside this service charge, in index order.
                Return Me.appliedTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.appliedTradeTaxField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradePaymentTermsType

        ''' <summary>
        ''' Description, due date and mandate ID are independent. Any subset may be Nothing, and
        ''' such members are not written.
        ''' </summary>
        Private descriptionField As TextType
        Private dueDateDateTimeField As DateTimeType
        Private directDebitMandateIDField As IDType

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
        Public Property DueDateDateTime() As DateTimeType
            Get
                ' Returns the stored DateTimeType. This class does not compare the due date with
                ' any other date.
                Return Me.dueDateDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.dueDateDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DirectDebitMandateID() As IDType
            Get
                Return Me.directDebitMandateIDField
            End Get
            Set(value As IDType)
                Me.directDebitMandateIDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeSettlementHeaderMonetarySummationType

        ''' <summary>
        ''' All nine totals are stored exactly as set. For instance, setting LineTotalAmount leaves
        ''' GrandTotalAmount and DuePayableAmount unchanged, because no total here is computed from
        ''' the others.
        ''' </summary>
        Private lineTotalAmountField As AmountType
        Private chargeTotalAmountField As AmountType
        Private allowanceTotalAmountField As AmountType
        Private taxBasisTotalAmountField As AmountType
        ''' <summary>
        ''' The only array among the totals, so more than one TaxTotalAmount element can be written.
        ''' Even a single tax total must be passed as a one-item array.
        ''' </summary>
        Private taxTotalAmountField() As AmountType
        Private roundingAmountField As AmountType
        Private grandTotalAmountField As AmountType
        Private totalPrepaidAmountField As AmountType
        Private duePayableAmountField As AmountType

        '''<remarks/>
        Public Property LineTotalAmount() As AmountType
            Get
                Return Me.lineTotalAmountField
            End Get
            Set(value As AmountType)
                Me.lineTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ChargeTotalAmount() As AmountType
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set(value As AmountType)
                Me.chargeTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AllowanceTotalAmount() As AmountType
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set(value As AmountType)
                Me.allowanceTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxBasisTotalAmount() As AmountType
            Get
                Return Me.taxBasisTotalAmountField
            End Get
            Set(value As AmountType)
                Me.taxBasisTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TaxTotalAmount")> _
        Public Property TaxTotalAmount() As AmountType()
            Get
                ' Returns the stored array reference, which is Nothing until set. Each item
                ' appears as a separate TaxTotalAmount element.
                Return Me.taxTotalAmountField
            End Get
            Set(value As AmountType())
                ' Setting two items writes two TaxTotalAmount elements in array order between
                ' TaxBasisTotalAmount and RoundingAmount, following the declaration order of the
                ' fields.
                Me.taxTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoundingAmount() As AmountType
            Get
                ' RoundingAmount is kept as given. It is not applied to GrandTotalAmount by this
                ' class.
                Return Me.roundingAmountField
            End Get
            Set(value As AmountType)
                Me.roundingAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GrandTotalAmount() As AmountType
            Get
                Return Me.grandTotalAmountField
            End Get
            Set(value As AmountType)
                Me.grandTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalPrepaidAmount() As AmountType
            Get
                Return Me.totalPrepaidAmountField
            End Get
            Set(value As AmountType)
                Me.totalPrepaidAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DuePayableAmount() As AmountType
            Get
                Return Me.duePayableAmountField
            End Get
            Set(value As AmountType)
                Me.duePayableAmountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeTaxType

        ''' <summary>
        ''' Eleven independent fields describe one tax entry. No field is filled from another, and
        ''' no combination is checked, so CategoryCode and ExemptionReasonCode may disagree without
        ''' any error.
        ''' </summary>
        Private calculatedAmountField As AmountType
        Private typeCodeField As TaxTypeCodeType
        Private exemptionReasonField As TextType
        Private basisAmountField As AmountType
        Private lineTotalBasisAmountField As AmountType
        Private allowanceChargeBasisAmountField As AmountType
        Private categoryCodeField As TaxCategoryCodeType
        Private exemptionReasonCodeField As CodeType
        Private taxPointDateField As DateType
        Private dueDateTypeCodeField As TimeReferenceCodeType
        Private rateApplicablePercentField As PercentType

        '''<remarks/>
        Public Property CalculatedAmount() As AmountType
            Get
                ' Despite its name, CalculatedAmount is never calculated here. It is not derived
                ' from BasisAmount and RateApplicablePercent, so the caller must set it.
                Return Me.calculatedAmountField
            End Get
            Set(value As AmountType)
                Me.calculatedAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As TaxTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As TaxTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExemptionReason() As TextType
            Get
                Return Me.exemptionReasonField
            End Get
            Set(value As TextType)
                Me.exemptionReasonField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BasisAmount() As AmountType
            Get
                ' BasisAmount, LineTotalBasisAmount and AllowanceChargeBasisAmount are separate
                ' values. None is summed into another by this class.
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineTotalBasisAmount() As AmountType
            Get
                Return Me.lineTotalBasisAmountField
            End Get
            Set(value As AmountType)
                Me.lineTotalBasisAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AllowanceChargeBasisAmount() As AmountType
            Get
                Return Me.allowanceChargeBasisAmountField
            End Get
            Set(value As AmountType)
                Me.allowanceChargeBasisAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CategoryCode() As TaxCategoryCodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set(value As TaxCategoryCodeType)
                Me.categoryCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExemptionReasonCode() As CodeType
            Get
                ' ExemptionReasonCode uses the general CodeType, while CategoryCode and TypeCode
                ' use their own wrapper classes defined below.
                Return Me.exemptionReasonCodeField
            End Get
            Set(value As CodeType)
                Me.exemptionReasonCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxPointDate() As DateType
            Get
                Return Me.taxPointDateField
            End Get
            Set(value As DateType)
                Me.taxPointDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DueDateTypeCode() As TimeReferenceCodeType
            Get
                Return Me.dueDateTypeCodeField
            End Get
            Set(value As TimeReferenceCodeType)
                Me.dueDateTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RateApplicablePercent() As PercentType
            Get
                ' The last property declared, so RateApplicablePercent is written after all other
                ' elements of a tax entry.
                Return Me.rateApplicablePercentField
            End Get
            Set(value As PercentType)
                Me.rateApplicablePercentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class TaxTypeCodeType

        ''' <summary>
        ''' Single content field exposed as element text, like the other code wrapper classes in
        ''' this file.
        ''' </summary>
        Private valueField As TaxTypeCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As TaxTypeCodeContentType
            Get
                ' With XmlTextAttribute, a TypeCode element inside a TradeTaxType writes this
                ' content directly as its text.
                Return Me.valueField
            End Get
            Set(value As TaxTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class TaxCategoryCodeType

        ''' <summary>
        ''' Holds the category code content that TradeTaxType.CategoryCode writes as element text.
        ''' </summary>
        Private valueField As TaxCategoryCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As TaxCategoryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TaxCategoryCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class TimeReferenceCodeType

        ''' <summary>
        ''' Holds the content written as the text of DueDateTypeCode in TradeTaxType.
        ''' </summary>
        Private valueField As TimeReferenceCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As TimeReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TimeReferenceCodeContentType)
                ' As in the other wrappers, the parameter value hides the property Value inside
                ' this setter, so the field is reached through Me.valueField.
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
