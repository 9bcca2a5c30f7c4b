' Holds the agreement part of a subordinate trade line for XmlSerializer. It carries references to
' the seller's and buyer's order documents, further referenced documents, and gross and net trade
' prices. The two order references are single optional elements. The additional documents and both
' price lists are arrays that repeat their element once per entry. Each price entry is a full
' TradePriceType, so its nested charges, taxes and quantities are written inside it.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class SubordinateLineTradeAgreementType

        Private sellerOrderReferencedDocumentField As ReferencedDocumentType

        Private buyerOrderReferencedDocumentField As ReferencedDocumentType

        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private grossPriceProductTradePriceField() As TradePriceType

        Private netPriceProductTradePriceField() As TradePriceType

        ''' <summary>
        ''' No XmlElementAttribute here, so the element takes the property name and a Nothing value
        ''' is simply omitted.
        ''' </summary>
        Public Property SellerOrderReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.sellerOrderReferencedDocumentField
            End Get
            Set
                Me.sellerOrderReferencedDocumentField = Value
            End Set
        End Property

        Public Property BuyerOrderReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.buyerOrderReferencedDocumentField
            End Get
            Set
                Me.buyerOrderReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set
                Me.additionalReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Gross and net prices are kept in separate arrays. Nothing here ties an entry in one to
        ''' the entry at the same index in the other, so code reading them should not assume paired
        ''' positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GrossPriceProductTradePrice")>
        Public Property GrossPriceProductTradePrice() As TradePriceType()
            Get
                Return Me.grossPriceProductTradePriceField
            End Get
            Set
                Me.grossPriceProductTradePriceField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NetPriceProductTradePrice")>
        Public Property NetPriceProductTradePrice() As TradePriceType()
            Get
                Return Me.netPriceProductTradePriceField
            End Get
            Set
                Me.netPriceProductTradePriceField = Value
            End Set
        End Property
    End Class
End Namespace
