' Describes one consignment item for XmlSerializer. Goods codes, customs and statistics values,
' weights and the tariff quantity each map to a single child element. Invoice amounts, global IDs,
' dangerous goods, earlier administrative documents and notes are arrays written as repeated
' elements. TransportCargoType is nested through NatureIdentificationTransportCargo and
' TransportDangerousGoodsType through ApplicableTransportDangerousGoods, so serializing an item
' writes those classes' members inside the matching elements. Nothing is validated or defaulted,
' and members set to Nothing are left out.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Version2_3_FacturX
    
    ''' <summary>
    ''' The namespace given here applies to the child elements produced from these properties. The
    ''' serializer writes those elements in the order the properties are declared, so reordering
    ''' members changes the element sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100")>  _
    Public Class SupplyChainConsignmentItemType
        
        ''' <summary>
        ''' With no constructor, every field starts as Nothing, and an item with nothing set
        ''' serializes to an empty element.
        ''' </summary>
        Private typeCodeField As GoodsTypeCodeType
        
        Private typeExtensionCodeField As GoodsTypeExtensionCodeType
        
        ''' <summary>
        ''' Customs and statistics values are separate AmountType elements, and nothing here ties
        ''' one to the other.
        ''' </summary>
        Private declaredValueForCustomsAmountField As AmountType
        
        Private declaredValueForStatisticsAmountField As AmountType
        
        ''' <summary>
        ''' Each array entry becomes its own InvoiceAmount element with no wrapper. An array of two
        ''' AmountType objects yields two consecutive InvoiceAmount elements, and reading those two
        ''' back gives a two-item array.
        ''' </summary>
        Private invoiceAmountField() As AmountType
        
        ''' <summary>
        ''' Gross and net weight share WeightUnitMeasureType but are independent elements, and no
        ''' relation between them is checked.
        ''' </summary>
        Private grossWeightMeasureField As WeightUnitMeasureType
        
        Private netWeightMeasureField As WeightUnitMeasureType
        
        Private tariffQuantityField As QuantityType
        
        ''' <summary>
        ''' Several GlobalID values may be held, and the setter stores the array reference it is
        ''' given as is, not copied.
        ''' </summary>
        Private globalIDField() As IDType
        
        ''' <summary>
        ''' A single nested cargo description; when it is set, its Identification texts and category
        ''' codes appear inside this element.
        ''' </summary>
        Private natureIdentificationTransportCargoField As TransportCargoType
        
        ''' <summary>
        ''' Each TransportDangerousGoodsType entry is written as a separate
        ''' ApplicableTransportDangerousGoods element holding that entry's own codes, names and IDs.
        ''' </summary>
        Private applicableTransportDangerousGoodsField() As TransportDangerousGoodsType
        
        Private previousAdministrativeReferencedDocumentField() As ReferencedDocumentType
        
        ''' <summary>
        ''' Declared last, so any ApplicableNote elements follow all other content of the item.
        ''' </summary>
        Private applicableNoteField() As NoteType
        
        '''<remarks/>
        Public Property TypeCode() As GoodsTypeCodeType
            Get
                Return Me.typeCodeField
            End Get
            Set
                Me.typeCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TypeExtensionCode() As GoodsTypeExtensionCodeType
            Get
                Return Me.typeExtensionCodeField
            End Get
            Set
                Me.typeExtensionCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValueForCustomsAmount() As AmountType
            Get
                Return Me.declaredValueForCustomsAmountField
            End Get
            Set
                Me.declaredValueForCustomsAmountField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValueForStatisticsAmount() As AmountType
            Get
                Return Me.declaredValueForStatisticsAmountField
            End Get
            Set
                Me.declaredValueForStatisticsAmountField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("InvoiceAmount")>  _
        Public Property InvoiceAmount() As AmountType()
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                Me.invoiceAmountField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GrossWeightMeasure() As WeightUnitMeasureType
            Get
                Return Me.grossWeightMeasureField
            End Get
            Set
                Me.grossWeightMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetWeightMeasure() As WeightUnitMeasureType
            Get
                Return Me.netWeightMeasureField
            End Get
            Set
                Me.netWeightMeasureField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TariffQuantity() As QuantityType
            Get
                Return Me.tariffQuantityField
            End Get
            Set
                Me.tariffQuantityField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GlobalID")>  _
        Public Property GlobalID() As IDType()
            Get
                Return Me.globalIDField
            End Get
            Set
                Me.globalIDField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NatureIdentificationTransportCargo() As TransportCargoType
            Get
                Return Me.natureIdentificationTransportCargoField
            End Get
            Set
                Me.natureIdentificationTransportCargoField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableTransportDangerousGoods")>  _
        Public Property ApplicableTransportDangerousGoods() As TransportDangerousGoodsType()
            Get
                Return Me.applicableTransportDangerousGoodsField
            End Get
            Set
                Me.applicableTransportDangerousGoodsField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PreviousAdministrativeReferencedDocument")>  _
        Public Property PreviousAdministrativeReferencedDocument() As ReferencedDocumentType()
            Get
                Return Me.previousAdministrativeReferencedDocumentField
            End Get
            Set
                Me.previousAdministrativeReferencedDocumentField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ApplicableNote")>  _
        Public Property ApplicableNote() As NoteType()
            Get
                Return Me.applicableNoteField
            End Get
            Set
                Me.applicableNoteField = Value
            End Set
        End Property
    End Class
    
End Namespace
