' Carries settlement details for a subordinate line as XML-serializable data: an amount direction
' code, one applicable tax, and repeated invoice references, financial adjustments and
' allowance/charge entries. Single members are written as one child element when set, and arrays
' become repeated sibling elements. Element order follows property declaration order.
Imports System.CodeDom.Compiler
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
Public Class SubordinateLineTradeSettlementType

    ''' <summary>
    ''' A generic CodeType, so any code value is accepted and stored without checks.
    ''' </summary>
    Private amountDirectionCodeField As CodeType

    ''' <summary>
    ''' Holds only one tax entry, unlike the repeatable members below, so assigning again replaces
    ''' the earlier one.
    ''' </summary>
    Private applicableTradeTaxField As TradeTaxType

    Private invoiceReferencedDocumentField() As ReferencedDocumentType

    ''' <summary>
    ''' Adjustments and allowance/charge entries are kept as given. Nothing here totals them or
    ''' applies them to an amount.
    ''' </summary>
    Private specifiedFinancialAdjustmentField() As FinancialAdjustmentType

    Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

    '''<remarks/>
    Public Property AmountDirectionCode() As CodeType
        Get
            Return Me.amountDirectionCodeField
        End Get
        Set(value As CodeType)
            Me.amountDirectionCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ApplicableTradeTax() As TradeTaxType
        Get
            Return Me.applicableTradeTaxField
        End Get
        Set(value As TradeTaxType)
            Me.applicableTradeTaxField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("InvoiceReferencedDocument")>
    Public Property InvoiceReferencedDocument() As ReferencedDocumentType()
        Get
            Return Me.invoiceReferencedDocumentField
        End Get
        Set(value As ReferencedDocumentType())
            Me.invoiceReferencedDocumentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
    Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()
        Get
            Return Me.specifiedFinancialAdjustmentField
        End Get
        Set(value As FinancialAdjustmentType())
            Me.specifiedFinancialAdjustmentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
    Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
        Get
            Return Me.specifiedTradeAllowanceChargeField
        End Get
        Set(value As TradeAllowanceChargeType())
            Me.specifiedTradeAllowanceChargeField = value
        End Set
    End Property
End Class

End Namespace
