' Holds plain property classes that XmlSerializer reads and writes as UN/CEFACT trade XML: freight
' service charges, payment terms with their penalty and discount terms, financial adjustments and
' header-level delivery data, plus the small qualified code and ID wrappers they point to.
' Aggregate classes hold child objects and arrays, and each wrapper class pairs an XmlText value
' with agency or list attributes. No member validates, computes or transforms anything, so every
' property returns exactly what was set or parsed. A Nothing reference or array leaves its element
' out of the output, and an attribute that has a companion Specified flag is written only while
' that flag is True. Several wrapper constructors preset attribute values, and these presets also
' apply to parsed objects because XmlSerializer builds each object through its parameterless
' constructor before filling it.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class LogisticsServiceChargeType

        ''' <summary>
        ''' XmlSerializer works only through the public properties of the service charge aggregate,
        ''' so these private backing fields carry no attributes of their own. ID is a qualified
        ''' identifier wrapper whose scheme agency attribute is optional.
        ''' </summary>
        Private idField As FreightChargeTypeIDType

        Private descriptionField() As TextType

        ''' <summary>
        ''' Payment arrangement, tariff class and paying party role use qualified code wrappers
        ''' whose constructors preset listAgencyID. The plain CodeType fields below get no preset
        ''' attribute here.
        ''' </summary>
        Private paymentArrangementCodeField As TransportServicePaymentArrangementCodeType

        Private tariffClassCodeField As FreightChargeTariffClassCodeType

        Private chargeCategoryCodeField As CodeType

        Private serviceCategoryCodeField As CodeType

        ''' <summary>
        ''' Disbursement and applied amounts are separate arrays. Nothing in this class relates or
        ''' sums them, so any totals are left to callers.
        ''' </summary>
        Private disbursementAmountField() As AmountType

        Private appliedAmountField() As AmountType

        Private allowanceChargeField As TextType

        Private payingPartyRoleCodeField As ChargePayingPartyRoleCodeType

        Private calculationBasisCodeField As LogisticsChargeCalculationBasisCodeType

        Private calculationBasisField As TextType

        Private transportPaymentMethodCodeField As CodeType

        ''' <summary>
        ''' Three locations share LogisticsLocationType, and the property through which an instance
        ''' is reached gives its element name. XmlSerializer does not track shared references, so
        ''' one object put in two slots is written twice and read back as two separate objects.
        ''' </summary>
        Private paymentPlaceLogisticsLocationField As LogisticsLocationType

        Private appliedFromLogisticsLocationField As LogisticsLocationType

        Private appliedToLogisticsLocationField As LogisticsLocationType

        ''' <summary>
        ''' Holds the taxes applied to this charge; the AppliedTradeTax property shows how the array
        ''' maps to repeated elements.
        ''' </summary>
        Private appliedTradeTaxField() As TradeTaxType

        Public Property ID() As FreightChargeTypeIDType
            Get
                ' Returns the stored reference itself, so changes made through the returned object
                ' appear in later serialization without calling the setter.
                Return Me.idField
            End Get
            Set
                ' There is no null check: assigning Nothing removes the ID element from the next
                ' serialized output.
                Me.idField = Value
            End Set
        End Property

        ''' <summary>
        ''' With XmlElementAttribute and no wrapper, each array item becomes its own Description
        ''' element directly inside the charge element. A Nothing or empty array writes none, and
        ''' reading collects every Description element found into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                ' Returns the live array, so replacing an item in it alters this object without
                ' going through the setter.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        Public Property PaymentArrangementCode() As TransportServicePaymentArrangementCodeType
            Get
                Return Me.paymentArrangementCodeField
            End Get
            Set
                Me.paymentArrangementCodeField = Value
            End Set
        End Property

        Public Property TariffClassCode() As FreightChargeTariffClassCodeType
            Get
                Return Me.tariffClassCodeField
            End Get
            Set
                Me.tariffClassCodeField = Value
            End Set
        End Property

        Public Property ChargeCategoryCode() As CodeType
            Get
                Return Me.chargeCategoryCodeField
            End Get
            Set
                Me.chargeCategoryCodeField = Value
            End Set
        End Property

        Public Property ServiceCategoryCode() As CodeType
            Get
                Return Me.serviceCategoryCodeField
            End Get
            Set
                Me.serviceCategoryCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each item becomes one DisbursementAmount element, and array order is the order in which
        ''' the elements are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DisbursementAmount")>
        Public Property DisbursementAmount() As AmountType()
            Get
                Return Me.disbursementAmountField
            End Get
            Set
                Me.disbursementAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same repetition rule as DisbursementAmount, under the AppliedAmount element
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AppliedAmount")>
        Public Property AppliedAmount() As AmountType()
            Get
                Return Me.appliedAmountField
            End Get
            Set
                Me.appliedAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds a single TextType with no array and no XmlElementAttribute, so only one
        ''' AllowanceCharge value can be held.
        ''' </summary>
        Public Property AllowanceCharge() As TextType
            Get
                Return Me.allowanceChargeField
            End Get
            Set
                Me.allowanceChargeField = Value
            End Set
        End Property

        Public Property PayingPartyRoleCode() As ChargePayingPartyRoleCodeType
            Get
                Return Me.payingPartyRoleCodeField
            End Get
            Set
                Me.payingPartyRoleCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' This wrapper differs from the other qualified codes: its listAgencyID is a String preset
        ''' in its constructor, so it is written by default and needs no Specified flag.
        ''' </summary>
        Public Property CalculationBasisCode() As LogisticsChargeCalculationBasisCodeType
            Get
                Return Me.calculationBasisCodeField
            End Get
            Set
                Me.calculationBasisCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' This free-text basis is independent of CalculationBasisCode, and nothing keeps the two
        ''' consistent.
        ''' </summary>
        Public Property CalculationBasis() As TextType
            Get
                Return Me.calculationBasisField
            End Get
            Set
                Me.calculationBasisField = Value
            End Set
        End Property

        ''' <summary>
        ''' This is a plain CodeType, so no agency default is set for it here, unlike the qualified
        ''' code wrappers above.
        ''' </summary>
        Public Property TransportPaymentMethodCode() As CodeType
            Get
                Return Me.transportPaymentMethodCodeField
            End Get
            Set
                Me.transportPaymentMethodCodeField = Value
            End Set
        End Property

        Public Property PaymentPlaceLogisticsLocation() As LogisticsLocationType
            Get
                Return Me.paymentPlaceLogisticsLocationField
            End Get
            Set
                Me.paymentPlaceLogisticsLocationField = Value
            End Set
        End Property

        Public Property AppliedFromLogisticsLocation() As LogisticsLocationType
            Get
                Return Me.appliedFromLogisticsLocationField
            End Get
            Set
                Me.appliedFromLogisticsLocationField = Value
            End Set
        End Property

        Public Property AppliedToLogisticsLocation() As LogisticsLocationType
            Get
                Return Me.appliedToLogisticsLocationField
            End Get
            Set
                Me.appliedToLogisticsLocationField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each item becomes one AppliedTradeTax element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AppliedTradeTax")>
        Public Property AppliedTradeTax() As TradeTaxType()
            Get
                Return Me.appliedTradeTaxField
            End Get
            Set
                Me.appliedTradeTaxField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class FreightChargeTypeIDType
        ''' <summary>
        ''' The ID wrapper keeps the identifier text in Value beside an optional scheme agency
        ''' attribute. It has no constructor of its own, so schemeAgencyID starts at its type's
        ''' default value.
        ''' </summary>
        Private schemeAgencyIDField As FreightChargeTypeIDSchemeAgencyIDContentType
        ''' <summary>
        ''' This companion flag for schemeAgencyIDField starts False, so a new instance writes no
        ''' schemeAgencyID attribute.
        ''' </summary>
        Private schemeAgencyIDFieldSpecified As Boolean

        Private valueField As FreightCostCodeContentType

        ''' <summary>
        ''' Written as an attribute on the ID element rather than as a child element, and output
        ''' only when schemeAgencyIDSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyID() As FreightChargeTypeIDSchemeAgencyIDContentType
            Get
                Return Me.schemeAgencyIDField
            End Get
            Set
                Me.schemeAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer treats a Boolean property named after a member plus Specified as that
        ''' member's presence switch. On writing it decides whether schemeAgencyID is emitted, and
        ''' on reading it is set True when the attribute is present. XmlIgnore keeps the flag itself
        ''' out of the XML, so setting schemeAgencyID alone is not enough to emit it; this flag must
        ''' also be True.
        ''' </summary>
        <XmlIgnore>
        Public Property schemeAgencyIDSpecified As Boolean
            Get
                Return Me.schemeAgencyIDFieldSpecified
            End Get
            Set
                Me.schemeAgencyIDFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlTextAttribute writes Value as the text content of the ID element itself, next to the
        ''' schemeAgencyID attribute, instead of as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightCostCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside the setter, Value is the implicit setter parameter and not a recursive
                ' read of this property, so the incoming value is what gets stored.
                Me.valueField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class TransportServicePaymentArrangementCodeType
        ''' <summary>
        ''' The qualified payment arrangement code holds a text Value plus an optional listAgencyID
        ''' attribute, which the constructor presets to the member Item6.
        ''' </summary>
        Private listAgencyIDField As TransportServicePaymentArrangementCodeListAgencyIDContentType
        ''' <summary>
        ''' Stays False after construction even though listAgencyIDField is preset, so the preset
        ''' agency is not written unless a caller sets listAgencyIDSpecified to True.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As TransportPaymentArrangementCodeContentType

        ''' <summary>
        ''' Emitted as an attribute of the code element, and only while listAgencyIDSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportServicePaymentArrangementCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this presence switch for listAgencyID out of the XML. Reading a document
        ''' that carries the attribute sets it True. A document without the attribute leaves it
        ''' False, and listAgencyID keeps the constructor preset.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as the text content of the code element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportPaymentArrangementCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor for every instance it reads, so the
        ''' preset below applies to parsed objects as well as to objects built in code.
        ''' </summary>
        Public Sub New()
            ' Only a preset: it is written when listAgencyIDSpecified is True, and it is
            ' overwritten when the input carries its own listAgencyID.
            Me.listAgencyIDField = TransportServicePaymentArrangementCodeListAgencyIDContentType.Item6
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class FreightChargeTariffClassCodeType
        ''' <summary>
        ''' Has the same shape as the payment arrangement wrapper: Value as element text,
        ''' listAgencyID as an attribute gated by listAgencyIDSpecified, and a constructor preset.
        ''' </summary>
        Private listAgencyIDField As FreightChargeTariffClassCodeListAgencyIDContentType
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As FreightChargeTariffCodeContentType

        ''' <summary>
        ''' Output only while listAgencyIDSpecified is True; otherwise the attribute is absent even
        ''' though a preset value is held.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As FreightChargeTariffClassCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer consults this flag for listAgencyID, and XmlIgnore keeps the flag itself
        ''' out of the XML.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the tariff code written as the element's text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightChargeTariffCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' Runs for both new and deserialized instances, so listAgencyID gets its preset before any
        ''' parsed attribute replaces it.
        ''' </summary>
        Public Sub New()
            Me.listAgencyIDField = FreightChargeTariffClassCodeListAgencyIDContentType.Item6
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class ChargePayingPartyRoleCodeType
        ''' <summary>
        ''' The paying party role code wrapper uses the same attribute-plus-text layout and the same
        ''' Specified gating as the other qualified codes.
        ''' </summary>
        Private listAgencyIDField As ChargePayingPartyRoleCodeListAgencyIDContentType
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PartyRoleCodeChargePayingContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As ChargePayingPartyRoleCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Set this True together with listAgencyID to emit the attribute. While it is False, even
        ''' a changed listAgencyID stays hidden.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PartyRoleCodeChargePayingContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' Leaves listAgencyIDSpecified False, so a newly built role code serializes as bare text
        ''' with no agency attribute.
        ''' </summary>
        Public Sub New()
            Me.listAgencyIDField = ChargePayingPartyRoleCodeListAgencyIDContentType.Item6
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class LogisticsChargeCalculationBasisCodeType
        ''' <summary>
        ''' Unlike the other qualified codes, the agency here is a plain String with no Specified
        ''' companion, so presence depends only on whether it is Nothing.
        ''' </summary>
        Private listAgencyIDField As String

        Private valueField As FreightChargeQuantityUnitBasisCodeContentType

        ''' <summary>
        ''' DataType token maps the String to the XML Schema token type. Nothing omits the
        ''' attribute, and any non-Nothing string, including the constructor preset, is written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listAgencyID() As String
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the calculation basis code written as the element's text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As FreightChargeQuantityUnitBasisCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' This constructor fills listAgencyIDField, so every instance writes a listAgencyID
        ''' attribute unless a caller sets it to Nothing. That includes instances read from XML that
        ''' lacked the attribute.
        ''' </summary>
        Public Sub New()
            ' The preset is a String, so it is written unchanged as the attribute text.
            Me.listAgencyIDField = "6"
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentTermsType

        ''' <summary>
        ''' The payment terms aggregate starts with a qualified identifier wrapper whose scheme
        ''' agency attribute is optional and gated by its Specified flag.
        ''' </summary>
        Private idField As PaymentTermsIDType

        ''' <summary>
        ''' Holds the event the terms count from, as a qualified code wrapper whose constructor
        ''' presets its list agency.
        ''' </summary>
        Private fromEventCodeField As PaymentTermsEventTimeReferenceCodeType

        ''' <summary>
        ''' This class never combines SettlementPeriodMeasure with FromEventCode or derives a due
        ''' date from them.
        ''' </summary>
        Private settlementPeriodMeasureField As MeasureType

        Private descriptionField() As TextType

        ''' <summary>
        ''' There are two due date slots: DueDateDateTime as DateTimeType here, and DueDateTime as
        ''' FormattedDateTimeType below. They map to different elements and are never synchronized,
        ''' so setting one leaves the other unchanged.
        ''' </summary>
        Private dueDateDateTimeField As DateTimeType

        Private typeCodeField As PaymentTermsTypeCodeType

        Private instructionTypeCodeField As CodeType

        ''' <summary>
        ''' Held as an array because mandate identifiers may repeat.
        ''' </summary>
        Private directDebitMandateIDField() As IDType

        ''' <summary>
        ''' This single partial payment percent is stored independently of the PartialPaymentAmount
        ''' array, and nothing checks that the two agree.
        ''' </summary>
        Private partialPaymentPercentField As PercentType

        Private paymentMeansIDField() As IDType

        Private partialPaymentAmountField() As AmountType

        Private dueDateTimeField As FormattedDateTimeType

        Private billStartDateTimeField As DateTimeType

        ''' <summary>
        ''' Penalty and discount terms are separate nested objects, and a Nothing value omits the
        ''' whole nested element.
        ''' </summary>
        Private applicableTradePaymentPenaltyTermsField As TradePaymentPenaltyTermsType

        Private applicableTradePaymentDiscountTermsField As TradePaymentDiscountTermsType

        ''' <summary>
        ''' Payee parties may repeat, and each item becomes one PayeeTradeParty element.
        ''' </summary>
        Private payeeTradePartyField() As TradePartyType

        Public Property ID() As PaymentTermsIDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property

        Public Property FromEventCode() As PaymentTermsEventTimeReferenceCodeType
            Get
                Return Me.fromEventCodeField
            End Get
            Set
                Me.fromEventCodeField = Value
            End Set
        End Property

        Public Property SettlementPeriodMeasure() As MeasureType
            Get
                Return Me.settlementPeriodMeasureField
            End Get
            Set
                Me.settlementPeriodMeasureField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each array item is written as its own Description element inside the payment terms
        ''' element, with no wrapping list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        Public Property DueDateDateTime() As DateTimeType
            Get
                Return Me.dueDateDateTimeField
            End Get
            Set
                Me.dueDateDateTimeField = Value
            End Set
        End Property

        Public Property TypeCode() As PaymentTermsTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        Public Property InstructionTypeCode() As CodeType
            Get
                Return Me.instructionTypeCodeField
            End Get
            Set
                Me.instructionTypeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes one DirectDebitMandateID element per item; a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DirectDebitMandateID")>
        Public Property DirectDebitMandateID() As IDType()
            Get
                Return Me.directDebitMandateIDField
            End Get
            Set
                Me.directDebitMandateIDField = Value
            End Set
        End Property

        Public Property PartialPaymentPercent() As PercentType
            Get
                Return Me.partialPaymentPercentField
            End Get
            Set
                Me.partialPaymentPercentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes repeated PaymentMeansID elements, and array order is element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PaymentMeansID")>
        Public Property PaymentMeansID() As IDType()
            Get
                Return Me.paymentMeansIDField
            End Get
            Set
                Me.paymentMeansIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes repeated PartialPaymentAmount elements. The amounts are kept as given and are
        ''' never summed or compared with PartialPaymentPercent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PartialPaymentAmount")>
        Public Property PartialPaymentAmount() As AmountType()
            Get
                Return Me.partialPaymentAmountField
            End Get
            Set
                Me.partialPaymentAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Maps to the DueDateTime element, which is distinct from DueDateDateTime above; filling
        ''' one does not affect the other.
        ''' </summary>
        Public Property DueDateTime() As FormattedDateTimeType
            Get
                Return Me.dueDateTimeField
            End Get
            Set
                Me.dueDateTimeField = Value
            End Set
        End Property

        Public Property BillStartDateTime() As DateTimeType
            Get
                Return Me.billStartDateTimeField
            End Get
            Set
                Me.billStartDateTimeField = Value
            End Set
        End Property

        ''' <summary>
        ''' When not Nothing, the penalty terms object is written as one nested element carrying its
        ''' basis, rate and amount.
        ''' </summary>
        Public Property ApplicableTradePaymentPenaltyTerms() As TradePaymentPenaltyTermsType
            Get
                Return Me.applicableTradePaymentPenaltyTermsField
            End Get
            Set
                Me.applicableTradePaymentPenaltyTermsField = Value
            End Set
        End Property

        Public Property ApplicableTradePaymentDiscountTerms() As TradePaymentDiscountTermsType
            Get
                Return Me.applicableTradePaymentDiscountTermsField
            End Get
            Set
                Me.applicableTradePaymentDiscountTermsField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each payee party in the array is written as a separate PayeeTradeParty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PayeeTradeParty")>
        Public Property PayeeTradeParty() As TradePartyType()
            Get
                Return Me.payeeTradePartyField
            End Get
            Set
                Me.payeeTradePartyField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsIDType
        ''' <summary>
        ''' The payment terms ID wrapper has no constructor preset, so its scheme agency starts at
        ''' its type's default value and is written only when schemeAgencyIDSpecified is True.
        ''' </summary>
        Private schemeAgencyIDField As PaymentTermsIDSchemeAgencyIDContentType
        Private schemeAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentTermsDescriptionIdentifierContentType

        ''' <summary>
        ''' Written as an attribute of the ID element, not as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property schemeAgencyID() As PaymentTermsIDSchemeAgencyIDContentType
            Get
                Return Me.schemeAgencyIDField
            End Get
            Set
                Me.schemeAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer reads this presence switch, and XmlIgnore hides it from the XML. Reading
        ''' input that carries schemeAgencyID sets it True.
        ''' </summary>
        <XmlIgnore>
        Public Property schemeAgencyIDSpecified As Boolean
            Get
                Return Me.schemeAgencyIDFieldSpecified
            End Get
            Set
                Me.schemeAgencyIDFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the identifier text of the ID element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PaymentTermsDescriptionIdentifierContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsEventTimeReferenceCodeType
        ''' <summary>
        ''' The event time reference code wrapper presets its list agency to the member Item6 in its
        ''' constructor, but that attribute is gated by the Specified flag like the other qualified
        ''' codes.
        ''' </summary>
        Private listAgencyIDField As PaymentTermsEventTimeReferenceCodeListAgencyIDContentType
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As EventTimeReferenceCodePaymentTermsEventContentType

        ''' <summary>
        ''' Emitted as an attribute beside the element text, and only while the flag below is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentTermsEventTimeReferenceCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for the listAgencyID attribute to appear in the output.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As EventTimeReferenceCodePaymentTermsEventContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' Applies the preset to every instance, including those XmlSerializer creates while
        ''' reading.
        ''' </summary>
        Public Sub New()
            Me.listAgencyIDField = PaymentTermsEventTimeReferenceCodeListAgencyIDContentType.Item6
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class PaymentTermsTypeCodeType
        ''' <summary>
        ''' The payment terms type code wrapper uses the same layout: text Value, an optional
        ''' listAgencyID attribute, and a Specified flag that starts False.
        ''' </summary>
        Private listAgencyIDField As PaymentTermsTypeCodeListAgencyIDContentType
        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As PaymentTermsTypeCodeContentType

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As PaymentTermsTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Starts False, so a caller that wants the preset agency written must set it True.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As PaymentTermsTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

        ''' <summary>
        ''' Presets listAgencyID and leaves the Specified flag False.
        ''' </summary>
        Public Sub New()
            Me.listAgencyIDField = PaymentTermsTypeCodeListAgencyIDContentType.Item6
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentPenaltyTermsType

        ''' <summary>
        ''' Penalty terms keep a basis date, a basis period, a basis amount, a percent and the
        ''' actual penalty amount as separate values. Nothing here derives ActualPenaltyAmount from
        ''' BasisAmount and CalculationPercent, so callers must keep them consistent.
        ''' </summary>
        Private basisDateTimeField As DateTimeType

        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        ''' <summary>
        ''' The percent is held as a PercentType object, and this class applies no range or rounding
        ''' rule to it.
        ''' </summary>
        Private calculationPercentField As PercentType

        Private actualPenaltyAmountField As AmountType

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set
                Me.basisDateTimeField = Value
            End Set
        End Property

        Public Property BasisPeriodMeasure() As MeasureType
            Get
                Return Me.basisPeriodMeasureField
            End Get
            Set
                Me.basisPeriodMeasureField = Value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = Value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set
                Me.calculationPercentField = Value
            End Set
        End Property

        Public Property ActualPenaltyAmount() As AmountType
            Get
                Return Me.actualPenaltyAmountField
            End Get
            Set
                Me.actualPenaltyAmountField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class TradePaymentDiscountTermsType
        ''' <summary>
        ''' Discount terms mirror the penalty terms field by field, except that the last member is
        ''' ActualDiscountAmount. The two are distinct classes, so one cannot be assigned where the
        ''' other is expected.
        ''' </summary>
        Private basisDateTimeField As DateTimeType

        Private basisPeriodMeasureField As MeasureType

        Private basisAmountField As AmountType

        Private calculationPercentField As PercentType

        ''' <summary>
        ''' Stored as given and not computed from BasisAmount and CalculationPercent.
        ''' </summary>
        Private actualDiscountAmountField As AmountType

        Public Property BasisDateTime() As DateTimeType
            Get
                Return Me.basisDateTimeField
            End Get
            Set
                Me.basisDateTimeField = Value
            End Set
        End Property

        Public Property BasisPeriodMeasure() As MeasureType
            Get
                Return Me.basisPeriodMeasureField
            End Get
            Set
                Me.basisPeriodMeasureField = Value
            End Set
        End Property

        Public Property BasisAmount() As AmountType
            Get
                Return Me.basisAmountField
            End Get
            Set
                Me.basisAmountField = Value
            End Set
        End Property

        Public Property CalculationPercent() As PercentType
            Get
                Return Me.calculationPercentField
            End Get
            Set
                Me.calculationPercentField = Value
            End Set
        End Property

        Public Property ActualDiscountAmount() As AmountType
            Get
                Return Me.actualDiscountAmountField
            End Get
            Set
                Me.actualDiscountAmountField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class FinancialAdjustmentType

        ''' <summary>
        ''' The financial adjustment aggregate holds a reason code, repeatable reason texts and
        ''' amounts, a quantity and date, a debit or credit direction, the claim party, an invoice
        ''' reference and related taxes.
        ''' </summary>
        Private reasonCodeField As CodeType

        Private reasonField() As TextType

        Private actualAmountField() As AmountType

        Private actualQuantityField As QuantityType

        Private actualDateTimeField As DateTimeType

        ''' <summary>
        ''' DirectionCode uses the debit/credit status wrapper, whose constructor presets its list
        ''' ID, agency and version attributes.
        ''' </summary>
        Private directionCodeField As AccountingDebitCreditStatusCodeType

        ''' <summary>
        ''' A Nothing value omits the ClaimRelatedTradeParty element entirely.
        ''' </summary>
        Private claimRelatedTradePartyField As TradePartyType

        Private invoiceReferenceReferencedDocumentField As ReferencedDocumentType

        Private relatedTradeTaxField() As TradeTaxType

        Public Property ReasonCode() As CodeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes one Reason element per array item, directly inside the adjustment element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Reason")>
        Public Property Reason() As TextType()
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes one ActualAmount element per item. The array is stored by reference, so edits
        ''' made to it after assignment are seen at serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ActualAmount")>
        Public Property ActualAmount() As AmountType()
            Get
                Return Me.actualAmountField
            End Get
            Set
                Me.actualAmountField = Value
            End Set
        End Property

        Public Property ActualQuantity() As QuantityType
            Get
                Return Me.actualQuantityField
            End Get
            Set
                Me.actualQuantityField = Value
            End Set
        End Property

        Public Property ActualDateTime() As DateTimeType
            Get
                Return Me.actualDateTimeField
            End Get
            Set
                Me.actualDateTimeField = Value
            End Set
        End Property

        Public Property DirectionCode() As AccountingDebitCreditStatusCodeType
            Get
                Return Me.directionCodeField
            End Get
            Set
                Me.directionCodeField = Value
            End Set
        End Property

        Public Property ClaimRelatedTradeParty() As TradePartyType
            Get
                Return Me.claimRelatedTradePartyField
            End Get
            Set
                Me.claimRelatedTradePartyField = Value
            End Set
        End Property

        Public Property InvoiceReferenceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.invoiceReferenceReferencedDocumentField
            End Get
            Set
                Me.invoiceReferenceReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each related tax becomes its own RelatedTradeTax element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelatedTradeTax")>
        Public Property RelatedTradeTax() As TradeTaxType()
            Get
                Return Me.relatedTradeTaxField
            End Get
            Set
                Me.relatedTradeTaxField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Partial Public Class AccountingDebitCreditStatusCodeType

        ''' <summary>
        ''' Besides its text, the debit/credit status code can carry four attributes: listID,
        ''' listAgencyID, listVersionID and listURI.
        ''' </summary>
        Private listIDField As String

        ''' <summary>
        ''' Preset in the constructor, but written only while listAgencyIDSpecified is True.
        ''' </summary>
        Private listAgencyIDField As AccountingDebitCreditStatusCodeListAgencyIDContentType

        ''' <summary>
        ''' Starts False, so of the three presets only listID and listVersionID appear by default.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        ''' <summary>
        ''' A String attribute; Nothing omits it from the output.
        ''' </summary>
        Private listVersionIDField As String

        ''' <summary>
        ''' Never preset, so listURI stays absent until a caller assigns it.
        ''' </summary>
        Private listURIField As String

        Private valueField As StatusDescriptionCodeAccountingDebitCreditContentType

        ''' <summary>
        ''' Runs before XmlSerializer applies parsed attributes, so input values replace these
        ''' presets and missing attributes keep them. For example, a document read without listID
        ''' gains the preset listID when it is written back out.
        ''' </summary>
        Public Sub New()
            ' The default listID text is written as given, because the property holds a
            ' non-Nothing String.
            Me.listIDField = "4405_Accounting Debit Credit"
            ' Held but not emitted until listAgencyIDSpecified is set True.
            Me.listAgencyIDField = AccountingDebitCreditStatusCodeListAgencyIDContentType.Item6
            ' The default listVersionID text; set the property to Nothing to leave the attribute
            ' out.
            Me.listVersionIDField = "D22A"
        End Sub

        ''' <summary>
        ''' The token DataType maps the value to the XML Schema token type, while it stays a String
        ''' in code.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set
                Me.listIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The only attribute here with a Specified companion, so it is the only one whose output
        ''' does not depend on being Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As AccountingDebitCreditStatusCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set
                Me.listAgencyIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' This presence switch covers listAgencyID only; listID, listVersionID and listURI are
        ''' written according to whether they are Nothing.
        ''' </summary>
        <XmlIgnore>
        Public Property listAgencyIDSpecified As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set
                Me.listAgencyIDFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listVersionID() As String
            Get
                Return Me.listVersionIDField
            End Get
            Set
                Me.listVersionIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' The anyURI DataType keeps the value as a String; this class does no Uri parsing or
        ''' validation.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
        Public Property listURI() As String
            Get
                Return Me.listURIField
            End Get
            Set
                Me.listURIField = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the status code written as the element's text, alongside the attributes above.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As StatusDescriptionCodeAccountingDebitCreditContentType
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class HeaderTradeDeliveryType

        ''' <summary>
        ''' The header delivery aggregate holds a consignment, three trade parties, four single
        ''' supply chain events, several single document references, and two repeatable lists.
        ''' </summary>
        Private relatedSupplyChainConsignmentField As SupplyChainConsignmentType

        ''' <summary>
        ''' Ship-to, ultimate ship-to and ship-from share TradePartyType. The property used, not the
        ''' type, gives the element name. Because references are not tracked, one object set in two
        ''' of them is written twice and read back as two objects.
        ''' </summary>
        Private shipToTradePartyField As TradePartyType

        Private ultimateShipToTradePartyField As TradePartyType

        Private shipFromTradePartyField As TradePartyType

        ''' <summary>
        ''' Despatch, pick-up, delivery and receipt each hold one SupplyChainEventType; earlier
        ''' deliveries go in the PreviousDeliverySupplyChainEvent array instead.
        ''' </summary>
        Private actualDespatchSupplyChainEventField As SupplyChainEventType

        Private actualPickUpSupplyChainEventField As SupplyChainEventType

        Private actualDeliverySupplyChainEventField As SupplyChainEventType

        Private actualReceiptSupplyChainEventField As SupplyChainEventType

        ''' <summary>
        ''' Only additional documents repeat; the despatch advice, receiving advice, delivery note,
        ''' consumption report and packing list references each hold a single document.
        ''' </summary>
        Private additionalReferencedDocumentField() As ReferencedDocumentType

        Private despatchAdviceReferencedDocumentField As ReferencedDocumentType

        Private receivingAdviceReferencedDocumentField As ReferencedDocumentType

        Private deliveryNoteReferencedDocumentField As ReferencedDocumentType

        Private consumptionReportReferencedDocumentField As ReferencedDocumentType

        ''' <summary>
        ''' Earlier delivery events are the only repeatable events in this aggregate.
        ''' </summary>
        Private previousDeliverySupplyChainEventField() As SupplyChainEventType

        Private packingListReferencedDocumentField As ReferencedDocumentType

        Public Property RelatedSupplyChainConsignment() As SupplyChainConsignmentType
            Get
                Return Me.relatedSupplyChainConsignmentField
            End Get
            Set
                Me.relatedSupplyChainConsignmentField = Value
            End Set
        End Property

        Public Property ShipToTradeParty() As TradePartyType
            Get
                Return Me.shipToTradePartyField
            End Get
            Set
                Me.shipToTradePartyField = Value
            End Set
        End Property

        Public Property UltimateShipToTradeParty() As TradePartyType
            Get
                Return Me.ultimateShipToTradePartyField
            End Get
            Set
                Me.ultimateShipToTradePartyField = Value
            End Set
        End Property

        Public Property ShipFromTradeParty() As TradePartyType
            Get
                Return Me.shipFromTradePartyField
            End Get
            Set
                Me.shipFromTradePartyField = Value
            End Set
        End Property

        Public Property ActualDespatchSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDespatchSupplyChainEventField
            End Get
            Set
                Me.actualDespatchSupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualPickUpSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualPickUpSupplyChainEventField
            End Get
            Set
                Me.actualPickUpSupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualDeliverySupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualDeliverySupplyChainEventField
            End Get
            Set
                Me.actualDeliverySupplyChainEventField = Value
            End Set
        End Property

        Public Property ActualReceiptSupplyChainEvent() As SupplyChainEventType
            Get
                Return Me.actualReceiptSupplyChainEventField
            End Get
            Set
                Me.actualReceiptSupplyChainEventField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each item becomes an AdditionalReferencedDocument element; a Nothing or empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalReferencedDocument")>
        Public Property AdditionalReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.additionalReferencedDocumentField
            End Get
            Set
                Me.additionalReferencedDocumentField = Value
            End Set
        End Property

        Public Property DespatchAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.despatchAdviceReferencedDocumentField
            End Get
            Set
                Me.despatchAdviceReferencedDocumentField = Value
            End Set
        End Property

        Public Property ReceivingAdviceReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.receivingAdviceReferencedDocumentField
            End Get
            Set
                Me.receivingAdviceReferencedDocumentField = Value
            End Set
        End Property

        Public Property DeliveryNoteReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.deliveryNoteReferencedDocumentField
            End Get
            Set
                Me.deliveryNoteReferencedDocumentField = Value
            End Set
        End Property

        Public Property ConsumptionReportReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.consumptionReportReferencedDocumentField
            End Get
            Set
                Me.consumptionReportReferencedDocumentField = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes one PreviousDeliverySupplyChainEvent element per item, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PreviousDeliverySupplyChainEvent")>
        Public Property PreviousDeliverySupplyChainEvent() As SupplyChainEventType()
            Get
                Return Me.previousDeliverySupplyChainEventField
            End Get
            Set
                Me.previousDeliverySupplyChainEventField = Value
            End Set
        End Property

        ''' <summary>
        ''' A single packing list reference; Nothing omits the element.
        ''' </summary>
        Public Property PackingListReferencedDocument() As ReferencedDocumentType
            Get
                Return Me.packingListReferencedDocumentField
            End Get
            Set
                Me.packingListReferencedDocumentField = Value
            End Set
        End Property

    End Class

End Namespace
