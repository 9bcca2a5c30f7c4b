' Defines two XML-serializable data classes for price information. XmlSerializer maps each public
' property to a child element named after it, in the namespace set by XmlType. The classes hold no
' logic, so values pass straight through as typed objects. TradePriceType can carry a list of
' ReferencePriceType entries as comparison prices.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class TradePriceType

        ''' <summary>
        ''' Price type code
        ''' </summary>
        Public Property TypeCode As PriceTypeCodeType

        ''' <summary>
        ''' Array properties marked XmlElement serialize as repeated sibling elements with no
        ''' wrapping element. A Nothing array writes no element, and reading collects every
        ''' occurrence into the array.
        ''' </summary>
        <XmlElement("ChargeAmount")>
        Public Property ChargeAmount As AmountType()

        ''' <summary>
        ''' Single-valued properties like this one are written as one element, and only when they
        ''' are not Nothing.
        ''' </summary>
        Public Property BasisQuantity As QuantityType

        Public Property MinimumQuantity As QuantityType

        Public Property MaximumQuantity As QuantityType

        <XmlElement("ChangeReason")>
        Public Property ChangeReason As TextType()

        Public Property OrderUnitConversionFactorNumeric As NumericType

        ''' <summary>
        ''' The brackets escape the reserved word Type, so the property, and therefore the element
        ''' name, stays Type.
        ''' </summary>
        <XmlElement("Type")>
        Public Property [Type] As TextType()

        Public Property BasisDateTime As DateTimeType

        <XmlElement("AppliedTradeAllowanceCharge")>
        Public Property AppliedTradeAllowanceCharge As TradeAllowanceChargeType()

        Public Property ValiditySpecifiedPeriod As SpecifiedPeriodType

        <XmlElement("IncludedTradeTax")>
        Public Property IncludedTradeTax As TradeTaxType()

        <XmlElement("DeliveryTradeLocation")>
        Public Property DeliveryTradeLocation As TradeLocationType()

        <XmlElement("TradeComparisonReferencePrice")>
        Public Property TradeComparisonReferencePrice As ReferencePriceType()

        <XmlElement("AssociatedReferencedDocument")>
        Public Property AssociatedReferencedDocument As ReferencedDocumentType()

    End Class

    <Serializable()> _
    <GeneratedCode("xsd", "4.8.3928.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")> _
    Public Class ReferencePriceType

        Public Property ChargeAmount As AmountType

        <XmlElement("BasisQuantity")>
        Public Property BasisQuantity As QuantityType()

        <XmlElement("NetPriceIndicator")>
        Public Property NetPriceIndicator As IndicatorType()

        Public Property ComparisonMethodCode As CodeType

    End Class

End Namespace
