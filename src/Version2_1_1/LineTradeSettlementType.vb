' Groups the settlement data of one trade line for XmlSerializer: taxes, a billing period,
' allowances and charges, the line's monetary summation, referenced documents and receivable
' accounting accounts. Four of the six properties are arrays marked with XmlElement, so each entry
' is written as its own sibling element with no wrapper. The billing period and the summation are
' single child elements. Every property just stores and returns its field, so no totals are
' computed or checked here, and the summation holds whatever the caller assigns.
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
    Partial Public Class LineTradeSettlementType

        ''' <summary>
        ''' Several taxes may apply to one line, which is why this is an array. Two TradeTaxType
        ''' entries give two ApplicableTradeTax elements, in array order.
        ''' </summary>
        Private applicableTradeTaxField() As TradeTaxType

        Private billingSpecifiedPeriodField As SpecifiedPeriodType

        ''' <summary>
        ''' Allowances and charges share one type and one element name, so the count and order of
        ''' entries in this array decide the output directly.
        ''' </summary>
        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

        ''' <summary>
        ''' A single value, not an array, so a line has at most one monetary summation element.
        ''' Nothing here keeps it in step with the taxes or allowances above.
        ''' </summary>
        Private specifiedTradeSettlementLineMonetarySummationField As TradeSettlementLineMonetarySummationType

        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private receivableSpecifiedTradeAccountingAccountField() As TradeAccountingAccountType

        '''<remarks/>
        <XmlElement("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.applicableTradeTaxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BillingSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.billingSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.billingSpecifiedPeriodField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set(value As TradeAllowanceChargeType())
                Me.specifiedTradeAllowanceChargeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecifiedTradeSettlementLineMonetarySummation() As TradeSettlementLineMonetarySummationType
            Get
                Return Me.specifiedTradeSettlementLineMonetarySummationField
            End Get
            Set(value As TradeSettlementLineMonetarySummationType)
                Me.specifiedTradeSettlementLineMonetarySummationField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.additionalReferencedDocumentField = value
            End Set
        End Property

        '''<remarks/>
        <XmlElement("ReceivableSpecifiedTradeAccountingAccount")>
        Public Property ReceivableSpecifiedTradeAccountingAccount() As TradeAccountingAccountType()
            Get
                Return Me.receivableSpecifiedTradeAccountingAccountField
            End Get
            Set(value As TradeAccountingAccountType())
                Me.receivableSpecifiedTradeAccountingAccountField = value
            End Set
        End Property
    End Class

End Namespace
