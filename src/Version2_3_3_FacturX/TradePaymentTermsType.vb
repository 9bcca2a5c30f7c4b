' Gathers one set of payment terms for XmlSerializer to map to child elements. These include an
' identifier, a triggering event, a settlement period, descriptions, due dates, type and
' instruction codes, mandate and payment-means identifiers, partial payment figures, a bill start
' date, penalty and discount terms, and payees. It nests the other types in this group: ID,
' FromEventCode and TypeCode hold code wrappers whose agency attributes depend on their Specified
' flags, while the penalty and discount members each hold a full sub-aggregate. Array members are
' written as repeated sibling elements with no wrapper, and unassigned Nothing members are
' skipped. No member is derived from another, so keeping them consistent is up to the caller.
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentTermsType

        ''' <summary>
        ''' Its schemeAgencyID attribute appears only if the caller also sets
        ''' schemeAgencyIDSpecified on the PaymentTermsIDType object.
        ''' </summary>
        Private idField As PaymentTermsIDType

        ''' <summary>
        ''' The listAgencyID default of the assigned object is written only when that object's
        ''' listAgencyIDSpecified is True.
        ''' </summary>
        Private fromEventCodeField As PaymentTermsEventTimeReferenceCodeType

        Private settlementPeriodMeasureField As MeasureType

        ''' <summary>
        ''' Can hold several texts, and each is written as its own Description element in array
        ''' order.
        ''' </summary>
        Private descriptionField() As TextType

        ''' <summary>
        ''' One of two due-date members, and they have different types: this one is DateTimeType,
        ''' while DueDateTime is FormattedDateTimeType. They are independent, and both are written
        ''' if both are set.
        ''' </summary>
        Private dueDateDateTimeField As DateTimeType

        Private typeCodeField As PaymentTermsTypeCodeType

        Private instructionTypeCodeField As CodeType

        ''' <summary>
        ''' An array, so one set of terms can carry several mandate identifiers, each written as a
        ''' DirectDebitMandateID element.
        ''' </summary>
        Private directDebitMandateIDField() As IDType

        ''' <summary>
        ''' A single value, while PartialPaymentAmount is an array. Nothing here relates the two.
        ''' </summary>
        Private partialPaymentPercentField As PercentType

        ''' <summary>
        ''' Each identifier is written as a separate PaymentMeansID element, and the order follows
        ''' the array.
        ''' </summary>
        Private paymentMeansIDField() As IDType

        ''' <summary>
        ''' Can list several amounts, and each becomes a PartialPaymentAmount element.
        ''' </summary>
        Private partialPaymentAmountField() As AmountType

        ''' <summary>
        ''' Independent of DueDateDateTime. Setting one does not clear or update the other.
        ''' </summary>
        Private dueDateTimeField As FormattedDateTimeType

        Private billStartDateTimeField As DateTimeType

        ''' <summary>
        ''' Holds a reference to a TradePaymentPenaltyTermsType object. If two terms instances are
        ''' given the same object, they share it, so a change made through one shows in both.
        ''' </summary>
        Private applicableTradePaymentPenaltyTermsField As TradePaymentPenaltyTermsType

        ''' <summary>
        ''' Shared by reference in the same way as the penalty terms, so assign a separate object
        ''' when terms must differ.
        ''' </summary>
        Private applicableTradePaymentDiscountTermsField As TradePaymentDiscountTermsType

        ''' <summary>
        ''' Multiple payees are allowed, and each is written as a PayeeTradeParty element in array
        ''' order.
        ''' </summary>
        Private payeeTradePartyField() As TradePartyType

        ''' <summary>
        ''' The element name is taken from the property name, so this property reads and writes an
        ''' ID element.
        ''' </summary>
        Public Property ID() As PaymentTermsIDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property FromEventCode() As PaymentTermsEventTimeReferenceCodeType
            Get
                Return Me.fromEventCodeField
            End Get
            Set
                Me.fromEventCodeField = value
            End Set
        End Property

        Public Property SettlementPeriodMeasure() As MeasureType
            Get
                Return Me.settlementPeriodMeasureField
            End Get
            Set
                Me.settlementPeriodMeasureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property DueDateDateTime() As DateTimeType
            Get
                Return Me.dueDateDateTimeField
            End Get
            Set
                Me.dueDateDateTimeField = value
            End Set
        End Property

        Public Property TypeCode() As PaymentTermsTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = value
            End Set
        End Property

        Public Property InstructionTypeCode() As CodeType
            Get
                Return Me.instructionTypeCodeField
            End Get
            Set
                Me.instructionTypeCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DirectDebitMandateID")>
        Public Property DirectDebitMandateID() As IDType()
            Get
                Return Me.directDebitMandateIDField
            End Get
            Set
                Me.directDebitMandateIDField = value
            End Set
        End Property

        Public Property PartialPaymentPercent() As PercentType
            Get
                Return Me.partialPaymentPercentField
            End Get
            Set
                Me.partialPaymentPercentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PaymentMeansID")>
        Public Property PaymentMeansID() As IDType()
            Get
                Return Me.paymentMeansIDField
            End Get
            Set
                Me.paymentMeansIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PartialPaymentAmount")>
        Public Property PartialPaymentAmount() As AmountType()
            Get
                Return Me.partialPaymentAmountField
            End Get
            Set
                Me.partialPaymentAmountField = value
            End Set
        End Property

        Public Property DueDateTime() As FormattedDateTimeType
            Get
                Return Me.dueDateTimeField
            End Get
            Set
                Me.dueDateTimeField = value
            End Set
        End Property

        Public Property BillStartDateTime() As DateTimeType
            Get
                Return Me.billStartDateTimeField
            End Get
            Set
                Me.billStartDateTimeField = value
            End Set
        End Property

        Public Property ApplicableTradePaymentPenaltyTerms() As TradePaymentPenaltyTermsType
            Get
                Return Me.applicableTradePaymentPenaltyTermsField
            End Get
            Set
                Me.applicableTradePaymentPenaltyTermsField = value
            End Set
        End Property

        Public Property ApplicableTradePaymentDiscountTerms() As TradePaymentDiscountTermsType
            Get
                Return Me.applicableTradePaymentDiscountTermsField
            End Get
            Set
                Me.applicableTradePaymentDiscountTermsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PayeeTradeParty")>
        Public Property PayeeTradeParty() As TradePartyType()
            Get
                Return Me.payeeTradePartyField
            End Get
            Set
                Me.payeeTradePartyField = value
            End Set
        End Property

    End Class

End Namespace
