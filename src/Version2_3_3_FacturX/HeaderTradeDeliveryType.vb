Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class HeaderTradeDeliveryType

        ''' <summary>
        ''' All members are optional, and one left Nothing is omitted. Output order follows the
        ''' declaration order below, so moving a property moves its element.
        ''' </summary>
        Private relatedSupplyChainConsignmentField As SupplyChainConsignmentType

        ''' <summary>
        ''' ShipToTradeParty stores its value here. A new instance holds Nothing in this field, as
        ''' in every field of this class, so nothing is written until a value is assigned.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        Private ultimateShipToTradePartyField As TradePartyType

        Private shipFromTradePartyField As TradePartyType

        ''' <summary>
        ''' The four actual-event fields are independent of each other. Any subset may be set, and
        ''' nothing here compares them or requires one to come before another.
        ''' </summary>
        Private actualDespatchSupplyChainEventField As SupplyChainEventType

        Private actualPickUpSupplyChainEventField As SupplyChainEventType

        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        Private actualReceiptSupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' Stays Nothing until assigned, so code that loops over AdditionalReferencedDocument must
        ''' allow for Nothing as well as for an empty array. Both write no elements.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        Private consumptionReportReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Handled like the additional-document array: Nothing by default, and a zero-length array
        ''' writes no PreviousDeliverySupplyChainEvent elements.
        ''' </summary>
        Private previousDeliverySupplyChainEventField() As SupplyChainEventType

        Private packingListReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' With no element attribute, the serializer names the element after the property. Renaming
        ''' RelatedSupplyChainConsignment, or any other unattributed property here, renames its XML
        ''' element and stops existing documents from being read into it.
        ''' </summary>
        Public Property RelatedSupplyChainConsignment() As SupplyChainConsignmentType
            Get
                ' Returns the stored object itself, so changes made through the result act on this
                ' header directly.
                Return Me.relatedSupplyChainConsignmentField
            End Get
            Set
                ' Stored without checks. Assigning Nothing drops the element from the next
                ' serialization.
                Me.relatedSupplyChainConsignmentField = value
            End Set
        End Property

        ''' <summary>
        ''' ShipToTradeParty, UltimateShipToTradeParty and ShipFromTradeParty are separate elements.
        ''' No fallback from one to another happens here.
        ''' </summary>
        Public Property ShipToTradeParty() As TradePartyType
            Get
                Return Me.shipToTradePartyField
            End Get
            Set
                Me.shipToTradePartyField = value
            End Set
        End Property

        Public Property UltimateShipToTradeParty() As TradePartyType
            Get
                Return Me.ultimateShipToTradePartyField
            End Get
            Set
                Me.ultimateShipToTradePartyField = value
            End Set
        End Property

        Public Property ShipFromTradeParty() As TradePartyType
            Get
                Return Me.shipFromTradePartyField
            End Get
            Set
                Me.shipFromTradePartyField = value
            End Set
        End Property

        ''' <summary>
        ''' The despatch, pick-up, delivery and receipt events hold at most one event each. Only
        ''' PreviousDeliverySupplyChainEvent can repeat.
        ''' </summary>
        Public Property ActualDespatchSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDespatchSupplyChainEventField
            End Get
            Set
                ' Setting an actual despatch event does not add anything to
                ' PreviousDeliverySupplyChainEvent. The two are kept apart.
                Me.actualDespatchSupplyChainEventField = value
            End Set
        End Property

        Public Property ActualPickUpSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualPickUpSupplyChainEventField
            End Get
            Set
                Me.actualPickUpSupplyChainEventField = value
            End Set
        End Property

        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
            Get
                ' Delivery and receipt events are separate elements, so recording one does not
                ' fill in the other.
                Return Me.actualDeliverySupplyChainEventField
            End Get
            Set
                Me.actualDeliverySupplyChainEventField = value
            End Set
        End Property

        Public Property ActualReceiptSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualReceiptSupplyChainEventField
            End Get
            Set
                Me.actualReceiptSupplyChainEventField = value
            End Set
        End Property

        ''' <summary>
        ''' One AdditionalReferencedDocument element per item, with no wrapper. A Nothing array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                ' Returns the array reference, not a copy. Replacing an item in it changes what
                ' this header serializes. Adding items needs a new array assigned through the
                ' setter, because arrays have a fixed length.
                Return Me.additionalReferencedDocumentField
            End Get
            Set
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        ''' <summary>
        ''' Each advice, note and report reference below holds a single document. Further documents
        ''' of the same kind have to go into AdditionalReferencedDocument.
        ''' </summary>
        Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
            Get
                ' The reference is kept as given and is not checked against
                ' AdditionalReferencedDocument. If the same document object is placed in both, it
                ' is written twice.
                Return Me.despatchAdviceReferencedDocumentField
            End Get
            Set
                Me.despatchAdviceReferencedDocumentField = value
            End Set
        End Property

        Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.receivingAdviceReferencedDocumentField
            End Get
            Set
                Me.receivingAdviceReferencedDocumentField = value
            End Set
        End Property

        Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.deliveryNoteReferencedDocumentField
            End Get
            Set
                Me.deliveryNoteReferencedDocumentField = value
            End Set
        End Property

        Public Property ConsumptionReportReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.consumptionReportReferencedDocumentField
            End Get
            Set
                Me.consumptionReportReferencedDocumentField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated per item. Because of declaration order, these elements are written after
        ''' ConsumptionReportReferencedDocument and before PackingListReferencedDocument.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PreviousDeliverySupplyChainEvent")>
        Public Property PreviousDeliverySupplyChainEvent() As SupplyChainEventType()
            Get
                ' Example: an array of two events is written as two sibling
                ' PreviousDeliverySupplyChainEvent elements. The attribute, not the property,
                ' gives the element name, so renaming the property alone leaves the XML unchanged.
                Return Me.previousDeliverySupplyChainEventField
            End Get
            Set
                Me.previousDeliverySupplyChainEventField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared last, so it is written after every PreviousDeliverySupplyChainEvent element.
        ''' </summary>
        Public Property PackingListReferencedDocument() As ReferencedDocumentType
            Get
                ' Nothing is the default and omits the element. In that case any
                ' PreviousDeliverySupplyChainEvent elements are the last children written.
                Return Me.packingListReferencedDocumentField
            End Get
            Set
                Me.packingListReferencedDocumentField = value
            End Set
        End Property

    End Class

End Namespace
