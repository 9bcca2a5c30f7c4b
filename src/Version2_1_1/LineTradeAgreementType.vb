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
    Partial Public Class LineTradeAgreementType

        ''' <summary>
        ''' Line-level agreement: order and contract references, additional documents, then gross
        ''' and net price. Only the property name separates gross from net, since both use
        ''' TradePriceType.
        ''' </summary>
        Private buyerOrderReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Only one contract reference fits here. Any number of other documents can go in the
        ''' AdditionalReferencedDocument array declared next.
        ''' </summary>
        Private contractReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' This array is independent of the AdditionalReferencedDocument arrays on the header
        ''' agreement and line settlement.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        ''' <summary>
        ''' The gross price is declared first, so it is written before the net price. Nothing
        ''' compares the two prices, so a net price above the gross price is accepted.
        ''' </summary>
        Private grossPriceProductTradePriceField As TradePriceType

        Private netPriceProductTradePriceField As TradePriceType

        ''' <summary>
        ''' Declared last, so these elements follow the net price in the output.
        ''' </summary>
        Private ultimateCustomerOrderReferencedDocumentField() As ReferencedDocumentType

        '''<remarks/>
        Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
            Get
                ' Getters and setters only store and return values. No order or contract reference
                ' is validated here, so any checks must run before assignment.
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
                ' This returns the live array. Replacing one of its items changes this line's
                ' output without a call to the setter.
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                ' An empty array and Nothing both write no AdditionalReferencedDocument element.
                ' Otherwise each item writes one element, in array order.
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GrossPriceProductTradePrice() As TradePriceType
            Get
                Return Me.grossPriceProductTradePriceField
            End Get
            Set(value As TradePriceType)
                Me.grossPriceProductTradePriceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NetPriceProductTradePrice() As TradePriceType
            Get
                ' The net price is read back exactly as it was assigned. Nothing here derives it
                ' from the gross price or from any allowance.
                Return Me.netPriceProductTradePriceField
            End Get
            Set(value As TradePriceType)
                Me.netPriceProductTradePriceField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("UltimateCustomerOrderReferencedDocument")>
        Public Property UltimateCustomerOrderReferencedDocument() As ReferencedDocumentType()
            Get
                ' This array also returns the live instance. It has no connection to the single
                ' BuyerOrderReferencedDocument on the same line.
                Return Me.ultimateCustomerOrderReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                ' Setting this to Nothing drops only the trailing ultimate-customer references.
                ' The earlier elements on the line are unaffected.
                Me.ultimateCustomerOrderReferencedDocumentField = value
            End Set
        End Property
    End Class

End Namespace
