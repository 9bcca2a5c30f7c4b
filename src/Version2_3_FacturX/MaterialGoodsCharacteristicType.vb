' Describes one characteristic of goods material for XML serialization: repeated Description
' texts, a TypeCode, a constituent percentage, and absolute weight and volume measures. The five
' members are independent references with no checks between them, so the percentage and both
' measures may all be set, or none. Each member left Nothing is omitted from the XML.
' SupplyChainPackagingType holds these in its ApplicableMaterialGoodsCharacteristic array.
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
Public Class MaterialGoodsCharacteristicType

    ''' <summary>
    ''' Each entry becomes a separate Description element, and Nothing or an empty array writes
    ''' none.
    ''' </summary>
    Private descriptionField() As TextType

    Private typeCodeField As CodeType

    Private proportionalConstituentPercentField As PercentType

    ''' <summary>
    ''' Weight and volume both use MeasureType, so only the element name separates them. Assigning a
    ''' weight to the volume property compiles and serializes without complaint.
    ''' </summary>
    Private absolutePresenceWeightMeasureField As MeasureType

    Private absolutePresenceVolumeMeasureField As MeasureType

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
    Public Property TypeCode() As CodeType
        Get
            Return Me.typeCodeField
        End Get
        Set(value As CodeType)
            Me.typeCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProportionalConstituentPercent() As PercentType
        Get
            Return Me.proportionalConstituentPercentField
        End Get
        Set(value As PercentType)
            Me.proportionalConstituentPercentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AbsolutePresenceWeightMeasure() As MeasureType
        Get
            Return Me.absolutePresenceWeightMeasureField
        End Get
        Set(value As MeasureType)
            Me.absolutePresenceWeightMeasureField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AbsolutePresenceVolumeMeasure() As MeasureType
        Get
            Return Me.absolutePresenceVolumeMeasureField
        End Get
        Set(value As MeasureType)
            Me.absolutePresenceVolumeMeasureField = value
        End Set
    End Property
End Class

End Namespace
