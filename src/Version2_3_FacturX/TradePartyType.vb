' Models a trading party: identifiers, type and role codes, name, descriptions, registrations, a
' legal organization, contacts, a postal address, communication endpoints, logistics locations,
' tax registrations and logos. Most members are arrays marked with XmlElement, which flattens each
' into repeated sibling elements named after the property. Name, SpecifiedLegalOrganization,
' PostalTradeAddress and EndPointURIUniversalCommunication are single child elements. Every member
' is optional: Nothing writes nothing, and an array that is absent in the input comes back as
' Nothing. The class ties together LegalOrganizationType, TradeContactType, TradeAddressType,
' UniversalCommunicationType, LogisticsLocationType and TaxRegistrationType with no logic of its
' own.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class TradePartyType

        ''' <summary>
        ''' ID and GlobalID are separate arrays of the same IDType. The element name, not the value,
        ''' tells them apart, so an ID put in the wrong array is written under the wrong element.
        ''' </summary>
        Private idField() As IDType

        Private globalIDField() As IDType

        Private typeCodeField() As CodeType

        ''' <summary>
        ''' Name holds exactly one TextType, unlike Description and Role, which accept any number.
        ''' </summary>
        Private nameField As TextType

        ''' <summary>
        ''' Each PartyRoleCodeType entry decides on its own whether its listAgencyID attribute is
        ''' written.
        ''' </summary>
        Private roleCodeField() As PartyRoleCodeType

        Private descriptionField() As TextType

        Private registeredIDField() As IDType

        Private roleField() As TextType

        Private specifiedLegalOrganizationField As LegalOrganizationType

        Private definedTradeContactField() As TradeContactType

        ''' <summary>
        ''' This address, the one inside SpecifiedLegalOrganization and those inside each
        ''' SpecifiedLogisticsLocation are separate objects, and the class does not copy between
        ''' them.
        ''' </summary>
        Private postalTradeAddressField As TradeAddressType

        Private uRIUniversalCommunicationField() As UniversalCommunicationType

        Private specifiedLogisticsLocationField() As LogisticsLocationType

        Private specifiedTaxRegistrationField() As TaxRegistrationType

        ''' <summary>
        ''' This single endpoint is distinct from the URIUniversalCommunication array. The two are
        ''' written under different element names and never merged.
        ''' </summary>
        Private endPointURIUniversalCommunicationField As UniversalCommunicationType

        Private logoAssociatedSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        ''' <summary>
        ''' Setting an empty array gives the same output as Nothing, but after deserialization the
        ''' property is Nothing, so checks for Nothing are needed either way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ID")>
        Public Property ID() As IDType()
            Get
                Return Me.idField
            End Get

            Set(value As IDType())
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>
        Public Property GlobalID() As IDType()
            Get
                Return Me.globalIDField
            End Get

            Set(value As IDType())
                Me.globalIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()
            Get
                Return Me.typeCodeField
            End Get

            Set(value As CodeType())
                Me.typeCodeField = value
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

        <System.Xml.Serialization.XmlElementAttribute("RoleCode")>
        Public Property RoleCode() As PartyRoleCodeType()
            Get
                Return Me.roleCodeField
            End Get

            Set(value As PartyRoleCodeType())
                Me.roleCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get

            Set(value As TextType())
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' RegisteredID is another IDType array; only the element name separates it from ID and
        ''' GlobalID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegisteredID")>
        Public Property RegisteredID() As IDType()
            Get
                Return Me.registeredIDField
            End Get

            Set(value As IDType())
                Me.registeredIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Role")>
        Public Property Role() As TextType()
            Get
                Return Me.roleField
            End Get

            Set(value As TextType())
                Me.roleField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a single legal organization. Leaving it as Nothing omits the element, together
        ''' with its nested address and registrations.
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
        ''' Each contact becomes one DefinedTradeContact element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DefinedTradeContact")>
        Public Property DefinedTradeContact() As TradeContactType()
            Get
                Return Me.definedTradeContactField
            End Get

            Set(value As TradeContactType())
                Me.definedTradeContactField = value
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

        ''' <summary>
        ''' The array is flattened into repeated URIUniversalCommunication elements, one per entry,
        ''' with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("URIUniversalCommunication")>
        Public Property URIUniversalCommunication() As UniversalCommunicationType()
            Get
                Return Me.uRIUniversalCommunicationField
            End Get

            Set(value As UniversalCommunicationType())
                Me.uRIUniversalCommunicationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedLogisticsLocation")>
        Public Property SpecifiedLogisticsLocation() As LogisticsLocationType()
            Get
                Return Me.specifiedLogisticsLocationField
            End Get

            Set(value As LogisticsLocationType())
                Me.specifiedLogisticsLocationField = value
            End Set
        End Property

        ''' <summary>
        ''' Each TaxRegistrationType entry becomes its own SpecifiedTaxRegistration element, so two
        ''' registrations give two siblings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTaxRegistration")>
        Public Property SpecifiedTaxRegistration() As TaxRegistrationType()
            Get
                Return Me.specifiedTaxRegistrationField
            End Get

            Set(value As TaxRegistrationType())
                Me.specifiedTaxRegistrationField = value
            End Set
        End Property

        Public Property EndPointURIUniversalCommunication() As UniversalCommunicationType
            Get
                Return Me.endPointURIUniversalCommunicationField
            End Get

            Set(value As UniversalCommunicationType)
                Me.endPointURIUniversalCommunicationField = value
            End Set
        End Property

        ''' <summary>
        ''' Each SpecifiedBinaryFileType entry is written as one LogoAssociatedSpecifiedBinaryFile
        ''' element. The array is stored by reference, so later edits to it show up in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LogoAssociatedSpecifiedBinaryFile")>
        Public Property LogoAssociatedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.logoAssociatedSpecifiedBinaryFileField
            End Get

            Set(value As SpecifiedBinaryFileType())
                Me.logoAssociatedSpecifiedBinaryFileField = value
            End Set
        End Property

    End Class

End Namespace
