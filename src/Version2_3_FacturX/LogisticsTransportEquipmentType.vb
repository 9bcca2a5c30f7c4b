' Describes one piece of transport equipment as a set of optional child elements: single-valued
' identifiers, codes, indicators and measures, plus three repeatable lists. Every property simply
' stores what it is given. Single values left Nothing are omitted on write, and each array is
' written as repeated sibling elements with no wrapping element. Output follows property
' declaration order, and reading rebuilds each array from however many matching elements the input
' holds.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class LogisticsTransportEquipmentType
        
        Private idField As IDType
        
        ''' <summary>
        ''' This length uses LinearUnitMeasureType, whose unit attribute appears only when its own
        ''' unitCodeSpecified flag is set.
        ''' </summary>
        Private loadingLengthMeasureField As LinearUnitMeasureType
        
        Private categoryCodeField As TransportEquipmentCategoryCodeType
        
        Private characteristicCodeField As CodeType
        
        Private characteristicField As TextType
        
        Private usedCapacityCodeField As TransportEquipmentFullnessCodeType
        
        ''' <summary>
        ''' Nothing and an empty array both produce no CarrierAssignedBookingID elements, while
        ''' reading input that has none leaves this field Nothing rather than an empty array.
        ''' </summary>
        Private carrierAssignedBookingIDField() As IDType
        
        ''' <summary>
        ''' Nothing omits the element entirely, which gives a different document from one that
        ''' carries an indicator element.
        ''' </summary>
        Private sealedIndicatorField As IndicatorType
        
        Private returnableIndicatorField As IndicatorType
        
        ''' <summary>
        ''' The second repeatable list; like the booking IDs it may be Nothing after reading, and it
        ''' is written as one AffixedLogisticsSeal element per item.
        ''' </summary>
        Private affixedLogisticsSealField() As LogisticsSealType
        
        Private linearSpatialDimensionField As SpatialDimensionType
        
        ''' <summary>
        ''' Declared last, so the note elements are written after the spatial dimension.
        ''' </summary>
        Private applicableNoteField() As NoteType
        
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
        Public Property LoadingLengthMeasure() As LinearUnitMeasureType
            Get
                Return Me.loadingLengthMeasureField
            End Get
            Set
                Me.loadingLengthMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CategoryCode() As TransportEquipmentCategoryCodeType
            Get
                Return Me.categoryCodeField
            End Get
            Set
                Me.categoryCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CharacteristicCode() As CodeType
            Get
                Return Me.characteristicCodeField
            End Get
            Set
                Me.characteristicCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Characteristic() As TextType
            Get
                Return Me.characteristicField
            End Get
            Set
                Me.characteristicField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsedCapacityCode() As TransportEquipmentFullnessCodeType
            Get
                Return Me.usedCapacityCodeField
            End Get
            Set
                Me.usedCapacityCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CarrierAssignedBookingID")>  _
        Public Property CarrierAssignedBookingID() As IDType()
            Get
                ' The XmlElement attribute makes each array item its own CarrierAssignedBookingID
                ' element; without it the serializer would wrap the items in a container element.
                Return Me.carrierAssignedBookingIDField
            End Get
            Set
                ' Stores the caller's array itself, so later changes to its items show up at the
                ' next serialization.
                Me.carrierAssignedBookingIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SealedIndicator() As IndicatorType
            Get
                Return Me.sealedIndicatorField
            End Get
            Set
                Me.sealedIndicatorField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnableIndicator() As IndicatorType
            Get
                Return Me.returnableIndicatorField
            End Get
            Set
                Me.returnableIndicatorField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AffixedLogisticsSeal")>  _
        Public Property AffixedLogisticsSeal() As LogisticsSealType()
            Get
                ' May return Nothing when no seals were set or read; check before indexing or
                ' iterating.
                Return Me.affixedLogisticsSealField
            End Get
            Set
                Me.affixedLogisticsSealField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LinearSpatialDimension() As SpatialDimensionType
            Get
                Return Me.linearSpatialDimensionField
            End Get
            Set
                Me.linearSpatialDimensionField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableNote")>  _
        Public Property ApplicableNote() As NoteType()
            Get
                ' The element name given in the attribute matches the property name, so a rename
                ' of this property alone would not change the XML for this list, unlike the
                ' properties that have no such attribute.
                Return Me.applicableNoteField
            End Get
            Set
                Me.applicableNoteField = Value
            End Set
        End Property
    End Class
    
End Namespace
