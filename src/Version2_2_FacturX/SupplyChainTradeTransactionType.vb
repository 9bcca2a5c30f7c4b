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
    Partial Public Class SupplyChainTradeTransactionType

        ''' <summary>
        ''' Line items are the repeated part of a transaction. The array holds them in the order
        ''' they will be written, and Nothing writes no line items at all.
        ''' </summary>
        Private includedSupplyChainTradeLineItemField() As SupplyChainTradeLineItemType

        Private applicableHeaderTradeAgreementField As HeaderTradeAgreementType

        Private applicableHeaderTradeDeliveryField As HeaderTradeDeliveryType

        Private applicableHeaderTradeSettlementField As HeaderTradeSettlementType

        ''' <summary>
        ''' With XmlElement, each line item becomes a direct IncludedSupplyChainTradeLineItem child.
        ''' Because this property is declared first, a transaction with five lines yields five such
        ''' siblings ahead of the three header blocks.
        ''' </summary>
        <XmlElement("IncludedSupplyChainTradeLineItem")>
        Public Property IncludedSupplyChainTradeLineItem() As SupplyChainTradeLineItemType()
            Get
                Return Me.includedSupplyChainTradeLineItemField
            End Get
            Set(value As SupplyChainTradeLineItemType())
                ' VB arrays have a fixed length, so adding a line item means building a larger
                ' array and assigning it here. Changing a slot of the stored array alters what is
                ' written.
                Me.includedSupplyChainTradeLineItemField = value
            End Set
        End Property

        ''' <summary>
        ''' The three header properties are written after the line items, in the order agreement,
        ''' delivery, settlement, matching their declaration order.
        ''' </summary>
        Public Property ApplicableHeaderTradeAgreement() As HeaderTradeAgreementType
            Get
                Return Me.applicableHeaderTradeAgreementField
            End Get
            Set(value As HeaderTradeAgreementType)
                Me.applicableHeaderTradeAgreementField = value
            End Set
        End Property

        Public Property ApplicableHeaderTradeDelivery() As HeaderTradeDeliveryType
            Get
                Return Me.applicableHeaderTradeDeliveryField
            End Get
            Set(value As HeaderTradeDeliveryType)
                Me.applicableHeaderTradeDeliveryField = value
            End Set
        End Property

        Public Property ApplicableHeaderTradeSettlement() As HeaderTradeSettlementType
            Get
                Return Me.applicableHeaderTradeSettlementField
            End Get
            Set(value As HeaderTradeSettlementType)
                Me.applicableHeaderTradeSettlementField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class SupplyChainTradeLineItemType

        ''' <summary>
        ''' Each line item groups five optional parts. Any part left as Nothing is skipped on
        ''' output, and a part missing from the input leaves its property as Nothing after
        ''' deserialization.
        ''' </summary>
        Private associatedDocumentLineDocumentField As DocumentLineDocumentType

        Private specifiedTradeProductField As TradeProductType

        Private specifiedLineTradeAgreementField As LineTradeAgreementType

        Private specifiedLineTradeDeliveryField As LineTradeDeliveryType

        Private specifiedLineTradeSettlementField As LineTradeSettlementType

        ''' <summary>
        ''' Declaration order fixes the element order within a line: line document, product, line
        ''' agreement, line delivery, line settlement.
        ''' </summary>
        Public Property AssociatedDocumentLineDocument() As DocumentLineDocumentType
            Get
                Return Me.associatedDocumentLineDocumentField
            End Get
            Set(value As DocumentLineDocumentType)
                Me.associatedDocumentLineDocumentField = value
            End Set
        End Property

        Public Property SpecifiedTradeProduct() As TradeProductType
            Get
                Return Me.specifiedTradeProductField
            End Get
            Set(value As TradeProductType)
                Me.specifiedTradeProductField = value
            End Set
        End Property

        Public Property SpecifiedLineTradeAgreement() As LineTradeAgreementType
            Get
                Return Me.specifiedLineTradeAgreementField
            End Get
            Set(value As LineTradeAgreementType)
                Me.specifiedLineTradeAgreementField = value
            End Set
        End Property

        Public Property SpecifiedLineTradeDelivery() As LineTradeDeliveryType
            Get
                Return Me.specifiedLineTradeDeliveryField
            End Get
            Set(value As LineTradeDeliveryType)
                Me.specifiedLineTradeDeliveryField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here links line settlement values to the header settlement on the transaction.
        ''' Keeping line and header figures consistent is left to the code that fills these objects.
        ''' </summary>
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
