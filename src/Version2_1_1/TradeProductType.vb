' Describes a traded product for XmlSerializer: three identifiers (global, seller-assigned and
' buyer-assigned), a name and description, characteristics, classifications, an origin country and
' referenced products. Single-valued members each map to one child element, while the three array
' members marked with XmlElement become repeated sibling elements without a wrapper. Every
' property stores and returns its field unchanged. None is required by this class, and nothing
' here checks that any identifier is present or that the three agree.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class TradeProductType

        ''' <summary>
        ''' The global, seller-assigned and buyer-assigned identifiers share IDType, so the property
        ''' each is stored in is the only thing that distinguishes them in the XML.
        ''' </summary>
        Private globalIDField As IDType

        Private sellerAssignedIDField As IDType

        Private buyerAssignedIDField As IDType

        ''' <summary>
        ''' Name and Description both use TextType and each holds one value, so longer text goes in
        ''' a single Description element rather than several.
        ''' </summary>
        Private nameField As TextType

        Private descriptionField As TextType

        ''' <summary>
        ''' Nothing writes no characteristic elements, and an empty array writes none either.
        ''' </summary>
        Private applicableProductCharacteristicField() As ProductCharacteristicType

        ''' <summary>
        ''' Two classifications in the array yield two DesignatedProductClassification elements, in
        ''' array order.
        ''' </summary>
        Private designatedProductClassificationField() As ProductClassificationType

        ''' <summary>
        ''' Holds a single country, identified by TradeCountryType's ID; Nothing omits the origin
        ''' element.
        ''' </summary>
        Private originTradeCountryField As TradeCountryType

        ''' <summary>
        ''' The setter keeps the caller's array, not a copy, so entries changed afterwards appear in
        ''' the next serialization.
        ''' </summary>
        Private includedReferencedProductField() As ReferencedProductType

        '''<remarks/>
        Public Property GlobalID() As IDType
            Get
                Return Me.globalIDField
            End Get
            Set(value As IDType)
                Me.globalIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SellerAssignedID() As IDType
            Get
                Return Me.sellerAssignedIDField
            End Get
            Set(value As IDType)
                Me.sellerAssignedIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BuyerAssignedID() As IDType
            Get
                Return Me.buyerAssignedIDField
            End Get
            Set(value As IDType)
                Me.buyerAssignedIDField = value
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
        <XmlElement("ApplicableProductCharacteristic")>
        Public Property ApplicableProductCharacteristic() As ProductCharacteristicType()
            Get
                Return Me.applicableProductCharacteristicField
            End Get
            Set(value As ProductCharacteristicType())
                Me.applicableProductCharacteristicField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("DesignatedProductClassification")>
        Public Property DesignatedProductClassification() As ProductClassificationType()
            Get
                Return Me.designatedProductClassificationField
            End Get
            Set(value As ProductClassificationType())
                Me.designatedProductClassificationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OriginTradeCountry() As TradeCountryType
            Get
                Return Me.originTradeCountryField
            End Get
            Set(value As TradeCountryType)
                Me.originTradeCountryField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("IncludedReferencedProduct")>
        Public Property IncludedReferencedProduct() As ReferencedProductType()
            Get
                Return Me.includedReferencedProductField
            End Get
            Set(value As ReferencedProductType())
                Me.includedReferencedProductField = value
            End Set
        End Property
    End Class

End Namespace
