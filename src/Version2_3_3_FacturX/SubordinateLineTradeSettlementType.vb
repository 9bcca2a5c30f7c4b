' Holds the settlement data of a subordinate trade line for XmlSerializer. It carries an amount
' direction code, one applicable trade tax, referenced invoice documents, financial adjustments,
' and allowances or charges. AmountDirectionCode and ApplicableTradeTax are single optional
' elements. The other three are arrays that repeat their element once per entry. The class does no
' arithmetic, so no totals are derived here from the adjustments or allowance charges.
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
    Partial Public Class SubordinateLineTradeSettlementType

        Private amountDirectionCodeField As CodeType

        Private applicableTradeTaxField As TradeTaxType

        Private invoiceReferencedDocumentField() As ReferencedDocumentType

        Private specifiedFinancialAdjustmentField() As FinancialAdjustmentType

        Private specifiedTradeAllowanceChargeField() As TradeAllowanceChargeType

        Public Property AmountDirectionCode() As CodeType
            Get
                Return Me.amountDirectionCodeField
            End Get
            Set
                Me.amountDirectionCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Only one tax can be held. Assigning again replaces the earlier TradeTaxType, unlike the
        ''' array members below, which keep several entries.
        ''' </summary>
        Public Property ApplicableTradeTax() As TradeTaxType
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set
                Me.applicableTradeTaxField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("InvoiceReferencedDocument")>
        Public Property InvoiceReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.invoiceReferencedDocumentField
            End Get
            Set
                Me.invoiceReferencedDocumentField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecifiedFinancialAdjustment")>
        Public Property SpecifiedFinancialAdjustment() As FinancialAdjustmentType()
            Get
                Return Me.specifiedFinancialAdjustmentField
            End Get
            Set
                Me.specifiedFinancialAdjustmentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: an array with one allowance entry and one charge entry serializes as two
        ''' SpecifiedTradeAllowanceCharge elements in that order. An empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedTradeAllowanceCharge")>
        Public Property SpecifiedTradeAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.specifiedTradeAllowanceChargeField
            End Get
            Set
                Me.specifiedTradeAllowanceChargeField = Value
            End Set
        End Property
    End Class
End Namespace
