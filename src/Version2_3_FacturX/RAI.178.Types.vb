Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
#Disable Warning BC42302 ' Inline documentation structure is not well-formed.

    ''' <summary>
    ''' Array properties marked XmlElement are written as repeated sibling elements with no wrapper,
    ''' and a null or empty array writes nothing. Unmarked properties become one element named after
    ''' the property and are left out when Nothing. The serializer follows member order, so this
    ''' order must stay in step with the schema.
    ''' </summary>
    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class SubordinateLineTradeAgreementType

        ''' <summary>
        ''' Sales order referenced document
        ''' </summary>
        Public Property SellerOrderReferencedDocument As ReferencedDocumentType

        ''' <summary>
        ''' Purchase order referenced document
        ''' </summary>
        Public Property BuyerOrderReferencedDocument As ReferencedDocumentType

        ''' <summary>
        ''' Additional referenced document
        ''' </summary>
        <XmlElement("AdditionalReferencedDocument")> _
        Public Property AdditionalReferencedDocument As ReferencedDocumentType()

        ''' <summary>
        ''' Gross price
        ''' </summary>
        <XmlElement("GrossPriceProductTradePrice")> _
        Public Property GrossPriceProductTradePrice() As TradePriceType()

        ''' <summary>
        ''' Net price. The price exclusive of allowances or charges
        ''' </summary>
        <XmlElement("NetPriceProductTradePrice")> _
        Public Property NetPriceProductTradePrice() As TradePriceType()

    End Class

#Enable Warning BC42302 ' Inline documentation structure is not well-formed.
End Namespace
