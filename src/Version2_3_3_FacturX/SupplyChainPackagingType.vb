' Describes one package or packaging unit for XmlSerializer. It covers type, descriptive text,
' condition, weights, stacking limits, layer counts, dimensions, markings, material
' characteristics, and disposal or returnable asset instructions. Single members without an
' XmlElementAttribute become at most one element named after the property. Array members become
' one repeated element per entry, with no wrapping element. Any member left as Nothing is omitted.
' SpecifiedPackagingMarking and ApplicableReturnableAssetInstructions hold whole child objects, so
' one instance can carry a deep subtree.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace Version2_3_3_FacturX
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    Partial Public Class SupplyChainPackagingType

        ''' <summary>
        ''' Uses PackageTypeCodeType, whose listAgencyID defaults to "6" and has no Specified flag.
        ''' A newly created TypeCode therefore writes that attribute unless it is cleared.
        ''' </summary>
        Private typeCodeField As PackageTypeCodeType

        ''' <summary>
        ''' Free text kept alongside the coded TypeCode. Both can be set and both will be written,
        ''' since nothing here makes them exclusive.
        ''' </summary>
        Private typeField As TextType

        ''' <summary>
        ''' Description, DisposalMethodCode and AdditionalInstructionCode each repeat their element
        ''' per entry. An empty array and Nothing both write no element.
        ''' </summary>
        Private descriptionField() As TextType

        ''' <summary>
        ''' A single general CodeType, so at most one condition is written. A second assignment
        ''' replaces the first.
        ''' </summary>
        Private conditionCodeField As CodeType

        Private disposalMethodCodeField() As CodeType

        ''' <summary>
        ''' Held as an array, so several weight measures can each become their own WeightMeasure
        ''' element, in array order.
        ''' </summary>
        Private weightMeasureField() As MeasureType

        ''' <summary>
        ''' The stacking limit comes as a count here and as a weight in the next field. The two are
        ''' independent, and the class does not check one against the other.
        ''' </summary>
        Private maximumStackabilityQuantityField As QuantityType

        Private maximumStackabilityWeightMeasureField As MeasureType

        ''' <summary>
        ''' Example: with LayerTotalUnitQuantity 20 and ContentLayerQuantity 5, the class stores 20
        ''' and 5 as given. It does not derive CustomerFacingTotalUnitQuantity as 100 or as any
        ''' other total.
        ''' </summary>
        Private customerFacingTotalUnitQuantityField As QuantityType

        Private layerTotalUnitQuantityField As QuantityType

        Private contentLayerQuantityField As QuantityType

        Private additionalInstructionCodeField() As CodeType

        ''' <summary>
        ''' An IndicatorType object kept separately from AdditionalInstructionCode. Setting codes
        ''' does not set this indicator, nor the reverse, and Nothing omits the element rather than
        ''' writing false.
        ''' </summary>
        Private additionalInstructionIndicatorField As IndicatorType

        ''' <summary>
        ''' Three independent dimension slots, each optional. MinimumLinearSpatialDimension is not
        ''' compared with MaximumLinearSpatialDimension, so any combination is written as given.
        ''' </summary>
        Private linearSpatialDimensionField As SpatialDimensionType

        Private minimumLinearSpatialDimensionField As SpatialDimensionType

        Private maximumLinearSpatialDimensionField As SpatialDimensionType

        ''' <summary>
        ''' Array of whole PackagingMarkingType objects. Each writes a SpecifiedPackagingMarking
        ''' element with its own nested codes, texts and amounts.
        ''' </summary>
        Private specifiedPackagingMarkingField() As PackagingMarkingType

        Private applicableMaterialGoodsCharacteristicField() As MaterialGoodsCharacteristicType

        Private applicableDisposalInstructionsField() As DisposalInstructionsType

        Private applicableReturnableAssetInstructionsField() As ReturnableAssetInstructionsType

        Public Property TypeCode() As PackageTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' Single TextType here, so at most one Type element is written. The same-named member on
        ''' TradePriceType is an array.
        ''' </summary>
        Public Property Type() As TextType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Description")>
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property

        Public Property ConditionCode() As CodeType
            Get
                Return Me.conditionCodeField
            End Get
            Set
                Me.conditionCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DisposalMethodCode")>
        Public Property DisposalMethodCode() As CodeType()
            Get
                Return Me.disposalMethodCodeField
            End Get
            Set
                Me.disposalMethodCodeField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("WeightMeasure")>
        Public Property WeightMeasure() As MeasureType()
            Get
                Return Me.weightMeasureField
            End Get
            Set
                Me.weightMeasureField = Value
            End Set
        End Property

        Public Property MaximumStackabilityQuantity() As QuantityType
            Get
                Return Me.maximumStackabilityQuantityField
            End Get
            Set
                Me.maximumStackabilityQuantityField = Value
            End Set
        End Property

        Public Property MaximumStackabilityWeightMeasure() As MeasureType
            Get
                Return Me.maximumStackabilityWeightMeasureField
            End Get
            Set
                Me.maximumStackabilityWeightMeasureField = Value
            End Set
        End Property

        Public Property CustomerFacingTotalUnitQuantity() As QuantityType
            Get
                Return Me.customerFacingTotalUnitQuantityField
            End Get
            Set
                Me.customerFacingTotalUnitQuantityField = Value
            End Set
        End Property

        Public Property LayerTotalUnitQuantity() As QuantityType
            Get
                Return Me.layerTotalUnitQuantityField
            End Get
            Set
                Me.layerTotalUnitQuantityField = Value
            End Set
        End Property

        Public Property ContentLayerQuantity() As QuantityType
            Get
                Return Me.contentLayerQuantityField
            End Get
            Set
                Me.contentLayerQuantityField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AdditionalInstructionCode")>
        Public Property AdditionalInstructionCode() As CodeType()
            Get
                Return Me.additionalInstructionCodeField
            End Get
            Set
                Me.additionalInstructionCodeField = Value
            End Set
        End Property

        Public Property AdditionalInstructionIndicator() As IndicatorType
            Get
                Return Me.additionalInstructionIndicatorField
            End Get
            Set
                Me.additionalInstructionIndicatorField = Value
            End Set
        End Property

        Public Property LinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.linearSpatialDimensionField
            End Get
            Set
                Me.linearSpatialDimensionField = Value
            End Set
        End Property

        Public Property MinimumLinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.minimumLinearSpatialDimensionField
            End Get
            Set
                Me.minimumLinearSpatialDimensionField = Value
            End Set
        End Property

        Public Property MaximumLinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.maximumLinearSpatialDimensionField
            End Get
            Set
                Me.maximumLinearSpatialDimensionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Marking order in the output follows array order. Inserting an entry shifts the position
        ''' of every marking after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecifiedPackagingMarking")>
        Public Property SpecifiedPackagingMarking() As PackagingMarkingType()
            Get
                Return Me.specifiedPackagingMarkingField
            End Get
            Set
                Me.specifiedPackagingMarkingField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableMaterialGoodsCharacteristic")>
        Public Property ApplicableMaterialGoodsCharacteristic() As MaterialGoodsCharacteristicType()
            Get
                Return Me.applicableMaterialGoodsCharacteristicField
            End Get
            Set
                Me.applicableMaterialGoodsCharacteristicField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ApplicableDisposalInstructions")>
        Public Property ApplicableDisposalInstructions() As DisposalInstructionsType()
            Get
                Return Me.applicableDisposalInstructionsField
            End Get
            Set
                Me.applicableDisposalInstructionsField = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: two ReturnableAssetInstructionsType entries produce two
        ''' ApplicableReturnableAssetInstructions elements, each with its own material IDs and
        ''' deposit amounts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableReturnableAssetInstructions")>
        Public Property ApplicableReturnableAssetInstructions() As ReturnableAssetInstructionsType()
            Get
                Return Me.applicableReturnableAssetInstructionsField
            End Get
            Set
                Me.applicableReturnableAssetInstructionsField = Value
            End Set
        End Property
    End Class
End Namespace
