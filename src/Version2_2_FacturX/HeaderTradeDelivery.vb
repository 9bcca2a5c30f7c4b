' Defines header-level delivery data and the small types that it and the agreement classes rely
' on. These cover consignment movements, the ship-to, ultimate ship-to and ship-from parties, the
' delivery event and advice documents, plus a date-time event holder, a procuring project,
' delivery terms and their code. Like the other classes, they only store and return fields,
' serialize members as child elements in declaration order and leave out Nothing members.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX
''' <summary>
''' Compared with what LineTradeDeliveryType holds per line, the header delivery adds
''' ShipFromTradeParty and consignment movements, and it has no quantities.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class HeaderTradeDeliveryType

    Private relatedSupplyChainConsignmentField() As LogisticsTransportMovementType

    Private shipToTradePartyField As TradePartyType

    Private ultimateShipToTradePartyField As TradePartyType

    Private shipFromTradePartyField As TradePartyType

    Private actualDeliverySupplyChainEventField As SupplyChainEventType

    Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

    Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

    Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

    ''' <summary>
    ''' Unlike the XmlElement arrays elsewhere, XmlArrayItem keeps a wrapper element: two movements
    ''' are written as one RelatedSupplyChainConsignment element containing two
    ''' SpecifiedLogisticsTransportMovement children. An empty array still yields an empty wrapper,
    ''' while a Nothing array yields none. With IsNullable False, a Nothing item is skipped rather
    ''' than written as nil.
    ''' </summary>
    <XmlArrayItem("SpecifiedLogisticsTransportMovement", IsNullable:=False)>
    Public Property RelatedSupplyChainConsignment() As LogisticsTransportMovementType()
        Get
            Return Me.relatedSupplyChainConsignmentField
        End Get
        Set(ByVal value As LogisticsTransportMovementType())
            Me.relatedSupplyChainConsignmentField = value
        End Set
    End Property

    Public Property ShipToTradeParty() As TradePartyType
        Get
            Return Me.shipToTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.shipToTradePartyField = value
        End Set
    End Property

    Public Property UltimateShipToTradeParty() As TradePartyType
        Get
            Return Me.ultimateShipToTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.ultimateShipToTradePartyField = value
        End Set
    End Property

    Public Property ShipFromTradeParty() As TradePartyType
        Get
            Return Me.shipFromTradePartyField
        End Get
        Set(ByVal value As TradePartyType)
            Me.shipFromTradePartyField = value
        End Set
    End Property

    Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
        Get
            Return Me.actualDeliverySupplyChainEventField
        End Get
        Set(ByVal value As SupplyChainEventType)
            Me.actualDeliverySupplyChainEventField = value
        End Set
    End Property

    Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.despatchAdviceReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.despatchAdviceReferencedDocumentField = value
        End Set
    End Property

    Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.receivingAdviceReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.receivingAdviceReferencedDocumentField = value
        End Set
    End Property

    Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
        Get
            Return Me.deliveryNoteReferencedDocumentField
        End Get
        Set(ByVal value As ReferencedDocumentType)
            Me.deliveryNoteReferencedDocumentField = value
        End Set
    End Property

End Class


''' <summary>
''' Holds only the occurrence date-time of an event. Header and line delivery both use it as
''' ActualDeliverySupplyChainEvent.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class SupplyChainEventType

    Private occurrenceDateTimeField As DateTimeType

    Public Property OccurrenceDateTime() As DateTimeType
        Get
            Return Me.occurrenceDateTimeField
        End Get
        Set(ByVal value As DateTimeType)
            Me.occurrenceDateTimeField = value
        End Set
    End Property

End Class


''' <summary>
''' Identifies a procuring project by ID and name, for
''' HeaderTradeAgreementType.SpecifiedProcuringProject. Both members are optional.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class ProcuringProjectType

    Private idField As IDType

    Private nameField As TextType

    Public Property ID() As IDType
        Get
            Return Me.idField
        End Get
        Set(ByVal value As IDType)
            Me.idField = value
        End Set
    End Property

    Public Property Name() As TextType
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As TextType)
            Me.nameField = value
        End Set
    End Property

End Class


''' <summary>
''' Carries a delivery terms code as the element's text content, using the XML text form of
''' DeliveryTermsCodeContentType. The class has no child elements, so its QualifiedDataType
''' namespace only marks the schema type.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
Public Class DeliveryTermsCodeType

    Private valueField As DeliveryTermsCodeContentType

    <XmlText()>
    Public Property Value() As DeliveryTermsCodeContentType
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As DeliveryTermsCodeContentType)
            Me.valueField = value
        End Set
    End Property

End Class


''' <summary>
''' Wraps the code so that delivery terms appear as a DeliveryTypeCode child element. If the object
''' is set but its code is left Nothing, the terms element is written empty.
''' </summary>
<Serializable(),
 GeneratedCode("xsd", "4.8.3928.0"),
 DebuggerStepThrough(),
 DesignerCategory("code"),
 XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class TradeDeliveryTermsType

    Private deliveryTypeCodeField As DeliveryTermsCodeType

    Public Property DeliveryTypeCode() As DeliveryTermsCodeType
        Get
            Return Me.deliveryTypeCodeField
        End Get
        Set(ByVal value As DeliveryTermsCodeType)
            Me.deliveryTypeCodeField = value
        End Set
    End Property

End Class

End Namespace
