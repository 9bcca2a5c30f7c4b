' Maps UN/CEFACT cross-industry schema types onto classes that XmlSerializer reads and writes
' through their public properties. The types cover transport equipment, seals, spatial dimensions,
' transport movements and means, cargo insurance, customs procedures and valuation, and supply
' chain events. Code wrappers pair an element-text Value with a listAgencyID attribute that the
' constructor seeds but that is written only when its Specified flag is True. Aggregates turn
' single properties into child elements and array properties into repeated sibling elements. They
' nest by reference: a transport movement holds a transport means, which holds an owner party.
' Instances share no state.
Namespace Version2_3_FacturX

    ''' <summary>
    ''' Every class here carries the same four attributes. GeneratedCode marks it as xsd tool
    ''' output, and Serializable allows runtime serialization. DebuggerStepThrough makes the
    ''' debugger step over its accessors, and DesignerCategory("code") opens it in the code editor
    ''' rather than a designer. XmlType places this type in the QualifiedDataType namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportEquipmentCategoryCodeType

        ''' <summary>
        ''' Backing store for the listAgencyID attribute. The constructor always gives it a value,
        ''' but holding a value does not by itself cause the attribute to be written.
        ''' </summary>
        Private listAgencyIDField As TransportEquipmentCategoryCodeListAgencyIDContentType

        ''' <summary>
        ''' Starts False, like any Boolean field. So a freshly built instance writes no listAgencyID
        ''' attribute, even though listAgencyIDField already holds Item6.
        ''' </summary>
        Private listAgencyIDFieldSpecified As Boolean

        ''' <summary>
        ''' Backing store for the element text. It is not seeded, so it holds its type's default
        ''' until Value is assigned or read from XML.
        ''' </summary>
        Private valueField As TransportEquipmentCategoryCodeContentType

        ''' <summary>
        ''' Seeds the agency field with the enum member Item6. Traced case: New, then assigning
        ''' Value, then serializing gives an element with text only. Setting listAgencyIDSpecified
        ''' to True before serializing gives the same element plus a listAgencyID attribute for
        ''' Item6. XmlSerializer also runs this constructor when reading. A document without the
        ''' attribute therefore leaves Item6 in place and the flag False.
        ''' </summary>
        Public Sub New()
            Me.listAgencyIDField = TransportEquipmentCategoryCodeListAgencyIDContentType.Item6
        End Sub

        ''' <summary>
        ''' Written as an XML attribute named exactly listAgencyID, lower-case first letter
        ''' included. The setter does not touch listAgencyIDSpecified. Code that assigns an agency
        ''' must also set that flag to True, or the assignment is silently dropped on output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportEquipmentCategoryCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As TransportEquipmentCategoryCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with listAgencyID
        ''' by the name-plus-Specified convention. It consults the flag when writing and sets it to
        ''' True when the attribute is present on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                ' Setting this to False after a read suppresses the attribute on the next write,
                ' without changing the stored listAgencyID value.
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes Value the element's character content rather than a child element. Unlike
        ''' the attribute, it has no Specified companion. Whatever Value holds is written every time
        ''' the element itself is written.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportEquipmentCategoryCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TransportEquipmentCategoryCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same layout as the equipment category wrapper, bound to its own pair of enums. The wrapper
    ''' classes share no base type. A change to the Specified handling in one has to be repeated in
    ''' each wrapper by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportEquipmentFullnessCodeType

        Private listAgencyIDField As TransportEquipmentFullnessCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As TransportEquipmentFullnessCodeContentType

        Public Sub New()
            ' Item6 matters only for reads that lack the attribute, and for callers who turn
            ' listAgencyIDSpecified on without choosing an agency.
            Me.listAgencyIDField = TransportEquipmentFullnessCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportEquipmentFullnessCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As TransportEquipmentFullnessCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer finds this gate purely by its name. If it were renamed, the pairing with
        ''' listAgencyID would be lost and the attribute would be written on every serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportEquipmentFullnessCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TransportEquipmentFullnessCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace

Namespace Version2_3_FacturX

    ''' <summary>
    ''' Aggregate in the ReusableAggregateBusinessInformationEntity namespace, holding an ID, an
    ''' upper ID, codes and an issuing party. The namespace string is split only to fit the line.
    ''' The &amp; joins the two constants at compile time into one unbroken URN, so any edit must
    ''' keep the pieces contiguous.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class LogisticsSealType

        ''' <summary>
        ''' Properties without an XML attribute map to child elements named after the property, here
        ''' ID. An object property left as Nothing produces no element at all.
        ''' </summary>
        Private idField As IDType

        ''' <summary>
        ''' MaximumID is a second, independent IDType. Nothing here compares it with ID or requires
        ''' ID to be set when MaximumID is.
        ''' </summary>
        Private maximumIDField As IDType

        Private typeCodeField As CodeType

        ''' <summary>
        ''' Array field, so several condition codes can be held. It starts as Nothing rather than as
        ''' an empty array.
        ''' </summary>
        Private conditionCodeField() As SealConditionCodeType

        Private sealingPartyRoleCodeField As SealingPartyRoleCodeType

        Private issuingTradePartyField As TradePartyType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property MaximumID() As IDType
            Get
                Return Me.maximumIDField
            End Get
            Set(value As IDType)
                Me.maximumIDField = value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array property flattens it: each entry is written as its own
        ''' ConditionCode element directly inside this element, with no wrapper. Nothing and a
        ''' zero-length array both write no ConditionCode elements. On reading, three ConditionCode
        ''' elements give a three-item array, and a document with none leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConditionCode")>
        Public Property ConditionCode() As SealConditionCodeType()
            Get
                Return Me.conditionCodeField
            End Get
            Set(value As SealConditionCodeType())
                ' The setter keeps the caller's array instance itself. Later edits to that array,
                ' or to the one the getter returns, change this object's output.
                Me.conditionCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' A single role code, unlike the repeated ConditionCode. Its wrapper type brings its own
        ''' listID and listAgencyID defaults.
        ''' </summary>
        Public Property SealingPartyRoleCode() As SealingPartyRoleCodeType
            Get
                Return Me.sealingPartyRoleCodeField
            End Get
            Set(value As SealingPartyRoleCodeType)
                Me.sealingPartyRoleCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a reference to a TradePartyType. The same party object can be shared by several
        ''' aggregates, and XmlSerializer writes each occurrence out in full rather than as a
        ''' reference.
        ''' </summary>
        Public Property IssuingTradeParty() As TradePartyType
            Get
                Return Me.issuingTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.issuingTradePartyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper with the usual Item6-seeded, Specified-gated agency attribute. It is the element
    ''' type for each entry of LogisticsSealType.ConditionCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class SealConditionCodeType

        Private listAgencyIDField As SealConditionCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As SealConditionCodeContentType

        Public Sub New()
            Me.listAgencyIDField = SealConditionCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As SealConditionCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As SealConditionCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The code itself, written as the text of each ConditionCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As SealConditionCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As SealConditionCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Differs from the other code wrappers by adding a listID attribute that has no Specified
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class SealingPartyRoleCodeType

        ''' <summary>
        ''' Plain string backing listID. With no companion flag, setting it to Nothing is the only
        ''' way to suppress the attribute.
        ''' </summary>
        Private listIDField As String

        Private listAgencyIDField As SealingPartyRoleCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As SealingPartyRoleCodeContentType

        Public Sub New()
            ' Seeds listID with the literal "9303". Because listID has no Specified gate, every
            ' new instance writes this attribute unless the caller sets listID to Nothing.
            ' listAgencyID, seeded on the next line, stays hidden until listAgencyIDSpecified is
            ' True. On reading, a document lacking listID keeps this literal.
            Me.listIDField = "9303"
            Me.listAgencyIDField = SealingPartyRoleCodeListAgencyIDContentType.Item6
        End Sub

        ''' <summary>
        ''' DataType token maps the string to the XML Schema token type for the serializer. The
        ''' setter does no trimming or checking of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>
        Public Property listID() As String
            Get
                Return Me.listIDField
            End Get
            Set(value As String)
                Me.listIDField = value
            End Set
        End Property

        ''' <summary>
        ''' listID and listAgencyID are independent, so either can be written without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As SealingPartyRoleCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As SealingPartyRoleCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Text content of the SealingPartyRoleCode element inside a LogisticsSealType.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As SealingPartyRoleCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As SealingPartyRoleCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace

Namespace Version2_3_FacturX

    ''' <summary>
    ''' Aggregate holding an overall measure, width, length and height, a diameter, a type code, an
    ''' ID and repeated descriptions. No property is required, and none depends on another in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class SpatialDimensionType

        ''' <summary>
        ''' ValueMeasure is held apart from the width, length and height fields. The class neither
        ''' derives it from them nor checks it against them.
        ''' </summary>
        Private valueMeasureField As MeasureType

        Private typeCodeField As DimensionTypeCodeType

        Private descriptionField() As TextType

        Private widthMeasureField As MeasureType

        Private lengthMeasureField As MeasureType

        Private heightMeasureField As MeasureType

        Private idField As IDType

        Private diameterMeasureField As LinearUnitMeasureType

        Public Property ValueMeasure() As MeasureType
            Get
                Return Me.valueMeasureField
            End Get
            Set(value As MeasureType)
                Me.valueMeasureField = value
            End Set
        End Property

        Public Property TypeCode() As DimensionTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As DimensionTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same flattening as ConditionCode: each TextType entry becomes one Description
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType())
                Me.descriptionField = value
            End Set
        End Property

        Public Property WidthMeasure() As MeasureType
            Get
                Return Me.widthMeasureField
            End Get
            Set(value As MeasureType)
                Me.widthMeasureField = value
            End Set
        End Property

        Public Property LengthMeasure() As MeasureType
            Get
                Return Me.lengthMeasureField
            End Get
            Set(value As MeasureType)
                Me.lengthMeasureField = value
            End Set
        End Property

        Public Property HeightMeasure() As MeasureType
            Get
                Return Me.heightMeasureField
            End Get
            Set(value As MeasureType)
                Me.heightMeasureField = value
            End Set
        End Property

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property DiameterMeasure() As LinearUnitMeasureType
            Get
                Return Me.diameterMeasureField
            End Get
            Set(value As LinearUnitMeasureType)
                Me.diameterMeasureField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for the code held in SpatialDimensionType.TypeCode, with the usual seeded but hidden
    ''' agency attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class DimensionTypeCodeType

        Private listAgencyIDField As DimensionTypeCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As DimensionTypeCodeContentType

        Public Sub New()
            Me.listAgencyIDField = DimensionTypeCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As DimensionTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As DimensionTypeCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As DimensionTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As DimensionTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Aggregate for stage, mode, service and status, given as codes and free text, plus the means
    ''' used. Several facts appear twice, once as a code and once as text: ModeCode and Mode,
    ''' ServiceCode and Service. The class keeps each pair independent, so setting one does not fill
    ''' or clear the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class LogisticsTransportMovementType

        Private stageCodeField As TransportMovementStageCodeType

        Private modeCodeField As TransportModeCodeType

        Private modeField As TextType

        Private idField As IDType

        ''' <summary>
        ''' StatusCode uses its own qualified wrapper, while ServiceCode below is a generic
        ''' CodeType.
        ''' </summary>
        Private statusCodeField As StatusCodeType

        Private serviceCodeField As CodeType

        Private serviceField As TextType

        Private typeField As TextType

        Private cycleField As TextType

        ''' <summary>
        ''' Reference to the transport means. When it is Nothing, no UsedLogisticsTransportMeans
        ''' element is written.
        ''' </summary>
        Private usedLogisticsTransportMeansField As LogisticsTransportMeansType

        Public Property StageCode() As TransportMovementStageCodeType
            Get
                Return Me.stageCodeField
            End Get
            Set(value As TransportMovementStageCodeType)
                Me.stageCodeField = value
            End Set
        End Property

        Public Property ModeCode() As TransportModeCodeType
            Get
                Return Me.modeCodeField
            End Get
            Set(value As TransportModeCodeType)
                Me.modeCodeField = value
            End Set
        End Property

        Public Property Mode() As TextType
            Get
                Return Me.modeField
            End Get
            Set(value As TextType)
                Me.modeField = value
            End Set
        End Property

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property StatusCode() As StatusCodeType
            Get
                Return Me.statusCodeField
            End Get
            Set(value As StatusCodeType)
                Me.statusCodeField = value
            End Set
        End Property

        Public Property ServiceCode() As CodeType
            Get
                Return Me.serviceCodeField
            End Get
            Set(value As CodeType)
                Me.serviceCodeField = value
            End Set
        End Property

        Public Property Service() As TextType
            Get
                Return Me.serviceField
            End Get
            Set(value As TextType)
                Me.serviceField = value
            End Set
        End Property

        ''' <summary>
        ''' Because this property is named Type, the bare name Type inside this class refers to it.
        ''' System.Type would need full qualification in any code added here.
        ''' </summary>
        Public Property Type() As TextType
            Get
                Return Me.typeField
            End Get
            Set(value As TextType)
                Me.typeField = value
            End Set
        End Property

        Public Property Cycle() As TextType
            Get
                Return Me.cycleField
            End Get
            Set(value As TextType)
                Me.cycleField = value
            End Set
        End Property

        Public Property UsedLogisticsTransportMeans() As LogisticsTransportMeansType
            Get
                Return Me.usedLogisticsTransportMeansField
            End Get
            Set(value As LogisticsTransportMeansType)
                Me.usedLogisticsTransportMeansField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper used for StageCode of LogisticsTransportMovementType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportMovementStageCodeType

        Private listAgencyIDField As TransportMovementStageCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As TransportMovementStageCodeContentType

        Public Sub New()
            Me.listAgencyIDField = TransportMovementStageCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportMovementStageCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As TransportMovementStageCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportMovementStageCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TransportMovementStageCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper used for ModeCode. The allowed values come from its content type, not from this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportModeCodeType

        Private listAgencyIDField As TransportModeCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As TransportModeCodeContentType

        Public Sub New()
            Me.listAgencyIDField = TransportModeCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportModeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As TransportModeCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportModeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TransportModeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper used for StatusCode of LogisticsTransportMovementType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class StatusCodeType

        Private listAgencyIDField As StatusCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As StatusCodeContentType

        Public Sub New()
            Me.listAgencyIDField = StatusCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As StatusCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As StatusCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As StatusCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As StatusCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Aggregate reached through LogisticsTransportMovementType.UsedLogisticsTransportMeans. It
    ''' repeats the code-plus-text pairing with TypeCode and Type. Its owner is a full
    ''' TradePartyType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class LogisticsTransportMeansType

        Private typeCodeField As TransportMeansTypeCodeType

        Private typeField As TextType

        Private idField As IDType

        Private nameField As TextType

        Private ownerTradePartyField As TradePartyType

        Public Property TypeCode() As TransportMeansTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As TransportMeansTypeCodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Another property named Type, so the same shadowing of System.Type applies inside this
        ''' class.
        ''' </summary>
        Public Property Type() As TextType
            Get
                Return Me.typeField
            End Get
            Set(value As TextType)
                Me.typeField = value
            End Set
        End Property

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property Name() As TextType
            Get
                Return Me.nameField
            End Get
            Set(value As TextType)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Owner party, stored by reference like the seal's issuing party.
        ''' </summary>
        Public Property OwnerTradeParty() As TradePartyType
            Get
                Return Me.ownerTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.ownerTradePartyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper used for TypeCode of LogisticsTransportMeansType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TransportMeansTypeCodeType

        Private listAgencyIDField As TransportMeansTypeCodeListAgencyIDContentType

        Private listAgencyIDFieldSpecified As Boolean

        Private valueField As TransportMeansTypeCodeContentType

        Public Sub New()
            Me.listAgencyIDField = TransportMeansTypeCodeListAgencyIDContentType.Item6
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property listAgencyID() As TransportMeansTypeCodeListAgencyIDContentType
            Get
                Return Me.listAgencyIDField
            End Get
            Set(value As TransportMeansTypeCodeListAgencyIDContentType)
                Me.listAgencyIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property listAgencyIDSpecified() As Boolean
            Get
                Return Me.listAgencyIDFieldSpecified
            End Get
            Set(value As Boolean)
                Me.listAgencyIDFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As TransportMeansTypeCodeContentType
            Get
                Return Me.valueField
            End Get
            Set(value As TransportMeansTypeCodeContentType)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Aggregate holding a coverage code with its free-text description, general contract
    ''' conditions as text, and the covering party. The class requires none of the four, and
    ''' supplying one does not derive another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class TransportCargoInsuranceType

        Private coverageCodeField As CodeType

        Private coverageDescriptionField As TextType

        Private contractGeneralConditionsField As TextType

        Private coverageTradePartyField As TradePartyType

        Public Property CoverageCode() As CodeType
            Get
                Return Me.coverageCodeField
            End Get
            Set(value As CodeType)
                Me.coverageCodeField = value
            End Set
        End Property

        Public Property CoverageDescription() As TextType
            Get
                Return Me.coverageDescriptionField
            End Get
            Set(value As TextType)
                Me.coverageDescriptionField = value
            End Set
        End Property

        Public Property ContractGeneralConditions() As TextType
            Get
                Return Me.contractGeneralConditionsField
            End Get
            Set(value As TextType)
                Me.contractGeneralConditionsField = value
            End Set
        End Property

        Public Property CoverageTradeParty() As TradePartyType
            Get
                Return Me.coverageTradePartyField
            End Get
            Set(value As TradePartyType)
                Me.coverageTradePartyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Aggregate with repeated type codes, remarks and taxes, plus three separate charge amounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class CrossBorderRegulatoryProcedureType

        Private typeCodeField() As CodeType

        Private transactionNatureCodeField As CodeType

        ''' <summary>
        ''' TariffAmount, NonTariffChargeAmount and TotalChargeAmount are stored as given; the class
        ''' never sums the first two into the third. For example, a tariff of 10 and a non-tariff
        ''' charge of 5 with a total set to 12 is written exactly so. Keeping the total consistent
        ''' is up to the caller.
        ''' </summary>
        Private tariffAmountField As AmountType

        Private nonTariffChargeAmountField As AmountType

        Private totalChargeAmountField As AmountType

        Private remarkField() As TextType

        Private applicableTradeTaxField() As TradeTaxType

        ''' <summary>
        ''' Unlike the single TypeCode on other aggregates here, this one is an array, so each entry
        ''' becomes its own TypeCode element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TypeCode")>
        Public Property TypeCode() As CodeType()
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType())
                Me.typeCodeField = value
            End Set
        End Property

        Public Property TransactionNatureCode() As CodeType
            Get
                Return Me.transactionNatureCodeField
            End Get
            Set(value As CodeType)
                Me.transactionNatureCodeField = value
            End Set
        End Property

        Public Property TariffAmount() As AmountType
            Get
                Return Me.tariffAmountField
            End Get
            Set(value As AmountType)
                Me.tariffAmountField = value
            End Set
        End Property

        Public Property NonTariffChargeAmount() As AmountType
            Get
                Return Me.nonTariffChargeAmountField
            End Get
            Set(value As AmountType)
                Me.nonTariffChargeAmountField = value
            End Set
        End Property

        Public Property TotalChargeAmount() As AmountType
            Get
                Return Me.totalChargeAmountField
            End Get
            Set(value As AmountType)
                Me.totalChargeAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Remark")>
        Public Property Remark() As TextType()
            Get
                Return Me.remarkField
            End Get
            Set(value As TextType())
                Me.remarkField = value
            End Set
        End Property

        ''' <summary>
        ''' Each TradeTaxType entry is written as an ApplicableTradeTax element. The array is
        ''' neither merged nor deduplicated, so two identical entries produce two identical
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTradeTax")>
        Public Property ApplicableTradeTax() As TradeTaxType()
            Get
                Return Me.applicableTradeTaxField
            End Get
            Set(value As TradeTaxType())
                Me.applicableTradeTaxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Aggregate holding adjustment amounts and percentages, method and apportionment codes, other
    ''' charges, five indicators, sale restriction texts and a currency exchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class CrossBorderCustomsValuationType

        ''' <summary>
        ''' The added and deducted adjustments are four independent values, two amounts and two
        ''' percentages. Nothing converts a percent into an amount or checks that both forms agree.
        ''' The currency exchange below is not applied to any of them.
        ''' </summary>
        Private addedAdjustmentAmountField As AmountType

        Private deductedAdjustmentAmountField As AmountType

        Private addedAdjustmentPercentField As PercentType

        Private deductedAdjustmentPercentField As PercentType

        Private methodCodeField As CodeType

        Private wTOAdditionCodeField As CodeType

        Private chargeApportionMethodCodeField As CodeType

        ''' <summary>
        ''' Other charges are separate amounts, one OtherChargeAmount element each. The class does
        ''' not total them.
        ''' </summary>
        Private otherChargeAmountField() As AmountType

        ''' <summary>
        ''' Five IndicatorType fields follow rather than Booleans. Leaving one as Nothing omits its
        ''' element instead of writing a false value.
        ''' </summary>
        Private buyerSellerRelationshipIndicatorField As IndicatorType

        ''' <summary>
        ''' Stored independently of the relationship indicator above. The class allows it to be set
        ''' even when that indicator is not.
        ''' </summary>
        Private buyerSellerRelationshipPriceInfluenceIndicatorField As IndicatorType

        Private saleRestrictionIndicatorField As IndicatorType

        Private salePriceConditionIndicatorField As IndicatorType

        Private royaltyLicenseFeeIndicatorField As IndicatorType

        Private typeCodeField As CodeType

        Private saleRestrictionField() As TextType

        Private applicableTradeCurrencyExchangeField As TradeCurrencyExchangeType

        Public Property AddedAdjustmentAmount() As AmountType
            Get
                Return Me.addedAdjustmentAmountField
            End Get
            Set(value As AmountType)
                Me.addedAdjustmentAmountField = value
            End Set
        End Property

        Public Property DeductedAdjustmentAmount() As AmountType
            Get
                Return Me.deductedAdjustmentAmountField
            End Get
            Set(value As AmountType)
                Me.deductedAdjustmentAmountField = value
            End Set
        End Property

        Public Property AddedAdjustmentPercent() As PercentType
            Get
                Return Me.addedAdjustmentPercentField
            End Get
            Set(value As PercentType)
                Me.addedAdjustmentPercentField = value
            End Set
        End Property

        Public Property DeductedAdjustmentPercent() As PercentType
            Get
                Return Me.deductedAdjustmentPercentField
            End Get
            Set(value As PercentType)
                Me.deductedAdjustmentPercentField = value
            End Set
        End Property

        ''' <summary>
        ''' MethodCode, WTOAdditionCode, ChargeApportionMethodCode and TypeCode are four separate
        ''' generic CodeType values. The class does not restrict which codes go in which property.
        ''' </summary>
        Public Property MethodCode() As CodeType
            Get
                Return Me.methodCodeField
            End Get
            Set(value As CodeType)
                Me.methodCodeField = value
            End Set
        End Property

        Public Property WTOAdditionCode() As CodeType
            Get
                Return Me.wTOAdditionCodeField
            End Get
            Set(value As CodeType)
                Me.wTOAdditionCodeField = value
            End Set
        End Property

        Public Property ChargeApportionMethodCode() As CodeType
            Get
                Return Me.chargeApportionMethodCodeField
            End Get
            Set(value As CodeType)
                Me.chargeApportionMethodCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("OtherChargeAmount")>
        Public Property OtherChargeAmount() As AmountType()
            Get
                Return Me.otherChargeAmountField
            End Get
            Set(value As AmountType())
                Me.otherChargeAmountField = value
            End Set
        End Property

        Public Property BuyerSellerRelationshipIndicator() As IndicatorType
            Get
                Return Me.buyerSellerRelationshipIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.buyerSellerRelationshipIndicatorField = value
            End Set
        End Property

        Public Property BuyerSellerRelationshipPriceInfluenceIndicator() As IndicatorType
            Get
                Return Me.buyerSellerRelationshipPriceInfluenceIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.buyerSellerRelationshipPriceInfluenceIndicatorField = value
            End Set
        End Property

        Public Property SaleRestrictionIndicator() As IndicatorType
            Get
                Return Me.saleRestrictionIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.saleRestrictionIndicatorField = value
            End Set
        End Property

        Public Property SalePriceConditionIndicator() As IndicatorType
            Get
                Return Me.salePriceConditionIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.salePriceConditionIndicatorField = value
            End Set
        End Property

        Public Property RoyaltyLicenseFeeIndicator() As IndicatorType
            Get
                Return Me.royaltyLicenseFeeIndicatorField
            End Get
            Set(value As IndicatorType)
                Me.royaltyLicenseFeeIndicatorField = value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' SaleRestriction texts and SaleRestrictionIndicator are not linked. A restriction text
        ''' can be written with the indicator absent, or the other way round.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SaleRestriction")>
        Public Property SaleRestriction() As TextType()
            Get
                Return Me.saleRestrictionField
            End Get
            Set(value As TextType())
                Me.saleRestrictionField = value
            End Set
        End Property

        ''' <summary>
        ''' A single currency exchange, held by reference and written as one nested element.
        ''' </summary>
        Public Property ApplicableTradeCurrencyExchange() As TradeCurrencyExchangeType
            Get
                Return Me.applicableTradeCurrencyExchangeField
            End Get
            Set(value As TradeCurrencyExchangeType)
                Me.applicableTradeCurrencyExchangeField = value
            End Set
        End Property
    End Class
End Namespace

Namespace Version2_3_FacturX

    ''' <summary>
    ''' Aggregate holding an ID, a type code, text and binary descriptions, a quantity, and the
    ''' event's time and place, with the time given in several ways.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEnti" &
        "ty:100")>
    Public Class SupplyChainEventType

        Private idField As IDType

        ''' <summary>
        ''' OccurrenceDateTime, LatestOccurrenceDateTime, EarliestOccurrenceDateTime,
        ''' TimeOccurrenceDateTime and OccurrenceSpecifiedPeriod can all be set at once. The class
        ''' does not check that earliest precedes latest, or that the exact time lies between them.
        ''' </summary>
        Private occurrenceDateTimeField As DateTimeType

        Private typeCodeField As CodeType

        Private descriptionField() As TextType

        ''' <summary>
        ''' Binary descriptions sit in their own array, apart from the text ones. Text and binary
        ''' descriptions are therefore counted and written independently.
        ''' </summary>
        Private descriptionBinaryObjectField() As BinaryObjectType

        ''' <summary>
        ''' UnitQuantity is a single QuantityType. The class attaches no unit or range check to it.
        ''' </summary>
        Private unitQuantityField As QuantityType

        Private latestOccurrenceDateTimeField As DateTimeType

        Private earliestOccurrenceDateTimeField As DateTimeType

        ''' <summary>
        ''' Typed TimeOnlyFormattedDateTimeType rather than DateTimeType. Its content, defined
        ''' below, is a string plus an optional format attribute.
        ''' </summary>
        Private timeOccurrenceDateTimeField As TimeOnlyFormattedDateTimeType

        Private occurrenceSpecifiedPeriodField As SpecifiedPeriodType

        ''' <summary>
        ''' Location of the event, held by reference. Nothing omits the element.
        ''' </summary>
        Private occurrenceLogisticsLocationField As LogisticsLocationType

        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set(value As IDType)
                Me.idField = value
            End Set
        End Property

        Public Property OccurrenceDateTime() As DateTimeType
            Get
                Return Me.occurrenceDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.occurrenceDateTimeField = value
            End Set
        End Property

        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set(value As CodeType)
                Me.typeCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType())
                Me.descriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DescriptionBinaryObject")>
        Public Property DescriptionBinaryObject() As BinaryObjectType()
            Get
                Return Me.descriptionBinaryObjectField
            End Get
            Set(value As BinaryObjectType())
                Me.descriptionBinaryObjectField = value
            End Set
        End Property

        Public Property UnitQuantity() As QuantityType
            Get
                Return Me.unitQuantityField
            End Get
            Set(value As QuantityType)
                Me.unitQuantityField = value
            End Set
        End Property

        Public Property LatestOccurrenceDateTime() As DateTimeType
            Get
                Return Me.latestOccurrenceDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.latestOccurrenceDateTimeField = value
            End Set
        End Property

        Public Property EarliestOccurrenceDateTime() As DateTimeType
            Get
                Return Me.earliestOccurrenceDateTimeField
            End Get
            Set(value As DateTimeType)
                Me.earliestOccurrenceDateTimeField = value
            End Set
        End Property

        Public Property TimeOccurrenceDateTime() As TimeOnlyFormattedDateTimeType
            Get
                Return Me.timeOccurrenceDateTimeField
            End Get
            Set(value As TimeOnlyFormattedDateTimeType)
                Me.timeOccurrenceDateTimeField = value
            End Set
        End Property

        Public Property OccurrenceSpecifiedPeriod() As SpecifiedPeriodType
            Get
                Return Me.occurrenceSpecifiedPeriodField
            End Get
            Set(value As SpecifiedPeriodType)
                Me.occurrenceSpecifiedPeriodField = value
            End Set
        End Property

        Public Property OccurrenceLogisticsLocation() As LogisticsLocationType
            Get
                Return Me.occurrenceLogisticsLocationField
            End Get
            Set(value As LogisticsLocationType)
                Me.occurrenceLogisticsLocationField = value
            End Set
        End Property
    End Class
End Namespace

Namespace Version2_3_FacturX

    ''' <summary>
    ''' Wrapper whose only member is the DateTimeString child element. When DateTimeString is
    ''' Nothing, this type's element is written empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TimeOnlyFormattedDateTimeType

        Private dateTimeStringField As TimeOnlyFormattedDateTimeTypeDateTimeString

        ''' <summary>
        ''' The getter returns the stored instance itself, so callers editing it change this
        ''' wrapper's output directly.
        ''' </summary>
        Public Property DateTimeString() As TimeOnlyFormattedDateTimeTypeDateTimeString
            Get
                Return Me.dateTimeStringField
            End Get
            Set(value As TimeOnlyFormattedDateTimeTypeDateTimeString)
                Me.dateTimeStringField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' AnonymousType True ties this class to the anonymous complex type nested under the
    ''' DateTimeString element. The serializer does not treat it as a named schema type, so its
    ''' class name need not appear in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:un:unece:uncefact:data:standard:QualifiedDataType:100")>
    Public Class TimeOnlyFormattedDateTimeTypeDateTimeString

        ''' <summary>
        ''' Unlike the code wrappers, no constructor seeds this field. It starts at its type's
        ''' default value and stays unwritten until formatSpecified is True.
        ''' </summary>
        Private formatField As TimeOnlyFormatCodeContentType

        Private formatFieldSpecified As Boolean

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property format() As TimeOnlyFormatCodeContentType
            Get
                Return Me.formatField
            End Get
            Set(value As TimeOnlyFormatCodeContentType)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' Gate for the format attribute. Setting format alone writes nothing. For example,
        ''' assigning format and Value but leaving this False yields a DateTimeString element
        ''' holding only the text.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property formatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set(value As Boolean)
                Me.formatFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The time text itself, as element content. The class keeps it as a raw String and does
        ''' not check it against format. A Nothing value yields an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace
