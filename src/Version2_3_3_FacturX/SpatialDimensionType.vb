' Maps a spatial dimension as a complex type in the ReusableAggregateBusinessInformationEntity
' namespace for XmlSerializer. It groups measures, a type code, descriptions and an ID, each
' serialized as a child element when not Nothing. LogisticsTransportEquipmentType uses it for
' LinearSpatialDimension. Without a constructor, every member starts as Nothing, so an untouched
' instance serializes as an empty element. Elements follow the declaration order of the members.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class SpatialDimensionType
        
        ''' <summary>
        ''' Generic MeasureType, unlike DiameterMeasure, which uses the length-specific
        ''' LinearUnitMeasureType.
        ''' </summary>
        Private valueMeasureField As MeasureType
        
        Private typeCodeField As DimensionTypeCodeType
        
        ''' <summary>
        ''' Written as one Description sibling element per entry. Reading gathers all of them into a
        ''' new array, and Nothing or an empty array emits none.
        ''' </summary>
        Private descriptionField() As TextType
        
        ''' <summary>
        ''' Width, length and height share MeasureType, and each is omitted independently when it is
        ''' Nothing.
        ''' </summary>
        Private widthMeasureField As MeasureType
        
        Private lengthMeasureField As MeasureType
        
        Private heightMeasureField As MeasureType
        
        ''' <summary>
        ''' Optional identifier, written after the three measures following declaration order.
        ''' </summary>
        Private idField As IDType
        
        ''' <summary>
        ''' Unlike the other measures here, this uses LinearUnitMeasureType, whose unitCode is an
        ''' enum written only while unitCodeSpecified is True.
        ''' </summary>
        Private diameterMeasureField As LinearUnitMeasureType
        
        '''<remarks/>
        Public Property ValueMeasure() As MeasureType
            Get
                Return Me.valueMeasureField
            End Get
            Set
                Me.valueMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TypeCode() As DimensionTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Description")>  _
        Public Property Description() As TextType()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WidthMeasure() As MeasureType
            Get
                Return Me.widthMeasureField
            End Get
            Set
                Me.widthMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LengthMeasure() As MeasureType
            Get
                Return Me.lengthMeasureField
            End Get
            Set
                Me.lengthMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HeightMeasure() As MeasureType
            Get
                Return Me.heightMeasureField
            End Get
            Set
                Me.heightMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ID() As IDType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiameterMeasure() As LinearUnitMeasureType
            Get
                Return Me.diameterMeasureField
            End Get
            Set
                Me.diameterMeasureField = Value
            End Set
        End Property
    End Class
    
End Namespace
