' Describes a late-payment penalty for XmlSerializer through a basis date, a basis period, a basis
' amount, a percentage and the resulting penalty amount. Each member is written as a child element
' named after its property. It has the same shape as TradePaymentDiscountTermsType, but it is a
' separate class, so an instance of one cannot be assigned where the other is expected. No value
' is calculated here. TradePaymentTermsType holds one instance as
' ApplicableTradePaymentPenaltyTerms.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentPenaltyTermsType

        Private basisDateTimeField As DateTimeType

        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        ''' <summary>
        ''' Only stored. ActualPenaltyAmount is not computed from this percent and BasisAmount, and
        ''' no range check is applied.
        ''' </summary>
        Private calculationPercentField As PercentType

        ''' <summary>
        ''' Set by the caller. It stays consistent with the basis fields only if the caller keeps it
        ''' so.
        ''' </summary>
        Private actualPenaltyAmountField As AmountType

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

        Public Property ActualPenaltyAmount() As AmountType
            Get
                Return Me.actualPenaltyAmountField
            End Get
            Set
                Me.actualPenaltyAmountField = value
            End Set
        End Property

    End Class

End Namespace
