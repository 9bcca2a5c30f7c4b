' Declares XML-serializable classes for a subordinate trade line item and the product it
' references, mapped by XmlSerializer into the namespace given in each XmlType.
' SubordinateTradeLineItemType links its data through properties typed by other classes: a
' ReferencedProductType, an array of TradeProductType, and separate agreement, delivery and
' settlement objects. The classes contain no methods. All behaviour comes from the serializer
' reading and writing the properties.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
#Disable Warning BC42302 ' Inline documentation structure is not well-formed.

    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class SubordinateTradeLineItemType

        ''' <summary>
        ''' XmlElement on an array gives one ID element per array item, so several identifiers
        ''' appear as siblings rather than nested inside a list element.
        ''' </summary>
        <XmlElement("ID")> _
        Public Property ID As IDType()

        Public Property ResponseReasonCode As CodeType

        Public Property CategoryCode As CodeType

        Public Property SpecifiedReferencedProduct As ReferencedProductType

        <XmlElement("ApplicableTradeProduct")> _
        Public Property ApplicableTradeProduct As TradeProductType()

        ''' <summary>
        ''' The agreement object holds the gross and net price arrays of TradePriceType, so price
        ''' data for a subordinate line is reached through this property.
        ''' </summary>
        Public Property SpecifiedSubordinateLineTradeAgreement As SubordinateLineTradeAgreementType

        Public Property SpecifiedSubordinateLineTradeDelivery As SubordinateLineTradeDeliveryType

        Public Property SpecifiedSubordinateLineTradeSettlement As SubordinateLineTradeSettlementType

    End Class


    ''' <summary>
    ''' Detail information about referenced product
    ''' </summary>
    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class ReferencedProductType

        <XmlElement("ID")> _
        Public Property ID As IDType()

        <XmlElement("GlobalID")> _
        Public Property GlobalID As IDType()

        Public Property SellerAssignedID As IDType

        Public Property BuyerAssignedID As IDType

        <XmlElement("ManufacturerAssignedID")> _
        Public Property ManufacturerAssignedID As IDType()

        <XmlElement("IndustryAssignedID")> _
        Public Property IndustryAssignedID As IDType()

        <XmlElement("Name")> _
        Public Property Name As TextType()

        <XmlElement("Description")> _
        Public Property Description As TextType()

        <XmlElement("RelationshipTypeCode")> _
        Public Property RelationshipTypeCode As CodeType()

        <XmlElement("UnitQuantity")> _
        Public Property UnitQuantity As QuantityType()

    End Class

#Enable Warning BC42302 ' Inline documentation structure is not well-formed.
End Namespace
