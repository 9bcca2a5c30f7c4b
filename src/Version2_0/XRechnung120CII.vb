' Holds trade parties, addresses, contacts, allowances and charges, referenced documents and
' delivery and agreement headers as objects that XmlSerializer writes to XML and reads back.
' Aggregates in the UN/CEFACT reusable aggregate namespace point to one another, from the headers
' down to parties and documents, and each branch ends in a wrapper whose single value becomes
' element text or an attribute. Every property only returns or stores its backing field, with no
' checks, calculations or copies. The serializer reads getters when writing and calls setters when
' reading; no call order is needed, and reference properties left Nothing are omitted from the
' output.
Imports System.Xml.Serialization

Namespace Version2_0

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradePartyType

        ''' <summary>
        ''' The same party shape serves seller, buyer, tax representative, end user, ship-to,
        ''' ultimate ship-to and ship-from in the two header classes below. Each field stays Nothing
        ''' until set, and a Nothing field produces no element. ID holds one identifier, while
        ''' GlobalID can hold several.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' XmlElement("GlobalID") on the property maps this array as repeated sibling GlobalID
        ''' elements directly inside the party, with no wrapper element. Two entries give two
        ''' GlobalID elements in array order, and an empty array writes none.
        ''' </summary>
        Private globalIDField() As IDType

        Private nameField As TextType

        Private descriptionField As TextType

        ''' <summary>
        ''' The legal organization carries its own PostalTradeAddress, independent of the party's
        ''' postalTradeAddressField. The two may reference the same TradeAddressType instance or
        ''' different ones, and the serializer writes each one where it is referenced.
        ''' </summary>
        Private specifiedLegalOrganizationField As LegalOrganizationType

        Private definedTradeContactField As TradeContactType

        Private postalTradeAddressField As TradeAddressType

        ''' <summary>
        ''' UniversalCommunicationType offers both URIID and CompleteNumber. Nothing here limits
        ''' which of the two is filled, so the caller decides what appears in this element.
        ''' </summary>
        Private uRIUniversalCommunicationField As UniversalCommunicationType

        ''' <summary>
        ''' Mapped like GlobalID, as flat repeated SpecifiedTaxRegistration elements. Each entry
        ''' wraps one IDType, so the repetition lives in this array and not inside
        ''' TaxRegistrationType.
        ''' </summary>
        Private specifiedTaxRegistrationField() As TaxRegistrationType

        '''<remarks/>
        Public Property ID() As IDType
            Get
                ' Returns the stored reference itself. Changing the returned IDType object
                ' therefore changes this party's output without calling the setter again.
                Return Me.idField
            End Get
            Set(value As IDType)
                ' Stores the reference without copying it. One IDType instance assigned to several
                ' parties is written once for each party, and a later change to it shows in all of
                ' them.
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()
            Get
                ' Returns the same array instance the setter stored. Replacing an entry of the
                ' returned array changes what is serialized. Adding an identifier needs a new,
                ' longer array passed to the setter, because .NET arrays have a fixed length.
                Return Me.globalIDField
            End Get
            Set(value As IDType())
                ' No length or content check is made. Assigning Nothing removes every GlobalID
                ' element from the output.
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As TextType
            Get
                ' This is a single TextType, unlike ReferencedDocumentType.Name further down,
                ' which is an array of names.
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
                Return Me.specifiedLegalOrganizationField
            End Get
            Set(value As LegalOrganizationType)
                ' Setting Nothing drops the whole SpecifiedLegalOrganization element, including
                ' its ID, trading name and nested address.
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
                ' The returned address object is live. Setting, for example, CityName on it
                ' changes this party's serialized address directly.
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property URIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.uRIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.uRIUniversalCommunicationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTaxRegistration")>
        Public Property SpecifiedTaxRegistration() As TaxRegistrationType()
            Get
                Return Me.specifiedTaxRegistrationField
            End Get
            Set(value As TaxRegistrationType())
                ' Mirrors the GlobalID setter: the array is kept as given, and Nothing omits all
                ' tax registration elements.
                Me.specifiedTaxRegistrationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class LegalOrganizationType

        ''' <summary>
        ''' Groups an ID, a trading business name and an address. Among the classes here, only
        ''' TradePartyType.SpecifiedLegalOrganization refers to it.
        ''' </summary>
        Private idField As IDType

        Private tradingBusinessNameField As TextType

        ''' <summary>
        ''' Filling this address does not fill the enclosing party's PostalTradeAddress, and filling
        ''' that one does not fill this.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeAddressType

        ''' <summary>
        ''' Each address part is its own optional element, and nothing here requires any of them. An
        ''' address with only CountryID set serializes as an element holding just CountryID.
        ''' Postcode uses CodeType rather than TextType.
        ''' </summary>
        Private postcodeCodeField As CodeType

        ''' <summary>
        ''' There are three fixed line slots rather than an array, so a fourth line has no place.
        ''' LineTwo can be set while LineOne stays Nothing, because nothing checks the order.
        ''' </summary>
        Private lineOneField As TextType

        Private lineTwoField As TextType

        Private lineThreeField As TextType

        Private cityNameField As TextType

        ''' <summary>
        ''' CountryIDType puts its content value into the text of the CountryID element and adds
        ''' nothing else.
        ''' </summary>
        Private countryIDField As CountryIDType

        ''' <summary>
        ''' This is the only repeating address part. XmlElement maps each array entry to a sibling
        ''' CountrySubDivisionName element, so two entries write two elements in array order.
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
                ' The wrapper is returned by reference. Its Value can be changed in place without
                ' calling the setter again.
                Return Me.countryIDField
            End Get
            Set(value As CountryIDType)
                Me.countryIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CountrySubDivisionName")>
        Public Property CountrySubDivisionName() As TextType()
            Get
                ' Returns the stored array, not a copy. Edits to its entries show in the next
                ' serialization.
                Return Me.countrySubDivisionNameField
            End Get
            Set(value As TextType())
                Me.countrySubDivisionNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class CountryIDType

        ''' <summary>
        ''' XmlType places this type in the qualified data type namespace. The CountryID element
        ''' itself, however, takes its name and namespace from the containing TradeAddressType, so
        ''' only the text comes from here.
        ''' </summary>
        Private valueField As CountryIDContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As CountryIDContentType
            Get
                ' XmlText on this property makes the value the element text, so the output is
                ' <CountryID>value</CountryID> with no child element and no attribute.
                Return Me.valueField
            End Get
            Set(value As CountryIDContentType)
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
    Partial Public Class TradeContactType

        ''' <summary>
        ''' Holds a person name, a department name and three communication channels. Telephone, fax
        ''' and e-mail all reuse UniversalCommunicationType, so no channel is tied to URIID or to
        ''' CompleteNumber by this class.
        ''' </summary>
        Private personNameField As TextType

        Private departmentNameField As TextType

        Private telephoneUniversalCommunicationField As UniversalCommunicationType

        Private faxUniversalCommunicationField As UniversalCommunicationType

        ''' <summary>
        ''' Uses the same type as the phone fields. Which of its two members is filled is left to
        ''' the caller and is not enforced here.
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
                ' The returned object may be shared. Assigning it to FaxUniversalCommunication as
                ' well makes the serializer write its content twice, and reading back yields two
                ' separate objects.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class UniversalCommunicationType

        ''' <summary>
        ''' The two slots are independent. With both set, both are written. A non-Nothing instance
        ''' with neither set still writes its element, empty.
        ''' </summary>
        Private uRIIDField As IDType

        Private completeNumberField As TextType

        '''<remarks/>
        Public Property URIID() As IDType
            Get
                ' Returns the reference as stored. A Nothing result means the URIID element is
                ' absent from this communication.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TaxRegistrationType

        ''' <summary>
        ''' Wraps exactly one IDType. The repetition of several tax registrations belongs to
        ''' TradePartyType.SpecifiedTaxRegistration.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class SpecifiedPeriodType

        ''' <summary>
        ''' Start, end and complete date/times are independent DateTimeType objects. Nothing checks
        ''' that the start precedes the end or that CompleteDateTime agrees with either.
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
                ' The returned DateTimeType is the stored object itself, so changing it in place
                ' alters the period without calling the setter.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeAllowanceChargeType

        ''' <summary>
        ''' Indicator, percent, basis and actual amount are kept side by side, and none is derived
        ''' from another. With a basis of 200 and a 10 percent rate, ActualAmount stays Nothing
        ''' until the caller sets 20 itself. A mismatched value is stored and written as given.
        ''' </summary>
        Private chargeIndicatorField As IndicatorType

        ''' <summary>
        ''' NumericType holds a Decimal. A SequenceNumeric object that exists but was never given a
        ''' value writes 0 instead of being left out. Only leaving this field Nothing omits the
        ''' element.
        ''' </summary>
        Private sequenceNumericField As NumericType

        Private calculationPercentField As PercentType

        Private basisAmountField As AmountType

        ''' <summary>
        ''' Unlike the amounts, the quantity carries its unit as a unitCode attribute beside the
        ''' decimal text, as QuantityType below shows.
        ''' </summary>
        Private basisQuantityField As QuantityType

        Private actualAmountField As AmountType

        ''' <summary>
        ''' The coded reason goes into the text of AllowanceChargeReasonCodeType, and free wording
        ''' goes into Reason. Both, either or neither may be set, since nothing links them.
        ''' </summary>
        Private reasonCodeField As AllowanceChargeReasonCodeType

        Private reasonField As TextType

        ''' <summary>
        ''' Holds one TradeTaxType object, so only a single tax category fits each allowance or
        ''' charge.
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
                ' Returns whatever was assigned. No rounding or recalculation against BasisAmount
                ' and CalculationPercent takes place.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class NumericType

        ''' <summary>
        ''' This is a value type, so it starts at 0 and can never be Nothing. Written as element
        ''' text, a Decimal keeps its scale: 1.50D is written as 1.50, with the trailing zero kept.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
                ' Accepts any Decimal, including zero and negative values. No range check is made.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class QuantityType

        ''' <summary>
        ''' XmlAttribute names no attribute, so the lowercase property name is the attribute name,
        ''' and renaming the property renames the attribute. With unitCode "KGM" and Value 2.5 the
        ''' element is written as &lt;… unitCode="KGM"&gt;2.5&lt;/…&gt;. A Nothing unitCode writes
        ''' no attribute.
        ''' </summary>
        Private unitCodeField As String

        ''' <summary>
        ''' The quantity value shares NumericType's Decimal behaviour: a default instance writes 0
        ''' and can never be Nothing.
        ''' </summary>
        Private valueField As Decimal

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property unitCode() As String
            Get
                Return Me.unitCodeField
            End Get
            Set(value As String)
                ' DataType "token" maps the string to xs:token. Nothing here restricts it to a
                ' list of unit codes.
                Me.unitCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(value As Decimal)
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
    Partial Public Class AllowanceChargeReasonCodeType

        ''' <summary>
        ''' Follows the same single-value pattern as CountryIDType: the content value becomes the
        ''' text of the ReasonCode element.
        ''' </summary>
        Private valueField As AllowanceChargeReasonCodeContentType

        '''<remarks/>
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

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ReferencedDocumentType

        ''' <summary>
        ''' One shape serves seller order, buyer order, contract, despatch advice, receiving advice,
        ''' delivery note, additional and ultimate customer order references. Each use fills only
        ''' the members it needs, and the rest stay Nothing and are left out.
        ''' </summary>
        Private issuerAssignedIDField As IDType

        Private uRIIDField As IDType

        Private lineIDField As IDType

        Private typeCodeField As DocumentCodeType

        ''' <summary>
        ''' Unlike TradePartyType.Name, this is an array. XmlElement("Name") writes each entry as a
        ''' sibling Name element, with no wrapper.
        ''' </summary>
        Private nameField() As TextType

        ''' <summary>
        ''' Attachment bytes travel inside the XML as base64 text. Base64 turns every 3 bytes into 4
        ''' characters, so a 300,000-byte file adds about 400,000 characters to the document.
        ''' </summary>
        Private attachmentBinaryObjectField As BinaryObjectType

        Private referenceTypeCodeField As ReferenceCodeType

        ''' <summary>
        ''' The issue date uses FormattedDateTimeType rather than the DateTimeType used by the
        ''' period and event classes.
        ''' </summary>
        Private formattedIssueDateTimeField As FormattedDateTimeType

        '''<remarks/>
        Public Property IssuerAssignedID() As IDType
            Get
                Return Me.issuerAssignedIDField
            End Get
            Set(value As IDType)
                ' Returns the stored ID object. IssuerAssignedID, URIID and LineID are separate
                ' objects, so setting one never fills another.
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
        <System.Xml.Serialization.XmlElementAttribute("Name")>
        Public Property Name() As TextType()
            Get
                Return Me.nameField
            End Get
            Set(value As TextType())
                ' Keeps the caller's array as is. An empty array writes no Name element, the same
                ' as Nothing.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class DocumentCodeType

        ''' <summary>
        ''' A text-only wrapper whose content value becomes the text of the TypeCode element, with
        ''' no further structure.
        ''' </summary>
        Private valueField As DocumentCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100")> _
    Partial Public Class BinaryObjectType

        ''' <summary>
        ''' mimeCode and filename are unqualified attributes named after the lowercase properties.
        ''' mimeCode maps to xs:token and filename to a plain string. Either one is omitted when it
        ''' is Nothing.
        ''' </summary>
        Private mimeCodeField As String

        Private filenameField As String

        ''' <summary>
        ''' XmlText with DataType base64Binary encodes the bytes as base64 text when writing and
        ''' decodes them when reading. The three bytes 1, 2, 3 become the text AQID.
        ''' </summary>
        Private valueField() As Byte

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property mimeCode() As String
            Get
                Return Me.mimeCodeField
            End Get
            Set(value As String)
                Me.mimeCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set(value As String)
                Me.filenameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="base64Binary")>
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set(value As Byte())
                ' Stores the caller's array without copying it. Changing that array after the call
                ' but before serialization changes the base64 output.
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
    Partial Public Class ReferenceCodeType

        ''' <summary>
        ''' ReferenceCodeType works the same way: its content value becomes the text of the
        ''' ReferenceTypeCode element.
        ''' </summary>
        Private valueField As ReferenceCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class TradeAccountingAccountType

        ''' <summary>
        ''' Pairs an account identifier with an AccountingAccountTypeCodeType. Both are optional
        ''' here, and either may be Nothing.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class AccountingAccountTypeCodeType

        ''' <summary>
        ''' The account type code is one content value, written as the element text.
        ''' </summary>
        Private valueField As AccountingAccountTypeCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As AccountingAccountTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As AccountingAccountTypeCodeContentType)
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
    Partial Public Class TransportModeCodeType

        ''' <summary>
        ''' Unlike the other code wrappers, this one holds a plain String mapped to xs:token instead
        ''' of a content type. Any string the caller sets is kept, and nothing here checks it
        ''' against a list of codes.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="token")>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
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
    Partial Public Class LogisticsTransportMovementType

        ''' <summary>
        ''' Its only member is the mode code. It is reached through
        ''' HeaderTradeDeliveryType.RelatedSupplyChainConsignment.
        ''' </summary>
        Private modeCodeField As TransportModeCodeType

        '''<remarks/>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class HeaderTradeDeliveryType

        ''' <summary>
        ''' This is the only array in this file mapped with XmlArrayItem instead of XmlElement. The
        ''' property becomes a wrapper element named RelatedSupplyChainConsignment, holding one
        ''' SpecifiedLogisticsTransportMovement element per entry.
        ''' </summary>
        Private relatedSupplyChainConsignmentField() As LogisticsTransportMovementType

        ''' <summary>
        ''' Ship-to, ultimate ship-to and ship-from are three independent TradePartyType slots.
        ''' Assigning one instance to two of them writes its content twice, and reading back yields
        ''' two distinct objects.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        Private ultimateShipToTradePartyField As TradePartyType

        Private shipFromTradePartyField As TradePartyType

        ''' <summary>
        ''' The delivery event wraps only an occurrence date/time, through SupplyChainEventType
        ''' below.
        ''' </summary>
        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' Despatch advice, receiving advice and delivery note each hold one whole
        ''' ReferencedDocumentType rather than an array, so only one of each fits.
        ''' </summary>
        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("SpecifiedLogisticsTransportMovement", IsNullable:=False)>
        Public Property RelatedSupplyChainConsignment() As LogisticsTransportMovementType()
            Get
                ' For one entry whose ModeCode.Value is "3", the output is
                ' <RelatedSupplyChainConsignment><SpecifiedLogisticsTransportMovement><ModeCode>3</ModeCode></SpecifiedLogisticsTransportMovement></RelatedSupplyChainConsignment>.
                Return Me.relatedSupplyChainConsignmentField
            End Get
            Set(value As LogisticsTransportMovementType())
                ' Nothing omits the wrapper element, while an empty array still writes an empty
                ' wrapper. IsNullable:=False keeps Nothing entries from being written as xsi:nil
                ' elements.
                Me.relatedSupplyChainConsignmentField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class SupplyChainEventType

        ''' <summary>
        ''' Holds only the occurrence date/time, as a DateTimeType object that is Nothing until set.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class ProcuringProjectType

        ''' <summary>
        ''' An ID and a name, referenced from HeaderTradeAgreementType.SpecifiedProcuringProject.
        ''' Either may be left Nothing.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")> _
    Partial Public Class DeliveryTermsCodeType

        ''' <summary>
        ''' The delivery terms code is one content value written as the element text.
        ''' </summary>
        Private valueField As DeliveryTermsCodeContentType

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DeliveryTermsCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As DeliveryTermsCodeContentType)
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
    Partial Public Class TradeDeliveryTermsType

        ''' <summary>
        ''' Adds one element level around the code: ApplicableTradeDeliveryTerms contains
        ''' DeliveryTypeCode, and DeliveryTypeCode's text is the code.
        ''' </summary>
        Private deliveryTypeCodeField As DeliveryTermsCodeType

        '''<remarks/>
        Public Property DeliveryTypeCode() As DeliveryTermsCodeType
            Get
                Return Me.deliveryTypeCodeField
            End Get
            Set(value As DeliveryTermsCodeType)
                Me.deliveryTypeCodeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Partial Public Class HeaderTradeAgreementType

        ''' <summary>
        ''' Collects parties, delivery terms, referenced documents and a project. Nothing here
        ''' requires seller or buyer, so a new instance serializes as an empty element.
        ''' </summary>
        Private buyerReferenceField As TextType

        Private sellerTradePartyField As TradePartyType

        Private buyerTradePartyField As TradePartyType

        ''' <summary>
        ''' Seller, buyer, tax representative and end user are independent references. Setting one
        ''' never sets another, even when they describe the same party.
        ''' </summary>
        Private sellerTaxRepresentativeTradePartyField As TradePartyType

        Private productEndUserTradePartyField As TradePartyType

        Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType

        ''' <summary>
        ''' Seller order, buyer order and contract references hold one document each. The two arrays
        ''' below carry the repeating references.
        ''' </summary>
        Private sellerOrderReferencedDocumentField As ReferencedDocumentType

        Private buyerOrderReferencedDocumentField As ReferencedDocumentType

        Private contractReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Written as flat repeated AdditionalReferencedDocument elements. Each entry may carry an
        ''' AttachmentBinaryObject, so embedded files arrive here as base64 text.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private specifiedProcuringProjectField As ProcuringProjectType

        ''' <summary>
        ''' No XmlElement here sets an Order, so the serializer's reflection order, which normally
        ''' follows declaration order, decides where each element appears. Moving a property
        ''' declaration can move its element in the output.
        ''' </summary>
        Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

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
        Public Property ContractReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.contractReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType)
                Me.contractReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                ' Keeps the array as given. Nothing and an empty array both write no
                ' AdditionalReferencedDocument element.
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedProcuringProject() As ProcuringProjectType
            Get
                Return Me.specifiedProcuringProjectField
            End Get
            Set(value As ProcuringProjectType)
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
                ' Like AdditionalReferencedDocument, the stored array is returned and kept without
                ' copying.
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
    Partial Public Class TradeSettlementLineMonetarySummationType

        ''' <summary>
        ''' Line total and total allowance/charge amount are stored exactly as assigned. Neither is
        ''' computed from line items or allowance objects, so keeping them consistent is the
        ''' caller's job.
        ''' </summary>
        Private lineTotalAmountField As AmountType

        Private totalAllowanceChargeAmountField As AmountType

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
        Public Property TotalAllowanceChargeAmount() As AmountType
            Get
                Return Me.totalAllowanceChargeAmountField
            End Get
            Set(value As AmountType)
                ' The setter accepts any AmountType instance or Nothing. Nothing omits
                ' TotalAllowanceChargeAmount from the output.
                Me.totalAllowanceChargeAmountField = value
            End Set
        End Property
    End Class
End Namespace
