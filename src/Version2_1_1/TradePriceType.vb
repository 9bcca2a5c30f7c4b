' Describes a price for XmlSerializer: a charge amount, the quantity that amount applies to, any
' allowances or charges applied to the price, and an included tax. For example, a charge amount of
' 12 with a basis quantity of 6 expresses a price of 12 per 6 units; the class stores both values
' as given and never divides or adjusts them. Every property is a plain field pass-through.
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
    Partial Public Class TradePriceType

        Private chargeAmountField As AmountType

        Private basisQuantityField As QuantityType

        ''' <summary>
        ''' Each array entry becomes its own AppliedTradeAllowanceCharge element, and Nothing writes
        ''' none. The charge amount is not recomputed from these entries.
        ''' </summary>
        Private appliedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Private includedTradeTaxField As TradeTaxType

        '''<remarks/>
        Public Property ChargeAmount() As AmountType
            Get
                Return Me.chargeAmountField
            End Get
            Set(value As AmountType)
                Me.chargeAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BasisQuantity() As QuantityType
            Get
                Return Me.basisQuantityField
            End Get
            Set(value As QuantityType)
                Me.basisQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("AppliedTradeAllowanceCharge")>
        Public Property AppliedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.appliedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.appliedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IncludedTradeTax() As TradeTaxType
            Get
                Return Me.includedTradeTaxField
            End Get
            Set(value As TradeTaxType)
                Me.includedTradeTaxField = value
            End Set
        End Property
    End Class

End Namespace
