' Represents one line item of a trade transaction and ties together five aggregates: the line
' document (identifier, status, notes), the traded product, and the line-level agreement, delivery
' and settlement. XmlSerializer writes each as a single child element in the reusable aggregate
' namespace and omits any left Nothing. The properties are plain field pass-throughs, so the class
' neither creates these parts nor checks that they agree with each other.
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
    Partial Public Class SupplyChainTradeLineItemType

        ''' <summary>
        ''' Carries the line's identifier through DocumentLineDocumentType.LineID. Nothing here
        ''' checks that identifiers are unique across line items.
        ''' </summary>
        Private associatedDocumentLineDocumentField As DocumentLineDocumentType

        ''' <summary>
        ''' Carries the product's identifiers, descriptive text, characteristics and origin country
        ''' through TradeProductType.
        ''' </summary>
        Private specifiedTradeProductField As TradeProductType

        Private specifiedLineTradeAgreementField As LineTradeAgreementType

        Private specifiedLineTradeDeliveryField As LineTradeDeliveryType

        ''' <summary>
        ''' Holds the settlement for this line alone: its taxes, its allowances and charges, and its
        ''' monetary summation all sit in LineTradeSettlementType.
        ''' </summary>
        Private specifiedLineTradeSettlementField As LineTradeSettlementType

        '''<remarks/>
        Public Property AssociatedDocumentLineDocument() As DocumentLineDocumentType
            Get
                Return Me.associatedDocumentLineDocumentField
            End Get
            Set(value As DocumentLineDocumentType)
                Me.associatedDocumentLineDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeProduct() As TradeProductType
            Get
                Return Me.specifiedTradeProductField
            End Get
            Set(value As TradeProductType)
                Me.specifiedTradeProductField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeAgreement() As LineTradeAgreementType
            Get
                Return Me.specifiedLineTradeAgreementField
            End Get
            Set(value As LineTradeAgreementType)
                Me.specifiedLineTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeDelivery() As LineTradeDeliveryType
            Get
                Return Me.specifiedLineTradeDeliveryField
            End Get
            Set(value As LineTradeDeliveryType)
                Me.specifiedLineTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedLineTradeSettlement() As LineTradeSettlementType
            Get
                Return Me.specifiedLineTradeSettlementField
            End Get
            Set(value As LineTradeSettlementType)
                Me.specifiedLineTradeSettlementField = value
            End Set
        End Property
    End Class

End Namespace
