Namespace Version2_3_FacturX

    ''' <summary>
    ''' Maps a tree of work items and their prices to XML through XmlSerializer, with no logic
    ''' beyond storing and returning each backing field. A GroupedWorkItemType can hold
    ''' BasicWorkItemType children and further GroupedWorkItemType children, while a
    ''' BasicWorkItemType can hold only more basic items, so groups sit above basic items and
    ''' nesting depth is set by the document alone. Both item kinds attach CalculatedPriceType
    ''' lists, whose ChargeAmount and RelatedAppliedAllowanceCharge entries carry the amounts, and
    ''' RecordedStatusType lists. Writing walks this tree top-down, emitting each class's elements
    ''' in property declaration order, and reading rebuilds it with a new instance per element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class GroupedWorkItemType

        ''' <summary>
        ''' Every single-valued field in these four classes starts as Nothing, and reading a
        ''' document that lacks the matching element leaves it that way, so code walking a parsed
        ''' tree must test each one before use.
        ''' </summary>
        Private iDField As IDType

        Private primaryClassificationCodeField As CodeType

        ''' <summary>
        ''' Unlike PrimaryClassificationCode, this repeats: each item becomes its own
        ''' AlternativeClassificationCode sibling, written after the primary one because of
        ''' declaration order, and the array keeps document order on reading.
        ''' </summary>
        Private alternativeClassificationCodeField() As CodeType

        ''' <summary>
        ''' Single here, although ValuationBreakdownStatementType declares TypeCode and
        ''' RequestedActionCode as arrays; code moving values between the two shapes has to pick or
        ''' wrap one element.
        ''' </summary>
        Private typeCodeField As CodeType

        Private commentField() As TextType

        Private totalQuantityField As QuantityType

        ''' <summary>
        ''' Index is a TextType rather than a number, so it holds whatever text the document
        ''' carries, and nothing in these classes orders items by it.
        ''' </summary>
        Private indexField As TextType

        Private requestedActionCodeField As CodeType

        Private priceListItemIDField As IDType

        Private contractualLanguageCodeField As CodeType

        ''' <summary>
        ''' ActualCalculatedPrice and TotalCalculatedPrice share CalculatedPriceType; on reading,
        ''' each entry lands in the list whose element name matches, never both.
        ''' </summary>
        Private actualCalculatedPriceField() As CalculatedPriceType

        ''' <summary>
        ''' This field makes the class recursive: a group holding two basic items, the first of
        ''' which holds a third, reads back as a two-item array whose first BasicWorkItemType has a
        ''' one-item ItemBasicWorkItem array.
        ''' </summary>
        Private itemBasicWorkItemField() As BasicWorkItemType

        Private totalCalculatedPriceField() As CalculatedPriceType

        Private changedRecordedStatusField() As RecordedStatusType

        Private itemGroupedWorkItemField() As GroupedWorkItemType

        Private referencedSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        Public Property PrimaryClassificationCode() As CodeType
            Get
                Return Me.primaryClassificationCodeField
            End Get
            Set
                Me.primaryClassificationCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AlternativeClassificationCode")>
        Public Property AlternativeClassificationCode() As CodeType()
            Get
                Return Me.alternativeClassificationCodeField
            End Get
            Set
                Me.alternativeClassificationCodeField = Value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Comment")>
        Public Property Comment() As TextType()
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = Value
            End Set
        End Property

        Public Property TotalQuantity() As QuantityType
            Get
                Return Me.totalQuantityField
            End Get
            Set
                Me.totalQuantityField = Value
            End Set
        End Property

        Public Property Index() As TextType
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = Value
            End Set
        End Property

        Public Property RequestedActionCode() As CodeType
            Get
                Return Me.requestedActionCodeField
            End Get
            Set
                Me.requestedActionCodeField = Value
            End Set
        End Property

        Public Property PriceListItemID() As IDType
            Get
                Return Me.priceListItemIDField
            End Get
            Set
                Me.priceListItemIDField = Value
            End Set
        End Property

        Public Property ContractualLanguageCode() As CodeType
            Get
                Return Me.contractualLanguageCodeField
            End Get
            Set
                Me.contractualLanguageCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualCalculatedPrice")>
        Public Property ActualCalculatedPrice() As CalculatedPriceType()
            Get
                Return Me.actualCalculatedPriceField
            End Get
            Set
                Me.actualCalculatedPriceField = Value
            End Set
        End Property

        ''' <summary>
        ''' ValuationBreakdownStatementType uses the same ItemBasicWorkItem element name, so basic
        ''' items read identically whether they hang from a statement or from a group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemBasicWorkItem")>
        Public Property ItemBasicWorkItem() As BasicWorkItemType()
            Get
                Return Me.itemBasicWorkItemField
            End Get
            Set
                Me.itemBasicWorkItemField = Value
            End Set
        End Property

        ''' <summary>
        ''' Group totals are a list rather than one value, so a group can carry several
        ''' CalculatedPriceType totals, each with its own TypeCode.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TotalCalculatedPrice")>
        Public Property TotalCalculatedPrice() As CalculatedPriceType()
            Get
                Return Me.totalCalculatedPriceField
            End Get
            Set
                Me.totalCalculatedPriceField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChangedRecordedStatus")>
        Public Property ChangedRecordedStatus() As RecordedStatusType()
            Get
                Return Me.changedRecordedStatusField
            End Get
            Set
                Me.changedRecordedStatusField = Value
            End Set
        End Property

        ''' <summary>
        ''' Declared after ItemBasicWorkItem, TotalCalculatedPrice and ChangedRecordedStatus, so a
        ''' written group lists its nested groups after those elements; moving this property moves
        ''' them in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemGroupedWorkItem")>
        Public Property ItemGroupedWorkItem() As GroupedWorkItemType()
            Get
                Return Me.itemGroupedWorkItemField
            End Get
            Set
                Me.itemGroupedWorkItemField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReferencedSpecifiedBinaryFile")>
        Public Property ReferencedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.referencedSpecifiedBinaryFileField
            End Get
            Set
                Me.referencedSpecifiedBinaryFileField = Value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class BasicWorkItemType

        ''' <summary>
        ''' Unlike GroupedWorkItemType, this has no ItemGroupedWorkItem, so a basic item cannot
        ''' contain a group, and such an element inside a basic item maps to no property here.
        ''' </summary>
        Private iDField As IDType

        ''' <summary>
        ''' ReferenceID repeats and exists only on basic items; it is written right after ID and
        ''' before PrimaryClassificationCode.
        ''' </summary>
        Private referenceIDField() As IDType

        Private primaryClassificationCodeField As CodeType

        Private alternativeClassificationCodeField() As CodeType

        Private typeCodeField As CodeType

        Private commentField() As TextType

        Private totalQuantityField As QuantityType

        ''' <summary>
        ''' Has no counterpart on GroupedWorkItemType, and is written between TotalQuantity and
        ''' Index.
        ''' </summary>
        Private totalQuantityClassificationCodeField As CodeType

        Private indexField As TextType

        Private requestedActionCodeField As CodeType

        Private priceListItemIDField As IDType

        Private contractualLanguageCodeField As CodeType

        Private actualCalculatedPriceField() As CalculatedPriceType

        ''' <summary>
        ''' Basic items carry UnitCalculatedPrice next to ActualCalculatedPrice but no
        ''' TotalCalculatedPrice, the reverse of groups, which have totals and no unit price.
        ''' </summary>
        Private unitCalculatedPriceField() As CalculatedPriceType

        ''' <summary>
        ''' No depth limit applies here, so a deeply nested document yields an equally deep object
        ''' tree, and writing it recurses just as deep.
        ''' </summary>
        Private itemBasicWorkItemField() As BasicWorkItemType

        Private changedRecordedStatusField() As RecordedStatusType

        Private referencedSpecifiedBinaryFileField() As SpecifiedBinaryFileType

        Public Property ID() As IDType
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReferenceID")>
        Public Property ReferenceID() As IDType()
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = Value
            End Set
        End Property

        Public Property PrimaryClassificationCode() As CodeType
            Get
                Return Me.primaryClassificationCodeField
            End Get
            Set
                Me.primaryClassificationCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AlternativeClassificationCode")>
        Public Property AlternativeClassificationCode() As CodeType()
            Get
                Return Me.alternativeClassificationCodeField
            End Get
            Set
                Me.alternativeClassificationCodeField = Value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Comment")>
        Public Property Comment() As TextType()
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = Value
            End Set
        End Property

        Public Property TotalQuantity() As QuantityType
            Get
                Return Me.totalQuantityField
            End Get
            Set
                Me.totalQuantityField = Value
            End Set
        End Property

        Public Property TotalQuantityClassificationCode() As CodeType
            Get
                Return Me.totalQuantityClassificationCodeField
            End Get
            Set
                Me.totalQuantityClassificationCodeField = Value
            End Set
        End Property

        Public Property Index() As TextType
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = Value
            End Set
        End Property

        Public Property RequestedActionCode() As CodeType
            Get
                Return Me.requestedActionCodeField
            End Get
            Set
                Me.requestedActionCodeField = Value
            End Set
        End Property

        Public Property PriceListItemID() As IDType
            Get
                Return Me.priceListItemIDField
            End Get
            Set
                Me.priceListItemIDField = Value
            End Set
        End Property

        Public Property ContractualLanguageCode() As CodeType
            Get
                Return Me.contractualLanguageCodeField
            End Get
            Set
                Me.contractualLanguageCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ActualCalculatedPrice")>
        Public Property ActualCalculatedPrice() As CalculatedPriceType()
            Get
                Return Me.actualCalculatedPriceField
            End Get
            Set
                Me.actualCalculatedPriceField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("UnitCalculatedPrice")>
        Public Property UnitCalculatedPrice() As CalculatedPriceType()
            Get
                Return Me.unitCalculatedPriceField
            End Get
            Set
                Me.unitCalculatedPriceField = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading recurses into BasicWorkItemType for each ItemBasicWorkItem child; a branch ends
        ''' where this array is Nothing or empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemBasicWorkItem")>
        Public Property ItemBasicWorkItem() As BasicWorkItemType()
            Get
                Return Me.itemBasicWorkItemField
            End Get
            Set
                Me.itemBasicWorkItemField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ChangedRecordedStatus")>
        Public Property ChangedRecordedStatus() As RecordedStatusType()
            Get
                Return Me.changedRecordedStatusField
            End Get
            Set
                Me.changedRecordedStatusField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ReferencedSpecifiedBinaryFile")>
        Public Property ReferencedSpecifiedBinaryFile() As SpecifiedBinaryFileType()
            Get
                Return Me.referencedSpecifiedBinaryFileField
            End Get
            Set
                Me.referencedSpecifiedBinaryFileField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one optional TypeCode and two repeating lists; an instance with all three left Nothing
    ''' still writes its element, just empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class CalculatedPriceType

        Private typeCodeField As CodeType

        Private chargeAmountField() As AmountType

        Private relatedAppliedAllowanceChargeField() As TradeAllowanceChargeType

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Each AmountType becomes a ChargeAmount sibling in array order: an array of three gives
        ''' three elements, read back as three in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ChargeAmount")>
        Public Property ChargeAmount() As AmountType()
            Get
                Return Me.chargeAmountField
            End Get
            Set
                Me.chargeAmountField = Value
            End Set
        End Property

        ''' <summary>
        ''' Always written after every ChargeAmount because of declaration order, whatever order the
        ''' caller filled the two arrays in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelatedAppliedAllowanceCharge")>
        Public Property RelatedAppliedAllowanceCharge() As TradeAllowanceChargeType()
            Get
                Return Me.relatedAppliedAllowanceChargeField
            End Get
            Set
                Me.relatedAppliedAllowanceChargeField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three single-valued members and no arrays; each is written only when set, in the order
    ''' ConditionCode, ChangerName, ChangedDateTime.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Public Class RecordedStatusType

        Private conditionCodeField As CodeType

        Private changerNameField As TextType

        Private changedDateTimeField As DateTimeType

        Public Property ConditionCode() As CodeType
            Get
                Return Me.conditionCodeField
            End Get
            Set
                Me.conditionCodeField = Value
            End Set
        End Property

        Public Property ChangerName() As TextType
            Get
                Return Me.changerNameField
            End Get
            Set
                Me.changerNameField = Value
            End Set
        End Property

        ''' <summary>
        ''' ChangedDateTime is a DateTimeType object rather than a System.DateTime, so it can be
        ''' Nothing and its text form is decided by that type.
        ''' </summary>
        Public Property ChangedDateTime() As DateTimeType
            Get
                Return Me.changedDateTimeField
            End Get
            Set
                Me.changedDateTimeField = Value
            End Set
        End Property
    End Class

End Namespace
