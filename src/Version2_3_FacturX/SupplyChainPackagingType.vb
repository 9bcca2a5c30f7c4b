' Describes one package for XML serialization: type code and name, descriptions, condition and
' disposal codes, weights, stacking limits, unit and layer counts, instruction codes, linear
' dimensions, and nested markings, material characteristics, disposal and returnable-asset
' instructions. Every member is a plain field behind a pass-through property with no defaults or
' cross-checks. Single members become one child element when not Nothing, tagged arrays become
' repeated siblings, and elements follow property declaration order.
' SubordinateLineTradeDeliveryType holds instances in IncludedSupplyChainPackaging.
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
Public Class SupplyChainPackagingType

    ''' <summary>
    ''' TypeCode is a PackageTypeCodeType, whose listAgencyID string defaults to "6" and is written
    ''' unless set to Nothing. This differs from the flag-controlled code classes.
    ''' </summary>
    Private typeCodeField As PackageTypeCodeType

    ''' <summary>
    ''' Type is free text alongside the coded TypeCode. Both may be set, and neither is checked
    ''' against the other.
    ''' </summary>
    Private typeField As TextType

    ''' <summary>
    ''' Each entry becomes its own Description element, and Nothing or an empty array writes none.
    ''' </summary>
    Private descriptionField() As TextType

    Private conditionCodeField As CodeType

    ''' <summary>
    ''' DisposalMethodCode and WeightMeasure are repeatable, so several codes or weights can be
    ''' listed. A Nothing entry inside either array is skipped on writing.
    ''' </summary>
    Private disposalMethodCodeField() As CodeType

    Private weightMeasureField() As MeasureType

    ''' <summary>
    ''' Stackability is given twice, as a quantity and as a weight. The two are independent, and
    ''' either can be Nothing.
    ''' </summary>
    Private maximumStackabilityQuantityField As QuantityType

    Private maximumStackabilityWeightMeasureField As MeasureType

    ''' <summary>
    ''' The customer-facing, per-layer and layer-count quantities are three separate values, and no
    ''' total is derived from them here.
    ''' </summary>
    Private customerFacingTotalUnitQuantityField As QuantityType

    Private layerTotalUnitQuantityField As QuantityType

    Private contentLayerQuantityField As QuantityType

    Private additionalInstructionCodeField() As CodeType

    ''' <summary>
    ''' The indicator is stored apart from AdditionalInstructionCode. Setting codes does not set the
    ''' indicator, nor the other way round.
    ''' </summary>
    Private additionalInstructionIndicatorField As IndicatorType

    ''' <summary>
    ''' The nominal, minimum and maximum dimensions share SpatialDimensionType and are stored as
    ''' assigned, with no comparison made between them.
    ''' </summary>
    Private linearSpatialDimensionField As SpatialDimensionType

    Private minimumLinearSpatialDimensionField As SpatialDimensionType

    Private maximumLinearSpatialDimensionField As SpatialDimensionType

    ''' <summary>
    ''' Each marking is a PackagingMarkingType with its own repeated codes and contents, so one
    ''' package can write many nested elements.
    ''' </summary>
    Private specifiedPackagingMarkingField() As PackagingMarkingType

    Private applicableMaterialGoodsCharacteristicField() As MaterialGoodsCharacteristicType

    ''' <summary>
    ''' Disposal and returnable-asset instructions are the last declared members, so their repeated
    ''' elements come after all other children of the package.
    ''' </summary>
    Private applicableDisposalInstructionsField() As DisposalInstructionsType

    Private applicableReturnableAssetInstructionsField() As ReturnableAssetInstructionsType

    '''<remarks/>
    Public Property TypeCode() As PackageTypeCodeType
        Get
            ' Returns Nothing until assigned, and no PackageTypeCodeType is created on demand, so
            ' callers must assign one before setting its Value.
            Return Me.typeCodeField
        End Get
        Set(value As PackageTypeCodeType)
            Me.typeCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Type() As TextType
        Get
            Return Me.typeField
        End Get
        Set(value As TextType)
            Me.typeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Description")>
    Public Property Description() As TextType()
        Get
            Return Me.descriptionField
        End Get
        Set(value As TextType())
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ConditionCode() As CodeType
        Get
            Return Me.conditionCodeField
        End Get
        Set(value As CodeType)
            Me.conditionCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DisposalMethodCode")>
    Public Property DisposalMethodCode() As CodeType()
        Get
            Return Me.disposalMethodCodeField
        End Get
        Set(value As CodeType())
            Me.disposalMethodCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("WeightMeasure")>
    Public Property WeightMeasure() As MeasureType()
        Get
            Return Me.weightMeasureField
        End Get
        Set(value As MeasureType())
            ' Keeps the caller's array reference rather than a copy, so later edits to its entries
            ' show up on the next serialization.
            Me.weightMeasureField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MaximumStackabilityQuantity() As QuantityType
        Get
            Return Me.maximumStackabilityQuantityField
        End Get
        Set(value As QuantityType)
            Me.maximumStackabilityQuantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MaximumStackabilityWeightMeasure() As MeasureType
        Get
            Return Me.maximumStackabilityWeightMeasureField
        End Get
        Set(value As MeasureType)
            Me.maximumStackabilityWeightMeasureField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CustomerFacingTotalUnitQuantity() As QuantityType
        Get
            Return Me.customerFacingTotalUnitQuantityField
        End Get
        Set(value As QuantityType)
            Me.customerFacingTotalUnitQuantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LayerTotalUnitQuantity() As QuantityType
        Get
            Return Me.layerTotalUnitQuantityField
        End Get
        Set(value As QuantityType)
            Me.layerTotalUnitQuantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ContentLayerQuantity() As QuantityType
        Get
            Return Me.contentLayerQuantityField
        End Get
        Set(value As QuantityType)
            Me.contentLayerQuantityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalInstructionCode")>
    Public Property AdditionalInstructionCode() As CodeType()
        Get
            Return Me.additionalInstructionCodeField
        End Get
        Set(value As CodeType())
            Me.additionalInstructionCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AdditionalInstructionIndicator() As IndicatorType
        Get
            Return Me.additionalInstructionIndicatorField
        End Get
        Set(value As IndicatorType)
            Me.additionalInstructionIndicatorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LinearSpatialDimension() As SpatialDimensionType
        Get
            Return Me.linearSpatialDimensionField
        End Get
        Set(value As SpatialDimensionType)
            Me.linearSpatialDimensionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MinimumLinearSpatialDimension() As SpatialDimensionType
        Get
            Return Me.minimumLinearSpatialDimensionField
        End Get
        Set(value As SpatialDimensionType)
            Me.minimumLinearSpatialDimensionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MaximumLinearSpatialDimension() As SpatialDimensionType
        Get
            Return Me.maximumLinearSpatialDimensionField
        End Get
        Set(value As SpatialDimensionType)
            Me.maximumLinearSpatialDimensionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SpecifiedPackagingMarking")>
    Public Property SpecifiedPackagingMarking() As PackagingMarkingType()
        Get
            Return Me.specifiedPackagingMarkingField
        End Get
        Set(value As PackagingMarkingType())
            Me.specifiedPackagingMarkingField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ApplicableMaterialGoodsCharacteristic")>
    Public Property ApplicableMaterialGoodsCharacteristic() As MaterialGoodsCharacteristicType()
        Get
            Return Me.applicableMaterialGoodsCharacteristicField
        End Get
        Set(value As MaterialGoodsCharacteristicType())
            Me.applicableMaterialGoodsCharacteristicField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ApplicableDisposalInstructions")>
    Public Property ApplicableDisposalInstructions() As DisposalInstructionsType()
        Get
            Return Me.applicableDisposalInstructionsField
        End Get
        Set(value As DisposalInstructionsType())
            Me.applicableDisposalInstructionsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ApplicableReturnableAssetInstructions")>
    Public Property ApplicableReturnableAssetInstructions() As ReturnableAssetInstructionsType()
        Get
            Return Me.applicableReturnableAssetInstructionsField
        End Get
        Set(value As ReturnableAssetInstructionsType())
            Me.applicableReturnableAssetInstructionsField = value
        End Set
    End Property
End Class

End Namespace
