' Holds the settlement section of an invoice as a graph of plain objects that XmlSerializer writes
' to and reads from XML in two UN/CEFACT namespaces. HeaderTradeSettlementType sits at the top of
' the graph. It holds arrays of TradeSettlementPaymentMeansType, TradeAllowanceChargeType and
' TradeSettlementFinancialCardType plus three TradeCurrencyExchangeType slots, and the lower
' classes nest further down to the date string and the two code wrappers. Each property only
' returns or stores its backing field, with no checks, copies or derived values, so every business
' rule and every sum lies with the caller. Attributes steer the mapping: arrays become repeated
' sibling elements, XmlText puts a value into element text, and Specified flags decide whether
' value-type attributes are written. The two constructors are the only code that sets defaults,
' and no call order is needed beyond filling the graph before serializing it.
Option Strict On
Option Explicit On


Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1" & _
        "00")>  _
    Partial Public Class TradeSettlementPaymentMeansType

        ''' <summary>
        ''' One way of paying, stored as one entry of
        ''' HeaderTradeSettlementType.SpecifiedTradeSettlementPaymentMeans. The namespace on this
        ''' class is two string literals joined with &amp;, so the actual namespace ends in ":100",
        ''' the same suffix the QualifiedDataType classes below use. Editing either half changes the
        ''' namespace the serializer maps this type to.
        ''' </summary>
        Private paymentChannelCodeField As PaymentMeansChannelCodeType

        Private typeCodeField As PaymentMeansCodeType

        Private guaranteeMethodCodeField As PaymentGuaranteeMeansCodeType

        Private paymentMethodCodeField As CodeType

        ''' <summary>
        ''' Holds any number of Information texts. Both Nothing and a zero-length array produce no
        ''' Information element on write.
        ''' </summary>
        Private informationField() As TextType

        ''' <summary>
        ''' Unlike the single ID of TradeSettlementFinancialCardType, this class keeps its IDs as an
        ''' array, so one payment means can carry several ID elements, written in array order.
        ''' </summary>
        Private idField() As IDType

        ''' <summary>
        ''' A single nested card. The header can list further cards of the same type in its own
        ''' SpecifiedTradeSettlementFinancialCard array, and nothing links the two places or removes
        ''' duplicates between them.
        ''' </summary>
        Private applicableTradeSettlementFinancialCardField As TradeSettlementFinancialCardType

        ''' <summary>
        ''' The payer side keeps a single debtor account, whereas the payee side on the next field
        ''' is an array, so several creditor accounts can be listed for one payment means.
        ''' </summary>
        Private payerPartyDebtorFinancialAccountField As DebtorFinancialAccountType

        Private payeePartyCreditorFinancialAccountField() As CreditorFinancialAccountType

        ''' <summary>
        ''' Financial institutions are single on both sides, however many payee accounts are set;
        ''' nothing pairs an institution with a particular account.
        ''' </summary>
        Private payerSpecifiedDebtorFinancialInstitutionField As DebtorFinancialInstitutionType

        Private payeeSpecifiedCreditorFinancialInstitutionField As CreditorFinancialInstitutionType

        ''' <summary>
        ''' A property with no XmlElementAttribute is written under its own name, so renaming a
        ''' property renames its XML element and stops existing documents from reading back into it.
        ''' </summary>
        Public Property PaymentChannelCode() As PaymentMeansChannelCodeType
            Get
                ' Returns the stored reference. Nothing means the element is left out on
                ' serialization, because the serializer skips null members.
                Return Me.paymentChannelCodeField
            End Get
            Set(value As PaymentMeansChannelCodeType)
                ' Stores the reference as given, without validation. Assigning Nothing removes the
                ' element from the next output.
                Me.paymentChannelCodeField = value
            End Set
        End Property

        Public Property TypeCode() As PaymentMeansCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As PaymentMeansCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' GuaranteeMethodCode and PaymentMethodCode are single codes next to TypeCode. Setting one
        ''' neither sets nor clears the others.
        ''' </summary>
        Public Property GuaranteeMethodCode() As PaymentGuaranteeMeansCodeType
            Get
                Return Me.guaranteeMethodCodeField
            End Get
            Set(value As PaymentGuaranteeMeansCodeType)
                Me.guaranteeMethodCodeField = value
            End Set
        End Property

        Public Property PaymentMethodCode() As CodeType
            Get
                Return Me.paymentMethodCodeField
            End Get
            Set(value As CodeType)
                Me.paymentMethodCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Naming the element on an array property makes the serializer write one Information
        ''' element per array item, side by side, with no wrapping container element. On read, every
        ''' Information element is collected back into the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Information")>
        Public Property Information() As TextType()
            Get
                Return Me.informationField
            End Get
            Set(value() As TextType)
                ' Arrays are reference types, so the caller's array is shared: changing one of its
                ' items after this assignment changes what this object serializes.
                Me.informationField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same unwrapped-array mapping as Information, so an array of two IDs becomes two
        ''' consecutive ID elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()
            Get
                Return Me.idField
            End Get
            Set(value() As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property ApplicableTradeSettlementFinancialCard() As TradeSettlementFinancialCardType
            Get
                Return Me.applicableTradeSettlementFinancialCardField
            End Get
            Set(value As TradeSettlementFinancialCardType)
                Me.applicableTradeSettlementFinancialCardField = value
            End Set
        End Property

        Public Property PayerPartyDebtorFinancialAccount() As DebtorFinancialAccountType
            Get
                Return Me.payerPartyDebtorFinancialAccountField
            End Get
            Set(value As DebtorFinancialAccountType)
                Me.payerPartyDebtorFinancialAccountField = value
            End Set
        End Property

        ''' <summary>
        ''' Each creditor account becomes its own PayeePartyCreditorFinancialAccount element, and
        ''' the order in the array is the order in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PayeePartyCreditorFinancialAccount")>
        Public Property PayeePartyCreditorFinancialAccount() As CreditorFinancialAccountType()
            Get
                Return Me.payeePartyCreditorFinancialAccountField
            End Get
            Set(value() As CreditorFinancialAccountType)
                Me.payeePartyCreditorFinancialAccountField = value
            End Set
        End Property

        Public Property PayerSpecifiedDebtorFinancialInstitution() As DebtorFinancialInstitutionType
            Get
                Return Me.payerSpecifiedDebtorFinancialInstitutionField
            End Get
            Set(value As DebtorFinancialInstitutionType)
                Me.payerSpecifiedDebtorFinancialInstitutionField = value
            End Set
        End Property

        Public Property PayeeSpecifiedCreditorFinancialInstitution() As CreditorFinancialInstitutionType
            Get
                Return Me.payeeSpecifiedCreditorFinancialInstitutionField
            End Get
            Set(value As CreditorFinancialInstitutionType)
                Me.payeeSpecifiedCreditorFinancialInstitutionField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1" & _
        "00")>  _
    Partial Public Class TradeSettlementFinancialCardType

        ''' <summary>
        ''' Details of one payment card. This type is reached from two places: the single
        ''' ApplicableTradeSettlementFinancialCard of a payment means and the header's
        ''' SpecifiedTradeSettlementFinancialCard array. A change here affects both.
        ''' </summary>
        Private microchipIndicatorField As IndicatorType

        ''' <summary>
        ''' ID is single here, unlike the ID array of TradeSettlementPaymentMeansType, so the same
        ''' element name maps to different shapes in the two classes.
        ''' </summary>
        Private idField As IDType

        Private typeCodeField As CodeType

        Private cardholderNameField As TextType

        ''' <summary>
        ''' The two date fields use different types. ExpiryDate uses DateType, while
        ''' ValidFromDateTime below uses DateOnlyFormattedDateTimeType, whose text and format
        ''' attribute are set through its DateTimeString child.
        ''' </summary>
        Private expiryDateField As DateType

        Private verificationNumericField As NumericType

        Private validFromDateTimeField As DateOnlyFormattedDateTimeType

        ''' <summary>
        ''' The two credit amount arrays are independent. Nothing compares CreditAvailableAmount
        ''' with CreditLimitAmount or requires the arrays to have the same length.
        ''' </summary>
        Private creditLimitAmountField() As AmountType

        Private creditAvailableAmountField() As AmountType

        Private interestRatePercentField As PercentType

        Private issuingCompanyNameField As TextType

        Private descriptionField As TextType

        ''' <summary>
        ''' Getter and setter are plain field access, as for every property in this class. For
        ''' example, a card with only ID set serializes to a card element holding just the ID child.
        ''' </summary>
        Public Property MicrochipIndicator() As IndicatorType
            Get
                Return Me.microchipIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.microchipIndicatorField = value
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

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' CardholderName, IssuingCompanyName and Description are all single TextType values, and
        ''' each is omitted from the XML while it is Nothing.
        ''' </summary>
        Public Property CardholderName() As TextType
            Get
                Return Me.cardholderNameField
            End Get
            Set(value As TextType)
                Me.cardholderNameField = value
            End Set
        End Property

        Public Property ExpiryDate() As DateType
            Get
                Return Me.expiryDateField
            End Get
            Set(value As DateType)
                Me.expiryDateField = value
            End Set
        End Property

        Public Property VerificationNumeric() As NumericType
            Get
                Return Me.verificationNumericField
            End Get
            Set(value As NumericType)
                Me.verificationNumericField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a document fills this with a new DateOnlyFormattedDateTimeType whose
        ''' DateTimeString carries the text and, when present, the format attribute.
        ''' </summary>
        Public Property ValidFromDateTime() As DateOnlyFormattedDateTimeType
            Get
                Return Me.validFromDateTimeField
            End Get
            Set(value As DateOnlyFormattedDateTimeType)
                Me.validFromDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array item becomes one CreditLimitAmount element, so an array of two amounts writes
        ''' two consecutive CreditLimitAmount elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CreditLimitAmount")>
        Public Property CreditLimitAmount() As AmountType()
            Get
                Return Me.creditLimitAmountField
            End Get
            Set(value() As AmountType)
                Me.creditLimitAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreditAvailableAmount")>
        Public Property CreditAvailableAmount() As AmountType()
            Get
                Return Me.creditAvailableAmountField
            End Get
            Set(value() As AmountType)
                Me.creditAvailableAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' InterestRatePercent is kept as a PercentType object, and nothing in this class computes
        ''' interest from it.
        ''' </summary>
        Public Property InterestRatePercent() As PercentType
            Get
                Return Me.interestRatePercentField
            End Get
            Set(value As PercentType)
                Me.interestRatePercentField = value
            End Set
        End Property

        Public Property IssuingCompanyName() As TextType
            Get
                Return Me.issuingCompanyNameField
            End Get
            Set(value As TextType)
                Me.issuingCompanyNameField = value
            End Set
        End Property

        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class DateOnlyFormattedDateTimeType

        ''' <summary>
        ''' Wraps a date in a DateTimeString child element rather than holding the text itself. If
        ''' DateTimeString is left as Nothing, the outer element is written with no child.
        ''' </summary>
        Private dateTimeStringField As DateOnlyFormattedDateTimeTypeDateTimeString

        Public Property DateTimeString() As DateOnlyFormattedDateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set(value As DateOnlyFormattedDateTimeTypeDateTimeString)
                Me.dateTimeStringField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class DateOnlyFormattedDateTimeTypeDateTimeString

        ''' <summary>
        ''' AnonymousType means this class has no named schema type of its own; it only describes
        ''' the DateTimeString element inside DateOnlyFormattedDateTimeType. The format is an enum,
        ''' a value type, so it can never be Nothing. Its presence in the XML is governed by
        ''' formatFieldSpecified instead.
        ''' </summary>
        Private formatField As DateOnlyFormatCodeContentType

        ''' <summary>
        ''' Starts False, so a new instance writes no format attribute even after format is
        ''' assigned, until formatSpecified is also set to True.
        ''' </summary>
        Private formatFieldSpecified As Boolean

        ''' <summary>
        ''' The date text is kept as a plain string. Nothing parses it or checks it against the
        ''' chosen format, so any text is written and read back unchanged.
        ''' </summary>
        Private valueField As String

        ''' <summary>
        ''' Mapped to an XML attribute on the DateTimeString element, named format in lower case as
        ''' the property is spelled.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As DateOnlyFormatCodeContentType
            Get
                Return Me.formatField
            End Get
            Set(value As DateOnlyFormatCodeContentType)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a Boolean named after a member plus "Specified" with that member.
        ''' When the flag is False, the format attribute is skipped on write; on read, the flag is
        ''' set to True if the attribute was present. For example, setting format but leaving
        ''' formatSpecified False gives a DateTimeString with text only.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property formatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set(value As Boolean)
                Me.formatFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText puts the string straight into the element's text content, so the element carries
        ''' the date as text plus the optional format attribute. If the value is Nothing, no text is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1" & _
        "00")>  _
    Partial Public Class HeaderTradeSettlementType

        ''' <summary>
        ''' Top of the settlement data. Parties, currencies, tax, allowances and charges, payment
        ''' means and terms, monetary totals, referenced documents and accounting accounts all hang
        ''' off this object. It only stores them; nothing here checks, for example, that tax
        ''' subtotals add up to the summation.
        ''' </summary>
        Private duePayableAmountField() As AmountType

        Private creditorReferenceTypeCodeField() As CodeType

        Private creditorReferenceTypeField() As TextType

        Private creditorReferenceIssuerIDField() As IDType

        ''' <summary>
        ''' CreditorReferenceID is single, while the type code, type text and issuer ID above are
        ''' arrays, so those arrays are not tied to this ID by index or count.
        ''' </summary>
        Private creditorReferenceIDField As IDType

        Private paymentReferenceField() As TextType

        ''' <summary>
        ''' The three currency codes (tax, invoice, payment) each have a matching exchange slot
        ''' further down. Nothing converts amounts between them or checks that an exchange is
        ''' present when the codes differ.
        ''' </summary>
        Private taxCurrencyCodeField As CurrencyCodeType

        Private invoiceCurrencyCodeField As CurrencyCodeType

        Private paymentCurrencyCodeField As CurrencyCodeType

        Private invoiceIssuerReferenceField As TextType

        ''' <summary>
        ''' InvoiceDateTime holds one value, while NextInvoiceDateTime is an array of any length
        ''' whose items are each written as their own element.
        ''' </summary>
        Private invoiceDateTimeField As DateTimeType

        Private nextInvoiceDateTimeField() As DateTimeType

        Private creditReasonCodeField As CodeType

        Private creditReasonField() As TextType

        ''' <summary>
        ''' Invoicer, invoicee, payee and payer are four independent references. The same
        ''' TradePartyType object may be assigned to more than one slot, and each slot then writes
        ''' its own copy of that party. Reading such a document back yields separate objects.
        ''' </summary>
        Private invoicerTradePartyField As TradePartyType

        Private invoiceeTradePartyField As TradePartyType

        Private payeeTradePartyField As TradePartyType

        Private payerTradePartyField As TradePartyType

        ''' <summary>
        ''' Each exchange slot is a TradeCurrencyExchangeType. TradeAllowanceChargeType reuses the
        ''' same class for its ActualTradeCurrencyExchange.
        ''' </summary>
        Private taxApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType

        Private invoiceApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType

        Private paymentApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType

        ''' <summary>
        ''' Each array item is written as one SpecifiedTradeSettlementPaymentMeans element, in array
        ''' order.
        ''' </summary>
        Private specifiedTradeSettlementPaymentMeansField() As TradeSettlementPaymentMeansType

        ''' <summary>
        ''' ApplicableTradeTax and SubtotalCalculatedTradeTax both hold TradeTaxType and differ only
        ''' in element name. Putting an item in the wrong array changes which element it is written
        ''' under.
        ''' </summary>
        Private applicableTradeTaxField() As TradeTaxType

        Private billingSpecifiedPeriodField As SpecifiedPeriodType

        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Private subtotalCalculatedTradeTaxField() As TradeTaxType

        Private specifiedLogisticsServiceChargeField() As LogisticsServiceChargeType

        Private specifiedTradePaymentTermsField() As TradePaymentTermsType

        ''' <summary>
        ''' A single summation object. Its totals are whatever the caller puts in; nothing derives
        ''' them from the allowance, charge or tax arrays.
        ''' </summary>
        Private specifiedTradeSettlementHeaderMonetarySummationField As TradeSettlementHeaderMonetarySummationType

        Private specifiedFinancialAdjustmentField() As FinancialAdjustmentType

        Private invoiceReferencedDocumentField() As ReferencedDocumentType

        Private proFormaInvoiceReferencedDocumentField As ReferencedDocumentType

        Private letterOfCreditReferencedDocumentField As ReferencedDocumentType

        Private factoringAgreementReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' FactoringAgreementReferencedDocument and FactoringListReferencedDocument are both arrays
        ''' of ReferencedDocumentType, told apart only by element name.
        ''' </summary>
        Private factoringListReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' The four accounting account arrays (payable, receivable, purchase, sales) share
        ''' TradeAccountingAccountType and differ only by element name.
        ''' </summary>
        Private payableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private purchaseSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        Private salesSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        ''' <summary>
        ''' Cards listed here are separate from any card nested in a payment means entry. A card
        ''' object placed in both spots is written twice.
        ''' </summary>
        Private specifiedTradeSettlementFinancialCardField() As TradeSettlementFinancialCardType

        Private specifiedAdvancePaymentField() As AdvancePaymentType

        ''' <summary>
        ''' UltimatePayeeTradeParty is declared last rather than beside the other parties. No Order
        ''' is set on any element, so the output follows the order in which the serializer finds the
        ''' properties, and moving a declaration can move its element.
        ''' </summary>
        Private ultimatePayeeTradePartyField As TradePartyType

        ''' <summary>
        ''' DuePayableAmount allows several amounts, each written as its own element. Nothing here
        ''' sums them or compares them with the monetary summation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DuePayableAmount")>
        Public Property DuePayableAmount() As AmountType()
            Get
                Return Me.duePayableAmountField
            End Get
            Set(value() As AmountType)
                Me.duePayableAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceTypeCode")>
        Public Property CreditorReferenceTypeCode() As CodeType()
            Get
                Return Me.creditorReferenceTypeCodeField
            End Get
            Set(value() As CodeType)
                Me.creditorReferenceTypeCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceType")>
        Public Property CreditorReferenceType() As TextType()
            Get
                Return Me.creditorReferenceTypeField
            End Get
            Set(value() As TextType)
                Me.creditorReferenceTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreditorReferenceIssuerID")>
        Public Property CreditorReferenceIssuerID() As IDType()
            Get
                Return Me.creditorReferenceIssuerIDField
            End Get
            Set(value() As IDType)
                Me.creditorReferenceIssuerIDField = value
            End Set
        End Property

        Public Property CreditorReferenceID() As IDType
            Get
                Return Me.creditorReferenceIDField
            End Get
            Set(value As IDType)
                Me.creditorReferenceIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PaymentReference")>
        Public Property PaymentReference() As TextType()
            Get
                Return Me.paymentReferenceField
            End Get
            Set(value() As TextType)
                Me.paymentReferenceField = value
            End Set
        End Property

        Public Property TaxCurrencyCode() As CurrencyCodeType
            Get
                Return Me.taxCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.taxCurrencyCodeField = value
            End Set
        End Property

        Public Property InvoiceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.invoiceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.invoiceCurrencyCodeField = value
            End Set
        End Property

        Public Property PaymentCurrencyCode() As CurrencyCodeType
            Get
                Return Me.paymentCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.paymentCurrencyCodeField = value
            End Set
        End Property

        Public Property InvoiceIssuerReference() As TextType
            Get
                Return Me.invoiceIssuerReferenceField
            End Get
            Set(value As TextType)
                Me.invoiceIssuerReferenceField = value
            End Set
        End Property

        Public Property InvoiceDateTime() As DateTimeType
            Get
                Return Me.invoiceDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.invoiceDateTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NextInvoiceDateTime")>
        Public Property NextInvoiceDateTime() As DateTimeType()
            Get
                Return Me.nextInvoiceDateTimeField
            End Get
            Set(value() As DateTimeType)
                Me.nextInvoiceDateTimeField = value
            End Set
        End Property

        Public Property CreditReasonCode() As CodeType
            Get
                Return Me.creditReasonCodeField
            End Get
            Set(value As CodeType)
                Me.creditReasonCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CreditReason")>
        Public Property CreditReason() As TextType()
            Get
                Return Me.creditReasonField
            End Get
            Set(value() As TextType)
                Me.creditReasonField = value
            End Set
        End Property

        Public Property InvoicerTradeParty() As TradePartyType
            Get
                Return Me.invoicerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.invoicerTradePartyField = value
            End Set
        End Property

        Public Property InvoiceeTradeParty() As TradePartyType
            Get
                Return Me.invoiceeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.invoiceeTradePartyField = value
            End Set
        End Property

        Public Property PayeeTradeParty() As TradePartyType
            Get
                Return Me.payeeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.payeeTradePartyField = value
            End Set
        End Property

        Public Property PayerTradeParty() As TradePartyType
            Get
                Return Me.payerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.payerTradePartyField = value
            End Set
        End Property

        Public Property TaxApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.taxApplicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.taxApplicableTradeCurrencyExchangeField = value
            End Set
        End Property

        Public Property InvoiceApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.invoiceApplicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.invoiceApplicableTradeCurrencyExchangeField = value
            End Set
        End Property

        Public Property PaymentApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.paymentApplicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.paymentApplicableTradeCurrencyExchangeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementPaymentMeans")>
        Public Property SpecifiedTradeSettlementPaymentMeans() As TradeSettlementPaymentMeansType()
            Get
                Return Me.specifiedTradeSettlementPaymentMeansField
            End Get
            Set(value() As TradeSettlementPaymentMeansType)
                Me.specifiedTradeSettlementPaymentMeansField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set(value() As TradeTaxType)
                Me.applicableTradeTaxField = value
            End Set
        End Property

        ''' <summary>
        ''' BillingSpecifiedPeriod is a single SpecifiedPeriodType, unlike the many array members
        ''' around it.
        ''' </summary>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.billingSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.billingSpecifiedPeriodField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set(value() As TradeAllowanceChargeType)
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SubtotalCalculatedTradeTax")>
        Public Property SubtotalCalculatedTradeTax() As TradeTaxType()
            Get
                Return Me.subtotalCalculatedTradeTaxField
            End Get
            Set(value() As TradeTaxType)
                Me.subtotalCalculatedTradeTaxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsServiceCharge")>
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()
            Get
                Return Me.specifiedLogisticsServiceChargeField
            End Get
            Set(value() As LogisticsServiceChargeType)
                Me.specifiedLogisticsServiceChargeField = value
            End Set
        End Property

        ''' <summary>
        ''' Payment terms are an array, so several terms are written as consecutive
        ''' SpecifiedTradePaymentTerms elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradePaymentTerms")>
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()
            Get
                Return Me.specifiedTradePaymentTermsField
            End Get
            Set(value() As TradePaymentTermsType)
                Me.specifiedTradePaymentTermsField = value
            End Set
        End Property

        Public Property SpecifiedTradeSettlementHeaderMonetarySummation() As TradeSettlementHeaderMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementHeaderMonetarySummationField
            End Get
            Set(value As TradeSettlementHeaderMonetarySummationType)
                Me.specifiedTradeSettlementHeaderMonetarySummationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
        Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()
            Get
                Return Me.specifiedFinancialAdjustmentField
            End Get
            Set(value() As FinancialAdjustmentType)
                Me.specifiedFinancialAdjustmentField = value
            End Set
        End Property

        ''' <summary>
        ''' InvoiceReferencedDocument is an array, while ProFormaInvoiceReferencedDocument and
        ''' LetterOfCreditReferencedDocument below are single. All three share
        ''' ReferencedDocumentType and differ only by element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InvoiceReferencedDocument")>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.invoiceReferencedDocumentField
            End Get
            Set(value() As ReferencedDocumentType)
                Me.invoiceReferencedDocumentField = value
            End Set
        End Property

        Public Property ProFormaInvoiceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.proFormaInvoiceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.proFormaInvoiceReferencedDocumentField = value
            End Set
        End Property

        Public Property LetterOfCreditReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.letterOfCreditReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.letterOfCreditReferencedDocumentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FactoringAgreementReferencedDocument")>
        Public Property FactoringAgreementReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.factoringAgreementReferencedDocumentField
            End Get
            Set(value() As ReferencedDocumentType)
                Me.factoringAgreementReferencedDocumentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FactoringListReferencedDocument")>
        Public Property FactoringListReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.factoringListReferencedDocumentField
            End Get
            Set(value() As ReferencedDocumentType)
                Me.factoringListReferencedDocumentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PayableSpecifiedTradeAccountingAccount")>
        Public Property PayableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.payableSpecifiedTradeAccountingAccountField
            End Get
            Set(value() As TradeAccountingAccountType)
                Me.payableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set(value() As TradeAccountingAccountType)
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PurchaseSpecifiedTradeAccountingAccount")>
        Public Property PurchaseSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.purchaseSpecifiedTradeAccountingAccountField
            End Get
            Set(value() As TradeAccountingAccountType)
                Me.purchaseSpecifiedTradeAccountingAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SalesSpecifiedTradeAccountingAccount")>
        Public Property SalesSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.salesSpecifiedTradeAccountingAccountField
            End Get
            Set(value() As TradeAccountingAccountType)
                Me.salesSpecifiedTradeAccountingAccountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeSettlementFinancialCard")>
        Public Property SpecifiedTradeSettlementFinancialCard() As TradeSettlementFinancialCardType()
            Get
                Return Me.specifiedTradeSettlementFinancialCardField
            End Get
            Set(value() As TradeSettlementFinancialCardType)
                Me.specifiedTradeSettlementFinancialCardField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedAdvancePayment")>
        Public Property SpecifiedAdvancePayment() As AdvancePaymentType()
            Get
                Return Me.specifiedAdvancePaymentField
            End Get
            Set(value() As AdvancePaymentType)
                Me.specifiedAdvancePaymentField = value
            End Set
        End Property

        Public Property UltimatePayeeTradeParty() As TradePartyType
            Get
                Return Me.ultimatePayeeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.ultimatePayeeTradePartyField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1" & _
        "00")>  _
    Partial Public Class TradeCurrencyExchangeType

        ''' <summary>
        ''' One currency conversion: source and target codes with their unit bases, a rate, its date
        ''' and related documents. The class stores these side by side and converts nothing. For
        ''' example, a source amount of 100.00 is never turned into a target amount by any code
        ''' here.
        ''' </summary>
        Private sourceCurrencyCodeField As CurrencyCodeType

        Private sourceUnitBasisNumericField As NumericType

        Private targetCurrencyCodeField As CurrencyCodeType

        ''' <summary>
        ''' This element is written as TargetUnitBaseNumeric, taken from the property name, next to
        ''' SourceUnitBasisNumeric. Renaming either property renames its element.
        ''' </summary>
        Private targetUnitBaseNumericField As NumericType

        Private marketIDField As IDType

        ''' <summary>
        ''' ConversionRate is stored without any check against the two currency codes. A rate set
        ''' while SourceCurrencyCode equals TargetCurrencyCode is kept as given.
        ''' </summary>
        Private conversionRateField As RateType

        Private conversionRateDateTimeField As DateTimeType

        Private associatedReferencedDocumentField() As ReferencedDocumentType

        Public Property SourceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.sourceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.sourceCurrencyCodeField = value
            End Set
        End Property

        Public Property SourceUnitBasisNumeric() As NumericType
            Get
                Return Me.sourceUnitBasisNumericField
            End Get
            Set(value As NumericType)
                Me.sourceUnitBasisNumericField = value
            End Set
        End Property

        Public Property TargetCurrencyCode() As CurrencyCodeType
            Get
                Return Me.targetCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.targetCurrencyCodeField = value
            End Set
        End Property

        Public Property TargetUnitBaseNumeric() As NumericType
            Get
                Return Me.targetUnitBaseNumericField
            End Get
            Set(value As NumericType)
                Me.targetUnitBaseNumericField = value
            End Set
        End Property

        ''' <summary>
        ''' MarketID, like every member, is optional at this level, and Nothing omits it from the
        ''' output.
        ''' </summary>
        Public Property MarketID() As IDType
            Get
                Return Me.marketIDField
            End Get
            Set(value As IDType)
                Me.marketIDField = value
            End Set
        End Property

        Public Property ConversionRate() As RateType
            Get
                Return Me.conversionRateField
            End Get
            Set(value As RateType)
                Me.conversionRateField = value
            End Set
        End Property

        Public Property ConversionRateDateTime() As DateTimeType
            Get
                Return Me.conversionRateDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.conversionRateDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Related documents are written as unwrapped repeated elements, as with the other arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedReferencedDocument")>
        Public Property AssociatedReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.associatedReferencedDocumentField
            End Get
            Set(value() As ReferencedDocumentType)
                Me.associatedReferencedDocumentField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:1" & _
        "00")>  _
    Partial Public Class TradeAllowanceChargeType

        ''' <summary>
        ''' One allowance or charge, held in the header's SpecifiedTradeAllowanceCharge array.
        ''' Percent, basis and actual amounts are stored independently. With a BasisAmount of 200
        ''' and a CalculationPercent of 5, ActualAmount stays Nothing until a caller sets it, since
        ''' no code multiplies them.
        ''' </summary>
        Private chargeIndicatorField As IndicatorType

        Private idField As IDType

        ''' <summary>
        ''' SequenceNumeric is stored, not generated. Two entries with the same value are both
        ''' written unchanged.
        ''' </summary>
        Private sequenceNumericField As NumericType

        Private calculationPercentField As PercentType

        Private basisAmountField As AmountType

        Private basisQuantityField As QuantityType

        Private prepaidIndicatorField As IndicatorType

        ''' <summary>
        ''' ActualAmount is an array, unlike the single BasisAmount and UnitBasisAmount, so one
        ''' entry can carry several ActualAmount elements.
        ''' </summary>
        Private actualAmountField() As AmountType

        Private unitBasisAmountField As AmountType

        ''' <summary>
        ''' ReasonCode and TypeCode use code wrappers whose constructors preset listAgencyID. Those
        ''' classes decide whether the preset actually reaches the XML.
        ''' </summary>
        Private reasonCodeField As AllowanceChargeReasonCodeType

        Private reasonField As TextType

        Private typeCodeField As AllowanceChargeIdentificationCodeType

        ''' <summary>
        ''' CategoryTradeTax reuses TradeTaxType, the same class as the header's two tax arrays.
        ''' </summary>
        Private categoryTradeTaxField() As TradeTaxType

        Private actualTradeCurrencyExchangeField As TradeCurrencyExchangeType

        Public Property ChargeIndicator() As IndicatorType
            Get
                Return Me.chargeIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.chargeIndicatorField = value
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

        Public Property SequenceNumeric() As NumericType
            Get
                Return Me.sequenceNumericField
            End Get
            Set(value As NumericType)
                Me.sequenceNumericField = value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set(value As PercentType)
                Me.calculationPercentField = value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
            End Set
        End Property

        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set(value As QuantityType)
                Me.basisQuantityField = value
            End Set
        End Property

        Public Property PrepaidIndicator() As IndicatorType
            Get
                Return Me.prepaidIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.prepaidIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()
            Get
                Return Me.actualAmountField
            End Get
            Set(value() As AmountType)
                Me.actualAmountField = value
            End Set
        End Property

        Public Property UnitBasisAmount() As AmountType
            Get
                Return Me.unitBasisAmountField
            End Get
            Set(value As AmountType)
                Me.unitBasisAmountField = value
            End Set
        End Property

        Public Property ReasonCode() As AllowanceChargeReasonCodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set(value As AllowanceChargeReasonCodeType)
                Me.reasonCodeField = value
            End Set
        End Property

        Public Property Reason() As TextType
            Get
                Return Me.reasonField
            End Get
            Set(value As TextType)
                Me.reasonField = value
            End Set
        End Property

        Public Property TypeCode() As AllowanceChargeIdentificationCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As AllowanceChargeIdentificationCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CategoryTradeTax")>
        Public Property CategoryTradeTax() As TradeTaxType()
            Get
                Return Me.categoryTradeTaxField
            End Get
            Set(value() As TradeTaxType)
                Me.categoryTradeTaxField = value
            End Set
        End Property

        Public Property ActualTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.actualTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.actualTradeCurrencyExchangeField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AllowanceChargeReasonCodeType

        ''' <summary>
        ''' A coded reason written as element text, with an optional listAgencyID attribute whose
        ''' allowed values come from an enum.
        ''' </summary>
        Private listAgencyIDField As AllowanceChargeReasonCodeListAgencyIDContentType

        ''' <summary>
        ''' Backs listAgencyIDSpecified and starts False. That keeps the attribute out of the XML
        ''' whatever listAgencyID holds.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As AllowanceChargeReasonCodeContentType

        ''' <summary>
        ''' Presets listAgencyID to Item6 but leaves listAgencyIDSpecified False, so a freshly built
        ''' instance writes no listAgencyID attribute; only setting the flag to True emits the
        ''' preset. On read, the serializer runs this constructor first, so a document without the
        ''' attribute leaves Item6 in place with the flag still False.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.listAgencyIDField = AllowanceChargeReasonCodeListAgencyIDContentType.Item6
        End Sub

        ''' <summary>
        ''' An enum-typed attribute is written using the enum member's XML name, not its numeric
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AllowanceChargeReasonCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As AllowanceChargeReasonCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' A False flag skips listAgencyID on write; reading a document that has the attribute sets
        ''' the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The reason code enum goes into the element text. There is no Specified flag for it, so
        ''' text is written on every serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AllowanceChargeReasonCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AllowanceChargeReasonCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>  _
    Partial Public Class AllowanceChargeIdentificationCodeType

        ''' <summary>
        ''' Here listAgencyID is a String with no Specified flag, so its presence in the XML depends
        ''' only on whether it is Nothing.
        ''' </summary>
        Private listAgencyIDField As String

        Private valueField As AllowanceChargeIdentificationCodeContentType

        ''' <summary>
        ''' Presets listAgencyID to "6". With no Specified flag holding it back, every instance
        ''' writes listAgencyID="6" unless the caller sets another value or Nothing. This differs
        ''' from the reason code wrapper, whose preset stays hidden until its flag is set. A
        ''' document read without the attribute keeps the "6" from this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.listAgencyIDField = "6"
        End Sub

        ''' <summary>
        ''' DataType token maps the attribute to the XML Schema token type, and the string is stored
        ''' exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As String)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The identification code enum becomes the element text, written under the enum member's
        ''' XML name.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AllowanceChargeIdentificationCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AllowanceChargeIdentificationCodeContentType)
                Me.valueField = value
            End Set
        End Property

    End Class

End Namespace
