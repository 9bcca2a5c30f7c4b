Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_2_FacturX

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeTaxType

        ''' <summary>
        ''' Hold the settlement part of an invoice as plain objects that XmlSerializer writes to XML
        ''' and reads back: tax breakdowns, payment terms with their penalty and discount terms,
        ''' header totals and advance payments. The classes only nest one another.
        ''' TradePaymentTermsType holds one penalty and one discount terms object,
        ''' AdvancePaymentType holds arrays of TradeTaxType, and every amount, date, code and text
        ''' sits in a wrapper such as AmountType or DateType. No property computes, checks or links
        ''' values, so totals, tax amounts and rates must be worked out by the caller before they
        ''' are assigned. A property left Nothing produces no element, and reading fills only the
        ''' properties whose elements are present.
        ''' </summary>
        Private calculatedAmountField As AmountType

        Private typeCodeField As TaxTypeCodeType

        Private exemptionReasonField As TextType

        ''' <summary>
        ''' BasisAmount, LineTotalBasisAmount and AllowanceChargeBasisAmount are three independent
        ''' fields, and none is summed from the others. A tax line with a basis of 100.00 keeps
        ''' whatever line total and allowance basis the caller set, including Nothing.
        ''' </summary>
        Private basisAmountField As AmountType

        Private lineTotalBasisAmountField As AmountType

        Private allowanceChargeBasisAmountField As AmountType

        Private categoryCodeField As TaxCategoryCodeType

        Private exemptionReasonCodeField As CodeType

        ''' <summary>
        ''' TaxPointDate uses DateType, whose child element is DateString, while the payment terms
        ''' due date uses DateTimeType with a DateTimeString child; the two wrappers cannot stand in
        ''' for each other.
        ''' </summary>
        Private taxPointDateField As DateType

        Private dueDateTypeCodeField As TimeReferenceCodeType

        ''' <summary>
        ''' The rate is stored as given and never applied. With BasisAmount 200.00 and a rate value
        ''' of 20, CalculatedAmount keeps Nothing or its last value until the caller computes the
        ''' tax amount and assigns it.
        ''' </summary>
        Private rateApplicablePercentField As PercentType

        ''' <summary>
        ''' Returns and replaces the AmountType instance itself, so changing Value on the returned
        ''' object changes this tax line. The setter accepts Nothing, which drops the element from
        ''' the written XML.
        ''' </summary>
        Public Property CalculatedAmount() As AmountType
            Get
                Return Me.calculatedAmountField
            End Get
            Set(value As AmountType)
                Me.calculatedAmountField = value
            End Set
        End Property

        Public Property TypeCode() As TaxTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As TaxTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        Public Property ExemptionReason() As TextType
            Get
                Return Me.exemptionReasonField
            End Get
            Set(value As TextType)
                Me.exemptionReasonField = value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
            End Set
        End Property

        Public Property LineTotalBasisAmount() As AmountType
            Get
                Return Me.lineTotalBasisAmountField
            End Get
            Set(value As AmountType)
                Me.lineTotalBasisAmountField = value
            End Set
        End Property

        Public Property AllowanceChargeBasisAmount() As AmountType
            Get
                Return Me.allowanceChargeBasisAmountField
            End Get
            Set(value As AmountType)
                Me.allowanceChargeBasisAmountField = value
            End Set
        End Property

        Public Property CategoryCode() As TaxCategoryCodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set(value As TaxCategoryCodeType)
                Me.categoryCodeField = value
            End Set
        End Property

        Public Property ExemptionReasonCode() As CodeType
            Get
                Return Me.exemptionReasonCodeField
            End Get
            Set(value As CodeType)
                Me.exemptionReasonCodeField = value
            End Set
        End Property

        Public Property TaxPointDate() As DateType
            Get
                Return Me.taxPointDateField
            End Get
            Set(value As DateType)
                Me.taxPointDateField = value
            End Set
        End Property

        Public Property DueDateTypeCode() As TimeReferenceCodeType
            Get
                Return Me.dueDateTypeCodeField
            End Get
            Set(value As TimeReferenceCodeType)
                Me.dueDateTypeCodeField = value
            End Set
        End Property

        Public Property RateApplicablePercent() As PercentType
            Get
                Return Me.rateApplicablePercentField
            End Get
            Set(value As PercentType)
                Me.rateApplicablePercentField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentTermsType

        Private descriptionField As TextType

        ''' <summary>
        ''' The due date is reached through Item: DueDateDateTime.Item.Value holds the date text and
        ''' Item.format names its layout. Neither is parsed, so a string that does not match its
        ''' format is written unchanged.
        ''' </summary>
        Private dueDateDateTimeField As DateTimeType

        Private directDebitMandateIDField As IDType

        Private partialPaymentAmountField As AmountType

        ''' <summary>
        ''' Penalty and discount terms are single objects, not arrays, so one payment terms object
        ''' carries at most one penalty and one discount.
        ''' </summary>
        Private applicableTradePaymentPenaltyTermsField As TradePaymentPenaltyTermsType

        Private applicableTradePaymentDiscountTermsField As TradePaymentDiscountTermsType

        Private payeeTradePartyField As TradePartyType

        ''' <summary>
        ''' The class-level DebuggerStepThrough makes the debugger step over these accessors, so
        ''' breakpoints belong in the calling code.
        ''' </summary>
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        Public Property DueDateDateTime() As DateTimeType
            Get
                Return Me.dueDateDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.dueDateDateTimeField = value
            End Set
        End Property

        Public Property DirectDebitMandateID() As IDType
            Get
                Return Me.directDebitMandateIDField
            End Get
            Set(value As IDType)
                Me.directDebitMandateIDField = value
            End Set
        End Property

        ''' <summary>
        ''' PartialPaymentAmount is stored apart from every other amount; nothing here compares it
        ''' with the invoice totals.
        ''' </summary>
        Public Property PartialPaymentAmount() As AmountType
            Get
                Return Me.partialPaymentAmountField
            End Get
            Set(value As AmountType)
                Me.partialPaymentAmountField = value
            End Set
        End Property

        Public Property ApplicableTradePaymentPenaltyTerms() As TradePaymentPenaltyTermsType
            Get
                Return Me.applicableTradePaymentPenaltyTermsField
            End Get
            Set(value As TradePaymentPenaltyTermsType)
                Me.applicableTradePaymentPenaltyTermsField = value
            End Set
        End Property

        Public Property ApplicableTradePaymentDiscountTerms() As TradePaymentDiscountTermsType
            Get
                Return Me.applicableTradePaymentDiscountTermsField
            End Get
            Set(value As TradePaymentDiscountTermsType)
                Me.applicableTradePaymentDiscountTermsField = value
            End Set
        End Property

        Public Property PayeeTradeParty() As TradePartyType
            Get
                Return Me.payeeTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.payeeTradePartyField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentPenaltyTermsType

        ''' <summary>
        ''' Penalty terms keep the basis date, period, amount and percent next to
        ''' ActualPenaltyAmount without relating them. A BasisAmount of 1000.00 with
        ''' CalculationPercent 2 leaves ActualPenaltyAmount exactly as the caller set it, whether
        ''' that is 20.00, another value or Nothing.
        ''' </summary>
        Private basisDateTimeField As DateTimeType

        ''' <summary>
        ''' BasisPeriodMeasure pairs a decimal with a unitCode attribute, so a period such as Value
        ''' 30 means nothing without the unit code the caller supplies beside it.
        ''' </summary>
        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        Private calculationPercentField As PercentType

        Private actualPenaltyAmountField As AmountType

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.basisDateTimeField = value
            End Set
        End Property

        Public Property BasisPeriodMeasure() As MeasureType
            Get
                Return Me.basisPeriodMeasureField
            End Get
            Set(value As MeasureType)
                Me.basisPeriodMeasureField = value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set(value As PercentType)
                Me.calculationPercentField = value
            End Set
        End Property

        Public Property ActualPenaltyAmount() As AmountType
            Get
                Return Me.actualPenaltyAmountField
            End Get
            Set(value As AmountType)
                Me.actualPenaltyAmountField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentDiscountTermsType

        ''' <summary>
        ''' This class has the same member layout as TradePaymentPenaltyTermsType except for the
        ''' last field, yet the two share no base type. Code that fills both must set each one
        ''' separately and cannot pass one where the other is expected.
        ''' </summary>
        Private basisDateTimeField As DateTimeType

        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        Private calculationPercentField As PercentType

        ''' <summary>
        ''' ActualDiscountAmount is not derived from BasisAmount and CalculationPercent; a discount
        ''' that should appear in the XML must be computed and assigned.
        ''' </summary>
        Private actualDiscountAmountField As AmountType

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.basisDateTimeField = value
            End Set
        End Property

        Public Property BasisPeriodMeasure() As MeasureType
            Get
                Return Me.basisPeriodMeasureField
            End Get
            Set(value As MeasureType)
                Me.basisPeriodMeasureField = value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set(value As AmountType)
                Me.basisAmountField = value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set(value As PercentType)
                Me.calculationPercentField = value
            End Set
        End Property

        Public Property ActualDiscountAmount() As AmountType
            Get
                Return Me.actualDiscountAmountField
            End Get
            Set(value As AmountType)
                Me.actualDiscountAmountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TaxTotalAmount repeats: once in the invoice currency and once in the tax currency.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradeSettlementHeaderMonetarySummationType

        ''' <summary>
        ''' Each total is a separate AmountType with its own currencyID, and nothing keeps them
        ''' consistent. Changing LineTotalAmount leaves TaxBasisTotalAmount, GrandTotalAmount and
        ''' DuePayableAmount untouched.
        ''' </summary>
        Private lineTotalAmountField As AmountType

        Private chargeTotalAmountField As AmountType

        Private allowanceTotalAmountField As AmountType

        Private taxBasisTotalAmountField As AmountType

        ''' <summary>
        ''' Holds the TaxTotalAmount entries. Nothing and an empty array both write no
        ''' TaxTotalAmount element, and the array is not limited to any count.
        ''' </summary>
        Private taxTotalAmountField() As AmountType

        ''' <summary>
        ''' RoundingAmount is stored only; it is not added into GrandTotalAmount or
        ''' DuePayableAmount.
        ''' </summary>
        Private roundingAmountField As AmountType

        Private grandTotalAmountField As AmountType

        Private totalPrepaidAmountField As AmountType

        Private duePayableAmountField As AmountType

        Public Property LineTotalAmount() As AmountType
            Get
                Return Me.lineTotalAmountField
            End Get
            Set(value As AmountType)
                Me.lineTotalAmountField = value
            End Set
        End Property

        Public Property ChargeTotalAmount() As AmountType
            Get
                Return Me.chargeTotalAmountField
            End Get
            Set(value As AmountType)
                Me.chargeTotalAmountField = value
            End Set
        End Property

        Public Property AllowanceTotalAmount() As AmountType
            Get
                Return Me.allowanceTotalAmountField
            End Get
            Set(value As AmountType)
                Me.allowanceTotalAmountField = value
            End Set
        End Property

        Public Property TaxBasisTotalAmount() As AmountType
            Get
                Return Me.taxBasisTotalAmountField
            End Get
            Set(value As AmountType)
                Me.taxBasisTotalAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement makes each array entry a TaxTotalAmount element placed directly inside the
        ''' summation, in array order, with no wrapper element. Two entries with currencyID EUR and
        ''' USD give two sibling elements, and reading collects every such sibling into a new array.
        ''' </summary>
        <XmlElement("TaxTotalAmount")>
        Public Property TaxTotalAmount() As AmountType()
            Get
                ' Returns the stored array itself, so assigning to an entry of the returned array
                ' changes this summation without going through the setter.
                Return Me.taxTotalAmountField
            End Get
            Set(value As AmountType())
                Me.taxTotalAmountField = value
            End Set
        End Property

        Public Property RoundingAmount() As AmountType
            Get
                Return Me.roundingAmountField
            End Get
            Set(value As AmountType)
                Me.roundingAmountField = value
            End Set
        End Property

        Public Property GrandTotalAmount() As AmountType
            Get
                Return Me.grandTotalAmountField
            End Get
            Set(value As AmountType)
                Me.grandTotalAmountField = value
            End Set
        End Property

        ''' <summary>
        ''' The Partial keyword lets further members of this class be added in another file of the
        ''' same namespace without touching these properties.
        ''' </summary>
        Public Property TotalPrepaidAmount() As AmountType
            Get
                Return Me.totalPrepaidAmountField
            End Get
            Set(value As AmountType)
                Me.totalPrepaidAmountField = value
            End Set
        End Property

        Public Property DuePayableAmount() As AmountType
            Get
                Return Me.duePayableAmountField
            End Get
            Set(value As AmountType)
                Me.duePayableAmountField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("xsd", "4.8.3928.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class AdvancePaymentType

        ''' <summary>
        ''' PaidAmount and the included tax lines are independent. Setting PaidAmount to 120.00
        ''' neither creates nor checks any IncludedTradeTax entry.
        ''' </summary>
        Private paidAmountField As AmountType

        Private formattedReceivedDateTimeField As FormattedDateTimeType

        ''' <summary>
        ''' Both arrays let one advance payment carry several tax breakdowns and several referenced
        ''' documents. Each array is written as repeated sibling elements named by its XmlElement
        ''' attribute.
        ''' </summary>
        Private includedTradeTaxField() As TradeTaxType

        Private invoiceSpecifiedReferencedDocumentField() As ReferencedDocumentType

        Public Property PaidAmount() As AmountType
            Get
                Return Me.paidAmountField
            End Get
            Set(value As AmountType)
                Me.paidAmountField = value
            End Set
        End Property

        Public Property FormattedReceivedDateTime() As FormattedDateTimeType
            Get
                Return Me.formattedReceivedDateTimeField
            End Get
            Set(value As FormattedDateTimeType)
                Me.formattedReceivedDateTimeField = value
            End Set
        End Property

        <XmlElement("IncludedTradeTax")>
        Public Property IncludedTradeTax() As TradeTaxType()
            Get
                Return Me.includedTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.includedTradeTaxField = value
            End Set
        End Property

        <XmlElement("InvoiceSpecifiedReferencedDocument")>
        Public Property InvoiceSpecifiedReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.invoiceSpecifiedReferencedDocumentField
            End Get
            Set(value As ReferencedDocumentType())
                Me.invoiceSpecifiedReferencedDocumentField = value
            End Set
        End Property
    End Class

End Namespace
