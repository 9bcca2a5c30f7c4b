' Describes a payment discount for XmlSerializer through a basis date, a basis period, a basis
' amount, a percentage and the resulting discount amount. Each member maps to a child element
' named after its property. The class stores these values side by side and computes nothing, so
' keeping the percent, the basis amount and ActualDiscountAmount consistent is left to whoever
' fills it in. TradePaymentTermsType holds one instance as ApplicableTradePaymentDiscountTerms.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentDiscountTermsType

        Private basisDateTimeField As DateTimeType

        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        ''' <summary>
        ''' Stored as given. Nothing here derives ActualDiscountAmount from this percent and
        ''' BasisAmount, or checks them against each other.
        ''' </summary>
        Private calculationPercentField As PercentType

        ''' <summary>
        ''' Independent of the basis fields. A caller who changes BasisAmount or CalculationPercent
        ''' has to update this value as well.
        ''' </summary>
        Private actualDiscountAmountField As AmountType

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set
                Me.basisDateTimeField = value
            End Set
        End Property

        Public Property BasisPeriodMeasure() As MeasureType
            Get
                Return Me.basisPeriodMeasureField
            End Get
            Set
                Me.basisPeriodMeasureField = value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set
                Me.calculationPercentField = value
            End Set
        End Property

        Public Property ActualDiscountAmount() As AmountType
            Get
                Return Me.actualDiscountAmountField
            End Get
            Set
                Me.actualDiscountAmountField = value
            End Set
        End Property

    End Class

End Namespace
