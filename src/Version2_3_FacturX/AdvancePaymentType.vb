' Holds one advance payment for XML serialization: the paid amount, when it was received, the
' taxes it includes and the invoices it refers to. Each property only reads or replaces its
' backing field, with no checks. XmlSerializer fills and reads the object through these
' properties, so a member left Nothing is simply absent from the XML.
Namespace Version2_3_FacturX
    ''' <summary>
    ''' The namespace is joined from two literals, so its full value ends in ":100", the same one
    ''' CreditorFinancialAccountType declares.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:10"& _
        "0")>  _
    Public Class AdvancePaymentType

        Private paidAmountField As AmountType

        Private formattedReceivedDateTimeField As FormattedDateTimeType

        Private includedTradeTaxField() As TradeTaxType

        Private invoiceSpecifiedReferencedDocumentField() As ReferencedDocumentType

        Public Property PaidAmount() As AmountType
            Get
                Return Me.paidAmountField
            End Get
            Set
                Me.paidAmountField = Value
            End Set
        End Property

        Public Property FormattedReceivedDateTime() As FormattedDateTimeType
            Get
                Return Me.formattedReceivedDateTimeField
            End Get
            Set
                Me.formattedReceivedDateTimeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each array item is written as its own IncludedTradeTax element with no wrapping element,
        ''' and on reading the repeated elements are gathered back into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IncludedTradeTax")>
        Public Property IncludedTradeTax() As TradeTaxType()
            Get
                Return Me.includedTradeTaxField
            End Get
            Set
                Me.includedTradeTaxField = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same repeated-element mapping: each referenced document becomes one sibling
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InvoiceSpecifiedReferencedDocument")>
        Public Property InvoiceSpecifiedReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.invoiceSpecifiedReferencedDocumentField
            End Get
            Set
                Me.invoiceSpecifiedReferencedDocumentField = Value
            End Set
        End Property
    End Class
End Namespace
