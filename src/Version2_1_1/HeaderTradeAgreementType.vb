' Carries the header-level agreement data of a trade transaction: buyer reference text, four trade
' party slots (seller, buyer, seller tax representative, product end user), delivery terms,
' referenced documents and a procuring project. XmlSerializer writes each property as a child
' element named after it in the reusable aggregate namespace, and a property left Nothing produces
' no element. Single-valued references hold one element each, while the two array properties carry
' repeated elements. Every accessor is a plain field pass-through, so no property depends on
' another and they can be set in any order.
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
    Partial Public Class HeaderTradeAgreementType

        Private buyerReferenceField As TextType

        ''' <summary>
        ''' Seller and buyer parties share TradePartyType, so only the property they sit in tells
        ''' them apart in the XML. Assigning a party object to the wrong property swaps the roles
        ''' without any error.
        ''' </summary>
        Private sellerTradePartyField As TradePartyType

        Private buyerTradePartyField As TradePartyType

        ''' <summary>
        ''' The same TradePartyType instance may be assigned to several party properties. It is then
        ''' written out in full once for each property that references it.
        ''' </summary>
        Private sellerTaxRepresentativeTradePartyField As TradePartyType

        Private productEndUserTradePartyField As TradePartyType

        ''' <summary>
        ''' Delivery terms are a single aggregate that, per TradeDeliveryTermsType, holds just a
        ''' delivery type code.
        ''' </summary>
        Private applicableTradeDeliveryTermsField As TradeDeliveryTermsType

        ''' <summary>
        ''' The seller order, buyer order and contract references each allow exactly one
        ''' ReferencedDocumentType. The additional and ultimate customer order references, by
        ''' contrast, are arrays.
        ''' </summary>
        Private sellerOrderReferencedDocumentField As ReferencedDocumentType

        Private buyerOrderReferencedDocumentField As ReferencedDocumentType

        Private contractReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Each entry becomes its own AdditionalReferencedDocument element with no wrapper. An
        ''' array of three entries yields three sibling elements, and Nothing yields none.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private specifiedProcuringProjectField As ProcuringProjectType

        ''' <summary>
        ''' The setter keeps the caller's array itself, not a copy. Entries changed after assignment
        ''' therefore show up in the next serialization as UltimateCustomerOrderReferencedDocument
        ''' elements.
        ''' </summary>
        Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

        '''<remarks/>
        Public Property BuyerReference() As TextType
            Get
                Return Me.buyerReferenceField
            End Get
            Set(value As TextType)
                ' Stores the reference as given; assigning Nothing removes the BuyerReference
                ' element from the output.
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
        <XmlElement("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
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
        <XmlElement("UltimateCustomerOrderReferencedDocument")>
        Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.ultimateCustomerOrderReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.ultimateCustomerOrderReferencedDocumentField = value
            End Set
        End Property
    End Class

End Namespace
