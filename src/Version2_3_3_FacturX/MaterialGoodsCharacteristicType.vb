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
    Partial Public Class MaterialGoodsCharacteristicType

        ''' <summary>
        ''' A material characteristic of packaged goods. Only Description repeats, and the other
        ''' properties occur at most once. Properties left as Nothing are omitted.
        ''' </summary>
        Private descriptionField() As TextType

        ''' <summary>
        ''' TypeCode holds a single CodeType rather than an array, so only one type code can be set;
        ''' it is written after every Description element and before the percent and the two
        ''' measures.
        ''' </summary>
        Private typeCodeField As CodeType

        ''' <summary>
        ''' The percent, weight and volume are independent. Nothing here requires any of them, or
        ''' checks that the percent lies between 0 and 100.
        ''' </summary>
        Private proportionalConstituentPercentField As PercentType

        ''' <summary>
        ''' Weight and volume share MeasureType, so only the property tells which quantity a value
        ''' means, and assigning one to the other still compiles.
        ''' </summary>
        Private absolutePresenceWeightMeasureField As MeasureType

        Private absolutePresenceVolumeMeasureField As MeasureType

        ''' <summary>
        ''' Each TextType in the array becomes a separate Description element; for example, an array
        ''' of three writes three Description elements in index order.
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

        ''' <summary>
        ''' The getter returns Nothing until a value is assigned or read from XML, so code reading
        ''' TypeCode must handle that case.
        ''' </summary>
        Public Property TypeCode() As CodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores whatever it receives; assigning Nothing clears a previously set
        ''' percent, and the next serialization drops that element.
        ''' </summary>
        Public Property ProportionalConstituentPercent() As PercentType
            Get
                Return Me.proportionalConstituentPercentField
            End Get
            Set
                Me.proportionalConstituentPercentField = Value
            End Set
        End Property

        Public Property AbsolutePresenceWeightMeasure() As MeasureType
            Get
                Return Me.absolutePresenceWeightMeasureField
            End Get
            Set
                Me.absolutePresenceWeightMeasureField = Value
            End Set
        End Property

        ''' <summary>
        ''' This is the last element of the type in serialized order, written after the weight
        ''' measure.
        ''' </summary>
        Public Property AbsolutePresenceVolumeMeasure() As MeasureType
            Get
                Return Me.absolutePresenceVolumeMeasureField
            End Get
            Set
                Me.absolutePresenceVolumeMeasureField = Value
            End Set
        End Property
    End Class
End Namespace
