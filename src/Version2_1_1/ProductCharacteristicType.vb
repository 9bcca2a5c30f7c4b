Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Version2_1_1

    <Serializable()>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>
    <GeneratedCode("xsd", "4.8.3928.0")>
    Partial Public Class ProductCharacteristicType

        ''' <summary>
        ''' One item of TradeProductType.ApplicableProductCharacteristic. ValueMeasure and Value are
        ''' separate members, and nothing here makes them exclusive. If both are set, both are
        ''' written, ValueMeasure first.
        ''' </summary>
        Private typeCodeField As CodeType

        ''' <summary>
        ''' Description follows TypeCode in the output, and either one may be left Nothing on its
        ''' own.
        ''' </summary>
        Private descriptionField As TextType

        ''' <summary>
        ''' ValueMeasure holds a MeasureType while Value holds a TextType. Nothing here converts one
        ''' into the other.
        ''' </summary>
        Private valueMeasureField As MeasureType

        Private valueField As TextType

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
        Public Property Description() As TextType
            Get
                Return Me.descriptionField
            End Get
            Set(value As TextType)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ValueMeasure() As MeasureType
            Get
                Return Me.valueMeasureField
            End Get
            Set(value As MeasureType)
                ' Setting ValueMeasure does not clear Value. To switch a characteristic from text
                ' to a measure, Value must also be set to Nothing, or both elements are written.
                Me.valueMeasureField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As TextType
            Get
                Return Me.valueField
            End Get
            Set(value As TextType)
                ' Setting Value likewise leaves ValueMeasure as it was.
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace
