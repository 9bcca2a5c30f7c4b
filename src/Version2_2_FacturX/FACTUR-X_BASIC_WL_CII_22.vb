' Maps a set of invoice settlement, payment, currency, period, allowance, document-reference and
' account structures onto plain classes that XmlSerializer reads and writes, with every class
' placed in a UN/CEFACT namespace through its XmlType attribute. Each class keeps private backing
' fields behind get/set properties that have no logic, so data enters only through property
' assignment, whether by application code or by the serializer during deserialization.
' HeaderTradeSettlementType is the widest aggregate here: it holds currency codes, trade parties,
' a currency exchange, payment means, taxes, a billing period, allowance and logistics charges, a
' referenced document, accounting accounts and advance payments. TradeSettlementPaymentMeansType
' in turn nests the card, debtor account, creditor account and creditor institution classes. The
' classes share no state and need no call order, and no member checks values, so any combination
' of set and unset properties is accepted and written out as given.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

Namespace Version2_2_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class UniversalCommunicationType
        
        ''' <summary>
        ''' Backing field for URIID; a reference type, so it stays Nothing until set, and
        ''' XmlSerializer then writes no URIID element rather than an empty one. Because the class
        ''' is marked Serializable, runtime serializers work from these private field names, so
        ''' renaming a field changes that serialized form even though the XML output keeps the
        ''' property names.
        ''' </summary>
        Private uRIIDField As IDType
        
        ''' <summary>
        ''' Backing field for CompleteNumber, independent of URIID; both, one or neither may be
        ''' present, and nothing here enforces a choice between them.
        ''' </summary>
        Private completeNumberField As TextType
        
        ''' <summary>
        ''' Without an XmlElement attribute the child element takes the property name, URIID, and
        ''' inherits the namespace of the declaring type given in the class's XmlType attribute, not
        ''' the namespace of IDType.
        ''' </summary>
        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set
                Me.uRIIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared after URIID, and XmlSerializer emits members in declaration order, so
        ''' CompleteNumber is written after URIID; moving this property moves its element in the
        ''' output.
        ''' </summary>
        Public Property CompleteNumber() As TextType
            Get
                Return Me.completeNumberField
            End Get
            Set
                Me.completeNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TaxRegistrationType
        
        ''' <summary>
        ''' Sole member of the class, so an instance whose ID is Nothing still serializes as an
        ''' empty element of whatever name the parent property gives it.
        ''' </summary>
        Private idField As IDType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class LogisticsServiceChargeType
        
        ''' <summary>
        ''' Description, AppliedAmount and AppliedTradeTax are written in that order when set;
        ''' Nothing in any of them just drops the matching element.
        ''' </summary>
        Private descriptionField As TextType
        
        Private appliedAmountField As AmountType
        
        ''' <summary>
        ''' Array field returned and stored as is by the property below, so a caller that changes an
        ''' element of the array it got from the getter changes this object's content too, with no
        ''' copy in between.
        ''' </summary>
        Private appliedTradeTaxField() As TradeTaxType
        
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property AppliedAmount() As AmountType
            Get
                Return Me.appliedAmountField
            End Get
            Set
                Me.appliedAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement attribute on an array property makes XmlSerializer write one
        ''' AppliedTradeTax element per array entry directly inside this element, with no wrapper;
        ''' for example an array of two TradeTaxType objects yields two sibling AppliedTradeTax
        ''' elements, while Nothing or a zero-length array yields none. On reading, every
        ''' AppliedTradeTax occurrence found is gathered into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeTax")>  _
        Public Property AppliedTradeTax() As TradeTaxType()
            Get
                Return Me.appliedTradeTaxField
            End Get
            Set
                Me.appliedTradeTaxField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class CreditorFinancialInstitutionType
        
        ''' <summary>
        ''' Single optional identifier; with it unset the institution element is still written,
        ''' empty, if the parent property holds an instance.
        ''' </summary>
        Private bICIDField As IDType
        
        Public Property BICID() As IDType
            Get
                Return Me.bICIDField
            End Get
            Set
                Me.bICIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class CreditorFinancialAccountType
        
        ''' <summary>
        ''' Three independent identifiers for the payee account; the code sets no rule that IBANID
        ''' or ProprietaryID must be present, nor that only one of them may be.
        ''' </summary>
        Private iBANIDField As IDType
        
        Private accountNameField As TextType
        
        Private proprietaryIDField As IDType
        
        ''' <summary>
        ''' Written first among the three children, ahead of AccountName and ProprietaryID, because
        ''' of declaration order.
        ''' </summary>
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set
                Me.iBANIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text account name held as TextType; written between IBANID and ProprietaryID.
        ''' </summary>
        Public Property AccountName() As TextType
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Alternative account identifier kept alongside IBANID; setting one never clears the
        ''' other.
        ''' </summary>
        Public Property ProprietaryID() As IDType
            Get
                Return Me.proprietaryIDField
            End Get
            Set
                Me.proprietaryIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class DebtorFinancialAccountType
        
        ''' <summary>
        ''' Unlike the creditor account class, the debtor side carries only an IBANID, so there is
        ''' no place here for an account name or proprietary identifier.
        ''' </summary>
        Private iBANIDField As IDType
        
        Public Property IBANID() As IDType
            Get
                Return Me.iBANIDField
            End Get
            Set
                Me.iBANIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TradeSettlementFinancialCardType
        
        ''' <summary>
        ''' Card identifier; stored as IDType with no length or format check, so whatever text the
        ''' IDType holds is written unchanged.
        ''' </summary>
        Private idField As IDType
        
        ''' <summary>
        ''' Holder name for the card, independent of ID; either may be set without the other.
        ''' </summary>
        Private cardholderNameField As TextType
        
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property CardholderName() As TextType
            Get
                Return Me.cardholderNameField
            End Get
            Set
                Me.cardholderNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class PaymentMeansCodeType
        
        ''' <summary>
        ''' Holds the code value itself; the class has no other members, so the code is the whole
        ''' content of its element.
        ''' </summary>
        Private valueField As PaymentMeansCodeContentType
        
        ''' <summary>
        ''' XmlText makes Value the text content of the TypeCode element instead of a child element,
        ''' so the output has the form of a single element whose inner text is the serialized code.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As PaymentMeansCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TradeSettlementPaymentMeansType
        
        ''' <summary>
        ''' Groups one payment means: its code, free text and up to one each of card, payer account,
        ''' payee account and payee institution. Nothing ties these together in code, so a card and
        ''' bank accounts can be set on the same instance and all are written.
        ''' </summary>
        Private typeCodeField As PaymentMeansCodeType
        
        Private informationField As TextType
        
        Private applicableTradeSettlementFinancialCardField As TradeSettlementFinancialCardType
        
        ''' <summary>
        ''' Payer side uses DebtorFinancialAccountType, which exposes only IBANID, while the payee
        ''' side below uses the richer CreditorFinancialAccountType.
        ''' </summary>
        Private payerPartyDebtorFinancialAccountField As DebtorFinancialAccountType
        
        Private payeePartyCreditorFinancialAccountField As CreditorFinancialAccountType
        
        Private payeeSpecifiedCreditorFinancialInstitutionField As CreditorFinancialInstitutionType
        
        ''' <summary>
        ''' First child written for a payment means, followed by Information and the four nested
        ''' structures in declaration order.
        ''' </summary>
        Public Property TypeCode() As PaymentMeansCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        Public Property Information() As TextType
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional nested card; Nothing omits the whole ApplicableTradeSettlementFinancialCard
        ''' element including its children.
        ''' </summary>
        Public Property ApplicableTradeSettlementFinancialCard() As TradeSettlementFinancialCardType
            Get
                Return Me.applicableTradeSettlementFinancialCardField
            End Get
            Set
                Me.applicableTradeSettlementFinancialCardField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional payer account; Nothing omits the element, and an instance with IBANID unset
        ''' writes an empty element.
        ''' </summary>
        Public Property PayerPartyDebtorFinancialAccount() As DebtorFinancialAccountType
            Get
                Return Me.payerPartyDebtorFinancialAccountField
            End Get
            Set
                Me.payerPartyDebtorFinancialAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional payee account whose three children are each optional in turn.
        ''' </summary>
        Public Property PayeePartyCreditorFinancialAccount() As CreditorFinancialAccountType
            Get
                Return Me.payeePartyCreditorFinancialAccountField
            End Get
            Set
                Me.payeePartyCreditorFinancialAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional payee institution carrying only a BICID.
        ''' </summary>
        Public Property PayeeSpecifiedCreditorFinancialInstitution() As CreditorFinancialInstitutionType
            Get
                Return Me.payeeSpecifiedCreditorFinancialInstitutionField
            End Get
            Set
                Me.payeeSpecifiedCreditorFinancialInstitutionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>  _
    Partial Public Class RateType
        
        ''' <summary>
        ''' Decimal is a value type, so an unset rate reads as 0 and is still written; there is no
        ''' Specified flag or nullable wrapper here to suppress it, so a missing value and a real 0
        ''' cannot be told apart after a round trip.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' As element text the Decimal is formatted culture-independently and keeps its scale, so
        ''' 1.2500D is written as 1.2500 and reading that text back gives a Decimal with four
        ''' decimal places again.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TradeCurrencyExchangeType
        
        ''' <summary>
        ''' Source and target currency codes, a rate and its date; the class stores them side by
        ''' side and performs no conversion, so any arithmetic with ConversionRate happens in
        ''' calling code.
        ''' </summary>
        Private sourceCurrencyCodeField As CurrencyCodeType
        
        Private targetCurrencyCodeField As CurrencyCodeType
        
        ''' <summary>
        ''' RateType wraps a Decimal, so once this property holds an instance the rate is always
        ''' written, as 0 if never assigned.
        ''' </summary>
        Private conversionRateField As RateType
        
        ''' <summary>
        ''' Optional timestamp of the rate; Nothing omits the element.
        ''' </summary>
        Private conversionRateDateTimeField As DateTimeType
        
        Public Property SourceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.sourceCurrencyCodeField
            End Get
            Set
                Me.sourceCurrencyCodeField = value
            End Set
        End Property
        
        Public Property TargetCurrencyCode() As CurrencyCodeType
            Get
                Return Me.targetCurrencyCodeField
            End Get
            Set
                Me.targetCurrencyCodeField = value
            End Set
        End Property
        
        Public Property ConversionRate() As RateType
            Get
                Return Me.conversionRateField
            End Get
            Set
                Me.conversionRateField = value
            End Set
        End Property
        
        Public Property ConversionRateDateTime() As DateTimeType
            Get
                Return Me.conversionRateDateTimeField
            End Get
            Set
                Me.conversionRateDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class CurrencyCodeType
        
        ''' <summary>
        ''' Holds the currency code as the element's text; the class has no attributes or children.
        ''' </summary>
        Private valueField As CurrencyCodeContentType
        
        ''' <summary>
        ''' XmlText places the code directly inside the element, for example as the inner text of
        ''' InvoiceCurrencyCode.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As CurrencyCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class HeaderTradeSettlementType
        
        ''' <summary>
        ''' Header-level settlement aggregate; its nineteen children are written in the order of the
        ''' property declarations below, single-valued ones as one optional element and the six
        ''' array-typed ones as repeated sibling elements.
        ''' </summary>
        Private creditorReferenceIDField As IDType
        
        Private paymentReferenceField As TextType
        
        ''' <summary>
        ''' Tax and invoice currency codes are separate fields; setting one never fills the other,
        ''' and they may hold equal or different codes.
        ''' </summary>
        Private taxCurrencyCodeField As CurrencyCodeType
        
        ''' <summary>
        ''' XmlSerializer does not track object identity, so if TaxCurrencyCode and
        ''' InvoiceCurrencyCode point at the same CurrencyCodeType instance, two identical elements
        ''' are written and reading them back creates two separate instances.
        ''' </summary>
        Private invoiceCurrencyCodeField As CurrencyCodeType
        
        Private invoiceIssuerReferenceField As TextType
        
        ''' <summary>
        ''' Four trade parties share the TradePartyType type but are written under their own element
        ''' names; the same identity rule applies, so one shared party object appears in full under
        ''' each property that refers to it.
        ''' </summary>
        Private invoicerTradePartyField As TradePartyType
        
        Private invoiceeTradePartyField As TradePartyType
        
        Private payeeTradePartyField As TradePartyType
        
        Private payerTradePartyField As TradePartyType
        
        ''' <summary>
        ''' Optional currency exchange for tax amounts; the code does not check that its currencies
        ''' match TaxCurrencyCode or InvoiceCurrencyCode.
        ''' </summary>
        Private taxApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType
        
        ''' <summary>
        ''' Repeated payment means; each entry becomes its own SpecifiedTradeSettlementPaymentMeans
        ''' element, and Nothing or an empty array writes none.
        ''' </summary>
        Private specifiedTradeSettlementPaymentMeansField() As TradeSettlementPaymentMeansType
        
        ''' <summary>
        ''' Repeated tax breakdown entries, stored as a plain array with no ordering or uniqueness
        ''' rule, so duplicates are written as they are.
        ''' </summary>
        Private applicableTradeTaxField() As TradeTaxType
        
        Private billingSpecifiedPeriodField As SpecifiedPeriodType
        
        ''' <summary>
        ''' Repeated allowance or charge entries at header level; each entry carries its own
        ''' ChargeIndicator, so allowances and charges share this single array.
        ''' </summary>
        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType
        
        ''' <summary>
        ''' Repeated logistics service charges, each with its own optional AppliedTradeTax array
        ''' nested inside.
        ''' </summary>
        Private specifiedLogisticsServiceChargeField() As LogisticsServiceChargeType
        
        ''' <summary>
        ''' Repeated payment terms, written as sibling SpecifiedTradePaymentTerms elements after the
        ''' logistics charges.
        ''' </summary>
        Private specifiedTradePaymentTermsField() As TradePaymentTermsType
        
        ''' <summary>
        ''' Single optional monetary summation; the class computes no totals from the tax, allowance
        ''' or charge arrays, so keeping it consistent with them is left to the caller.
        ''' </summary>
        Private specifiedTradeSettlementHeaderMonetarySummationField As TradeSettlementHeaderMonetarySummationType
        
        ''' <summary>
        ''' Single optional referenced invoice document, in contrast to the repeated members around
        ''' it.
        ''' </summary>
        Private invoiceReferencedDocumentField As ReferencedDocumentType
        
        ''' <summary>
        ''' Repeated receivable accounting accounts, each with its own ID and TypeCode.
        ''' </summary>
        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType
        
        ''' <summary>
        ''' Repeated advance payments; last of the header members, so written after everything else
        ''' in this element.
        ''' </summary>
        Private specifiedAdvancePaymentField() As AdvancePaymentType
        
        Public Property CreditorReferenceID() As IDType
            Get
                Return Me.creditorReferenceIDField
            End Get
            Set
                Me.creditorReferenceIDField = value
            End Set
        End Property
        
        Public Property PaymentReference() As TextType
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                Me.paymentReferenceField = value
            End Set
        End Property
        
        Public Property TaxCurrencyCode() As CurrencyCodeType
            Get
                Return Me.taxCurrencyCodeField
            End Get
            Set
                Me.taxCurrencyCodeField = value
            End Set
        End Property
        
        Public Property InvoiceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.invoiceCurrencyCodeField
            End Get
            Set
                Me.invoiceCurrencyCodeField = value
            End Set
        End Property
        
        Public Property InvoiceIssuerReference() As TextType
            Get
                Return Me.invoiceIssuerReferenceField
            End Get
            Set
                Me.invoiceIssuerReferenceField = value
            End Set
        End Property
        
        Public Property InvoicerTradeParty() As TradePartyType
            Get
                Return Me.invoicerTradePartyField
            End Get
            Set
                Me.invoicerTradePartyField = value
            End Set
        End Property
        
        Public Property InvoiceeTradeParty() As TradePartyType
            Get
                Return Me.invoiceeTradePartyField
            End Get
            Set
                Me.invoiceeTradePartyField = value
            End Set
        End Property
        
        Public Property PayeeTradeParty() As TradePartyType
            Get
                Return Me.payeeTradePartyField
            End Get
            Set
                Me.payeeTradePartyField = value
            End Set
        End Property
        
        Public Property PayerTradeParty() As TradePartyType
            Get
                Return Me.payerTradePartyField
            End Get
            Set
                Me.payerTradePartyField = value
            End Set
        End Property
        
        Public Property TaxApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.taxApplicableTradeCurrencyExchangeField
            End Get
            Set
                Me.taxApplicableTradeCurrencyExchangeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name given explicitly so each array entry is written as a
        ''' SpecifiedTradeSettlementPaymentMeans element; without the attribute XmlSerializer would
        ''' wrap the entries in one outer element and name each inner item after its type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementPaymentMeans")>  _
        Public Property SpecifiedTradeSettlementPaymentMeans() As TradeSettlementPaymentMeansType()
            Get
                Return Me.specifiedTradeSettlementPaymentMeansField
            End Get
            Set
                Me.specifiedTradeSettlementPaymentMeansField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same repeated-element mapping as the payment means above, producing one
        ''' ApplicableTradeTax element per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>  _
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set
                Me.applicableTradeTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single optional period; its start and end values are not compared, so an end before the
        ''' start is written unchanged.
        ''' </summary>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.billingSpecifiedPeriodField
            End Get
            Set
                Me.billingSpecifiedPeriodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry produces one SpecifiedTradeAllowanceCharge element; assigning a new array
        ''' replaces the whole set rather than appending to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>  _
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry produces one SpecifiedLogisticsServiceCharge element; entries that are
        ''' Nothing inside the array are skipped on writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")>  _
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()
            Get
                Return Me.specifiedLogisticsServiceChargeField
            End Get
            Set
                Me.specifiedLogisticsServiceChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry produces one SpecifiedTradePaymentTerms element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")>  _
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()
            Get
                Return Me.specifiedTradePaymentTermsField
            End Get
            Set
                Me.specifiedTradePaymentTermsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-array member, so at most one summation element is written, or none while the
        ''' property is Nothing.
        ''' </summary>
        Public Property SpecifiedTradeSettlementHeaderMonetarySummation() As TradeSettlementHeaderMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementHeaderMonetarySummationField
            End Get
            Set
                Me.specifiedTradeSettlementHeaderMonetarySummationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds one ReferencedDocumentType; that type's Name is itself an array, so several Name
        ''' elements can appear inside this one element.
        ''' </summary>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.invoiceReferencedDocumentField
            End Get
            Set
                Me.invoiceReferencedDocumentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry produces one ReceivableSpecifiedTradeAccountingAccount element, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")>  _
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry produces one SpecifiedAdvancePayment element; reading collects all
        ''' occurrences into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedAdvancePayment")>  _
        Public Property SpecifiedAdvancePayment() As AdvancePaymentType()
            Get
                Return Me.specifiedAdvancePaymentField
            End Get
            Set
                Me.specifiedAdvancePaymentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class SpecifiedPeriodType
        
        ''' <summary>
        ''' Period with description, start, end and a single complete date-time; all four are
        ''' independent and optional, so a start/end pair and a complete date-time can be set
        ''' together and both are written.
        ''' </summary>
        Private descriptionField As TextType
        
        Private startDateTimeField As DateTimeType
        
        Private endDateTimeField As DateTimeType
        
        Private completeDateTimeField As DateTimeType
        
        ''' <summary>
        ''' Written first within the period element.
        ''' </summary>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional start; no default is filled in when it is Nothing.
        ''' </summary>
        Public Property StartDateTime() As DateTimeType
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional end; not checked against StartDateTime.
        ''' </summary>
        Public Property EndDateTime() As DateTimeType
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written last within the period element, after StartDateTime and EndDateTime.
        ''' </summary>
        Public Property CompleteDateTime() As DateTimeType
            Get
                Return Me.completeDateTimeField
            End Get
            Set
                Me.completeDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TradeAllowanceChargeType
        
        ''' <summary>
        ''' One allowance or charge: indicator, sequence, percent, basis amount and quantity, actual
        ''' amount, reason code and text, and a tax category. The class only stores these; no amount
        ''' is derived from percent and basis here.
        ''' </summary>
        Private chargeIndicatorField As IndicatorType
        
        ''' <summary>
        ''' NumericType wraps a Decimal, so a sequence number set through an instance is always
        ''' written, as 0 if left unassigned.
        ''' </summary>
        Private sequenceNumericField As NumericType
        
        Private calculationPercentField As PercentType
        
        Private basisAmountField As AmountType
        
        ''' <summary>
        ''' Basis quantity carries a unitCode attribute alongside its Decimal text, through
        ''' QuantityType.
        ''' </summary>
        Private basisQuantityField As QuantityType
        
        Private actualAmountField As AmountType
        
        Private reasonCodeField As AllowanceChargeReasonCodeType
        
        Private reasonField As TextType
        
        ''' <summary>
        ''' Single TradeTaxType, unlike the AppliedTradeTax array on logistics charges, so one
        ''' allowance or charge names at most one tax category.
        ''' </summary>
        Private categoryTradeTaxField As TradeTaxType
        
        ''' <summary>
        ''' First child written; every other member follows in declaration order.
        ''' </summary>
        Public Property ChargeIndicator() As IndicatorType
            Get
                Return Me.chargeIndicatorField
            End Get
            Set
                Me.chargeIndicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional ordering number; nothing checks that sequence numbers across entries in an
        ''' array are unique or ascending.
        ''' </summary>
        Public Property SequenceNumeric() As NumericType
            Get
                Return Me.sequenceNumericField
            End Get
            Set
                Me.sequenceNumericField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional percentage, kept independent of BasisAmount and ActualAmount.
        ''' </summary>
        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set
                Me.calculationPercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional amount the percentage would apply to; not used in any calculation inside this
        ''' class.
        ''' </summary>
        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional quantity basis, which may be set alongside BasisAmount without conflict.
        ''' </summary>
        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set
                Me.basisQuantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given; it is not recomputed from BasisAmount and CalculationPercent.
        ''' </summary>
        Public Property ActualAmount() As AmountType
            Get
                Return Me.actualAmountField
            End Get
            Set
                Me.actualAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coded reason, independent of the free-text Reason below; both can be written together.
        ''' </summary>
        Public Property ReasonCode() As AllowanceChargeReasonCodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text reason, written after ReasonCode.
        ''' </summary>
        Public Property Reason() As TextType
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax category for this allowance or charge, written last.
        ''' </summary>
        Public Property CategoryTradeTax() As TradeTaxType
            Get
                Return Me.categoryTradeTaxField
            End Get
            Set
                Me.categoryTradeTaxField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>  _
    Partial Public Class NumericType
        
        ''' <summary>
        ''' Decimal default of 0 means an instance created but never assigned still writes 0 as its
        ''' text.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Element text formatted from the Decimal with its scale kept, so 3D is written as 3 and
        ''' 3.0D as 3.0.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>  _
    Partial Public Class QuantityType
        
        ''' <summary>
        ''' Unit code as a String attribute; Nothing omits the attribute while the numeric text is
        ''' still written.
        ''' </summary>
        Private unitCodeField As String
        
        ''' <summary>
        ''' Decimal text of the quantity, defaulting to 0, so a quantity with unitCode unset and
        ''' Value unassigned still writes the text 0.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' XmlAttribute writes unitCode as an attribute of the quantity element rather than a
        ''' child; DataType token declares the XSD token type for it, while the property itself
        ''' accepts any String.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set
                Me.unitCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText puts the Decimal inside the element next to the unitCode attribute, so setting
        ''' Value to 12.50D with a unit code writes a single element carrying that attribute and the
        ''' text 12.50.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AllowanceChargeReasonCodeType
        
        ''' <summary>
        ''' Holds the reason code as the element's text, with no attributes.
        ''' </summary>
        Private valueField As AllowanceChargeReasonCodeContentType
        
        ''' <summary>
        ''' XmlText makes the code the inner text of the ReasonCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As AllowanceChargeReasonCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class ReferencedDocumentType
        
        ''' <summary>
        ''' One referenced document with three identifiers, a type code, any number of names, an
        ''' optional attachment, a reference type code and an issue date; all are optional and
        ''' independent.
        ''' </summary>
        Private issuerAssignedIDField As IDType
        
        Private uRIIDField As IDType
        
        Private lineIDField As IDType
        
        ''' <summary>
        ''' Document type code wrapper, written after the three identifiers.
        ''' </summary>
        Private typeCodeField As DocumentCodeType
        
        ''' <summary>
        ''' Array field for Name, so one document can carry several TextType names.
        ''' </summary>
        Private nameField() As TextType
        
        ''' <summary>
        ''' Optional embedded file; when set, its bytes travel inline as base64 text inside the
        ''' document element.
        ''' </summary>
        Private attachmentBinaryObjectField As BinaryObjectType
        
        Private referenceTypeCodeField As ReferenceCodeType
        
        Private formattedIssueDateTimeField As FormattedDateTimeType
        
        ''' <summary>
        ''' First child written; nothing requires any of the identifiers to be set.
        ''' </summary>
        Public Property IssuerAssignedID() As IDType
            Get
                Return Me.issuerAssignedIDField
            End Get
            Set
                Me.issuerAssignedIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from IssuerAssignedID; setting one never changes the other.
        ''' </summary>
        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set
                Me.uRIIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third identifier, written after URIID and before TypeCode.
        ''' </summary>
        Public Property LineID() As IDType
            Get
                Return Me.lineIDField
            End Get
            Set
                Me.lineIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional; Nothing omits the TypeCode element.
        ''' </summary>
        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated-element mapping: each TextType in the array becomes its own Name element, for
        ''' example three entries give three Name elements, and Nothing or an empty array writes
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Name")>  _
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the attachment element entirely, including its mimeCode and filename
        ''' attributes.
        ''' </summary>
        Public Property AttachmentBinaryObject() As BinaryObjectType
            Get
                Return Me.attachmentBinaryObjectField
            End Get
            Set
                Me.attachmentBinaryObjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional reference type code, written after the attachment.
        ''' </summary>
        Public Property ReferenceTypeCode() As ReferenceCodeType
            Get
                Return Me.referenceTypeCodeField
            End Get
            Set
                Me.referenceTypeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Issue date as FormattedDateTimeType, written last in the referenced document.
        ''' </summary>
        Public Property FormattedIssueDateTime() As FormattedDateTimeType
            Get
                Return Me.formattedIssueDateTimeField
            End Get
            Set
                Me.formattedIssueDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class DocumentCodeType
        
        ''' <summary>
        ''' Holds the document type code as element text, with no attributes.
        ''' </summary>
        Private valueField As DocumentCodeContentType
        
        ''' <summary>
        ''' XmlText places the code directly inside the TypeCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DocumentCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")>  _
    Partial Public Class BinaryObjectType
        
        ''' <summary>
        ''' MIME code as a String attribute; Nothing omits the attribute, and it is never derived
        ''' from the bytes or the filename.
        ''' </summary>
        Private mimeCodeField As String
        
        ''' <summary>
        ''' File name as a String attribute; stored as given, and no check ties it to mimeCode or to
        ''' the content.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Raw bytes of the attachment; the array is returned and stored by reference, so changing
        ''' it after assignment changes what will be serialized.
        ''' </summary>
        Private valueField() As Byte
        
        ''' <summary>
        ''' Attribute mapping with the token data type; the property accepts any String.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property mimeCode() As String
            Get
                Return Me.mimeCodeField
            End Get
            Set
                Me.mimeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain attribute with no DataType, so the filename string is written as an attribute
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary makes XmlSerializer encode the byte array as base64 element text and decode
        ''' it back when reading; for example the bytes 1, 2, 3 are written as AQID, every 3 bytes
        ''' becoming 4 characters, and Nothing writes no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class ReferenceCodeType
        
        ''' <summary>
        ''' Holds the reference type code as element text, with no attributes.
        ''' </summary>
        Private valueField As ReferenceCodeContentType
        
        ''' <summary>
        ''' XmlText makes the code the inner text of the ReferenceTypeCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class TradeAccountingAccountType
        
        ''' <summary>
        ''' Account identifier, written before TypeCode.
        ''' </summary>
        Private idField As IDType
        
        ''' <summary>
        ''' Optional account type code, kept independent of the ID.
        ''' </summary>
        Private typeCodeField As AccountingAccountTypeCodeType
        
        ''' <summary>
        ''' Identifier of the accounting account; Nothing omits the ID element.
        ''' </summary>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written after ID; Nothing omits the element.
        ''' </summary>
        Public Property TypeCode() As AccountingAccountTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AccountingAccountTypeCodeType
        
        ''' <summary>
        ''' Holds the account type code as element text, with no attributes.
        ''' </summary>
        Private valueField As AccountingAccountTypeCodeContentType
        
        ''' <summary>
        ''' XmlText makes the code the inner text of the TypeCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As AccountingAccountTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class TransportModeCodeType
        
        ''' <summary>
        ''' Unlike the other code wrappers in this file, the value is a plain String, so Nothing is
        ''' possible and writes an element with no text, and any string is accepted.
        ''' </summary>
        Private valueField As String
        
        ''' <summary>
        ''' XmlText with DataType token: the string becomes the element's text and is declared as
        ''' the XSD token type, with no list of allowed codes applied by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Partial Public Class LogisticsTransportMovementType
        
        ''' <summary>
        ''' Single optional mode code; with it unset the movement element is still written, empty,
        ''' when its parent holds an instance.
        ''' </summary>
        Private modeCodeField As TransportModeCodeType
        
        ''' <summary>
        ''' The only member of the class, so this code is all a transport movement carries.
        ''' </summary>
        Public Property ModeCode() As TransportModeCodeType
            Get
                Return Me.modeCodeField
            End Get
            Set
                Me.modeCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
