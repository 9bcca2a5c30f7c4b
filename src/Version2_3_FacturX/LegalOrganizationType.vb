' Describes the legal organization behind a party: classification code, name, ID, trading name,
' postal address and any number of authorized registrations. Single-valued members become one
' child element each and are omitted when Nothing. The registrations array is flattened into
' repeated AuthorizedLegalRegistration elements. TradePartyType points to this class through
' SpecifiedLegalOrganization.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class LegalOrganizationType

        Private legalClassificationCodeField As CodeType

        Private nameField As TextType

        Private idField As IDType

        Private tradingBusinessNameField As TextType

        Private postalTradeAddressField As TradeAddressType

        ''' <summary>
        ''' The array is stored by reference, so changes a caller makes to it after assigning it
        ''' still show up when the object is serialized.
        ''' </summary>
        Private authorizedLegalRegistrationField() As LegalRegistrationType

        Public Property LegalClassificationCode() As CodeType
            Get
                Return Me.legalClassificationCodeField
            End Get
            Set(value As CodeType)
                Me.legalClassificationCodeField = value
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

        ''' <summary>
        ''' This is the same TradeAddressType as TradePartyType.PostalTradeAddress, but it is a
        ''' separate slot; setting one never fills the other.
        ''' </summary>
        Public Property PostalTradeAddress() As TradeAddressType
            Get
                Return Me.postalTradeAddressField
            End Get
            Set(value As TradeAddressType)
                Me.postalTradeAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement with no wrapper element means three entries become three sibling
        ''' AuthorizedLegalRegistration elements, and both Nothing and an empty array write none.
        ''' Reading a document without them leaves the property as Nothing, not an empty array, so
        ''' check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AuthorizedLegalRegistration")>
        Public Property AuthorizedLegalRegistration() As LegalRegistrationType()
            Get
                Return Me.authorizedLegalRegistrationField
            End Get
            Set(value As LegalRegistrationType())
                Me.authorizedLegalRegistrationField = value
            End Set
        End Property

    End Class

End Namespace
