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
    Partial Public Class TradeSettlementLineMonetarySummationType

        ''' <summary>
        ''' Nothing here computes or checks LineTotalAmount against quantities, prices or charges.
        ''' Both amounts hold whatever the caller assigns.
        ''' </summary>
        Private lineTotalAmountField As AmountType

        ''' <summary>
        ''' TotalAllowanceChargeAmount is written after LineTotalAmount and is independent of it.
        ''' For example, a line total of 100 and an allowance total of 5 are stored as 100 and 5,
        ''' with nothing subtracted.
        ''' </summary>
        Private totalAllowanceChargeAmountField As AmountType

        '''<remarks/>
        Public Property LineTotalAmount() As AmountType
            Get
                ' The getter returns the assigned amount object as is. No rounding or currency
                ' handling happens here.
                Return Me.lineTotalAmountField
            End Get
            Set(value As AmountType)
                Me.lineTotalAmountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalAllowanceChargeAmount() As AmountType
            Get
                Return Me.totalAllowanceChargeAmountField
            End Get
            Set(value As AmountType)
                ' The setter accepts Nothing. That leaves out this element, while LineTotalAmount
                ' can still be written.
                Me.totalAllowanceChargeAmountField = value
            End Set
        End Property
    End Class

End Namespace
