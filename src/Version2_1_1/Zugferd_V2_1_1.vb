' Declares plain data classes that XmlSerializer maps to and from the settlement, party, address,
' allowance and charge, referenced-document and delivery parts of an invoice XML tree in UN/CEFACT
' namespaces. Each class only keeps object references in private fields behind get/set properties,
' with no validation, defaults or computation. Reading XML fills a graph of nested instances, and
' writing that graph produces the XML back. HeaderTradeSettlementType and HeaderTradeDeliveryType
' are the largest aggregates here; they hold parties, addresses, documents and charges, which in
' turn hold small wrapper types whose single Value property becomes the element's text. Attributes
' on the properties choose, member by member, between repeated sibling elements, a wrapped list,
' XML attributes and text content.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_1_1

    ''' <summary>
    ''' Holds the settlement data of an invoice header: references, currencies, the parties involved
    ''' in payment, payment means, tax breakdown, charges, terms, totals and advance payments.
    ''' XmlSerializer puts the child elements of this class in the namespace given by XmlType unless
    ''' a member names another, so editing that namespace moves every child element. A member left
    ''' as Nothing is omitted on writing, and an element absent on reading leaves its member
    ''' Nothing. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class HeaderTradeSettlementType

        ''' <summary>
        ''' No constructor assigns any backing field, so every member starts as Nothing and a new
        ''' instance writes an empty settlement element until callers set members.
        ''' </summary>
        Private creditorReferenceIDField As IDType

        Private paymentReferenceField As TextType

        ''' <summary>
        ''' The tax currency and the invoice currency are held independently; no code here compares
        ''' them or requires one when the other is set.
        ''' </summary>
        Private taxCurrencyCodeField As CurrencyCodeType

        ''' <summary>
        ''' Stored separately from TaxCurrencyCode even though both use the same type, so the two
        ''' may be equal, different or either one missing.
        ''' </summary>
        Private invoiceCurrencyCodeField As CurrencyCodeType

        Private invoiceIssuerReferenceField As TextType

        Private invoicerTradePartyField As TradePartyType

        Private invoiceeTradePartyField As TradePartyType

        Private payeeTradePartyField As TradePartyType

        ''' <summary>
        ''' Nothing in this class ties the exchange data to the two currency codes above, so keeping
        ''' them consistent is left entirely to the code that fills the object.
        ''' </summary>
        Private taxApplicableTradeCurrencyExchangeField As TradeCurrencyExchangeType

        ''' <summary>
        ''' Array-typed fields are replaced whole through their setters; adding an item means
        ''' building a larger array and assigning it, since no add method exists.
        ''' </summary>
        Private specifiedTradeSettlementPaymentMeansField() As TradeSettlementPaymentMeansType

        Private applicableTradeTaxField() As TradeTaxType

        Private billingSpecifiedPeriodField As SpecifiedPeriodType

        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Private specifiedLogisticsServiceChargeField() As LogisticsServiceChargeType

        Private specifiedTradePaymentTermsField() As TradePaymentTermsType

        ''' <summary>
        ''' The totals are stored, not derived: changing allowances, charges or taxes in this object
        ''' never updates this summation, so callers must recompute and reassign it.
        ''' </summary>
        Private specifiedTradeSettlementHeaderMonetarySummationField As TradeSettlementHeaderMonetarySummationType

        Private invoiceReferencedDocumentField As ReferencedDocumentType

        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        ''' <summary>
        ''' Advance payments are kept as their own array; nothing here subtracts them from the
        ''' totals held in the monetary summation.
        ''' </summary>
        Private specifiedAdvancePaymentField() As AdvancePaymentType

        '''<remarks/>
        Public Property CreditorReferenceID() As IDType
            Get
                ' Getters return the stored reference itself rather than a copy, so changes made
                ' through a returned object show up in this instance and in its serialized output.
                Return Me.creditorReferenceIDField
            End Get
            Set(value As IDType)
                ' Setters store the given reference with no check; assigning Nothing clears the
                ' member and removes its element from the next serialization.
                Me.creditorReferenceIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentReference() As TextType
            Get
                Return Me.paymentReferenceField
            End Get
            Set(value As TextType)
                Me.paymentReferenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxCurrencyCode() As CurrencyCodeType
            Get
                Return Me.taxCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
                Me.taxCurrencyCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceCurrencyCode() As CurrencyCodeType
            Get
                Return Me.invoiceCurrencyCodeField
            End Get
            Set(value As CurrencyCodeType)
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
                ' The invoicer, invoicee and payee all use TradePartyType; only the property that
                ' holds an instance gives it its role in the XML.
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
                ' Assigning the same TradePartyType instance here and to InvoicerTradeParty is
                ' allowed; the serializer then writes two identical party elements, and later
                ' edits to that one object change both.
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
                Return Me.taxApplicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.taxApplicableTradeCurrencyExchangeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedTradeSettlementPaymentMeans")>
        Public Property SpecifiedTradeSettlementPaymentMeans() As TradeSettlementPaymentMeansType()
            Get
                ' Because of the XmlElement attribute, each array item becomes its own
                ' SpecifiedTradeSettlementPaymentMeans element directly under the settlement
                ' element with no wrapper, so three items give three sibling elements in array
                ' order.
                Return Me.specifiedTradeSettlementPaymentMeansField
            End Get
            Set(value As TradeSettlementPaymentMeansType())
                ' An empty array and Nothing both lead to no SpecifiedTradeSettlementPaymentMeans
                ' elements being written, so the two cannot be told apart in the XML.
                Me.specifiedTradeSettlementPaymentMeansField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                ' Flattened like the payment means: one ApplicableTradeTax element per array item,
                ' written in array order, so the order of the tax breakdown in the XML follows the
                ' order callers put into the array.
                Return Me.applicableTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.applicableTradeTaxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                ' A single optional period; when Nothing, no BillingSpecifiedPeriod element
                ' appears.
                Return Me.billingSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.billingSpecifiedPeriodField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                ' Allowances and charges share one flattened array; any split between them rests
                ' on each item's ChargeIndicator, which this class never inspects.
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedLogisticsServiceCharge")>
        Public Property SpecifiedLogisticsServiceCharge() As LogisticsServiceChargeType()
            Get
                ' Each item is written as a separate SpecifiedLogisticsServiceCharge element, kept
                ' apart from the allowance and charge array above.
                Return Me.specifiedLogisticsServiceChargeField
            End Get
            Set(value As LogisticsServiceChargeType())
                Me.specifiedLogisticsServiceChargeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedTradePaymentTerms")>
        Public Property SpecifiedTradePaymentTerms() As TradePaymentTermsType()
            Get
                ' Several payment terms may be present, each as its own SpecifiedTradePaymentTerms
                ' element; no ordering or de-duplication is applied.
                Return Me.specifiedTradePaymentTermsField
            End Get
            Set(value As TradePaymentTermsType())
                Me.specifiedTradePaymentTermsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeSettlementHeaderMonetarySummation() As TradeSettlementHeaderMonetarySummationType
            Get
                ' Unlike the arrays around it, this member is a single object, so at most one
                ' summation element is written per settlement.
                Return Me.specifiedTradeSettlementHeaderMonetarySummationField
            End Get
            Set(value As TradeSettlementHeaderMonetarySummationType)
                Me.specifiedTradeSettlementHeaderMonetarySummationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType
            Get
                ' Holds one referenced earlier invoice; the ReferencedDocumentType instance is
                ' shared by reference if the caller reuses it elsewhere.
                Return Me.invoiceReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.invoiceReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                ' Flattened into one ReceivableSpecifiedTradeAccountingAccount element per item,
                ' in array order.
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set(value As TradeAccountingAccountType())
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedAdvancePayment")>
        Public Property SpecifiedAdvancePayment() As AdvancePaymentType()
            Get
                ' Each advance payment becomes a separate SpecifiedAdvancePayment element; Nothing
                ' or an empty array writes none.
                Return Me.specifiedAdvancePaymentField
            End Get
            Set(value As AdvancePaymentType())
                Me.specifiedAdvancePaymentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradePartyType

        ''' <summary>
        ''' Describes a single party; the same class serves the invoicer, invoicee, payee, ship-to,
        ''' ultimate ship-to and ship-from roles, and the role comes only from the parent property
        ''' that holds the instance.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' A party may carry several global identifiers but only one plain ID, which is why this
        ''' field alone is an array.
        ''' </summary>
        Private globalIDField() As IDType

        Private nameField As TextType

        Private descriptionField As TextType

        Private specifiedLegalOrganizationField As LegalOrganizationType

        Private definedTradeContactField As TradeContactType

        Private postalTradeAddressField As TradeAddressType

        Private uRIUniversalCommunicationField As UniversalCommunicationType

        Private specifiedTaxRegistrationField() As TaxRegistrationType

        '''<remarks/>
        <XmlElement("ID")>
        Public Property ID() As IDType
            Get
                ' The XmlElement attribute on this single-valued member only names the element ID,
                ' the same name the property would give by default.
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("GlobalID")>
        Public Property GlobalID() As IDType()
            Get
                ' Each GlobalID item is written as a sibling GlobalID element; two identifiers
                ' give two elements directly inside the party.
                Return Me.globalIDField
            End Get
            Set(value As IDType())
                Me.globalIDField = value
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
        Public Property SpecifiedLegalOrganization() As LegalOrganizationType
            Get
                ' Optional legal organization details; it carries its own address, separate from
                ' PostalTradeAddress on the party.
                Return Me.specifiedLegalOrganizationField
            End Get
            Set(value As LegalOrganizationType)
                Me.specifiedLegalOrganizationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DefinedTradeContact() As TradeContactType
            Get
                Return Me.definedTradeContactField
            End Get
            Set(value As TradeContactType)
                Me.definedTradeContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostalTradeAddress() As TradeAddressType
            Get
                ' The address object is stored by reference; setting one TradeAddressType on
                ' several parties writes it once per party and ties their later edits together.
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property URIUniversalCommunication() As UniversalCommunicationType
            Get
                ' One UniversalCommunicationType for the party's electronic address; the contact
                ' person's channels live separately in DefinedTradeContact.
                Return Me.uRIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.uRIUniversalCommunicationField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedTaxRegistration")>
        Public Property SpecifiedTaxRegistration() As TaxRegistrationType()
            Get
                ' Flattened like GlobalID: one SpecifiedTaxRegistration element per array item, so
                ' a party with two tax registrations gets two sibling elements.
                Return Me.specifiedTaxRegistrationField
            End Get
            Set(value As TaxRegistrationType())
                Me.specifiedTaxRegistrationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class LegalOrganizationType

        ''' <summary>
        ''' Legal registration data for a party; it is reached only through
        ''' TradePartyType.SpecifiedLegalOrganization in the classes shown.
        ''' </summary>
        Private idField As IDType

        Private tradingBusinessNameField As TextType

        ''' <summary>
        ''' Separate from the party's own PostalTradeAddress, so a party and its legal organization
        ''' can carry different addresses or share one instance.
        ''' </summary>
        Private postalTradeAddressField As TradeAddressType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TradingBusinessName() As TextType
            Get
                Return Me.tradingBusinessNameField
            End Get
            Set(value As TextType)
                Me.tradingBusinessNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradeAddressType

        ''' <summary>
        ''' Postal address fields; the postcode uses CodeType while the lines and city use TextType,
        ''' so they are written through different wrapper types.
        ''' </summary>
        Private postcodeCodeField As CodeType

        ''' <summary>
        ''' The three address lines are independent members; nothing requires LineOne before LineTwo
        ''' or LineThree, and any may be Nothing.
        ''' </summary>
        Private lineOneField As TextType

        Private lineTwoField As TextType

        Private lineThreeField As TextType

        Private cityNameField As TextType

        ''' <summary>
        ''' The country is a qualified code wrapper rather than free text, so its value goes through
        ''' CountryIDType's content type.
        ''' </summary>
        Private countryIDField As CountryIDType

        ''' <summary>
        ''' Several subdivision names are allowed; each item is written as its own
        ''' CountrySubDivisionName element.
        ''' </summary>
        Private countrySubDivisionNameField() As TextType

        '''<remarks/>
        Public Property PostcodeCode() As CodeType
            Get
                Return Me.postcodeCodeField
            End Get
            Set(value As CodeType)
                Me.postcodeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineOne() As TextType
            Get
                Return Me.lineOneField
            End Get
            Set(value As TextType)
                Me.lineOneField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineTwo() As TextType
            Get
                Return Me.lineTwoField
            End Get
            Set(value As TextType)
                Me.lineTwoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LineThree() As TextType
            Get
                Return Me.lineThreeField
            End Get
            Set(value As TextType)
                Me.lineThreeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CityName() As TextType
            Get
                Return Me.cityNameField
            End Get
            Set(value As TextType)
                Me.cityNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set(value As CountryIDType)
                Me.countryIDField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("CountrySubDivisionName")>
        Public Property CountrySubDivisionName() As TextType()
            Get
                Return Me.countrySubDivisionNameField
            End Get
            Set(value As TextType())
                Me.countrySubDivisionNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class CountryIDType

        ''' <summary>
        ''' The whole country code lives in this one field, and XmlText writes it as the text of the
        ''' CountryID element with no child elements.
        ''' </summary>
        Private valueField As CountryIDContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As CountryIDContentType
            Get
                ' Because Value carries XmlText, the element's text maps straight to this property
                ' on reading and writing; there is no separate attribute for a list or scheme.
                Return Me.valueField
            End Get
            Set(value As CountryIDContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradeContactType

        ''' <summary>
        ''' Contact details for a person or department inside a party; every member is optional and
        ''' independent.
        ''' </summary>
        Private personNameField As TextType

        Private departmentNameField As TextType

        ''' <summary>
        ''' Telephone, fax and e-mail all use UniversalCommunicationType; nothing here restricts
        ''' which of its two members is filled for each channel.
        ''' </summary>
        Private telephoneUniversalCommunicationField As UniversalCommunicationType

        Private faxUniversalCommunicationField As UniversalCommunicationType

        ''' <summary>
        ''' The e-mail channel is a separate instance from the telephone and fax ones, so one
        ''' contact may hold all three at once.
        ''' </summary>
        Private emailURIUniversalCommunicationField As UniversalCommunicationType

        '''<remarks/>
        Public Property PersonName() As TextType
            Get
                Return Me.personNameField
            End Get
            Set(value As TextType)
                Me.personNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DepartmentName() As TextType
            Get
                Return Me.departmentNameField
            End Get
            Set(value As TextType)
                Me.departmentNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TelephoneUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.telephoneUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.telephoneUniversalCommunicationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FaxUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.faxUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.faxUniversalCommunicationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EmailURIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.emailURIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.emailURIUniversalCommunicationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class UniversalCommunicationType

        ''' <summary>
        ''' Holds either a URI-style identifier or a full number as text; the class allows both
        ''' together or neither.
        ''' </summary>
        Private uRIIDField As IDType

        Private completeNumberField As TextType

        '''<remarks/>
        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set(value As IDType)
                Me.uRIIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompleteNumber() As TextType
            Get
                Return Me.completeNumberField
            End Get
            Set(value As TextType)
                Me.completeNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TaxRegistrationType

        ''' <summary>
        ''' A tax registration holds only an identifier; parties list several of these through their
        ''' flattened SpecifiedTaxRegistration array.
        ''' </summary>
        Private idField As IDType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class SpecifiedPeriodType

        ''' <summary>
        ''' A period may be given as a start and end, as one complete date and time, or with a
        ''' description; no code checks that start precedes end or that these forms exclude each
        ''' other.
        ''' </summary>
        Private descriptionField As TextType

        Private startDateTimeField As DateTimeType

        Private endDateTimeField As DateTimeType

        Private completeDateTimeField As DateTimeType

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
        Public Property StartDateTime() As DateTimeType
            Get
                Return Me.startDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.startDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EndDateTime() As DateTimeType
            Get
                Return Me.endDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.endDateTimeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompleteDateTime() As DateTimeType
            Get
                Return Me.completeDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.completeDateTimeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradeAllowanceChargeType

        ''' <summary>
        ''' One allowance or charge entry, used both at header level and inside the settlement's
        ''' flattened array; the amounts it holds are set by callers and never computed here.
        ''' </summary>
        Private chargeIndicatorField As IndicatorType

        ''' <summary>
        ''' An optional ordering number; the class does not use it to sort the entries of any array.
        ''' </summary>
        Private sequenceNumericField As NumericType

        ''' <summary>
        ''' Percent, basis and actual amount are stored side by side with no arithmetic between
        ''' them: a caller wanting 5 percent of a basis of 200.00 must compute and set the 10.00
        ''' actual amount itself.
        ''' </summary>
        Private calculationPercentField As PercentType

        Private basisAmountField As AmountType

        Private basisQuantityField As QuantityType

        ''' <summary>
        ''' Kept independently of BasisAmount and CalculationPercent, so the serialized XML carries
        ''' whatever value was assigned even when it disagrees with them.
        ''' </summary>
        Private actualAmountField As AmountType

        ''' <summary>
        ''' A coded reason and a text reason may both be set, or either, or neither; no check links
        ''' them.
        ''' </summary>
        Private reasonCodeField As AllowanceChargeReasonCodeType

        Private reasonField As TextType

        ''' <summary>
        ''' A single tax category per allowance or charge, whereas the settlement header holds an
        ''' array of TradeTaxType.
        ''' </summary>
        Private categoryTradeTaxField As TradeTaxType

        '''<remarks/>
        Public Property ChargeIndicator() As IndicatorType
            Get
                Return Me.chargeIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.chargeIndicatorField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SequenceNumeric() As NumericType
            Get
                Return Me.sequenceNumericField
            End Get
            Set(value As NumericType)
                Me.sequenceNumericField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set(value As PercentType)
                Me.calculationPercentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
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
        Public Property ActualAmount() As AmountType
            Get
                Return Me.actualAmountField
            End Get
            Set(value As AmountType)
                Me.actualAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReasonCode() As AllowanceChargeReasonCodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set(value As AllowanceChargeReasonCodeType)
                Me.reasonCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Reason() As TextType
            Get
                Return Me.reasonField
            End Get
            Set(value As TextType)
                Me.reasonField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CategoryTradeTax() As TradeTaxType
            Get
                Return Me.categoryTradeTaxField
            End Get
            Set(value As TradeTaxType)
                Me.categoryTradeTaxField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Public Class NumericType

        ''' <summary>
        ''' Decimal is a value type, so Value is never Nothing and defaults to 0; whenever a
        ''' NumericType instance is present its text is written, 0 included.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <XmlText()>
        Public Property Value() As Decimal
            Get
                ' XmlSerializer formats Decimal with the invariant culture, so the decimal
                ' separator is always a point whatever the machine locale, and the scale is kept:
                ' 2.50 is written as 2.50.
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Public Class QuantityType

        ''' <summary>
        ''' The unit code travels as an XML attribute rather than as a child element, next to the
        ''' numeric text.
        ''' </summary>
        Private unitCodeField As String

        Private valueField As Decimal

        '''<remarks/>
        <XmlAttribute(DataType:="token")>
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                Me.unitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlText()>
        Public Property Value() As Decimal
            Get
                ' A quantity with Value 3 and a set unitCode serializes as an element with text 3
                ' carrying the unitCode attribute; Value is written even when 0.
                Return Me.valueField
            End Get
            Set(value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class AllowanceChargeReasonCodeType

        ''' <summary>
        ''' Like the other qualified code wrappers, the element text maps onto this single Value
        ''' through XmlText.
        ''' </summary>
        Private valueField As AllowanceChargeReasonCodeContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As AllowanceChargeReasonCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AllowanceChargeReasonCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class ReferencedDocumentType

        ''' <summary>
        ''' Reference to another document; the same class serves the referenced invoice and the
        ''' despatch advice, receiving advice and delivery note references in the delivery data.
        ''' </summary>
        Private issuerAssignedIDField As IDType

        Private uRIIDField As IDType

        Private lineIDField As IDType

        Private typeCodeField As DocumentCodeType

        ''' <summary>
        ''' Several names are allowed; each item is written as its own Name element inside the
        ''' referenced document.
        ''' </summary>
        Private nameField() As TextType

        ''' <summary>
        ''' An embedded attachment; its bytes are held in memory in full and written out as base64
        ''' text.
        ''' </summary>
        Private attachmentBinaryObjectField As BinaryObjectType

        Private referenceTypeCodeField As ReferenceCodeType

        ''' <summary>
        ''' The issue date uses a formatted date type rather than the DateTimeType used by the
        ''' periods and events.
        ''' </summary>
        Private formattedIssueDateTimeField As FormattedDateTimeType

        '''<remarks/>
        Public Property IssuerAssignedID() As IDType
            Get
                Return Me.issuerAssignedIDField
            End Get
            Set(value As IDType)
                Me.issuerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property URIID() As IDType
            Get
                Return Me.uRIIDField
            End Get
            Set(value As IDType)
                Me.uRIIDField = value
            End Set
        End Property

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
        Public Property TypeCode() As DocumentCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As DocumentCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AttachmentBinaryObject() As BinaryObjectType
            Get
                Return Me.attachmentBinaryObjectField
            End Get
            Set(value As BinaryObjectType)
                Me.attachmentBinaryObjectField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReferenceTypeCode() As ReferenceCodeType
            Get
                Return Me.referenceTypeCodeField
            End Get
            Set(value As ReferenceCodeType)
                Me.referenceTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FormattedIssueDateTime() As FormattedDateTimeType
            Get
                Return Me.formattedIssueDateTimeField
            End Get
            Set(value As FormattedDateTimeType)
                Me.formattedIssueDateTimeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class DocumentCodeType

        ''' <summary>
        ''' The single Value field becomes the text of the TypeCode element through XmlText.
        ''' </summary>
        Private valueField As DocumentCodeContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As DocumentCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As DocumentCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Public Class BinaryObjectType

        ''' <summary>
        ''' Attachment content with two descriptive attributes; mimeCode and filename are plain
        ''' strings and are not checked against the bytes.
        ''' </summary>
        Private mimeCodeField As String

        Private filenameField As String

        Private valueField() As Byte

        '''<remarks/>
        <XmlAttribute(DataType:="token")>
        Public Property mimeCode() As String
            Get
                ' A Nothing value leaves the mimeCode attribute out; the attribute name comes from
                ' the property name.
                Return Me.mimeCodeField
            End Get
            Set(value As String)
                Me.mimeCodeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlAttribute()>
        Public Property filename() As String
            Get
                ' No DataType is given here, so filename is written as an ordinary string
                ' attribute, unlike mimeCode which is typed as a token.
                Return Me.filenameField
            End Get
            Set(value As String)
                Me.filenameField = value
            End Set
        End Property

        '''<remarks/>
        <XmlText(DataType:="base64Binary")>
        Public Property Value() As Byte()
            Get
                ' The base64Binary data type makes the serializer encode the bytes as the element
                ' text: the three bytes 1, 2, 3 are written as AQID, and reading decodes the text
                ' back into a new array.
                Return Me.valueField
            End Get
            Set(value As Byte())
                ' The array reference is kept as given, so later changes to the caller's array
                ' change what gets serialized.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class ReferenceCodeType

        ''' <summary>
        ''' Code wrapper whose Value is written as the element text through XmlText.
        ''' </summary>
        Private valueField As ReferenceCodeContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As ReferenceCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As ReferenceCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradeAccountingAccountType

        ''' <summary>
        ''' An accounting account with an identifier and an optional type code; the settlement holds
        ''' several of these in a flattened array.
        ''' </summary>
        Private idField As IDType

        Private typeCodeField As AccountingAccountTypeCodeType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeCode() As AccountingAccountTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As AccountingAccountTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class AccountingAccountTypeCodeType

        ''' <summary>
        ''' Qualified code wrapper; its only content is the Value written as element text.
        ''' </summary>
        Private valueField As AccountingAccountTypeCodeContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As AccountingAccountTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AccountingAccountTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike the other code wrappers here, whose Value uses a separate content type, this one
    ''' holds a plain String, so any text is accepted and round-trips unchanged.
    ''' </summary>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class TransportModeCodeType

        Private valueField As String

        ''' <summary>
        ''' XmlText with the token data type writes the string as the element text; Nothing writes
        ''' no text.
        ''' </summary>
        <XmlText(DataType:="token")>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a single transport mode code; it appears as the item type of HeaderTradeDeliveryType's
    ''' wrapped array.
    ''' </summary>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class LogisticsTransportMovementType

        Private modeCodeField As TransportModeCodeType

        ''' <summary>
        ''' Written as a ModeCode child element, named after the property.
        ''' </summary>
        Public Property ModeCode() As TransportModeCodeType
            Get
                Return Me.modeCodeField
            End Get
            Set(value As TransportModeCodeType)
                Me.modeCodeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class HeaderTradeDeliveryType

        ''' <summary>
        ''' Delivery data for an invoice header: transport movements, the ship-to, ultimate ship-to
        ''' and ship-from parties, the actual delivery event and three kinds of referenced
        ''' documents.
        ''' </summary>
        Private relatedSupplyChainConsignmentField() As LogisticsTransportMovementType

        ''' <summary>
        ''' The three shipping parties reuse TradePartyType; only the property name sets each one's
        ''' role.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        Private ultimateShipToTradePartyField As TradePartyType

        Private shipFromTradePartyField As TradePartyType

        ''' <summary>
        ''' A single delivery event holding one date and time.
        ''' </summary>
        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' The despatch advice, receiving advice and delivery note references all use
        ''' ReferencedDocumentType and differ only by the property holding them.
        ''' </summary>
        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        '''<remarks/>
        <XmlArrayItem("SpecifiedLogisticsTransportMovement", IsNullable:=False)>
        Public Property RelatedSupplyChainConsignment() As LogisticsTransportMovementType()
            Get
                ' XmlArrayItem makes this the one wrapped list here: a single
                ' RelatedSupplyChainConsignment element containing one
                ' SpecifiedLogisticsTransportMovement child per item, so two movements give one
                ' wrapper with two children. With IsNullable False, items that are Nothing are
                ' skipped rather than written as nil.
                Return Me.relatedSupplyChainConsignmentField
            End Get
            Set(value As LogisticsTransportMovementType())
                ' When the whole array is Nothing, no RelatedSupplyChainConsignment wrapper
                ' element is written at all.
                Me.relatedSupplyChainConsignmentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ShipToTradeParty() As TradePartyType
            Get
                ' Optional; Nothing omits the ShipToTradeParty element.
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
        Public Property ShipFromTradeParty() As TradePartyType
            Get
                Return Me.shipFromTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.shipFromTradePartyField = value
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
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class SupplyChainEventType

        ''' <summary>
        ''' An event reduced to its occurrence date and time; the delivery data holds at most one.
        ''' </summary>
        Private occurrenceDateTimeField As DateTimeType

        '''<remarks/>
        Public Property OccurrenceDateTime() As DateTimeType
            Get
                Return Me.occurrenceDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.occurrenceDateTimeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class ProcuringProjectType

        ''' <summary>
        ''' A project reference with an identifier and a name, both optional and unchecked.
        ''' </summary>
        Private idField As IDType

        Private nameField As TextType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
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
    End Class

    '''<remarks/>
    <Serializable(), _
    GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    DebuggerStepThroughAttribute(), _
    DesignerCategoryAttribute("code"), _
    XmlType(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Public Class DeliveryTermsCodeType

        ''' <summary>
        ''' Qualified code wrapper whose single Value becomes the element text through XmlText.
        ''' </summary>
        Private valueField As DeliveryTermsCodeContentType

        '''<remarks/>
        <XmlText()>
        Public Property Value() As DeliveryTermsCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As DeliveryTermsCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
