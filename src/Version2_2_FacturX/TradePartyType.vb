Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePartyType

        ''' <summary>
        ''' TradePartyType describes one party through nine fields. Each starts as Nothing and is
        ''' written only when set.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' GlobalID and SpecifiedTaxRegistration are arrays, so one party can carry several of
        ''' each. Every other field holds at most one value.
        ''' </summary>
        Private globalIDField() As IDType

        Private nameField As TextType

        Private descriptionField As TextType

        Private specifiedLegalOrganizationField As LegalOrganizationType

        Private definedTradeContactField As TradeContactType

        Private postalTradeAddressField As TradeAddressType

        Private uRIUniversalCommunicationField As UniversalCommunicationType

        Private specifiedTaxRegistrationField() As TaxRegistrationType

        ''' <summary>
        ''' XmlElement("ID") pins the element name to ID. Renaming the property would then leave the
        ''' XML name unchanged.
        ''' </summary>
        <XmlElement("ID")>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Each GlobalID entry becomes its own GlobalID element. An array of two identifiers writes
        ''' two siblings directly after ID, and Nothing writes none.
        ''' </summary>
        <XmlElement("GlobalID")>
        Public Property GlobalID() As IDType()
            Get
                Return Me.globalIDField
            End Get
            Set(value As IDType())
                Me.globalIDField = value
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

        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' The legal organization has its own PostalTradeAddress, separate from the party's
        ''' PostalTradeAddress below. The two are independent references, and setting one does not
        ''' fill the other.
        ''' </summary>
        Public Property SpecifiedLegalOrganization() As LegalOrganizationType
            Get
                Return Me.specifiedLegalOrganizationField
            End Get
            Set(value As LegalOrganizationType)
                Me.specifiedLegalOrganizationField = value
            End Set
        End Property

        ''' <summary>
        ''' Only a single contact object is held, so one DefinedTradeContact per party is all this
        ''' class can serialize.
        ''' </summary>
        Public Property DefinedTradeContact() As TradeContactType
            Get
                Return Me.definedTradeContactField
            End Get
            Set(value As TradeContactType)
                Me.definedTradeContactField = value
            End Set
        End Property

        ''' <summary>
        ''' If the same TradeAddressType instance is assigned here and to the legal organization,
        ''' the serializer writes its content twice, once under each element.
        ''' </summary>
        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property

        Public Property URIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.uRIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.uRIUniversalCommunicationField = value
            End Set
        End Property

        ''' <summary>
        ''' Tax registrations are flattened like GlobalID into repeated SpecifiedTaxRegistration
        ''' elements. Being declared last, they are written after the address and the URI
        ''' communication.
        ''' </summary>
        <XmlElement("SpecifiedTaxRegistration")>
        Public Property SpecifiedTaxRegistration() As TaxRegistrationType()
            Get
                Return Me.specifiedTaxRegistrationField
            End Get
            Set(value As TaxRegistrationType())
                Me.specifiedTaxRegistrationField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class LegalOrganizationType

        ''' <summary>
        ''' A legal organization holds an ID, a trading name and an address. Each is optional and
        ''' omitted from the XML when Nothing.
        ''' </summary>
        Private idField As IDType

        Private tradingBusinessNameField As TextType

        Private postalTradeAddressField As TradeAddressType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property TradingBusinessName() As TextType
            Get
                Return Me.tradingBusinessNameField
            End Get
            Set(value As TextType)
                Me.tradingBusinessNameField = value
            End Set
        End Property

        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeAddressType

        ''' <summary>
        ''' PostcodeCode is declared first, so the postcode is written before the address lines and
        ''' the city, even though it comes later in a printed address.
        ''' </summary>
        Private postcodeCodeField As CodeType

        ''' <summary>
        ''' LineOne, LineTwo and LineThree are separate optional elements. Setting LineThree while
        ''' leaving LineTwo as Nothing writes LineOne then LineThree, with no placeholder between
        ''' them.
        ''' </summary>
        Private lineOneField As TextType

        Private lineTwoField As TextType

        Private lineThreeField As TextType

        Private cityNameField As TextType

        ''' <summary>
        ''' The country uses the qualified CountryIDType, whose value goes out as the element text.
        ''' </summary>
        Private countryIDField As CountryIDType

        Private countrySubDivisionNameField() As TextType

        Public Property PostcodeCode() As CodeType
            Get
                Return Me.postcodeCodeField
            End Get
            Set(value As CodeType)
                Me.postcodeCodeField = value
            End Set
        End Property

        Public Property LineOne() As TextType
            Get
                Return Me.lineOneField
            End Get
            Set(value As TextType)
                Me.lineOneField = value
            End Set
        End Property

        Public Property LineTwo() As TextType
            Get
                Return Me.lineTwoField
            End Get
            Set(value As TextType)
                Me.lineTwoField = value
            End Set
        End Property

        Public Property LineThree() As TextType
            Get
                Return Me.lineThreeField
            End Get
            Set(value As TextType)
                Me.lineThreeField = value
            End Set
        End Property

        Public Property CityName() As TextType
            Get
                Return Me.cityNameField
            End Get
            Set(value As TextType)
                Me.cityNameField = value
            End Set
        End Property

        Public Property CountryID() As CountryIDType
            Get
                Return Me.countryIDField
            End Get
            Set(value As CountryIDType)
                Me.countryIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Subdivision names repeat as CountrySubDivisionName siblings placed after CountryID. An
        ''' empty or Nothing array writes none of them.
        ''' </summary>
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

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeContactType

        ''' <summary>
        ''' All five contact parts are optional. The three communication fields share
        ''' UniversalCommunicationType, so which channel a value belongs to comes only from the
        ''' property it is stored in.
        ''' </summary>
        Private personNameField As TextType

        Private departmentNameField As TextType

        Private telephoneUniversalCommunicationField As UniversalCommunicationType

        Private faxUniversalCommunicationField As UniversalCommunicationType

        Private emailURIUniversalCommunicationField As UniversalCommunicationType

        Public Property PersonName() As TextType
            Get
                Return Me.personNameField
            End Get
            Set(value As TextType)
                Me.personNameField = value
            End Set
        End Property

        Public Property DepartmentName() As TextType
            Get
                Return Me.departmentNameField
            End Get
            Set(value As TextType)
                Me.departmentNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Telephone, fax and email are told apart only by element name. Placing telephone data in
        ''' FaxUniversalCommunication would serialize it under the fax element without any error.
        ''' </summary>
        Public Property TelephoneUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.telephoneUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.telephoneUniversalCommunicationField = value
            End Set
        End Property

        Public Property FaxUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.faxUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.faxUniversalCommunicationField = value
            End Set
        End Property

        ''' <summary>
        ''' The email address is written last in the contact, after telephone and fax, following
        ''' declaration order.
        ''' </summary>
        Public Property EmailURIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.emailURIUniversalCommunicationField
            End Get
            Set(value As UniversalCommunicationType)
                Me.emailURIUniversalCommunicationField = value
            End Set
        End Property
    End Class

End Namespace
