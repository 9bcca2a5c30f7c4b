' Groups the parts of one financial adjustment for XmlSerializer to map to child elements: a
' reason code and texts, amounts, a quantity, a date, a debit/credit direction, a related party, a
' referenced invoice and related taxes. No field has an initializer, and array members and
' unassigned class-typed members such as DirectionCode stay Nothing and are left out of the
' output. The three array properties carry XmlElementAttribute, so each entry becomes its own
' repeated sibling element with no wrapping element. Nothing is computed here; the class only
' stores what callers assign.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class FinancialAdjustmentType

        Private reasonCodeField As CodeType

        ''' <summary>
        ''' Entries are written and read back in array order as repeated Reason elements. An empty
        ''' array writes no Reason elements.
        ''' </summary>
        Private reasonField() As TextType

        ''' <summary>
        ''' Can hold more than one amount, and each entry becomes an ActualAmount element in array
        ''' order.
        ''' </summary>
        Private actualAmountField() As AmountType

        Private actualQuantityField As QuantityType

        Private actualDateTimeField As DateTimeType

        ''' <summary>
        ''' Assigning a new AccountingDebitCreditStatusCodeType here also brings its listID and
        ''' listVersionID defaults into the output next to the code.
        ''' </summary>
        Private directionCodeField As AccountingDebitCreditStatusCodeType

        Private claimRelatedTradePartyField As TradePartyType

        Private invoiceReferenceReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Each TradeTaxType becomes a RelatedTradeTax element. On reading, XmlSerializer builds
        ''' the array from however many such elements appear.
        ''' </summary>
        Private relatedTradeTaxField() As TradeTaxType

        ''' <summary>
        ''' Without an XmlElementAttribute, the element name comes from the property name, so
        ''' renaming the property changes the XML it reads and writes.
        ''' </summary>
        Public Property ReasonCode() As CodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Reason")>
        Public Property Reason() As TextType()
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()
            Get
                Return Me.actualAmountField
            End Get
            Set
                Me.actualAmountField = value
            End Set
        End Property

        Public Property ActualQuantity() As QuantityType
            Get
                Return Me.actualQuantityField
            End Get
            Set
                Me.actualQuantityField = value
            End Set
        End Property

        Public Property ActualDateTime() As DateTimeType
            Get
                Return Me.actualDateTimeField
            End Get
            Set
                Me.actualDateTimeField = value
            End Set
        End Property

        Public Property DirectionCode() As AccountingDebitCreditStatusCodeType
            Get
                Return Me.directionCodeField
            End Get
            Set
                Me.directionCodeField = value
            End Set
        End Property

        Public Property ClaimRelatedTradeParty() As TradePartyType
            Get
                Return Me.claimRelatedTradePartyField
            End Get
            Set
                Me.claimRelatedTradePartyField = value
            End Set
        End Property

        Public Property InvoiceReferenceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.invoiceReferenceReferencedDocumentField
            End Get
            Set
                Me.invoiceReferenceReferencedDocumentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("RelatedTradeTax")>
        Public Property RelatedTradeTax() As TradeTaxType()
            Get
                Return Me.relatedTradeTaxField
            End Get
            Set
                Me.relatedTradeTaxField = value
            End Set
        End Property

    End Class

End Namespace
