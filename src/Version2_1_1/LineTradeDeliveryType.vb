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
    Partial Public Class LineTradeDeliveryType

        ''' <summary>
        ''' Per-line delivery data. BilledQuantity, ChargeFreeQuantity and PackageQuantity are
        ''' independent, and nothing here relates them or checks that one fits within another.
        ''' </summary>
        Private billedQuantityField As QuantityType

        ''' <summary>
        ''' When set, ChargeFreeQuantity is written right after BilledQuantity. A quantity object
        ''' holding zero is still written, because only Nothing suppresses the element.
        ''' </summary>
        Private chargeFreeQuantityField As QuantityType

        ''' <summary>
        ''' PackageQuantity is not computed from the other two. For example, billed 10 and
        ''' charge-free 2 leave this member holding whatever was assigned, or absent.
        ''' </summary>
        Private packageQuantityField As QuantityType

        ''' <summary>
        ''' Both ship-to members share TradePartyType; only the property name decides which element
        ''' a party lands in.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        ''' <summary>
        ''' UltimateShipToTradeParty can be set without ShipToTradeParty. Nothing requires the first
        ''' party to be present.
        ''' </summary>
        Private ultimateShipToTradePartyField As TradePartyType

        ''' <summary>
        ''' Output order follows declaration: quantities, parties, delivery event, then the three
        ''' document references.
        ''' </summary>
        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' These references are single objects, not arrays, so each writes at most one element per
        ''' line.
        ''' </summary>
        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' ReceivingAdviceReferencedDocument is written between the despatch advice and the
        ''' delivery note.
        ''' </summary>
        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' DeliveryNoteReferencedDocument is the last member, so its element follows every other
        ''' element of this line's delivery that is set.
        ''' </summary>
        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        '''<remarks/>
        Public Property BilledQuantity() As QuantityType
            Get
                ' No getter here substitutes a default, so an unset quantity is never reported as
                ' a zero quantity.
                Return Me.billedQuantityField
            End Get
            Set(value As QuantityType)
                Me.billedQuantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ChargeFreeQuantity() As QuantityType
            Get
                Return Me.chargeFreeQuantityField
            End Get
            Set(value As QuantityType)
                Me.chargeFreeQuantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PackageQuantity() As QuantityType
            Get
                Return Me.packageQuantityField
            End Get
            Set(value As QuantityType)
                Me.packageQuantityField = value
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
        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
            Get
                ' A line holds only one delivery event object. Assigning another replaces the
                ' earlier one.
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
                ' Setting Nothing removes the delivery note element from the next serialization
                ' and leaves the other members untouched.
                Me.deliveryNoteReferencedDocumentField = value
            End Set
        End Property
    End Class

End Namespace
