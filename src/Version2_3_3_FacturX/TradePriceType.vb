' Holds one trade price for XmlSerializer. It carries the type code and charge amounts, basis,
' minimum and maximum quantities, change reasons, and an order unit conversion factor. It also
' carries descriptive types, a basis date, applied allowances or charges, a validity period,
' included taxes, delivery locations, comparison reference prices and associated documents. Single
' members become at most one element named after the property, and array members repeat their
' element once per entry. The class only stores values and computes no price from ChargeAmount,
' BasisQuantity, AppliedTradeAllowanceCharge or OrderUnitConversionFactorNumeric.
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
    Partial Public Class TradePriceType

        Private typeCodeField As PriceTypeCodeType

        ''' <summary>
        ''' Array of amounts, so a price may be stated in several AmountType entries. Each becomes
        ''' its own ChargeAmount element, in array order.
        ''' </summary>
        Private chargeAmountField() As AmountType

        ''' <summary>
        ''' Stored independently of ChargeAmount. With ChargeAmount 12.00 and BasisQuantity 10, both
        ''' are written exactly as given, and no per-unit value of 1.20 is computed.
        ''' </summary>
        Private basisQuantityField As QuantityType

        ''' <summary>
        ''' Minimum and maximum quantities are separate optional elements. The class does not check
        ''' that the minimum is not above the maximum.
        ''' </summary>
        Private minimumQuantityField As QuantityType

        Private maximumQuantityField As QuantityType

        Private changeReasonField() As TextType

        ''' <summary>
        ''' A single NumericType. With Nothing the element is omitted, which is not the same as
        ''' writing a factor of zero or one.
        ''' </summary>
        Private orderUnitConversionFactorNumericField As NumericType

        ''' <summary>
        ''' An array of TextType, unlike SupplyChainPackagingType.Type, which is single. Here
        ''' several Type elements can be written in a row.
        ''' </summary>
        Private typeField() As TextType

        Private basisDateTimeField As DateTimeType

        ''' <summary>
        ''' Allowances and charges are nested as whole objects and are not applied to the price.
        ''' Example: adding a charge of 2.00 to a price with ChargeAmount 12.00 leaves ChargeAmount
        ''' at 12.00.
        ''' </summary>
        Private appliedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Private validitySpecifiedPeriodField As SpecifiedPeriodType

        ''' <summary>
        ''' Each TradeTaxType entry becomes an IncludedTradeTax element. The taxes are stored
        ''' alongside ChargeAmount, not applied to it.
        ''' </summary>
        Private includedTradeTaxField() As TradeTaxType

        Private deliveryTradeLocationField() As TradeLocationType

        Private tradeComparisonReferencePriceField() As ReferencePriceType

        Private associatedReferencedDocumentField() As ReferencedDocumentType

        Public Property TypeCode() As PriceTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChargeAmount")>
        Public Property ChargeAmount() As AmountType()
            Get
                Return Me.chargeAmountField
            End Get
            Set
                Me.chargeAmountField = Value
            End Set
        End Property

        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set
                Me.basisQuantityField = Value
            End Set
        End Property

        Public Property MinimumQuantity() As QuantityType
            Get
                Return Me.minimumQuantityField
            End Get
            Set
                Me.minimumQuantityField = Value
            End Set
        End Property

        Public Property MaximumQuantity() As QuantityType
            Get
                Return Me.maximumQuantityField
            End Get
            Set
                Me.maximumQuantityField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChangeReason")>
        Public Property ChangeReason() As TextType()
            Get
                Return Me.changeReasonField
            End Get
            Set
                Me.changeReasonField = Value
            End Set
        End Property

        Public Property OrderUnitConversionFactorNumeric() As NumericType
            Get
                Return Me.orderUnitConversionFactorNumericField
            End Get
            Set
                Me.orderUnitConversionFactorNumericField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Type")>
        Public Property Type() As TextType()
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = Value
            End Set
        End Property

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set
                Me.basisDateTimeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeAllowanceCharge")>
        Public Property AppliedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.appliedTradeAllowanceChargeField
            End Get
            Set
                Me.appliedTradeAllowanceChargeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Only one validity period can be held. Assigning again replaces it, and Nothing writes no
        ''' ValiditySpecifiedPeriod element.
        ''' </summary>
        Public Property ValiditySpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.validitySpecifiedPeriodField
            End Get
            Set
                Me.validitySpecifiedPeriodField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("IncludedTradeTax")>
        Public Property IncludedTradeTax() As TradeTaxType()
            Get
                Return Me.includedTradeTaxField
            End Get
            Set
                Me.includedTradeTaxField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DeliveryTradeLocation")>
        Public Property DeliveryTradeLocation() As TradeLocationType()
            Get
                Return Me.deliveryTradeLocationField
            End Get
            Set
                Me.deliveryTradeLocationField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TradeComparisonReferencePrice")>
        Public Property TradeComparisonReferencePrice() As ReferencePriceType()
            Get
                Return Me.tradeComparisonReferencePriceField
            End Get
            Set
                Me.tradeComparisonReferencePriceField = Value
            End Set
        End Property

        ''' <summary>
        ''' Reordering these properties can change the order of the child elements the serializer
        ''' writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedReferencedDocument")>
        Public Property AssociatedReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.associatedReferencedDocumentField
            End Get
            Set
                Me.associatedReferencedDocumentField = Value
            End Set
        End Property
    End Class
End Namespace
