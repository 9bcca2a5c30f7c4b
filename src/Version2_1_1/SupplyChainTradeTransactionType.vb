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
    Partial Public Class SupplyChainTradeTransactionType

        ''' <summary>
        ''' Transaction body. Line items are declared first, so every
        ''' IncludedSupplyChainTradeLineItem element is written before the header agreement,
        ''' delivery and settlement.
        ''' </summary>
        Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType

        ''' <summary>
        ''' The header agreement is declared after the line-item array, so it is written after the
        ''' last line item. Moving this field would change the XML element order.
        ''' </summary>
        Private applicableHeaderTradeAgreementField As HeaderTradeAgreementType

        ''' <summary>
        ''' Delivery comes between agreement and settlement. Each of the three header members is a
        ''' single object and is left out of the output when it is Nothing.
        ''' </summary>
        Private applicableHeaderTradeDeliveryField As HeaderTradeDeliveryType

        ''' <summary>
        ''' Settlement is declared last, so its element closes the transaction body.
        ''' </summary>
        Private applicableHeaderTradeSettlementField As HeaderTradeSettlementType

        '''<remarks/>
        <XmlElement("IncludedSupplyChainTradeLineItem")>
        Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
            Get
                ' This returns the live array. Items are written in array order, so reordering the
                ' array reorders the line items in the XML.
                Return Me.includedSupplyChainTradeLineItemField
            End Get
            Set(value As SupplyChainTradeLineItemType())
                ' A null array writes no line items, while the header members are still written.
                Me.includedSupplyChainTradeLineItemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeAgreement() As HeaderTradeAgreementType
            Get
                Return Me.applicableHeaderTradeAgreementField
            End Get
            Set(value As HeaderTradeAgreementType)
                Me.applicableHeaderTradeAgreementField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeDelivery() As HeaderTradeDeliveryType
            Get
                Return Me.applicableHeaderTradeDeliveryField
            End Get
            Set(value As HeaderTradeDeliveryType)
                Me.applicableHeaderTradeDeliveryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ApplicableHeaderTradeSettlement() As HeaderTradeSettlementType
            Get
                Return Me.applicableHeaderTradeSettlementField
            End Get
            Set(value As HeaderTradeSettlementType)
                ' Setting a header member to Nothing drops only its own element. The line items in
                ' the array are unaffected.
                Me.applicableHeaderTradeSettlementField = value
            End Set
        End Property
    End Class

End Namespace
